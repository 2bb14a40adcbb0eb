''' <summary>
''' Prints a chart report whose heading comes from the constructor argument and whose chart plots
''' the report's own data source. When the footer is about to print, the first chart series gets a
''' marker with a navy-to-black backdrop, white outline and a label of point name plus percentage.
''' </summary>
Public Class rptGrafPrijmyPodleUkonu
    Inherits clsWelberioReport

    Public Sub New(ByVal nadpis As String)
        MyBase.New()

        'Add any initialization after the InitializeComponent() call.
        InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub

    Private Sub rptGrafCiloveSkupinyAktualnichKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Binding at report start gives the chart the same rows the report receives, before any
        ' section renders.
        Me.graf.DataSource = Me.DataSource
    End Sub

    Private Sub ReportFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.BeforePrint
        Dim marker As New GrapeCity.ActiveReports.Chart.Marker
        marker.Backdrop = New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(CType(0, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Color.Navy, System.Drawing.Color.Black)
        marker.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.White, 1, CType(3, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        marker.Label = New GrapeCity.ActiveReports.Chart.LabelInfo(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Backdrop(CType(1, GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.White, CType(1, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(5, GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle)), New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!)), "{Name} - {Pct:#}%", CType(4, GrapeCity.ActiveReports.Chart.Alignment), CType(4, GrapeCity.ActiveReports.Chart.Graphics.AntiAliasMode))

        marker.Size = 5

        ' Only the first series gets the marker, so the chart must already hold at least one
        ' series or this index fails.
        Me.graf.Series(0).Marker = marker
    End Sub
End Class
