' Draws a titled chart from the report's data, giving each point of the first series a random
' color and a legend entry with its X value and share of the total.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Chart

Public Class rptGrafPrijmyZakladniFakultativni
    Inherits clsWelberioReport
    Public Sub New(nadpis As String)
        ' Toto volání je vyžadováno Návrhářem.
        InitializeComponent()

        ' Přidejte libovolný inicializační kód po volání metody InitializeComponent().
        lblNadpis.Text = nadpis
    End Sub
    Private Sub rptGrafCiloveSkupinyAktualnichKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        graf.DataSource = MyBase.DataSource
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As EventArgs) Handles ReportFooter.BeforePrint
        ' Clearing first leaves exactly one legend, bound to series 0.
        graf.Legends.Clear()
        Dim leg = New Legend
        graf.Legends.Add(leg)
        graf.Series(0).Legend = leg

        Dim celkem As Decimal = 0

        Dim dpc As DataPoint
        ' The total of Y values is each share's denominator: values 30 and 70 give 0.3 and 0.7.
        For Each dpc In graf.Series(0).Points
            celkem += CDec(dpc.YValues(0))
        Next
        Dim ff As New Random
        Dim bd As Chart.Graphics.Backdrop
        For Each dp As DataPoint In graf.Series(0).Points
            ' Next excludes its upper bound, so each channel runs from 0 to 254.
            Dim r As Integer = ff.Next(0, 255)
            Dim g As Integer = ff.Next(0, 255)
            Dim b As Integer = ff.Next(0, 255)
            bd = New Chart.Graphics.Backdrop(Color.FromArgb(r, g, b))
            dp.Backdrop = bd
            dp.DisplayInLegend = True
            ' A zero total shows 0 rather than dividing by zero.
            dp.LegendText = dp.XValue.ToString + " - " + Format(If(celkem = 0, 0, dp.YValues(0) / celkem), "percent")
        Next dp

    End Sub
End Class
