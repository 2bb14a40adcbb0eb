' Stripes the report's detail rows, alternating white and Gainsboro backgrounds; the flag is reset
' when the report starts, so each run's first row is white.
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptSeznamPlatnychSmluv
    Private sudaLicha As Boolean

    Private Sub rptSeznamPlatnychSmluv_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As System.Object, e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after painting makes row one white, row two Gainsboro, row three white.
        sudaLicha = Not sudaLicha
    End Sub
End Class
