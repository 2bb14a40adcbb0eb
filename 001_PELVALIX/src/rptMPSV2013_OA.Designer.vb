<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMPSV2013_OA
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''NOTE: The following procedure is required by the ActiveReports Designer
    ''It can be modified using the ActiveReports Designer.
    ''Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMPSV2013_OA))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtPohlavi, Me.txtCena, Me.txtCelkem, Me.txtPecovatelka, Me.TextBox1})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "PRAJM"
        Me.txtDatum.Height = 0.1574803!
        Me.txtDatum.Left = 0!
        Me.txtDatum.MultiLine = False
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.txtDatum.Text = "PRAJM"
        Me.txtDatum.Top = 0!
        Me.txtDatum.Width = 3.622835!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.DataField = "MUZ"
        Me.txtPohlavi.Height = 0.1574803!
        Me.txtPohlavi.Left = 4.779134!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Text = "MUZ"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 0.3937007!
        '
        'txtCena
        '
        Me.txtCena.DataField = "NAROZENDNE"
        Me.txtCena.Height = 0.1574803!
        Me.txtCena.Left = 5.172835!
        Me.txtCena.Name = "txtCena"
        Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
        Me.txtCena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCena.Text = "NAROZENDNE"
        Me.txtCena.Top = 0!
        Me.txtCena.Width = 0.8185042!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "HODINTERENNICH"
        Me.txtCelkem.Height = 0.1574803!
        Me.txtCelkem.Left = 5.991339!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtCelkem.Text = "HODINTERENNICH"
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 0.5476379!
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.DataField = "OSCIS"
        Me.txtPecovatelka.Height = 0.1574803!
        Me.txtPecovatelka.Left = 3.622835!
        Me.txtPecovatelka.MultiLine = False
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPecovatelka.Text = "OSCIS"
        Me.txtPecovatelka.Top = 0!
        Me.txtPecovatelka.Width = 1.156299!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NAVSTEVTERENNICH"
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 6.538977!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Text = "NAVSTEVTERENNICH"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.5476379!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox48, Me.TextBox49})
        Me.ReportFooter.Height = 0.2924488!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Line1, Me.Line2, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13})
        Me.PageHeader.Height = 1.016213!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3149606!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 15.75pt"
        Me.lblNadpis.Text = "Statistika MPSV 2013 (kontrolní sestava)"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.086611!
        '
        'Line1
        '
        Me.Line1.Height = 0.0007874966!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4055118!
        Me.Line1.Width = 7.086611!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086611!
        Me.Line1.Y1 = 0.4062993!
        Me.Line1.Y2 = 0.4055118!
        '
        'Line2
        '
        Me.Line2.Height = 0.0007874966!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9460632!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.9468507!
        Me.Line2.Y2 = 0.9460632!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2094488!
        Me.TextBox7.Left = 0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox7.Text = "Klient"
        Me.TextBox7.Top = 0.5732284!
        Me.TextBox7.Width = 3.622835!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2094488!
        Me.TextBox8.Left = 3.622835!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox8.Text = "Ident."
        Me.TextBox8.Top = 0.5732284!
        Me.TextBox8.Width = 1.156299!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.2094488!
        Me.TextBox9.Left = 4.779134!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox9.Text = "Muž?"
        Me.TextBox9.Top = 0.5732284!
        Me.TextBox9.Width = 0.3937007!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2094488!
        Me.TextBox10.Left = 5.172835!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox10.Text = "Narozen(a)"
        Me.TextBox10.Top = 0.5732284!
        Me.TextBox10.Width = 0.8185042!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.2094488!
        Me.TextBox11.Left = 5.991339!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox11.Text = "Terénních"
        Me.TextBox11.Top = 0.4688976!
        Me.TextBox11.Width = 1.095276!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2094488!
        Me.TextBox12.Left = 5.991339!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox12.Text = "Hodin"
        Me.TextBox12.Top = 0.6783465!
        Me.TextBox12.Width = 0.5476379!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.2094488!
        Me.TextBox13.Left = 6.538977!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox13.Text = "Návštěv"
        Me.TextBox13.Top = 0.6783465!
        Me.TextBox13.Width = 0.5476378!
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
        'TextBox48
        '
        Me.TextBox48.DataField = "PRAJM"
        Me.TextBox48.Height = 0.2094488!
        Me.TextBox48.Left = 1.347638!
        Me.TextBox48.MultiLine = False
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox48.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox48.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox48.Text = "PRAJM"
        Me.TextBox48.Top = 0.083!
        Me.TextBox48.Width = 1.347638!
        '
        'TextBox49
        '
        Me.TextBox49.Height = 0.2094488!
        Me.TextBox49.Left = 0!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox49.Text = "Celkem záznamů:"
        Me.TextBox49.Top = 0.083!
        Me.TextBox49.Width = 1.253937!
        '
        'rptMPSV2013_OA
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
        Me.PrintWidth = 7.086615!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                    "38", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                    "38", "Heading3", "Normal"))
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
