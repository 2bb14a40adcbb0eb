<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDobaKontrol
	Inherits clsWelberioSeasonReport
	Implements ICloneable

	Public Sub New()
		MyBase.New()
		InitializeComponent
	End Sub

	Protected Overloads Overrides Sub Dispose(ByVal disposing As System.Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDobaKontrol))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtJMENO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtDuchod = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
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
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		CType(Me.txtPRIJMENI,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtJMENO,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtDuchod,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Field3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Field4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Field5,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Field6,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.lblFiltr,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.lblZapati,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.ReportInfo3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtJMENO, Me.txtDuchod})
		Me.Detail.Height = 0.1981026!
		Me.Detail.Name = "Detail"
		'
		'txtPRIJMENI
		'
		Me.txtPRIJMENI.DataField = "PROVEDL"
		Me.txtPRIJMENI.Height = 0.1965278!
		Me.txtPRIJMENI.Left = 0!
		Me.txtPRIJMENI.Name = "txtPRIJMENI"
		Me.txtPRIJMENI.Text = "PROVEDL"
		Me.txtPRIJMENI.Top = 0!
		Me.txtPRIJMENI.Width = 2.087401!
		'
		'txtJMENO
		'
		Me.txtJMENO.DataField = "POCET"
		Me.txtJMENO.Height = 0.1965278!
		Me.txtJMENO.Left = 2.238189!
		Me.txtJMENO.Name = "txtJMENO"
		Me.txtJMENO.Style = "text-align: right"
		Me.txtJMENO.Text = "POCET"
		Me.txtJMENO.Top = 0.001574803!
		Me.txtJMENO.Width = 1.180556!
		'
		'txtDuchod
		'
		Me.txtDuchod.DataField = "DOBA"
		Me.txtDuchod.Height = 0.1965278!
		Me.txtDuchod.Left = 3.517356!
		Me.txtDuchod.Name = "txtDuchod"
		Me.txtDuchod.Style = "text-align: right"
		Me.txtDuchod.Text = "DOBA"
		Me.txtDuchod.Top = 0.001574803!
		Me.txtDuchod.Width = 1.279861!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label4, Me.TextBox1, Me.TextBox2})
		Me.ReportFooter.Height = 0.3024333!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0!
		Me.Line3.LineWeight = 2!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0!
		Me.Line3.Width = 7.086805!
		Me.Line3.X1 = 0!
		Me.Line3.X2 = 7.086805!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0!
		'
		'Label4
		'
		Me.Label4.ClassName = "Heading2"
		Me.Label4.Height = 0.1972222!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label4.Tag = "C"
		Me.Label4.Text = "Celkem"
		Me.Label4.Top = 0.1043307!
		Me.Label4.Width = 2.087401!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "POCET"
		Me.TextBox1.Height = 0.1965278!
		Me.TextBox1.Left = 2.238189!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "text-align: right"
		Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox1.Text = "POCET"
		Me.TextBox1.Top = 0.1059056!
		Me.TextBox1.Width = 1.180556!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "DOBA"
		Me.TextBox2.Height = 0.1965278!
		Me.TextBox2.Left = 3.517323!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "text-align: right"
		Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox2.Text = "DOBA"
		Me.TextBox2.Top = 0.1051181!
		Me.TextBox2.Width = 1.279861!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.Label3, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr})
		Me.PageHeader.Height = 0.90625!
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
		Me.Label1.Text = "Provedl"
		Me.Label1.Top = 0.5902778!
		Me.Label1.Width = 2.087401!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 2!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.5232284!
		Me.Line1.Width = 7.086805!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.086805!
		Me.Line1.Y1 = 0.5232284!
		Me.Line1.Y2 = 0.5232284!
		'
		'Label2
		'
		Me.Label2.ClassName = "Heading1"
		Me.Label2.Height = 0.2951389!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = ""
		Me.Label2.Text = "Počet a doba záznamů"
		Me.Label2.Top = 0!
		Me.Label2.Width = 5.019444!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.8861111!
		Me.Line2.Width = 7.086805!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.086805!
		Me.Line2.Y1 = 0.8861111!
		Me.Line2.Y2 = 0.8861111!
		'
		'Label3
		'
		Me.Label3.ClassName = "Heading2"
		Me.Label3.Height = 0.1972222!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 2.238189!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
		Me.Label3.Tag = "C"
		Me.Label3.Text = "Počet"
		Me.Label3.Top = 0.5901575!
		Me.Label3.Width = 1.180556!
		'
		'Label5
		'
		Me.Label5.ClassName = "Heading2"
		Me.Label5.Height = 0.1972222!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 3.517356!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
		Me.Label5.Tag = "C"
		Me.Label5.Text = "Doba (hodin)"
		Me.Label5.Top = 0.5901575!
		Me.Label5.Width = 1.279861!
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
		Me.lblFiltr.Name = "lblFiltr"
		Me.lblFiltr.Style = ""
		Me.lblFiltr.Text = Nothing
		Me.lblFiltr.Top = 0.2951389!
		Me.lblFiltr.Width = 5.019291!
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.lblZapati, Me.ReportInfo3})
		Me.PageFooter.Height = 0.1574803!
		Me.PageFooter.Name = "PageFooter"
		'
		'ReportInfo2
		'
		Me.ReportInfo2.FormatString = "Strana {PageNumber} z {PageCount}"
		Me.ReportInfo2.Height = 0.1574803!
		Me.ReportInfo2.Left = 4.72441!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
		Me.ReportInfo2.Top = 0!
		Me.ReportInfo2.Width = 2.362205!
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
		Me.ReportInfo3.Width = 2.362204!
		'
		'rptDobaKontrol
		'
		Me.MasterReport = false
		OleDBDataSource1.ConnectionString = ""
		OleDBDataSource1.SQL = ""
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = false
		Me.PageSettings.Margins.Bottom = 0.5902778!
		Me.PageSettings.Margins.Left = 0.5902778!
		Me.PageSettings.Margins.Right = 0.5902778!
		Me.PageSettings.Margins.Top = 0.5902778!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.269444!
		Me.PrintWidth = 7.0875!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol"& _ 
				"d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se"& _ 
				"t: 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f"& _ 
				"ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2"& _ 
				"38", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol"& _ 
				"d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se"& _ 
				"t: 238", "Heading3", "Normal"))
		CType(Me.txtPRIJMENI,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtJMENO,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDuchod,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Field3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Field4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Field5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Field6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblFiltr,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblZapati,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.ReportInfo3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtJMENO As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtDuchod As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
