' When the report header formats, it shows how many rows are bound, the latest DATUM among them,
' and how many days have passed since that date.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptMegaIPPSub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format
        Dim ds As List(Of SpPrintMegaSestavaKlientIPPResult) = DataSource
        txtPocet.Value = ds.Count
        Dim d = (From i In ds Order By i.DATUM Descending Select i.DATUM).FirstOrDefault
        ' Descending order puts null dates last, so this is empty only when there are no rows or
        ' no row has a date; then both date fields stay unset.
        If d.HasValue Then
            txtPosledniPlan.Value = d.Value
            txtPredDny.Text = $"{DateDiff(DateInterval.Day, d.Value, Today)}"
        End If
    End Sub

End Class
