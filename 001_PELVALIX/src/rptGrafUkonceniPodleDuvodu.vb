' A chart report that shows the heading passed to its constructor and binds the chart to the
' report's own data at start, then in the footer gives each point of the first series a random
' colour and a legend entry with its share of the series total.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Public Class rptGrafUkonceniPodleDuvodu

    Public Sub New(ByVal nadpis As String)
        Me.InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub

    Private Sub rptGrafCiloveSkupinyAktualnichKlientu_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.graf.DataSource = Me.DataSource
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As EventArgs) Handles ReportFooter.BeforePrint
        Me.graf.Legends.Clear()
        Dim legend As New GrapeCity.ActiveReports.Chart.Legend
        Me.graf.Legends.Add(legend)
        Me.graf.Series.Item(0).Legend = legend

        ' Sum of every point's first Y value, used below as the divisor for each share.
        Dim celkem As Decimal = 0
        For Each bod As GrapeCity.ActiveReports.Chart.DataPoint In Me.graf.Series.Item(0).Points
            celkem += CDec(bod.YValues.Item(0))
        Next

        Dim r As New Random
        For Each bod As GrapeCity.ActiveReports.Chart.DataPoint In Me.graf.Series.Item(0).Points
            ' The upper bound of Next is exclusive, so each channel falls in 0–254, and colours
            ' change on every run.
            Dim red As Integer = r.Next(0, 255)
            Dim green As Integer = r.Next(0, 255)
            Dim blue As Integer = r.Next(0, 255)
            Dim backdrop As New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(System.Drawing.Color.FromArgb(red, green, blue))
            bod.Backdrop = backdrop

            bod.DisplayInLegend = True
            ' For example, Y = 25 out of a total of 100 gives 0.25, which the "percent" format
            ' shows as 25.00%.
            bod.LegendText = bod.XValue.ToString() & " - " & Format(bod.YValues.Item(0) / CDbl(celkem), "percent")
        Next
    End Sub

End Class
