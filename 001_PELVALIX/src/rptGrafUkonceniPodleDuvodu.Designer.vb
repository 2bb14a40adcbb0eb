<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptGrafUkonceniPodleDuvodu
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptGrafUkonceniPodleDuvodu))
        Dim ChartArea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea
        Dim Axis1 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Axis2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Axis3 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Axis4 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Axis5 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
        Dim Series1 As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series
        Dim Title1 As GrapeCity.ActiveReports.Chart.Title = New GrapeCity.ActiveReports.Chart.Title
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCelkem = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.graf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.txtCelkem})
        Me.Detail.Height = 0.2347222!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NAZEV"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "Okrsek"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.574803!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEM"
        Me.txtCelkem.Height = 0.2362205!
        Me.txtCelkem.Left = 1.732284!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "text-align: right"
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 1.574803!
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
        Me.lblNadpis.Text = "Rok"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 6.692914!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.graf})
        Me.ReportFooter.Height = 4.92126!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'graf
        '
        Me.graf.AutoRefresh = True
        Me.graf.BackdropOptions = resources.GetString("graf.BackdropOptions")
        CType(Axis1, GrapeCity.ActiveReports.Chart.AxisBase).Xml = resources.GetString("Axis1.Xml")
        CType(Axis2, GrapeCity.ActiveReports.Chart.AxisBase).Xml = resources.GetString("Axis2.Xml")
        CType(Axis3, GrapeCity.ActiveReports.Chart.AxisBase).Xml = resources.GetString("Axis3.Xml")
        CType(Axis4, GrapeCity.ActiveReports.Chart.AxisBase).Xml = resources.GetString("Axis4.Xml")
        CType(Axis5, GrapeCity.ActiveReports.Chart.AxisBase).Xml = resources.GetString("Axis5.Xml")
        ChartArea1.Axes.AddRange(New GrapeCity.ActiveReports.Chart.AxisBase() {Axis1, Axis2, Axis3, Axis4, Axis5})
        CType(ChartArea1, GrapeCity.ActiveReports.Chart.DrawCustomizableComponent).Name = "defaultArea"
        ChartArea1.Xml = resources.GetString("ChartArea1.Xml")
        Me.graf.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {ChartArea1})
        Me.graf.ChartBorderOptions = resources.GetString("graf.ChartBorderOptions")
        Me.graf.ColorPalette = GrapeCity.ActiveReports.Chart.ColorPalette.OliveGreen
        Me.graf.GridLayoutOptions = "<GrapeCity.ActiveReports.Chart.GridLayout><Columns>1</Columns><Rows>1</Rows></Gra" &
    "peCity.ActiveReports.Chart.GridLayout>"
        Me.graf.Height = 4.72441!
        Me.graf.Left = 0!
        Me.graf.Name = "graf"
        Series1.AxisX = CType(Axis1, GrapeCity.ActiveReports.Chart.AxisBase)
        Series1.AxisY = CType(Axis3, GrapeCity.ActiveReports.Chart.AxisBase)
        Series1.ChartArea = ChartArea1
        Series1.Legend = Nothing
        Series1.Name = "Series1"
        Series1.Xml = resources.GetString("Series1.Xml")
        Me.graf.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {Series1})
        Title1.DockArea = Nothing
        Title1.Name = "header"
        Title1.Xml = resources.GetString("Title1.Xml")
        Me.graf.Titles.AddRange(New GrapeCity.ActiveReports.Chart.Title() {Title1})
        Me.graf.Top = 0.1968504!
        Me.graf.UIOptions = GrapeCity.ActiveReports.Chart.UIOptions.ForceHitTesting
        Me.graf.Width = 7.086611!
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
        Me.lblOkrsek.Left = 0!
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Style = "font-weight: bold; vertical-align: middle"
        Me.lblOkrsek.Tag = "C"
        Me.lblOkrsek.Text = "Důvod"
        Me.lblOkrsek.Top = 0!
        Me.lblOkrsek.Width = 1.574803!
        '
        'lblCena
        '
        Me.lblCena.Height = 0.2362205!
        Me.lblCena.HyperLink = Nothing
        Me.lblCena.Left = 1.732284!
        Me.lblCena.Name = "lblCena"
        Me.lblCena.Style = "font-weight: bold; text-align: right; vertical-align: middle"
        Me.lblCena.Tag = "C"
        Me.lblCena.Text = "Počet"
        Me.lblCena.Top = 0!
        Me.lblCena.Width = 1.574803!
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
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0!
        Me.ReportInfo3.Width = 2.359055!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCelkemSum, Me.lblCelkem})
        Me.GroupFooter1.Height = 0.25!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.DataField = "CELKEM"
        Me.txtCelkemSum.Height = 0.2362205!
        Me.txtCelkemSum.Left = 1.732283!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = resources.GetString("txtCelkemSum.OutputFormat")
        Me.txtCelkemSum.Style = "text-align: right"
        Me.txtCelkemSum.SummaryGroup = "GroupHeader1"
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Top = 0!
        Me.txtCelkemSum.Width = 1.574803!
        '
        'lblCelkem
        '
        Me.lblCelkem.Height = 0.2362205!
        Me.lblCelkem.HyperLink = Nothing
        Me.lblCelkem.Left = 0!
        Me.lblCelkem.Name = "lblCelkem"
        Me.lblCelkem.Style = "font-weight: bold; text-align: left; vertical-align: middle"
        Me.lblCelkem.Tag = "C"
        Me.lblCelkem.Text = "Celkem:"
        Me.lblCelkem.Top = 1.377953E-02!
        Me.lblCelkem.Width = 1.574803!
        '
        'rptGrafUkonceniPodleDuvodu
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086611!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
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
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.graf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCelkem As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
