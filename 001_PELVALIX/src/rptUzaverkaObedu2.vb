''' <summary>
''' Monthly report whose detail rows alternate gray and white, with the pattern restarting on white
''' at report start and at each GroupHeader or grpTrasa section. The filter label shows the month of
''' DatumOd.
''' </summary>
Public Class rptUzaverkaObedu2
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    ''' <summary>
    ''' Flipped after every detail row. False means the next row is painted white.
    ''' </summary>
    Dim sudaLicha As Boolean


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Starting from a reset, rows come out white, gray, white, and so on.
        If sudaLicha Then Me.Sections("Detail").BackColor = Color.Gainsboro Else Me.Sections("Detail").BackColor = Color.White
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptUzaverkaObedu2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
        ' Shows the full month name and four-digit year in the current culture.
        lblFiltr.Text = DatumOd.ToString("MMMM yyyy")
    End Sub


    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub

    Private Sub grpTrasa_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpTrasa.Format
        sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Returns a fresh report, and this code sets none of this instance's values on it.
        Dim rpt As New rptUzaverkaObedu2()
        Return rpt
    End Function

End Class
