''' <summary>
''' Report whose start-up writes the period filter label; cloning yields a new blank report
''' instance.
''' </summary>
Public Class rptUkonyPodleZkratek
    Implements ICloneable


    Private Sub rptUkonyPodleZkratek_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' DatumOd and DatumDo are not copied to the clone.
        Return New rptUkonyPodleZkratek()
    End Function

End Class
