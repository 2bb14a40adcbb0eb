' Shades detail rows of an ActiveReports report alternately, switching the detail background
' between white and Gainsboro on each format pass.
Imports GrapeCity.ActiveReports

Public Class rptSeznamUkonu

    Dim sudaLicha As Boolean

    Private Sub rptSeznamUkonu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Resetting here makes the first detail row white on every run.
        sudaLicha = False
    End Sub


    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after coloring makes the next row take the other color.
        sudaLicha = Not sudaLicha
    End Sub
End Class
