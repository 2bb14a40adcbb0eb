<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptGrafPrijmyZakladniFakultativni

    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer 
    'Do not modify the contents of this method with the code editor. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptGrafPrijmyZakladniFakultativni))
        Dim ChartArea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea()
        Dim Axis1 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis()
        Dim Axis7 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis()
        Dim Axis2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis()
        Dim Axis3 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis()
        Dim Axis4 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis()
        Dim Series As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.graf = New GrapeCity.ActiveReports.SectionReportModel.ChartControl()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblOkrsek = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblCena = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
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
        Me.lblNadpis.Width = 10.22717!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.graf})
        Me.ReportFooter.Height = 5.353472!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'graf
        '
        Me.graf.AutoRefresh = True
        Me.graf.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(CType(2, Byte), GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.SteelBlue, CType(CType(4, Byte), GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle), CByte(64))
        ChartArea1.AntiAliasMode = CType(CType(4, Byte), GrapeCity.ActiveReports.Chart.Graphics.AntiAliasMode)
        Axis1.AxisType = CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.AxisType)
        Axis1.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis1.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 1.0R, 0.0!, True)
        Axis1.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis1.Title = "Axis X"
        Axis1.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis1.Visible = False
        Axis7.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis7.LabelsGap = 0
        Axis7.LabelsVisible = False
        Axis7.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        Axis7.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis7.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis7.Position = 0.0R
        Axis7.TickOffset = 0.0R
        Axis7.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis7.Visible = False
        Axis2.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis2.LabelsVisible = False
        Axis2.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis2.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis2.Position = 0.0R
        Axis2.Title = "Axis Y"
        Axis2.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!), -90.0!)
        Axis2.Visible = False
        Axis3.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis3.LabelsVisible = False
        Axis3.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        Axis3.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis3.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis3.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis3.Visible = False
        Axis4.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis4.LabelsGap = 0
        Axis4.LabelsVisible = False
        Axis4.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
        Axis4.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis4.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
        Axis4.Position = 0.0R
        Axis4.TickOffset = 0.0R
        Axis4.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
        Axis4.Visible = False
        ChartArea1.Axes.AddRange(New GrapeCity.ActiveReports.Chart.AxisBase() {Axis1, Axis7, Axis2, Axis3, Axis4})
        ChartArea1.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.White, CType(CType(1, Byte), GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle))
        ChartArea1.Border = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
        ChartArea1.Light = New GrapeCity.ActiveReports.Chart.Light(New GrapeCity.ActiveReports.Chart.Graphics.Point3d(10.0!, 40.0!, 20.0!), CType(CType(1, Byte), GrapeCity.ActiveReports.Chart.LightType), 0.3!)
        ChartArea1.Name = "defaultArea"
        ChartArea1.Projection = New GrapeCity.ActiveReports.Chart.Projection(CType(CType(2, Byte), GrapeCity.ActiveReports.Chart.Graphics.ProjectionType), 0.0!, 0.0!, 0.0!, 45.0!)
        Me.graf.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {ChartArea1})
        Me.graf.ChartBorder = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(CType(0, Byte), GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
        Me.graf.ColorPalette = CType(CType(10, Byte), GrapeCity.ActiveReports.Chart.ColorPalette)
        Me.graf.Height = 5.354331!
        Me.graf.Left = 0.0!
        Me.graf.Name = "graf"
        Series.AxisX = Axis1
        Series.AxisY = Axis2
        Series.ChartArea = ChartArea1
        Series.ColorPalette = CType(CType(10, Byte), GrapeCity.ActiveReports.Chart.ColorPalette)
        Series.Legend = Nothing
        Series.LegendText = ""
        Series.Name = "Series1"
        Series.Properties = New GrapeCity.ActiveReports.Chart.CustomProperties(New GrapeCity.ActiveReports.Chart.KeyValuePair() {New GrapeCity.ActiveReports.Chart.KeyValuePair("ExplodeFactor", 0.3!), New GrapeCity.ActiveReports.Chart.KeyValuePair("HoleSize", 0.0!)})
        Series.Type = CType(CType(13, Byte), GrapeCity.ActiveReports.Chart.ChartType)
        Series.ValueMembersY = "celkem"
        Series.ValueMemberX = "ukon"
        Me.graf.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {Series})
        Me.graf.Top = 0.0!
        Me.graf.UIOptions = CType(4, GrapeCity.ActiveReports.Chart.UIOptions)
        Me.graf.Width = 10.47244!
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblOkrsek, Me.lblCena})
        Me.PageHeader1.Height = 0.2347222!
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
        'rptGrafPrijmyZakladniFakultativni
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
                    "l; font-size: 10pt; color: Black", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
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
