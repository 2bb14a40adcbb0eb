<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPredbeznaObjednavka

	Inherits clsWelberioReport

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Field25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

	'required by Visual Studio designer
	'can be modified using the Visual Studio designer
	'do not modify with the code editor
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPredbeznaObjednavka))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Field25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Field20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Field24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.Field10, Me.Field15, Me.Field16, Me.Field17, Me.Field18, Me.Field19, Me.TextBox1, Me.TextBox2})
		Me.Detail.Height = 0.2361111!
		Me.Detail.Name = "Detail"
		'
		'txtPRAJM
		'
		Me.txtPRAJM.DataField = "CISOBEDA"
		Me.txtPRAJM.Height = 0.2362205!
		Me.txtPRAJM.Left = 0!
		Me.txtPRAJM.Name = "txtPRAJM"
		Me.txtPRAJM.Style = "vertical-align: middle"
		Me.txtPRAJM.Text = "PRAJM"
		Me.txtPRAJM.Top = 0!
		Me.txtPRAJM.Width = 1.968504!
		'
		'Field10
		'
		Me.Field10.DataField = "CELKEM"
		Me.Field10.Height = 0.2362205!
		Me.Field10.Left = 6.377953!
		Me.Field10.Name = "Field10"
		Me.Field10.Style = "text-align: right; vertical-align: middle"
		Me.Field10.Text = "CELKEM"
		Me.Field10.Top = 0!
		Me.Field10.Width = 0.7086611!
		'
		'Field15
		'
		Me.Field15.DataField = "PONDELI"
		Me.Field15.Height = 0.2362205!
		Me.Field15.Left = 1.968504!
		Me.Field15.Name = "Field15"
		Me.Field15.Style = "text-align: right; vertical-align: middle"
		Me.Field15.Text = "pondeli"
		Me.Field15.Top = 0!
		Me.Field15.Width = 0.6299213!
		'
		'Field16
		'
		Me.Field16.DataField = "UTERY"
		Me.Field16.Height = 0.2362205!
		Me.Field16.Left = 2.598425!
		Me.Field16.Name = "Field16"
		Me.Field16.Style = "text-align: right"
		Me.Field16.Text = "utery"
		Me.Field16.Top = 0!
		Me.Field16.Width = 0.6299213!
		'
		'Field17
		'
		Me.Field17.DataField = "STREDA"
		Me.Field17.Height = 0.2362205!
		Me.Field17.Left = 3.228346!
		Me.Field17.Name = "Field17"
		Me.Field17.Style = "text-align: right; vertical-align: middle"
		Me.Field17.Text = "streda"
		Me.Field17.Top = 0!
		Me.Field17.Width = 0.6299213!
		'
		'Field18
		'
		Me.Field18.DataField = "CTVRTEK"
		Me.Field18.Height = 0.2362205!
		Me.Field18.Left = 3.858268!
		Me.Field18.Name = "Field18"
		Me.Field18.Style = "text-align: right; vertical-align: middle"
		Me.Field18.Text = "ctvrtek"
		Me.Field18.Top = 0!
		Me.Field18.Width = 0.6299213!
		'
		'Field19
		'
		Me.Field19.DataField = "PATEK"
		Me.Field19.Height = 0.2362205!
		Me.Field19.Left = 4.48819!
		Me.Field19.Name = "Field19"
		Me.Field19.Style = "text-align: right; vertical-align: middle"
		Me.Field19.Text = "patek"
		Me.Field19.Top = 0!
		Me.Field19.Width = 0.6299213!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "SOBOTA"
		Me.TextBox1.Height = 0.2362205!
		Me.TextBox1.Left = 5.118111!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "text-align: right; vertical-align: middle"
		Me.TextBox1.Text = "sobota"
		Me.TextBox1.Top = 0!
		Me.TextBox1.Width = 0.6299213!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "NEDELE"
		Me.TextBox2.Height = 0.2362205!
		Me.TextBox2.Left = 5.748032!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "text-align: right; vertical-align: middle"
		Me.TextBox2.Text = "nedele"
		Me.TextBox2.Top = 0!
		Me.TextBox2.Width = 0.6299213!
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
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblFiltr})
		Me.PageHeader.Height = 0.5416667!
		Me.PageHeader.Name = "PageHeader"
		'
		'lblNadpis
		'
		Me.lblNadpis.ClassName = "Heading1"
		Me.lblNadpis.Height = 0.2951389!
		Me.lblNadpis.HyperLink = Nothing
		Me.lblNadpis.Left = 0!
		Me.lblNadpis.Name = "lblNadpis"
		Me.lblNadpis.Style = "font-family: Arial"
		Me.lblNadpis.Text = "Týdenní objednávka obědů"
		Me.lblNadpis.Top = 0!
		Me.lblNadpis.Width = 5.610417!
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
		'GroupHeader
		'
		Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field25, Me.Line2, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label12, Me.Label1, Me.Label2, Me.Label3})
		Me.GroupHeader.DataField = "skupina"
		Me.GroupHeader.Height = 0.6368657!
		Me.GroupHeader.Name = "GroupHeader"
		'
		'Field25
		'
		Me.Field25.DataField = "skupina"
		Me.Field25.Height = 0.2362205!
		Me.Field25.Left = 1.102363!
		Me.Field25.Name = "Field25"
		Me.Field25.Text = "skupina"
		Me.Field25.Top = 0!
		Me.Field25.Width = 5.984252!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.6299213!
		Me.Line2.Width = 7.086611!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.086611!
		Me.Line2.Y1 = 0.6299213!
		Me.Line2.Y2 = 0.6299213!
		'
		'Label13
		'
		Me.Label13.ClassName = "Heading2"
		Me.Label13.Height = 0.2362205!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 1.968505!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label13.Tag = "C"
		Me.Label13.Text = "Pondělí"
		Me.Label13.Top = 0.3149607!
		Me.Label13.Width = 0.6299214!
		'
		'Label14
		'
		Me.Label14.ClassName = "Heading2"
		Me.Label14.Height = 0.2362205!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 2.598425!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label14.Tag = "C"
		Me.Label14.Text = "Úterý"
		Me.Label14.Top = 0.3149607!
		Me.Label14.Width = 0.6299215!
		'
		'Label15
		'
		Me.Label15.ClassName = "Heading2"
		Me.Label15.Height = 0.2362205!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 3.228347!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label15.Tag = "C"
		Me.Label15.Text = "Středa"
		Me.Label15.Top = 0.3149607!
		Me.Label15.Width = 0.6299212!
		'
		'Label16
		'
		Me.Label16.ClassName = "Heading2"
		Me.Label16.Height = 0.2362205!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 3.858268!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label16.Tag = "C"
		Me.Label16.Text = "Čtvrtek"
		Me.Label16.Top = 0.3149607!
		Me.Label16.Width = 0.6299213!
		'
		'Label17
		'
		Me.Label17.ClassName = "Heading2"
		Me.Label17.Height = 0.2362205!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 4.48819!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label17.Tag = "C"
		Me.Label17.Text = "Pátek"
		Me.Label17.Top = 0.3149607!
		Me.Label17.Width = 0.6299214!
		'
		'Label18
		'
		Me.Label18.ClassName = "Heading2"
		Me.Label18.Height = 0.2362205!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 6.377953!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label18.Tag = "C"
		Me.Label18.Text = "Celkem"
		Me.Label18.Top = 0.3149607!
		Me.Label18.Width = 0.7086611!
		'
		'Label12
		'
		Me.Label12.ClassName = "Heading2"
		Me.Label12.Height = 0.2362205!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 4.768372E-07!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "font-family: Arial; ddo-char-set: 1"
		Me.Label12.Tag = "C"
		Me.Label12.Text = "Oběd"
		Me.Label12.Top = 0.3149607!
		Me.Label12.Width = 1.968504!
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.2362205!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 4.768372E-07!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: Arial; ddo-char-set: 1"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Skupina tras:"
		Me.Label1.Top = 2.980232E-08!
		Me.Label1.Width = 1.023622!
		'
		'Label2
		'
		Me.Label2.ClassName = "Heading2"
		Me.Label2.Height = 0.2362205!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 5.118111!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label2.Tag = "C"
		Me.Label2.Text = "Sobota"
		Me.Label2.Top = 0.3149607!
		Me.Label2.Width = 0.6299214!
		'
		'Label3
		'
		Me.Label3.ClassName = "Heading2"
		Me.Label3.Height = 0.2362205!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 5.748033!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
		Me.Label3.Tag = "C"
		Me.Label3.Text = "Neděle"
		Me.Label3.Top = 0.3149607!
		Me.Label3.Width = 0.6299214!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field14, Me.Label19, Me.Field20, Me.Field21, Me.Field22, Me.Field23, Me.Field24, Me.Line3, Me.TextBox3, Me.TextBox4})
		Me.GroupFooter1.Height = 0.4159722!
		Me.GroupFooter1.Name = "GroupFooter1"
		Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'Field14
		'
		Me.Field14.DataField = "CELKEM"
		Me.Field14.Height = 0.2362205!
		Me.Field14.Left = 6.377953!
		Me.Field14.Name = "Field14"
		Me.Field14.Style = "font-weight: bold; text-align: right"
		Me.Field14.SummaryGroup = "GroupHeader"
		Me.Field14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field14.Text = "CELKEM"
		Me.Field14.Top = 0.07874014!
		Me.Field14.Width = 0.7086611!
		'
		'Label19
		'
		Me.Label19.ClassName = "Heading2"
		Me.Label19.Height = 0.1965278!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 4.768372E-07!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "font-family: Arial; font-weight: bold; ddo-char-set: 1"
		Me.Label19.Tag = "C"
		Me.Label19.Text = "Celkem"
		Me.Label19.Top = 0.09861114!
		Me.Label19.Width = 1.96875!
		'
		'Field20
		'
		Me.Field20.DataField = "PONDELI"
		Me.Field20.Height = 0.2362205!
		Me.Field20.Left = 1.968504!
		Me.Field20.Name = "Field20"
		Me.Field20.Style = "font-weight: bold; text-align: right"
		Me.Field20.SummaryGroup = "GroupHeader"
		Me.Field20.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field20.Text = "pondeli"
		Me.Field20.Top = 0.07874014!
		Me.Field20.Width = 0.6299212!
		'
		'Field21
		'
		Me.Field21.DataField = "UTERY"
		Me.Field21.Height = 0.2362205!
		Me.Field21.Left = 2.598425!
		Me.Field21.Name = "Field21"
		Me.Field21.Style = "font-weight: bold; text-align: right"
		Me.Field21.SummaryGroup = "GroupHeader"
		Me.Field21.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field21.Text = "utery"
		Me.Field21.Top = 0.07874014!
		Me.Field21.Width = 0.6299213!
		'
		'Field22
		'
		Me.Field22.DataField = "STREDA"
		Me.Field22.Height = 0.2362205!
		Me.Field22.Left = 3.228346!
		Me.Field22.Name = "Field22"
		Me.Field22.Style = "font-weight: bold; text-align: right"
		Me.Field22.SummaryGroup = "GroupHeader"
		Me.Field22.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field22.Text = "streda"
		Me.Field22.Top = 0.07874014!
		Me.Field22.Width = 0.6299214!
		'
		'Field23
		'
		Me.Field23.DataField = "CTVRTEK"
		Me.Field23.Height = 0.2362205!
		Me.Field23.Left = 3.858268!
		Me.Field23.Name = "Field23"
		Me.Field23.Style = "font-weight: bold; text-align: right"
		Me.Field23.SummaryGroup = "GroupHeader"
		Me.Field23.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field23.Text = "ctvrtek"
		Me.Field23.Top = 0.07874014!
		Me.Field23.Width = 0.6299211!
		'
		'Field24
		'
		Me.Field24.DataField = "PATEK"
		Me.Field24.Height = 0.2362205!
		Me.Field24.Left = 4.48819!
		Me.Field24.Name = "Field24"
		Me.Field24.Style = "font-weight: bold; text-align: right"
		Me.Field24.SummaryGroup = "GroupHeader"
		Me.Field24.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field24.Text = "patek"
		Me.Field24.Top = 0.07874014!
		Me.Field24.Width = 0.6299215!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0!
		Me.Line3.Width = 7.086805!
		Me.Line3.X1 = 0!
		Me.Line3.X2 = 7.086805!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0!
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "SOBOTA"
		Me.TextBox3.Height = 0.2362205!
		Me.TextBox3.Left = 5.118111!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "font-weight: bold; text-align: right"
		Me.TextBox3.SummaryGroup = "GroupHeader"
		Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox3.Text = "sobota"
		Me.TextBox3.Top = 0.07874014!
		Me.TextBox3.Width = 0.6299215!
		'
		'TextBox4
		'
		Me.TextBox4.DataField = "NEDELE"
		Me.TextBox4.Height = 0.2362205!
		Me.TextBox4.Left = 5.748032!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Style = "font-weight: bold; text-align: right"
		Me.TextBox4.SummaryGroup = "GroupHeader"
		Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox4.Text = "nedele"
		Me.TextBox4.Top = 0.07874014!
		Me.TextBox4.Width = 0.6299215!
		'
		'rptPredbeznaObjednavka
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
		Me.PageSettings.PaperWidth = 8.268056!
		Me.PrintWidth = 7.086715!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
						"font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
						" 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font" & _
						"-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238" & _
						"", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
						"font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
						" 238", "Heading3", "Normal"))
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class
