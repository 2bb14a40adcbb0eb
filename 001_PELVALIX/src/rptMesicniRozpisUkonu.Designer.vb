<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class [rptMesicniRozpisUkonu]
    Inherits clsWelberioReport
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeaderKlient As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooterKlient As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeaderDruh As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtDruh As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooterDruh As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeaderUkon As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtUkon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooterUkon As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblVpravo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVlevo As GrapeCity.ActiveReports.SectionReportModel.Label
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim rs As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMesicniRozpisUkonu))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeaderKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeaderDruh = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtDruh = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterDruh = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeaderUkon = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtUkon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterUkon = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVpravo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVlevo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDruh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtPocet, Me.txtCena, Me.txtCelkem, Me.txtPecovatelka})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "DATUM"
        Me.txtDatum.Height = 0.1574803!
        Me.txtDatum.Left = 0.3937007!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.txtDatum.Text = "DATUM"
        Me.txtDatum.Top = 0.0!
        Me.txtDatum.Width = 1.181102!
        '
        'txtPocet
        '
        Me.txtPocet.DataField = "POCET"
        Me.txtPocet.Height = 0.1574803!
        Me.txtPocet.Left = 4.459842!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPocet.Text = "POCET"
        Me.txtPocet.Top = 0.0!
        Me.txtPocet.Width = 0.6125984!
        '
        'txtCena
        '
        Me.txtCena.DataField = "CENA"
        Me.txtCena.Height = 0.1574803!
        Me.txtCena.Left = 5.145277!
        Me.txtCena.Name = "txtCena"
        Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
        Me.txtCena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCena.Text = "CENA"
        Me.txtCena.Top = 0.0!
        Me.txtCena.Width = 0.7874014!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEM"
        Me.txtCelkem.Height = 0.1574803!
        Me.txtCelkem.Left = 6.220472!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCelkem.Text = "CELKEM"
        Me.txtCelkem.Top = 0.0!
        Me.txtCelkem.Width = 0.7874014!
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.DataField = "PECOVATELKA"
        Me.txtPecovatelka.Height = 0.1574803!
        Me.txtPecovatelka.Left = 1.574803!
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.txtPecovatelka.Text = "PECOVATELKA"
        Me.txtPecovatelka.Top = 0.0!
        Me.txtPecovatelka.Width = 2.531103!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.PageHeader.Height = 0.3145833!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3149606!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 15.75pt"
        Me.lblNadpis.Text = "Měsíční přehled úkonů u klienta"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086611!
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
        Me.ReportInfo2.Width = 2.359056!
        '
        'GroupHeaderKlient
        '
        Me.GroupHeaderKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4})
        Me.GroupHeaderKlient.DataField = "ID"
        Me.GroupHeaderKlient.Name = "GroupHeaderKlient"
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PRAJM"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox4.Text = "prajm"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 7.007875!
        '
        'GroupFooterKlient
        '
        Me.GroupFooterKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.TextBox3, Me.Line1, Me.lblVpravo, Me.lblVlevo})
        Me.GroupFooterKlient.Height = 1.267717!
        Me.GroupFooterKlient.Name = "GroupFooterKlient"
        Me.GroupFooterKlient.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Celkem"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.968504!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "CELKEM"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 6.062993!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox3.SummaryGroup = "GroupHeaderKlient"
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Text = "CELKEM"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.944882!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'GroupHeaderDruh
        '
        Me.GroupHeaderDruh.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.txtDruh})
        Me.GroupHeaderDruh.DataField = "druh"
        Me.GroupHeaderDruh.Height = 0.2361111!
        Me.GroupHeaderDruh.Name = "GroupHeaderDruh"
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.7795278!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.7795278!
        Me.Line2.Y2 = 0.7795278!
        '
        'txtDruh
        '
        Me.txtDruh.DataField = "druh"
        Me.txtDruh.Height = 0.2362205!
        Me.txtDruh.Left = 0.1574803!
        Me.txtDruh.Name = "txtDruh"
        Me.txtDruh.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.txtDruh.Text = "druh"
        Me.txtDruh.Top = 0.0!
        Me.txtDruh.Width = 6.850394!
        '
        'GroupFooterDruh
        '
        Me.GroupFooterDruh.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label19, Me.TextBox2})
        Me.GroupFooterDruh.Height = 0.2362205!
        Me.GroupFooterDruh.Name = "GroupFooterDruh"
        '
        'Label19
        '
        Me.Label19.ClassName = "Heading2"
        Me.Label19.Height = 0.2362205!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.1574803!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "Celkem"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 1.968504!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "CELKEM"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 6.062993!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox2.SummaryGroup = "GroupHeaderDruh"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "CELKEM"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.944882!
        '
        'GroupHeaderUkon
        '
        Me.GroupHeaderUkon.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtUkon})
        Me.GroupHeaderUkon.DataField = "ukon"
        Me.GroupHeaderUkon.Name = "GroupHeaderUkon"
        '
        'txtUkon
        '
        Me.txtUkon.DataField = "ukon"
        Me.txtUkon.Height = 0.2362205!
        Me.txtUkon.Left = 0.3149606!
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.txtUkon.Text = "ukon"
        Me.txtUkon.Top = 0.0!
        Me.txtUkon.Width = 6.692914!
        '
        'GroupFooterUkon
        '
        Me.GroupFooterUkon.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label1})
        Me.GroupFooterUkon.Name = "GroupFooterUkon"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CELKEM"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 6.062993!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox1.SummaryGroup = "GroupHeaderUkon"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Text = "CELKEM"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.944882!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3149606!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Celkem za úkon"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.598425!
        '
        'lblVpravo
        '
        Me.lblVpravo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVpravo.Height = 0.1968504!
        Me.lblVpravo.HyperLink = Nothing
        Me.lblVpravo.Left = 3.711417!
        Me.lblVpravo.Name = "lblVpravo"
        Me.lblVpravo.Style = "font-style: italic; text-align: center"
        Me.lblVpravo.Tag = "C"
        Me.lblVpravo.Text = "Přijal:"
        Me.lblVpravo.Top = 1.070866!
        Me.lblVpravo.Width = 3.149606!
        '
        'lblVlevo
        '
        Me.lblVlevo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblVlevo.Height = 0.1968504!
        Me.lblVlevo.HyperLink = Nothing
        Me.lblVlevo.Left = 0.2255907!
        Me.lblVlevo.Name = "lblVlevo"
        Me.lblVlevo.Style = "font-style: italic; text-align: center"
        Me.lblVlevo.Tag = "C"
        Me.lblVlevo.Text = "Předal:"
        Me.lblVlevo.Top = 1.070866!
        Me.lblVlevo.Width = 3.149606!
        '
        'rptMesicniRozpisUkonu
        '
        Me.MasterReport = False
        rs.ConnectionString = ""
        rs.SQL = ""
        Me.DataSource = rs
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.5902778!, Single)
        Me.PageSettings.Margins.Left = CType(0.5902778!, Single)
        Me.PageSettings.Margins.Right = CType(0.5902778!, Single)
        Me.PageSettings.Margins.Top = CType(0.5902778!, Single)
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086715!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeaderKlient)
        Me.Sections.Add(Me.GroupHeaderDruh)
        Me.Sections.Add(Me.GroupHeaderUkon)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterUkon)
        Me.Sections.Add(Me.GroupFooterDruh)
        Me.Sections.Add(Me.GroupFooterKlient)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDruh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
