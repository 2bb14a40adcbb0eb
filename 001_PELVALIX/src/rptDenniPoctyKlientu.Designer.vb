<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDenniPoctyKlientu
	Inherits clsWelberioSeasonReport


#Region "ActiveReport Designer generated code"

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDenniPoctyKlientu))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPOCET = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCena, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtPOCET, Me.txtCena})
    Me.Detail.Height = 0.2362205!
    Me.Detail.Name = "Detail"
    '
    'txtPRAJM
    '
    Me.txtPRAJM.DataField = "DATUM"
    Me.txtPRAJM.Height = 0.2362205!
    Me.txtPRAJM.Left = 0.0!
    Me.txtPRAJM.Name = "txtPRAJM"
    Me.txtPRAJM.OutputFormat = resources.GetString("txtPRAJM.OutputFormat")
    Me.txtPRAJM.Style = "text-align: left; vertical-align: middle"
    Me.txtPRAJM.Text = "PRAJM"
    Me.txtPRAJM.Top = 0.0!
    Me.txtPRAJM.Width = 4.72126!
    '
    'txtPOCET
    '
    Me.txtPOCET.DataField = "POCET"
    Me.txtPOCET.Height = 0.2362205!
    Me.txtPOCET.Left = 4.72126!
    Me.txtPOCET.Name = "txtPOCET"
    Me.txtPOCET.OutputFormat = resources.GetString("txtPOCET.OutputFormat")
    Me.txtPOCET.Style = "text-align: right; vertical-align: middle"
    Me.txtPOCET.Text = "POCET"
    Me.txtPOCET.Top = 0.0!
    Me.txtPOCET.Width = 1.102363!
    '
    'txtCena
    '
    Me.txtCena.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
    Me.txtCena.DataField = "CENA"
    Me.txtCena.Height = 0.2362205!
    Me.txtCena.Left = 5.981103!
    Me.txtCena.Name = "txtCena"
    Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
    Me.txtCena.Style = "text-align: right; vertical-align: middle"
    Me.txtCena.Text = "CENA"
    Me.txtCena.Top = 0.0!
    Me.txtCena.Width = 1.102363!
    '
    'ReportHeader
    '
    Me.ReportHeader.Height = 0.0!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.Label5, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.Line3, Me.TextBox8})
    Me.ReportFooter.Height = 1.132054!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'Label1
    '
    Me.Label1.ClassName = "Heading2"
    Me.Label1.Height = 0.2362205!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0.0!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "text-align: left; vertical-align: middle"
    Me.Label1.Tag = "C"
    Me.Label1.Text = "Průměr:"
    Me.Label1.Top = 0.3228347!
    Me.Label1.Width = 4.72126!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "POCET"
    Me.TextBox1.Height = 0.2362205!
    Me.TextBox1.Left = 4.72126!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
    Me.TextBox1.Style = "text-align: right; vertical-align: middle"
    Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
    Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox1.Text = "POCET"
    Me.TextBox1.Top = 0.3228347!
    Me.TextBox1.Width = 1.102363!
    '
    'Label2
    '
    Me.Label2.ClassName = "Heading2"
    Me.Label2.Height = 0.2362205!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 0.0!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "text-align: left; vertical-align: middle"
    Me.Label2.Tag = "C"
    Me.Label2.Text = "Minimum:"
    Me.Label2.Top = 0.5590551!
    Me.Label2.Width = 4.72126!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "POCET"
    Me.TextBox2.Height = 0.2362205!
    Me.TextBox2.Left = 4.72126!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
    Me.TextBox2.Style = "text-align: right; vertical-align: middle"
    Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Min
    Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox2.Text = "POCET"
    Me.TextBox2.Top = 0.5590551!
    Me.TextBox2.Width = 1.102363!
    '
    'Label3
    '
    Me.Label3.ClassName = "Heading2"
    Me.Label3.Height = 0.2362205!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 0.0!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "text-align: left; vertical-align: middle"
    Me.Label3.Tag = "C"
    Me.Label3.Text = "Maximum:"
    Me.Label3.Top = 0.7952757!
    Me.Label3.Width = 4.72126!
    '
    'TextBox3
    '
    Me.TextBox3.DataField = "POCET"
    Me.TextBox3.Height = 0.2362205!
    Me.TextBox3.Left = 4.72126!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
    Me.TextBox3.Style = "text-align: right; vertical-align: middle"
    Me.TextBox3.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
    Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox3.Text = "POCET"
    Me.TextBox3.Top = 0.7952757!
    Me.TextBox3.Width = 1.102363!
    '
    'Label5
    '
    Me.Label5.ClassName = "Heading2"
    Me.Label5.Height = 0.2362205!
    Me.Label5.HyperLink = Nothing
    Me.Label5.Left = 0.0!
    Me.Label5.Name = "Label5"
    Me.Label5.Style = "text-align: left; vertical-align: middle"
    Me.Label5.Tag = "C"
    Me.Label5.Text = "Součet:"
    Me.Label5.Top = 0.08661418!
    Me.Label5.Width = 4.72126!
    '
    'TextBox4
    '
    Me.TextBox4.DataField = "CENA"
    Me.TextBox4.Height = 0.2362205!
    Me.TextBox4.Left = 5.981103!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
    Me.TextBox4.Style = "text-align: right; vertical-align: middle"
    Me.TextBox4.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
    Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox4.Text = "CENA"
    Me.TextBox4.Top = 0.3228347!
    Me.TextBox4.Width = 1.102363!
    '
    'TextBox5
    '
    Me.TextBox5.DataField = "CENA"
    Me.TextBox5.Height = 0.2362205!
    Me.TextBox5.Left = 5.981103!
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
    Me.TextBox5.Style = "text-align: right; vertical-align: middle"
    Me.TextBox5.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Min
    Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox5.Text = "CENA"
    Me.TextBox5.Top = 0.5590552!
    Me.TextBox5.Width = 1.102363!
    '
    'TextBox6
    '
    Me.TextBox6.DataField = "CENA"
    Me.TextBox6.Height = 0.2362205!
    Me.TextBox6.Left = 5.981103!
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
    Me.TextBox6.Style = "text-align: right; vertical-align: middle"
    Me.TextBox6.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
    Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox6.Text = "CENA"
    Me.TextBox6.Top = 0.7952757!
    Me.TextBox6.Width = 1.102363!
    '
    'TextBox7
    '
    Me.TextBox7.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
    Me.TextBox7.DataField = "CENA"
    Me.TextBox7.Height = 0.2362205!
    Me.TextBox7.Left = 5.984252!
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
    Me.TextBox7.Style = "text-align: right; vertical-align: middle"
    Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox7.Text = "CENA"
    Me.TextBox7.Top = 0.08661418!
    Me.TextBox7.Width = 1.102363!
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 0.0!
    Me.Line3.LineWeight = 2.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 0.0!
    Me.Line3.Width = 7.086611!
    Me.Line3.X1 = 0.0!
    Me.Line3.X2 = 7.086611!
    Me.Line3.Y1 = 0.0!
    Me.Line3.Y2 = 0.0!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Label12, Me.Label13, Me.Label4})
    Me.PageHeader.Height = 0.8944445!
    Me.PageHeader.Name = "PageHeader"
    '
    'Line1
    '
    Me.Line1.Height = 0.0!
    Me.Line1.Left = 0.0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.3937007!
    Me.Line1.Width = 7.086611!
    Me.Line1.X1 = 0.0!
    Me.Line1.X2 = 7.086611!
    Me.Line1.Y1 = 0.3937007!
    Me.Line1.Y2 = 0.3937007!
    '
    'lblNadpis
    '
    Me.lblNadpis.ClassName = "Heading1"
    Me.lblNadpis.Height = 0.2951389!
    Me.lblNadpis.HyperLink = Nothing
    Me.lblNadpis.Left = 0.0!
    Me.lblNadpis.Name = "lblNadpis"
    Me.lblNadpis.Style = "font-size: 12pt"
    Me.lblNadpis.Text = "Denní počty klientů"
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
    'Label12
    '
    Me.Label12.ClassName = "Heading2"
    Me.Label12.Height = 0.2362205!
    Me.Label12.HyperLink = Nothing
    Me.Label12.Left = 0.0!
    Me.Label12.Name = "Label12"
    Me.Label12.Style = "text-align: left; vertical-align: middle"
    Me.Label12.Tag = "C"
    Me.Label12.Text = "Datum"
    Me.Label12.Top = 0.472441!
    Me.Label12.Width = 4.72126!
    '
    'Label13
    '
    Me.Label13.ClassName = "Heading2"
    Me.Label13.Height = 0.2362205!
    Me.Label13.HyperLink = Nothing
    Me.Label13.Left = 4.72126!
    Me.Label13.Name = "Label13"
    Me.Label13.Style = "text-align: right; vertical-align: middle"
    Me.Label13.Tag = "C"
    Me.Label13.Text = "Počet"
    Me.Label13.Top = 0.472441!
    Me.Label13.Width = 1.102363!
    '
    'Label4
    '
    Me.Label4.ClassName = "Heading2"
    Me.Label4.Height = 0.2362205!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 5.981103!
    Me.Label4.Name = "Label4"
    Me.Label4.Style = "text-align: right; vertical-align: middle"
    Me.Label4.Tag = "C"
    Me.Label4.Text = "Cena"
    Me.Label4.Top = 0.472441!
    Me.Label4.Width = 1.102363!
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
    Me.ReportInfo2.Left = 4.72126!
    Me.ReportInfo2.Name = "ReportInfo2"
    Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
    Me.ReportInfo2.Top = 0.0!
    Me.ReportInfo2.Width = 2.362205!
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
    'TextBox8
    '
    Me.TextBox8.DataField = "POCET"
    Me.TextBox8.Height = 0.2362205!
    Me.TextBox8.Left = 4.72126!
    Me.TextBox8.Name = "TextBox8"
    Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
    Me.TextBox8.Style = "text-align: right; vertical-align: middle"
    Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox8.Text = "POCET"
    Me.TextBox8.Top = 0.08661418!
    Me.TextBox8.Width = 1.102363!
    '
    'rptDenniPoctyKlientu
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
    Me.PrintWidth = 7.086616!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                "38", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f" & _
                "ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                "38", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                "38", "Heading3", "Normal"))
    CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub

  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtPOCET As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class
