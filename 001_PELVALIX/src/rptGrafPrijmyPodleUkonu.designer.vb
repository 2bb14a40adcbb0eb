<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGrafPrijmyPodleUkonu
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'UPOZORNĚNÍ: Následující procedura je požadována návrhářem Report Designeru.
    'K její úpravě lze použít Report Designer.
    'Nepoužívejte k úpravě editor staženého kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptGrafPrijmyPodleUkonu))
        Dim ChartArea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea
        Dim AxisX2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim AxisY3 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim AxisY4 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim AxisX2_2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim AxisY4_2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Series1 As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.graf = New GrapeCity.ActiveReports.SectionReportModel.ChartControl
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblOkrsek = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblCena = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.graf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnCount = 2
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2})
        Me.Detail.Height = 0.1965278!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "UKON"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9pt"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 4.094488!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "CELKEM"
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 4.094488!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; text-align: right"
        Me.TextBox2.Text = "Cena celkem"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.023622!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3222222!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3149606!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.lblNadpis.Text = "Rok"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 6.815748!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.graf})
        Me.ReportFooter.Height = 5.354167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'graf
        '
        Me.graf.AutoRefresh = True
        Me.graf.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(2, GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.SteelBlue, CType(4, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(0, GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle), CType(64, Byte))
        ChartArea1.AntiAliasMode = CType(4, GrapeCity.ActiveReports.Chart.Graphics.AntiAliasMode)
        AxisX2.AxisType = CType(0, GrapeCity.ActiveReports.Chart.AxisType)
        AxisX2.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisX2.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 1.0R, 0.0!, True)
        AxisX2.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisX2.Title = "Axis X"
        AxisX2.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisX2.Visible = False
        AxisY3.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisY3.LabelsGap = 0
        AxisY3.LabelsVisible = False
        AxisY3.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        AxisY3.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY3.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY3.Position = 0.0R
        AxisY3.TickOffset = 0.0R
        AxisY3.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisY3.Visible = False
        AxisY4.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisY4.LabelsVisible = False
        AxisY4.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY4.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY4.Position = 0.0R
        AxisY4.Title = "Axis Y"
        AxisY4.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!), -90.0!)
        AxisY4.Visible = False
        AxisX2_2.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisX2_2.LabelsVisible = False
        AxisX2_2.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        AxisX2_2.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisX2_2.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisX2_2.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisX2_2.Visible = False
        AxisY4_2.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisY4_2.LabelsGap = 0
        AxisY4_2.LabelsVisible = False
        AxisY4_2.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        AxisY4_2.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY4_2.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        AxisY4_2.Position = 0.0R
        AxisY4_2.TickOffset = 0.0R
        AxisY4_2.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        AxisY4_2.Visible = False
        ChartArea1.Axes.AddRange(New GrapeCity.ActiveReports.Chart.AxisBase() {AxisX2, AxisY3, AxisY4, AxisX2_2, AxisY4_2})
        ChartArea1.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(0, GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.White, CType(1, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(0, GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle))
        ChartArea1.Border = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
        ChartArea1.Light = New GrapeCity.ActiveReports.Chart.Light(New GrapeCity.ActiveReports.Chart.Graphics.Point3d(10.0!, 40.0!, 20.0!), CType(1, GrapeCity.ActiveReports.Chart.LightType), 0.3!)
        ChartArea1.Name = "defaultArea"
        ChartArea1.Projection = New GrapeCity.ActiveReports.Chart.Projection(CType(2, GrapeCity.ActiveReports.Chart.Graphics.ProjectionType), 0.0!, 0.0!, 0.0!, 45.0!)
        Me.graf.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {ChartArea1})
        Me.graf.ChartBorder = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
        Me.graf.ColorPalette = CType(10, GrapeCity.ActiveReports.Chart.ColorPalette)
        Me.graf.Height = 5.354331!
        Me.graf.Left = 0.0!
        Me.graf.Name = "graf"
        Series1.AxisX = AxisX2
        Series1.AxisY = AxisY4
        Series1.ChartArea = ChartArea1
        Series1.ColorPalette = CType(10, GrapeCity.ActiveReports.Chart.ColorPalette)
        Series1.Legend = Nothing
        Series1.LegendText = ""
        Series1.Name = "Series1"
        Series1.Properties = New GrapeCity.ActiveReports.Chart.CustomProperties(New GrapeCity.ActiveReports.Chart.KeyValuePair() {New GrapeCity.ActiveReports.Chart.KeyValuePair("ExplodeFactor", 0.3!), New GrapeCity.ActiveReports.Chart.KeyValuePair("HoleSize", 0.0!)})
        Series1.Type = CType(13, GrapeCity.ActiveReports.Chart.ChartType)
        Series1.ValueMembersY = "celkem"
        Series1.ValueMemberX = "ukon"
        Me.graf.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {Series1})
        Me.graf.Top = 0.0!
        Me.graf.UIOptions = CType(4, GrapeCity.ActiveReports.Chart.UIOptions)
        Me.graf.Width = 10.47244!
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblOkrsek, Me.lblCena})
        Me.PageHeader1.Height = 0.2354167!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'lblOkrsek
        '
        Me.lblOkrsek.Height = 0.2362205!
        Me.lblOkrsek.HyperLink = Nothing
        Me.lblOkrsek.Left = 0.0!
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Style = "font-weight: bold; vertical-align: middle"
        Me.lblOkrsek.Tag = "C"
        Me.lblOkrsek.Text = "Úkon"
        Me.lblOkrsek.Top = 0.0!
        Me.lblOkrsek.Width = 3.779528!
        '
        'lblCena
        '
        Me.lblCena.Height = 0.2362205!
        Me.lblCena.HyperLink = Nothing
        Me.lblCena.Left = 4.094488!
        Me.lblCena.Name = "lblCena"
        Me.lblCena.Style = "font-weight: bold; text-align: right; vertical-align: middle"
        Me.lblCena.Tag = "C"
        Me.lblCena.Text = "Příjem"
        Me.lblCena.Top = 0.0!
        Me.lblCena.Width = 1.023622!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo3})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 8.110237!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0.0!
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 5.748033!
        '
        'rptGrafPrijmyPodleUkonu
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.47244!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" & _
                    "nt-size: 10pt; color: Black", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.graf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents graf As GrapeCity.ActiveReports.SectionReportModel.ChartControl
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblOkrsek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblCena As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
