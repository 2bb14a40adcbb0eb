<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptRozporPece2
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'UPOZORNĚNÍ: Následující postup je vyžadován  k instalaci návrháře sestav.
    'Pro modifikaci je možno použít Návrháře sestavách.  
    'Postup nemodifikujte v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim OleDbDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptRozporPece2))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtPOCET = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtPOCET, Me.Field9, Me.Field10})
		Me.Detail.Height = 0.1979167!
		Me.Detail.Name = "Detail"
		'
		'txtPRAJM
		'
		Me.txtPRAJM.DataField = "NAZEV"
		Me.txtPRAJM.Height = 0.1965278!
		Me.txtPRAJM.Left = 0.07874014!
		Me.txtPRAJM.Name = "txtPRAJM"
		Me.txtPRAJM.Text = "PRAJM"
		Me.txtPRAJM.Top = 0.0!
		Me.txtPRAJM.Width = 3.936805!
		'
		'txtPOCET
		'
		Me.txtPOCET.DataField = "POCET"
		Me.txtPOCET.Height = 0.1965278!
		Me.txtPOCET.Left = 4.173229!
		Me.txtPOCET.Name = "txtPOCET"
		Me.txtPOCET.OutputFormat = resources.GetString("txtPOCET.OutputFormat")
		Me.txtPOCET.Style = "text-align: right"
		Me.txtPOCET.Text = "POCET"
		Me.txtPOCET.Top = 0.0!
		Me.txtPOCET.Width = 0.4916667!
		'
		'Field9
		'
		Me.Field9.DataField = "CENAUKONU"
		Me.Field9.Height = 0.1965278!
		Me.Field9.Left = 4.724306!
		Me.Field9.Name = "Field9"
		Me.Field9.OutputFormat = resources.GetString("Field9.OutputFormat")
		Me.Field9.Style = "text-align: right"
		Me.Field9.Text = "CENAUKONU"
		Me.Field9.Top = 0.0!
		Me.Field9.Width = 0.8861111!
		'
		'Field10
		'
		Me.Field10.DataField = "CELKEM"
		Me.Field10.Height = 0.1965278!
		Me.Field10.Left = 5.669291!
		Me.Field10.Name = "Field10"
		Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
		Me.Field10.Style = "text-align: right"
		Me.Field10.Text = "CELKEM"
		Me.Field10.Top = 0.0!
		Me.Field10.Width = 1.378472!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0.0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field14, Me.TextBox2})
		Me.ReportFooter.Height = 0.1968504!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'Field14
		'
		Me.Field14.DataField = "CELKEM"
		Me.Field14.Height = 0.1965278!
		Me.Field14.Left = 5.669291!
		Me.Field14.Name = "Field14"
		Me.Field14.OutputFormat = resources.GetString("Field14.OutputFormat")
		Me.Field14.Style = "font-weight: bold; text-align: right"
		Me.Field14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field14.Text = "CELKEM"
		Me.Field14.Top = 0.0!
		Me.Field14.Width = 1.378472!
		'
		'TextBox2
		'
		Me.TextBox2.Height = 0.1968504!
		Me.TextBox2.Left = 0.0!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
		Me.TextBox2.Style = "font-weight: bold; text-align: left; ddo-char-set: 1"
		Me.TextBox2.SummaryGroup = "GroupHeader"
		Me.TextBox2.Tag = "C"
		Me.TextBox2.Text = "Všechna Pracoviště:"
		Me.TextBox2.Top = 0.0!
		Me.TextBox2.Width = 2.204724!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15})
		Me.PageHeader.Height = 0.8944445!
		Me.PageHeader.Name = "PageHeader"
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
		Me.lblNadpis.Text = "Počty obědů"
		Me.lblNadpis.Top = 0.0!
		Me.lblNadpis.Width = 7.086805!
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
		'Label12
		'
		Me.Label12.ClassName = "Heading2"
		Me.Label12.Height = 0.1972222!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 0.0!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = ""
		Me.Label12.Tag = "C"
		Me.Label12.Text = "Úkon"
		Me.Label12.Top = 0.5902778!
		Me.Label12.Width = 2.460417!
		'
		'Label13
		'
		Me.Label13.ClassName = "Heading2"
		Me.Label13.Height = 0.1972222!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 4.134028!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "text-align: right"
		Me.Label13.Tag = "C"
		Me.Label13.Text = "Počet"
		Me.Label13.Top = 0.5902778!
		Me.Label13.Width = 0.4916667!
		'
		'Label14
		'
		Me.Label14.ClassName = "Heading2"
		Me.Label14.Height = 0.1972222!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 4.724306!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "text-align: right"
		Me.Label14.Tag = "C"
		Me.Label14.Text = "Cena"
		Me.Label14.Top = 0.5902778!
		Me.Label14.Width = 0.8861111!
		'
		'Label15
		'
		Me.Label15.ClassName = "Heading2"
		Me.Label15.Height = 0.1972222!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 5.708333!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "text-align: right"
		Me.Label15.Tag = "C"
		Me.Label15.Text = "Celkem"
		Me.Label15.Top = 0.5902778!
		Me.Label15.Width = 1.378472!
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
		Me.ReportInfo1.Left = 4.346063!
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
		'GroupHeader2
		'
		Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
		Me.GroupHeader2.DataField = "DPS"
		Me.GroupHeader2.Height = 0.1965278!
		Me.GroupHeader2.Name = "GroupHeader2"
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "DPS"
		Me.TextBox1.Height = 0.1965278!
		Me.TextBox1.Left = 0.0!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Text = Nothing
		Me.TextBox1.Top = 0.0!
		Me.TextBox1.Width = 3.936805!
		'
		'GroupFooter2
		'
		Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3, Me.TextBox5})
		Me.GroupFooter2.Height = 0.1965278!
		Me.GroupFooter2.Name = "GroupFooter2"
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "CELKEM"
		Me.TextBox3.Height = 0.1965278!
		Me.TextBox3.Left = 5.669291!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
		Me.TextBox3.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
		Me.TextBox3.SummaryGroup = "GroupHeader2"
		Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.TextBox3.Text = "CELKEM"
		Me.TextBox3.Top = 0.0!
		Me.TextBox3.Width = 1.378472!
		'
		'TextBox5
		'
		Me.TextBox5.Height = 0.1968504!
		Me.TextBox5.Left = 0.0!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
		Me.TextBox5.Style = "font-weight: bold; text-align: left; ddo-char-set: 1"
		Me.TextBox5.SummaryGroup = "GroupHeader"
		Me.TextBox5.Tag = "C"
		Me.TextBox5.Text = "Celkem Pracoviště:"
		Me.TextBox5.Top = 0.0!
		Me.TextBox5.Width = 2.204724!
		'
		'GroupHeader
		'
		Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field11})
		Me.GroupHeader.DataField = "JEDNOTKA"
		Me.GroupHeader.Height = 0.1965278!
		Me.GroupHeader.Name = "GroupHeader"
		'
		'Field11
		'
		Me.Field11.DataField = "JEDNOTKA"
		Me.Field11.Height = 0.1965278!
		Me.Field11.Left = 0.07874014!
		Me.Field11.Name = "Field11"
		Me.Field11.Text = Nothing
		Me.Field11.Top = 0.0!
		Me.Field11.Width = 3.936805!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field12, Me.Field13, Me.TextBox4})
		Me.GroupFooter1.Height = 0.1965278!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Field12
		'
		Me.Field12.DataField = "POCET"
		Me.Field12.Height = 0.1965278!
		Me.Field12.Left = 4.173229!
		Me.Field12.Name = "Field12"
		Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
		Me.Field12.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
		Me.Field12.SummaryGroup = "GroupHeader"
		Me.Field12.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field12.Text = "POCET"
		Me.Field12.Top = 0.0!
		Me.Field12.Width = 0.4916667!
		'
		'Field13
		'
		Me.Field13.DataField = "CELKEM"
		Me.Field13.Height = 0.1965278!
		Me.Field13.Left = 5.669291!
		Me.Field13.Name = "Field13"
		Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
		Me.Field13.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
		Me.Field13.SummaryGroup = "GroupHeader"
		Me.Field13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
		Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
		Me.Field13.Text = "CELKEM"
		Me.Field13.Top = 0.0!
		Me.Field13.Width = 1.378472!
		'
		'TextBox4
		'
		Me.TextBox4.Height = 0.1968504!
		Me.TextBox4.Left = 0.07874014!
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
		Me.TextBox4.Style = "font-weight: bold; text-align: left; ddo-char-set: 1"
		Me.TextBox4.SummaryGroup = "GroupHeader2"
		Me.TextBox4.Tag = "C"
		Me.TextBox4.Text = "Celkem jednotka:"
		Me.TextBox4.Top = 0.0!
		Me.TextBox4.Width = 2.204724!
		'
		'rptRozporPece2
		'
		Me.MasterReport = False
		OleDbDataSource1.ConnectionString = ""
		OleDbDataSource1.SQL = ""
		Me.DataSource = OleDbDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.5902778!
		Me.PageSettings.Margins.Left = 0.5902778!
		Me.PageSettings.Margins.Right = 0.5902778!
		Me.PageSettings.Margins.Top = 0.5902778!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.269444!
		Me.PrintWidth = 7.083333!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader2)
		Me.Sections.Add(Me.GroupHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.GroupFooter2)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
						"ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
						"set: 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bo" &
						"ld; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
						"set: 238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
						"ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
						"set: 238", "Heading3", "Normal"))
		CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPOCET As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
