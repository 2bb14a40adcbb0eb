<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPokladna
	Inherits clsWelberioSeasonReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtDATUM As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtPopis As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtCASTKA As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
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
	Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents grpPocatek As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Public WithEvents lblPocStav As GrapeCity.ActiveReports.SectionReportModel.Label

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPokladna))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtDATUM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtPopis = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtCASTKA = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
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
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.grpPocatek = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.lblPocStav = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		CType(Me.txtDATUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPopis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCASTKA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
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
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPocStav, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0.0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDATUM, Me.txtPopis, Me.txtPRAJM, Me.txtCASTKA, Me.txtCelkem, Me.TextBox1, Me.TextBox2})
		Me.Detail.Height = (0.2362205!)
		Me.Detail.Name = "Detail"
		'
		'txtDATUM
		'
		Me.txtDATUM.DataField = "DATUM"
		Me.txtDATUM.Height = 0.2362205!
		Me.txtDATUM.Left = 0.0!
		Me.txtDATUM.Name = "txtDATUM"
		Me.txtDATUM.OutputFormat = resources.GetString("txtDATUM.OutputFormat")
		Me.txtDATUM.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
		Me.txtDATUM.Text = "DATUM"
		Me.txtDATUM.Top = 0.0!
		Me.txtDATUM.Width = 0.7086611!
		'
		'txtPopis
		'
		Me.txtPopis.DataField = "POPIS"
		Me.txtPopis.Height = 0.2362205!
		Me.txtPopis.Left = 3.937008!
		Me.txtPopis.Name = "txtPopis"
		Me.txtPopis.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
		Me.txtPopis.Text = "POPIS"
		Me.txtPopis.Top = 0.0!
		Me.txtPopis.Width = 1.338583!
		'
		'txtPRAJM
		'
		Me.txtPRAJM.DataField = "PRAJM"
		Me.txtPRAJM.Height = 0.2362205!
		Me.txtPRAJM.Left = 0.7086611!
		Me.txtPRAJM.Name = "txtPRAJM"
		Me.txtPRAJM.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
		Me.txtPRAJM.Text = "PRAJM"
		Me.txtPRAJM.Top = 0.0!
		Me.txtPRAJM.Width = 1.496063!
		'
		'txtCASTKA
		'
		Me.txtCASTKA.DataField = "CASTKA"
		Me.txtCASTKA.Height = 0.2362205!
		Me.txtCASTKA.Left = 5.27559!
		Me.txtCASTKA.Name = "txtCASTKA"
		Me.txtCASTKA.OutputFormat = resources.GetString("txtCASTKA.OutputFormat")
		Me.txtCASTKA.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.txtCASTKA.Text = "CASTKA"
		Me.txtCASTKA.Top = 0.0!
		Me.txtCASTKA.Width = 0.8661417!
		'
		'txtCelkem
		'
		Me.txtCelkem.DistinctField = "10"
		Me.txtCelkem.Height = 0.2362205!
		Me.txtCelkem.Left = 6.141732!
		Me.txtCelkem.Name = "txtCelkem"
		Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
		Me.txtCelkem.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
		Me.txtCelkem.Text = "CELKEM"
		Me.txtCelkem.Top = 0.0!
		Me.txtCelkem.Width = 0.944882!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "OBDOBI"
		Me.TextBox1.Height = 0.2362205!
		Me.TextBox1.Left = 2.913386!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
		Me.TextBox1.Text = "OBDOBI"
		Me.TextBox1.Top = 0.0!
		Me.TextBox1.Width = 1.023622!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "OSCIS"
		Me.TextBox2.Height = 0.2362205!
		Me.TextBox2.Left = 2.283465!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
		Me.TextBox2.Text = "OSCIS"
		Me.TextBox2.Top = 0.0!
		Me.TextBox2.Width = 0.6299215!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0.0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.Height = 0.0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label12, Me.lblFiltr, Me.Label15, Me.Label16, Me.Label2, Me.Label3})
		Me.PageHeader.Height = (0.90625!)
		Me.PageHeader.Name = "PageHeader"
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.2362205!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; ddo-char-set: 238"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Datum"
		Me.Label1.Top = 0.5511812!
		Me.Label1.Width = 0.7086611!
		'
		'Line1
		'
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.0!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.4923611!
		Me.Line1.Width = 7.086805!
		Me.Line1.X1 = 0.0!
		Me.Line1.X2 = 7.086805!
		Me.Line1.Y1 = 0.4923611!
		Me.Line1.Y2 = 0.4923611!
		'
		'lblNadpis
		'
		Me.lblNadpis.ClassName = "Heading1"
		Me.lblNadpis.Height = 0.2951389!
		Me.lblNadpis.HyperLink = Nothing
		Me.lblNadpis.Left = 0.0!
		Me.lblNadpis.Name = "lblNadpis"
		Me.lblNadpis.Style = ""
		Me.lblNadpis.Text = "Pokladna"
		Me.lblNadpis.Top = 0.0!
		Me.lblNadpis.Width = 5.610417!
		'
		'Line2
		'
		Me.Line2.Height = 0.0!
		Me.Line2.Left = 0.0!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.8861111!
		Me.Line2.Width = 7.086805!
		Me.Line2.X1 = 0.0!
		Me.Line2.X2 = 7.086805!
		Me.Line2.Y1 = 0.8861111!
		Me.Line2.Y2 = 0.8861111!
		'
		'Label5
		'
		Me.Label5.ClassName = "Heading2"
		Me.Label5.Height = 0.2362205!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0.7086611!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-" & _
			"char-set: 238"
		Me.Label5.Tag = "C"
		Me.Label5.Text = "Strávník"
		Me.Label5.Top = 0.5511812!
		Me.Label5.Width = 1.338583!
		'
		'Field3
		'
		Me.Field3.Height = 0.1965278!
		Me.Field3.Left = 10.23611!
		Me.Field3.Name = "Field3"
		Me.Field3.Style = "text-align: right"
		Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
		Me.Field3.Text = "999"
		Me.Field3.Top = 0.0!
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
		Me.Field4.Top = 0.0!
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
		Me.Label6.Top = 0.0!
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
		Me.Label7.Top = 0.0!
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
		Me.Field5.Top = 0.0!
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
		Me.Field6.Top = 0.0!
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
		Me.Label8.Top = 0.0!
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
		Me.Label9.Top = 0.0!
		Me.Label9.Width = 0.5902778!
		'
		'Label12
		'
		Me.Label12.ClassName = "Heading2"
		Me.Label12.Height = 0.2362205!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 6.220472!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; ver" & _
			"tical-align: middle; ddo-char-set: 238"
		Me.Label12.Tag = "C"
		Me.Label12.Text = "Celkem"
		Me.Label12.Top = 0.5511812!
		Me.Label12.Width = 0.8661417!
		'
		'lblFiltr
		'
		Me.lblFiltr.Height = 0.1972222!
		Me.lblFiltr.HyperLink = Nothing
		Me.lblFiltr.Left = 0.0!
		Me.lblFiltr.MultiLine = False
		Me.lblFiltr.Name = "lblFiltr"
		Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
		Me.lblFiltr.Text = Nothing
		Me.lblFiltr.Top = 0.2951389!
		Me.lblFiltr.Width = 7.086805!
		'
		'Label15
		'
		Me.Label15.ClassName = "Heading2"
		Me.Label15.Height = 0.2362205!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 3.937008!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-" & _
			"char-set: 238"
		Me.Label15.Tag = "C"
		Me.Label15.Text = "Operace"
		Me.Label15.Top = 0.5511812!
		Me.Label15.Width = 1.259842!
		'
		'Label16
		'
		Me.Label16.ClassName = "Heading2"
		Me.Label16.Height = 0.2362205!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 5.27559!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; ver" & _
			"tical-align: middle; ddo-char-set: 238"
		Me.Label16.Tag = "C"
		Me.Label16.Text = "Částka"
		Me.Label16.Top = 0.5511812!
		Me.Label16.Width = 0.7874014!
		'
		'Label2
		'
		Me.Label2.ClassName = "Heading2"
		Me.Label2.Height = 0.2362205!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 2.913386!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-c" & _
			"har-set: 238"
		Me.Label2.Tag = "C"
		Me.Label2.Text = "Na / Za"
		Me.Label2.Top = 0.5511812!
		Me.Label2.Width = 1.023622!
		'
		'Label3
		'
		Me.Label3.ClassName = "Heading2"
		Me.Label3.Height = 0.2362205!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 2.283465!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-c" & _
			"har-set: 238"
		Me.Label3.Tag = "C"
		Me.Label3.Text = "Os. č."
		Me.Label3.Top = 0.5511812!
		Me.Label3.Width = 0.551181!
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
		Me.PageFooter.Height = (0.1574803!)
		Me.PageFooter.Name = "PageFooter"
		'
		'ReportInfo1
		'
		Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
		Me.ReportInfo1.Height = 0.1574803!
		Me.ReportInfo1.Left = 4.72126!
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
		'ReportInfo2
		'
		Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
		Me.ReportInfo2.Height = 0.1574803!
		Me.ReportInfo2.Left = 2.362205!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
		Me.ReportInfo2.Top = 0.0!
		Me.ReportInfo2.Width = 2.359055!
		'
		'grpPocatek
		'
		Me.grpPocatek.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPocStav, Me.Label17})
		Me.grpPocatek.Height = (0.1979167!)
		Me.grpPocatek.Name = "grpPocatek"
		'
		'lblPocStav
		'
		Me.lblPocStav.Height = 0.2362205!
		Me.lblPocStav.HyperLink = Nothing
		Me.lblPocStav.Left = 5.275591!
		Me.lblPocStav.Name = "lblPocStav"
		Me.lblPocStav.Style = "text-align: right"
		Me.lblPocStav.Text = Nothing
		Me.lblPocStav.Top = 0.0!
		Me.lblPocStav.Width = 1.811023!
		'
		'Label17
		'
		Me.Label17.ClassName = "Heading2"
		Me.Label17.Height = 0.1965278!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 0.0!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label17.Text = "Zůstatek z předchozího období"
		Me.Label17.Top = 0.0!
		Me.Label17.Width = 2.75625!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Height = 0.25!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'rptPokladna
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = ""
		OleDBDataSource1.SQL = ""
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = (0.5902778!)
		Me.PageSettings.Margins.Left = (0.5902778!)
		Me.PageSettings.Margins.Right = (0.5902778!)
		Me.PageSettings.Margins.Top = (0.5902778!)
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = (11.69291!)
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = (8.268056!)
		Me.PrintWidth = 7.086611!
		Me.Script = "Sub ActiveReport_ReportStart" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "End Sub"
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.grpPocatek)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
					"ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
					"238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f" & _
					"ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
					"238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
					"ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
					"238", "Heading3", "Normal"))
		CType(Me.txtDATUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPopis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCASTKA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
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
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPocStav, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
End Class
