' Shades alternate detail rows of an ActiveReports report by flipping a flag each time the detail
' section formats, restarting from white at each report start.
Imports GrapeCity.ActiveReports

Public Class rptLockHistory
    Dim sudaLicha As Boolean
    Private Sub rptLockHistory_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Cleared here so the first detail row of every run is white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha = True Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipped after coloring, so row 1 is white, row 2 Gainsboro and row 3 white again.
        sudaLicha = Not sudaLicha
    End Sub
End Class
