<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGrafPecePecovatele
    Inherits clsWelberioSeasonReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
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
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptGrafPecePecovatele))
    Dim linechartarea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea
    Dim axis1 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
    Dim axis2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
    Dim axis3 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
    Dim axis4 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
    Dim axis5 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
    Dim series1 As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series
    Dim title1 As GrapeCity.ActiveReports.Chart.Title = New GrapeCity.ActiveReports.Chart.Title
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
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.graf, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblCena, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2})
    Me.Detail.Height = 0.2362205!
    Me.Detail.Name = "Detail"
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "PRAJM"
    Me.TextBox1.Height = 0.2362205!
    Me.TextBox1.Left = 0!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Text = Nothing
    Me.TextBox1.Top = 0!
    Me.TextBox1.Width = 3.470472!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "CELKEM"
    Me.TextBox2.Height = 0.2362205!
    Me.TextBox2.Left = 3.575984!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
    Me.TextBox2.Style = "text-align: right"
    Me.TextBox2.Text = Nothing
    Me.TextBox2.Top = 0!
    Me.TextBox2.Width = 1.533465!
    '
    'ReportHeader
    '
    Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
    Me.ReportHeader.Height = 0.3930556!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'lblNadpis
    '
    Me.lblNadpis.ClassName = "Heading1"
    Me.lblNadpis.Height = 0.3937007!
    Me.lblNadpis.HyperLink = Nothing
    Me.lblNadpis.Left = 0!
    Me.lblNadpis.Name = "lblNadpis"
    Me.lblNadpis.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
    Me.lblNadpis.Text = "Přehled péče dle pečovatelů"
    Me.lblNadpis.Top = 0!
    Me.lblNadpis.Width = 7.086618!
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.graf})
    Me.ReportFooter.Height = 4.920833!
    Me.ReportFooter.KeepTogether = True
    Me.ReportFooter.Name = "ReportFooter"
    '
    'graf
    '
    Me.graf.AutoRefresh = True
    Me.graf.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(2, GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.SteelBlue, CType(4, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(0, GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle), CType(64, Byte))
    linechartarea1.AntiAliasMode = CType(2, GrapeCity.ActiveReports.Chart.Graphics.AntiAliasMode)
    axis1.AxisType = CType(0, GrapeCity.ActiveReports.Chart.AxisType)
    axis1.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis1.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line, New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 1.0R, 0.0!, True)
    axis1.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis1.Title = "Axis X"
    axis1.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis1.Visible = False
    axis2.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis2.LabelsGap = 0
    axis2.LabelsVisible = False
    axis2.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
    axis2.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis2.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis2.Position = 0.0R
    axis2.TickOffset = 0.0R
    axis2.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis2.Visible = False
    axis3.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis3.LabelsVisible = False
    axis3.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis3.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis3.Position = 0.0R
    axis3.Title = "Axis Y"
    axis3.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!), -90.0!)
    axis3.Visible = False
    axis4.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis4.LabelsVisible = False
    axis4.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
    axis4.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis4.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis4.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis4.Visible = False
    axis5.LabelFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis5.LabelsGap = 0
    axis5.LabelsVisible = False
    axis5.Line = New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle))
    axis5.MajorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis5.MinorTick = New GrapeCity.ActiveReports.Chart.Tick(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 0.0!, False)
    axis5.Position = 0.0R
    axis5.TickOffset = 0.0R
    axis5.TitleFont = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 8.0!))
    axis5.Visible = False
    linechartarea1.Axes.AddRange(New GrapeCity.ActiveReports.Chart.AxisBase() {axis1, axis2, axis3, axis4, axis5})
    linechartarea1.Backdrop = New GrapeCity.ActiveReports.Chart.BackdropItem(CType(0, GrapeCity.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.White, CType(1, GrapeCity.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(0, GrapeCity.ActiveReports.Chart.Graphics.PicturePutStyle))
    linechartarea1.Border = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
    linechartarea1.Light = New GrapeCity.ActiveReports.Chart.Light(New GrapeCity.ActiveReports.Chart.Graphics.Point3d(10.0!, 40.0!, 20.0!), CType(1, GrapeCity.ActiveReports.Chart.LightType), 0.3!)
    linechartarea1.Name = "defaultArea"
    linechartarea1.Projection = New GrapeCity.ActiveReports.Chart.Projection(CType(1, GrapeCity.ActiveReports.Chart.Graphics.ProjectionType), 0.0!, 0.0!, 0.0!, 45.0!)
    Me.graf.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {linechartarea1})
    Me.graf.ChartBorder = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
    Me.graf.ColorPalette = CType(10, GrapeCity.ActiveReports.Chart.ColorPalette)
    Me.graf.Height = 4.72441!
    Me.graf.Left = 0!
    Me.graf.Name = "graf"
    series1.AxisX = axis1
    series1.AxisY = axis3
    series1.ChartArea = linechartarea1
    series1.ColorPalette = CType(10, GrapeCity.ActiveReports.Chart.ColorPalette)
    series1.Legend = Nothing
    series1.LegendText = ""
    series1.Name = "Series1"
    series1.Properties = New GrapeCity.ActiveReports.Chart.CustomProperties(New GrapeCity.ActiveReports.Chart.KeyValuePair() {New GrapeCity.ActiveReports.Chart.KeyValuePair("ExplodeFactor", CType(0.1!, Single)), New GrapeCity.ActiveReports.Chart.KeyValuePair("HoleSize", CType(0.0!, Single))})
    series1.Type = CType(13, GrapeCity.ActiveReports.Chart.ChartType)
    series1.ValueMembersY = "CELKEM"
    series1.ValueMemberX = "PRAJM"
    Me.graf.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {series1})
    title1.Alignment = CType(1, GrapeCity.ActiveReports.Chart.Alignment)
    title1.Border = New GrapeCity.ActiveReports.Chart.Border(New GrapeCity.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, CType(0, GrapeCity.ActiveReports.Chart.Graphics.LineStyle)), 0, System.Drawing.Color.Black)
    title1.DockArea = Nothing
    title1.Font = New GrapeCity.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold))
    title1.Name = "header"
    title1.Text = "Graf přehledu péče dle pečovatelů"
    Me.graf.Titles.AddRange(New GrapeCity.ActiveReports.Chart.Title() {title1})
    Me.graf.Top = 0!
    Me.graf.UIOptions = CType(4, GrapeCity.ActiveReports.Chart.UIOptions)
    Me.graf.Width = 7.086611!
    '
    'PageHeader1
    '
    Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblOkrsek, Me.lblCena})
    Me.PageHeader1.Height = 0.2362205!
    Me.PageHeader1.Name = "PageHeader1"
    '
    'lblOkrsek
    '
    Me.lblOkrsek.Height = 0.2362205!
    Me.lblOkrsek.HyperLink = Nothing
    Me.lblOkrsek.Left = 0!
    Me.lblOkrsek.Name = "lblOkrsek"
    Me.lblOkrsek.Style = "font-weight: bold; vertical-align: middle"
    Me.lblOkrsek.Tag = "C"
    Me.lblOkrsek.Text = "Pečovatel(-ka)"
    Me.lblOkrsek.Top = 0!
    Me.lblOkrsek.Width = 1.574803!
    '
    'lblCena
    '
    Me.lblCena.Height = 0.2362205!
    Me.lblCena.HyperLink = Nothing
    Me.lblCena.Left = 3.575984!
    Me.lblCena.Name = "lblCena"
    Me.lblCena.Style = "font-weight: bold; text-align: right; vertical-align: middle"
    Me.lblCena.Tag = "C"
    Me.lblCena.Text = "Celkem"
    Me.lblCena.Top = 0!
    Me.lblCena.Width = 1.533465!
    '
    'PageFooter
    '
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
    Me.PageFooter.Height = 0.1574803!
    Me.PageFooter.Name = "PageFooter"
    '
    'ReportInfo1
    '
    Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
    Me.ReportInfo1.Height = 0.1574803!
    Me.ReportInfo1.Left = 4.72126!
    Me.ReportInfo1.Name = "ReportInfo1"
    Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
    Me.ReportInfo1.Top = 0!
    Me.ReportInfo1.Width = 2.362205!
    '
    'lblZapati
    '
    Me.lblZapati.Height = 0.1574803!
    Me.lblZapati.HyperLink = Nothing
    Me.lblZapati.Left = 0!
    Me.lblZapati.Name = "lblZapati"
    Me.lblZapati.Style = "font-size: 8.25pt"
    Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
    Me.lblZapati.Top = 0!
    Me.lblZapati.Width = 2.362205!
    '
    'ReportInfo2
    '
    Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
    Me.ReportInfo2.Height = 0.1574803!
    Me.ReportInfo2.Left = 2.362205!
    Me.ReportInfo2.Name = "ReportInfo2"
    Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
    Me.ReportInfo2.Top = 0!
    Me.ReportInfo2.Width = 2.359055!
    '
    'rptGrafPecePecovatele
    '
    Me.MasterReport = False
    Me.PageSettings.Margins.Bottom = 0.5902778!
    Me.PageSettings.Margins.Left = 0.5902778!
    Me.PageSettings.Margins.Right = 0.5902778!
    Me.PageSettings.Margins.Top = 0.5902778!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 7.086611!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader1)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.ShowParameterUI = False
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                "l; font-size: 10pt; color: Black", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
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
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
End Class
