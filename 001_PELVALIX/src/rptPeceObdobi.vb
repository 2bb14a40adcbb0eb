' Fills the filter label with the report's date range when the report starts, and makes Clone
' return a new report instance.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptPeceObdobi
    Implements System.ICloneable

    Private Sub rptPeceObdobi_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The "d" format prints both dates as short dates in the current culture.
        Me.lblFiltr.Text = String.Format("pro období: {0:d} - {1:d}", Me.DatumOd, Me.DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Only the constructor is called here; this method copies no values from the current
        ' report.
        Return New rptPeceObdobi
    End Function

End Class
