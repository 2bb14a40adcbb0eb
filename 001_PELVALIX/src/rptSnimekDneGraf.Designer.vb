<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSnimekDneGraf
	Inherits clsWelberioDailyReport

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the report designer
	'It can be modified using the report designer. 
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSnimekDneGraf))
		Dim ChartArea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea
		Dim Axis1 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
		Dim Axis2 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
		Dim Axis3 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
		Dim Axis4 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
		Dim Axis5 As GrapeCity.ActiveReports.Chart.Axis = New GrapeCity.ActiveReports.Chart.Axis
		Dim Legend1 As GrapeCity.ActiveReports.Chart.Legend = New GrapeCity.ActiveReports.Chart.Legend
		Dim Title1 As GrapeCity.ActiveReports.Chart.Title = New GrapeCity.ActiveReports.Chart.Title
		Dim Title2 As GrapeCity.ActiveReports.Chart.Title = New GrapeCity.ActiveReports.Chart.Title
		Dim Series1 As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series
		Dim Title3 As GrapeCity.ActiveReports.Chart.Title = New GrapeCity.ActiveReports.Chart.Title
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.GrafControl = New GrapeCity.ActiveReports.SectionReportModel.ChartControl
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.subDetailni = New GrapeCity.ActiveReports.SectionReportModel.SubReport
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GrafControl, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0.1!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.TextBox3, Me.TextBox1})
		Me.Detail.Height = 0.2362205!
		Me.Detail.Name = "Detail"
		'
		'txtDatum
		'
		Me.txtDatum.DataField = "DLOUHYNAZEV"
		Me.txtDatum.Height = 0.2362205!
		Me.txtDatum.Left = 0.0!
		Me.txtDatum.Name = "txtDatum"
		Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
		Me.txtDatum.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.txtDatum.Style = "color: Black; font-size: 10pt; vertical-align: middle; ddo-char-set: 1"
		Me.txtDatum.Text = "DLOUHYNAZEV"
		Me.txtDatum.Top = 0.0!
		Me.txtDatum.Width = 7.926001!
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "HODIN"
		Me.TextBox3.Height = 0.2362205!
		Me.TextBox3.Left = 7.926001!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
		Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.TextBox3.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle; ddo-ch" & _
		  "ar-set: 1"
		Me.TextBox3.Text = "HODIN"
		Me.TextBox3.Top = 0.0!
		Me.TextBox3.Width = 1.264!
		'
		'TextBox1
		'
		Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
		Me.TextBox1.DataField = "CENA"
		Me.TextBox1.Height = 0.2362205!
		Me.TextBox1.Left = 9.190001!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.TextBox1.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle; ddo-ch" & _
		  "ar-set: 1"
		Me.TextBox1.Text = "CENA"
		Me.TextBox1.Top = 0.0!
		Me.TextBox1.Width = 1.243!
		'
		'ReportHeader
		'
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblFiltr, Me.GrafControl})
		Me.ReportHeader.Height = 6.660251!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'lblNadpis
		'
		Me.lblNadpis.ClassName = "Heading1"
		Me.lblNadpis.Height = 0.2951389!
		Me.lblNadpis.HyperLink = Nothing
		Me.lblNadpis.Left = 0.0!
		Me.lblNadpis.Name = "lblNadpis"
		Me.lblNadpis.Style = "font-family: Arial; font-size: 12.75pt; ddo-char-set: 1"
		Me.lblNadpis.Text = "Snímek dne"
		Me.lblNadpis.Top = 0.0!
		Me.lblNadpis.Width = 5.610417!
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
		'GrafControl
		'
		Me.GrafControl.AutoRefresh = True
		Me.GrafControl.BackdropOptions = resources.GetString("GrafControl.BackdropOptions")
		Axis1.Xml = resources.GetString("Axis1.Xml")
		Axis2.Xml = resources.GetString("Axis2.Xml")
		Axis3.Xml = resources.GetString("Axis3.Xml")
		Axis4.Xml = resources.GetString("Axis4.Xml")
		Axis5.Xml = resources.GetString("Axis5.Xml")
		ChartArea1.Axes.AddRange(New GrapeCity.ActiveReports.Chart.AxisBase() {Axis1, Axis2, Axis3, Axis4, Axis5})
		ChartArea1.Name = "defaultArea"
		ChartArea1.Xml = resources.GetString("ChartArea1.Xml")
		Me.GrafControl.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {ChartArea1})
		Me.GrafControl.ChartBorderOptions = resources.GetString("GrafControl.ChartBorderOptions")
		Me.GrafControl.ColorPalette = CType(9, GrapeCity.ActiveReports.Chart.ColorPalette)
		Me.GrafControl.GridLayoutOptions = "<GrapeCity.ActiveReports.Chart.GridLayout><Columns>1</Columns><Rows>1</Rows></" & _
		  "GrapeCity.ActiveReports.Chart.GridLayout>"
		Me.GrafControl.Height = 6.056!
		Me.GrafControl.Left = 0.0!
		Legend1.DockArea = ChartArea1
		Title1.DockArea = Nothing
		Title1.Name = ""
		Title1.Xml = resources.GetString("Title1.Xml")
		Legend1.Footer = Title1
		Title2.DockArea = Nothing
		Title2.Name = ""
		Title2.Xml = resources.GetString("Title2.Xml")
		Legend1.Header = Title2
		Legend1.Name = "defaultLegend"
		Legend1.Xml = resources.GetString("Legend1.Xml")
		Me.GrafControl.Legends.AddRange(New GrapeCity.ActiveReports.Chart.Legend() {Legend1})
		Me.GrafControl.Name = "GrafControl"
		Series1.AxisX = Axis1
		Series1.AxisY = Axis3
		Series1.ChartArea = ChartArea1
		Series1.Legend = Legend1
		Series1.Name = "Series1"
		Series1.Xml = resources.GetString("Series1.Xml")
		Me.GrafControl.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {Series1})
		Title3.DockArea = Nothing
		Title3.Name = "header"
		Title3.Xml = resources.GetString("Title3.Xml")
		Me.GrafControl.Titles.AddRange(New GrapeCity.ActiveReports.Chart.Title() {Title3})
		Me.GrafControl.Top = 0.604!
		Me.GrafControl.UIOptions = GrapeCity.ActiveReports.Chart.UIOptions.ForceHitTesting
		Me.GrafControl.Width = 10.433!
		'
		'ReportFooter
		'
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subDetailni})
		Me.ReportFooter.Height = 1.177083!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'subDetailni
		'
		Me.subDetailni.CloseBorder = False
		Me.subDetailni.Height = 1.0!
		Me.subDetailni.Left = 0.0!
		Me.subDetailni.Name = "subDetailni"
		Me.subDetailni.Report = Nothing
		Me.subDetailni.ReportName = "subDetailni"
		Me.subDetailni.Top = 0.177!
		Me.subDetailni.Width = 10.433!
		'
		'PageHeader
		'
		Me.PageHeader.Height = 0.0!
		Me.PageHeader.Name = "PageHeader"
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
		Me.ReportInfo3.Width = 2.359055!
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label1})
		Me.GroupHeader1.Height = 0.2362205!
		Me.GroupHeader1.KeepTogether = True
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
		'
		'Label2
		'
		Me.Label2.Border.BottomColor = System.Drawing.Color.Gray
		Me.Label2.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.Label2.ClassName = "Heading2"
		Me.Label2.Height = 0.2362205!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.0!
		Me.Label2.Name = "Label2"
		Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.Label2.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: bold; vertical-ali" & _
		  "gn: middle; ddo-char-set: 1"
		Me.Label2.Tag = "C"
		Me.Label2.Text = "Úkon / činnost"
		Me.Label2.Top = 0.0!
		Me.Label2.Width = 7.926001!
		'
		'Label3
		'
		Me.Label3.Border.BottomColor = System.Drawing.Color.Gray
		Me.Label3.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.Label3.ClassName = "Heading2"
		Me.Label3.Height = 0.2362205!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 7.926001!
		Me.Label3.Name = "Label3"
		Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.Label3.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: bold; text-align:" & _
		  " right; vertical-align: middle; ddo-char-set: 1"
		Me.Label3.Tag = "C"
		Me.Label3.Text = "Hodin"
		Me.Label3.Top = 7.450583E-09!
		Me.Label3.Width = 1.264!
		'
		'Label1
		'
		Me.Label1.Border.BottomColor = System.Drawing.Color.Gray
		Me.Label1.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.2362205!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 9.190001!
		Me.Label1.Name = "Label1"
		Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.Label1.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: bold; text-align:" & _
		  " right; vertical-align: middle; ddo-char-set: 1"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Cena péče"
		Me.Label1.Top = 0.0!
		Me.Label1.Width = 1.243!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label21, Me.TextBox2, Me.TextBox4})
		Me.GroupFooter1.Height = 0.288!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Label21
		'
		Me.Label21.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.Label21.ClassName = "Heading2"
		Me.Label21.Height = 0.288!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 0.0!
		Me.Label21.Name = "Label21"
		Me.Label21.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.Label21.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: bold; vertical-ali" & _
		  "gn: middle; ddo-char-set: 1"
		Me.Label21.Tag = "C"
		Me.Label21.Text = "Celkem"
		Me.Label21.Top = 0.0!
		Me.Label21.Width = 7.926001!
		'
		'TextBox2
		'
		Me.TextBox2.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.TextBox2.DataField = "HODIN"
		Me.TextBox2.Height = 0.288!
		Me.TextBox2.Left = 7.926001!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
		Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.TextBox2.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; vertical-ali" & _
		  "gn: middle; ddo-char-set: 1"
		Me.TextBox2.SummaryType = CType(1, GrapeCity.ActiveReports.SectionReportModel.SummaryType)
		Me.TextBox2.Text = "HODIN"
		Me.TextBox2.Top = 0.0!
		Me.TextBox2.Width = 1.264!
		'
		'TextBox4
		'
		Me.TextBox4.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
		Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
		Me.TextBox4.DataField = "CENA"
		Me.TextBox4.Height = 0.288!
		Me.TextBox4.Left = 9.190001!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
		Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
		Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: right; vertical-ali" & _
		  "gn: middle; ddo-char-set: 1"
		Me.TextBox4.SummaryType = CType(1, GrapeCity.ActiveReports.SectionReportModel.SummaryType)
		Me.TextBox4.Text = "CENA"
		Me.TextBox4.Top = 0.0!
		Me.TextBox4.Width = 1.243!
		'
		'rptSnimekDneGraf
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
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.268056!
		Me.PrintWidth = 10.433!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader1)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
					"font-size: 12pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
					"238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font" & _
					"-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & _
					"t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
					"8", "Heading3", "Normal"))
		CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GrafControl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents GrafControl As GrapeCity.ActiveReports.SectionReportModel.ChartControl
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents subDetailni As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
