' Shows, for each detail row of this report, how many days have passed from its DATUM field to
' today.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptMegaZaznamySub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Runs only when DATUM exists and is non-null; .Date drops the time, so any time yesterday
        ' gives 1, and future dates give negatives.
        If Fields("DATUM") IsNot Nothing AndAlso Fields("DATUM").Value IsNot Nothing Then txtPredDny.Text = String.Format("{0}", DateDiff(DateInterval.Day, CDate(Fields("DATUM").Value).Date, Today))
    End Sub
End Class
