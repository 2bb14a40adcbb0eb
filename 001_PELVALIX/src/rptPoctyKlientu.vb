Imports System.ComponentModel

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPoctyKlientu
Inherits clsWelberioReport
#Region "Inicializace komponent"

	''' <summary>
	''' The layout is built by InitializeComponent before the base-class flag
	''' muzuBarvitRadkyZprincipu is set to False, so this report always ends with that flag off,
	''' whatever the designer code did.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Active Reports Designer
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

		muzuBarvitRadkyZprincipu = False
	End Sub

	''' <summary>
	''' Only the base class disposes; this class releases nothing of its own.
	''' </summary>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'This method is required by the Active Reports designer
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPoctyKlientu))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.grpGraf = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Field16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnCount = 2
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field11, Me.Field12, Me.Field13})
		Me.Detail.Height = 0.1979167!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'Field11
		'
		Me.Field11.DataField = "MESIC"
		Me.Field11.Height = 0.1965278!
		Me.Field11.Left = 0!
		Me.Field11.Name = "Field11"
		Me.Field11.Text = "MESIC"
		Me.Field11.Top = 0!
		Me.Field11.Width = 0.7875!
		'
		'Field12
		'
		Me.Field12.DataField = "PLATICICH"
		Me.Field12.Height = 0.1965278!
		Me.Field12.Left = 1.082639!
		Me.Field12.Name = "Field12"
		Me.Field12.Style = "text-align: right"
		Me.Field12.Text = "PLATICICH"
		Me.Field12.Top = 0!
		Me.Field12.Width = 0.8861111!
		'
		'Field13
		'
		Me.Field13.DataField = "POCET"
		Me.Field13.Height = 0.1965278!
		Me.Field13.Left = 2.066667!
		Me.Field13.Name = "Field13"
		Me.Field13.Style = "text-align: right"
		Me.Field13.Text = "CELKEM"
		Me.Field13.Top = 0!
		Me.Field13.Width = 0.8861111!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label13})
		Me.PageHeader.Height = 0.8930556!
		Me.PageHeader.Name = "PageHeader"
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.1972222!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Měsíc"
		Me.Label1.Top = 0.5902778!
		Me.Label1.Width = 0.7875!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.4923611!
		Me.Line1.Width = 7.086805!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.086805!
		Me.Line1.Y1 = 0.4923611!
		Me.Line1.Y2 = 0.4923611!
		'
		'lblNadpis
		'
		Me.lblNadpis.ClassName = "Heading1"
		Me.lblNadpis.Height = 0.2951389!
		Me.lblNadpis.HyperLink = Nothing
		Me.lblNadpis.Left = 0!
		Me.lblNadpis.Name = "lblNadpis"
		Me.lblNadpis.Style = ""
		Me.lblNadpis.Text = "Počty klientů v jednotlivých měsících roku"
		Me.lblNadpis.Top = 0!
		Me.lblNadpis.Width = 5.610417!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.8861111!
		Me.Line2.Width = 7.086805!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.086805!
		Me.Line2.Y1 = 0.8861111!
		Me.Line2.Y2 = 0.8861111!
		'
		'Label5
		'
		Me.Label5.ClassName = "Heading2"
		Me.Label5.Height = 0.1972222!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 1.082639!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
		Me.Label5.Tag = "C"
		Me.Label5.Text = "Platících"
		Me.Label5.Top = 0.5902778!
		Me.Label5.Width = 0.8861111!
		'
		'Field3
		'
		Me.Field3.Height = 0.1965278!
		Me.Field3.Left = 10.23611!
		Me.Field3.Name = "Field3"
		Me.Field3.Style = "text-align: right"
		Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.Field3.Text = "999"
		Me.Field3.Top = 0!
		Me.Field3.Width = 0.2951389!
		'
		'Field4
		'
		Me.Field4.Height = 0.1965278!
		Me.Field4.Left = 9.74375!
		Me.Field4.Name = "Field4"
		Me.Field4.Style = "text-align: right"
		Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.Field4.Text = "999"
		Me.Field4.Top = 0!
		Me.Field4.Width = 0.2958333!
		'
		'Label6
		'
		Me.Label6.Height = 0.1965278!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 10.03958!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "text-align: center"
		Me.Label6.Text = "z"
		Me.Label6.Top = 0!
		Me.Label6.Width = 0.1965278!
		'
		'Label7
		'
		Me.Label7.Height = 0.1965278!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 9.153472!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "text-align: right"
		Me.Label7.Text = "Strana"
		Me.Label7.Top = 0!
		Me.Label7.Width = 0.5902778!
		'
		'Field5
		'
		Me.Field5.Height = 0.1965278!
		Me.Field5.Left = 10.23611!
		Me.Field5.Name = "Field5"
		Me.Field5.Style = "text-align: right"
		Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.Field5.Text = "999"
		Me.Field5.Top = 0!
		Me.Field5.Width = 0.2951389!
		'
		'Field6
		'
		Me.Field6.Height = 0.1965278!
		Me.Field6.Left = 9.74375!
		Me.Field6.Name = "Field6"
		Me.Field6.Style = "text-align: right"
		Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.Field6.Text = "999"
		Me.Field6.Top = 0!
		Me.Field6.Width = 0.2958333!
		'
		'Label8
		'
		Me.Label8.Height = 0.1965278!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 10.03958!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "text-align: center"
		Me.Label8.Text = "z"
		Me.Label8.Top = 0!
		Me.Label8.Width = 0.1965278!
		'
		'Label9
		'
		Me.Label9.Height = 0.1965278!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 9.153472!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "text-align: right"
		Me.Label9.Text = "Strana"
		Me.Label9.Top = 0!
		Me.Label9.Width = 0.5902778!
		'
		'lblFiltr
		'
		Me.lblFiltr.Height = 0.1972222!
		Me.lblFiltr.HyperLink = Nothing
		Me.lblFiltr.Left = 0!
		Me.lblFiltr.MultiLine = False
		Me.lblFiltr.Name = "lblFiltr"
		Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
		Me.lblFiltr.Text = Nothing
		Me.lblFiltr.Top = 0.2951389!
		Me.lblFiltr.Width = 7.086805!
		'
		'Label13
		'
		Me.Label13.ClassName = "Heading2"
		Me.Label13.Height = 0.1972222!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 2.066667!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
		Me.Label13.Tag = "C"
		Me.Label13.Text = "Celkem"
		Me.Label13.Top = 0.5902778!
		Me.Label13.Width = 0.8861111!
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo3})
		Me.PageFooter.Height = 0.1574803!
		Me.PageFooter.Name = "PageFooter"
		'
		'GroupHeader
		'
		Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field10})
		Me.GroupHeader.DataField = "OKRSEK"
		Me.GroupHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
		Me.GroupHeader.Height = 0.1965278!
		Me.GroupHeader.KeepTogether = True
		Me.GroupHeader.Name = "GroupHeader"
		'
		'Field10
		'
		Me.Field10.DataField = "NAZEV"
		Me.Field10.Height = 0.1965278!
		Me.Field10.Left = 0!
		Me.Field10.Name = "Field10"
		Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
		Me.Field10.Style = "font-weight: bold"
		Me.Field10.Text = "NAZEV"
		Me.Field10.Top = 0!
		Me.Field10.Width = 1.96875!
		'
		'grpGraf
		'
		Me.grpGraf.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field17, Me.Field16, Me.Field15, Me.Field14, Me.Label12, Me.Line3, Me.Label14})
		Me.grpGraf.Height = 0.5416667!
		Me.grpGraf.Name = "grpGraf"
		'
		'Label12
		'
		Me.Label12.ClassName = "Heading2"
		Me.Label12.Height = 0.1965278!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 0!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label12.Tag = "C"
		Me.Label12.Text = "Celkem"
		Me.Label12.Top = 0!
		Me.Label12.Width = 0.7875!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0!
		Me.Line3.Width = 2.952778!
		Me.Line3.X1 = 0!
		Me.Line3.X2 = 2.952778!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0!
		'
		'Field14
		'
		Me.Field14.DataField = "PLATICICH"
		Me.Field14.Height = 0.1965278!
		Me.Field14.Left = 1.082639!
		Me.Field14.Name = "Field14"
		Me.Field14.Style = "text-align: right"
		Me.Field14.SummaryGroup = "GroupHeader"
		Me.Field14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field14.Text = "PLATICICH"
		Me.Field14.Top = 0!
		Me.Field14.Width = 0.8861111!
		'
		'Field15
		'
		Me.Field15.DataField = "POCET"
		Me.Field15.Height = 0.1965278!
		Me.Field15.Left = 2.066667!
		Me.Field15.Name = "Field15"
		Me.Field15.Style = "text-align: right"
		Me.Field15.SummaryGroup = "GroupHeader"
		Me.Field15.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field15.Text = "CELKEM"
		Me.Field15.Top = 0!
		Me.Field15.Width = 0.8861111!
		'
		'Label14
		'
		Me.Label14.ClassName = "Heading2"
		Me.Label14.Height = 0.1972222!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 0!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label14.Tag = "C"
		Me.Label14.Text = "Průměr"
		Me.Label14.Top = 0.1965278!
		Me.Label14.Width = 0.7875!
		'
		'Field16
		'
		Me.Field16.DataField = "PLATICICH"
		Me.Field16.Height = 0.1972222!
		Me.Field16.Left = 1.082639!
		Me.Field16.Name = "Field16"
		Me.Field16.OutputFormat = resources.GetString("Field16.OutputFormat")
		Me.Field16.Style = "text-align: right"
		Me.Field16.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
		Me.Field16.SummaryGroup = "GroupHeader"
		Me.Field16.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field16.Text = "PLATICICH"
		Me.Field16.Top = 0.1965278!
		Me.Field16.Width = 0.8861111!
		'
		'Field17
		'
		Me.Field17.DataField = "POCET"
		Me.Field17.Height = 0.1972222!
		Me.Field17.Left = 2.066667!
		Me.Field17.Name = "Field17"
		Me.Field17.OutputFormat = resources.GetString("Field17.OutputFormat")
		Me.Field17.Style = "text-align: right"
		Me.Field17.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
		Me.Field17.SummaryGroup = "GroupHeader"
		Me.Field17.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field17.Text = "CELKEM"
		Me.Field17.Top = 0.1965278!
		Me.Field17.Width = 0.8861111!
		'
		'ReportInfo1
		'
		Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
		Me.ReportInfo1.Height = 0.1574803!
		Me.ReportInfo1.Left = 4.72441!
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
		Me.ReportInfo3.Width = 2.362992!
		'
		'rptPoctyKlientu
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = ""
		OleDBDataSource1.SQL = ""
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.5902778!
		Me.PageSettings.Margins.Left = 0.5902778!
		Me.PageSettings.Margins.Right = 0.5902778!
		Me.PageSettings.Margins.Top = 0.5902778!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.269444!
		Me.PrintWidth = 7.086615!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.grpGraf)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
						"d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" &
						"t: 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-s" &
						"ize: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
						"d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" &
						"t: 238", "Heading3", "Normal"))
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

	''' <summary>
	''' The detail section has two columns, so a district's months print side by side. The average
	''' rows divide by the detail rows actually present: 10 months totalling 200 give 20, not 200
	''' divided by 12.
	''' </summary>
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	''' <summary>
	''' These detail fields print MESIC, PLATICICH and POCET. Field12 and Field13 share Left and
	''' Width with the header labels Label5 and Label13, so the numbers sit under their headings.
	''' The row ends at 2.066667 + 0.8861111 = 2.952778, which fits within half of the 7.086615
	''' print width (about 3.54), so each of the two detail columns holds a whole row.
	''' </summary>
	Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	''' <summary>
	''' The column headings sit at Top 0.5902778, between the thick Line1 at 0.4923611 and the thin
	''' Line2 at 0.8861111.
	''' </summary>
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' The filter label starts empty and is single-line, so any text assigned to it stays on one
	''' line under the title.
	''' </summary>
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	''' <summary>
	''' Groups break whenever OKRSEK changes between consecutive rows. The data must therefore come
	''' ordered by OKRSEK, or a district appears in several groups and its totals are split.
	''' </summary>
	Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	''' <summary>
	''' The district name is printed once per group, in the group header, using an OutputFormat read
	''' from the resources.
	''' </summary>
	Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' This is the footer of GroupHeader. Field14 to Field17 name "GroupHeader" as their
	''' SummaryGroup, so renaming that section breaks the district totals and averages.
	''' </summary>
	Private WithEvents grpGraf As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	''' <summary>
	''' "Celkem" sits at Top 0 and "Průměr" at 0.1965278, matching the Top of the sum fields and the
	''' average fields beside them.
	''' </summary>
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' Because SummaryRunning is Group, these subtotals start again for each district. For example,
	''' PLATICICH values of 3, 5 and 4 print 12.
	''' </summary>
	Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' The three footer items are each about 2.362 wide and together cover the 7.0866 print width.
	''' The date uses the d.M.yyyy H:mm format.
	''' </summary>
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

#End Region
End Class
