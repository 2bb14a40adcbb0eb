Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptKontrolaPeceSub2
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'UPOZORNENI: Nasledujici procedura je pro Designer (Report Designer) a je mozne ji upravovat v Report Designer.  
    'Pokud jste procedurou navigovali v Editoru kodu, uprava nemusi fungovat.
    'K upraveni pouzijte Report Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptKontrolaPeceSub2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNarust = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNarust = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtNarust2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMinuly2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSoucasny2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOkrsek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNarust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNarust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNarust2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinuly2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSoucasny2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrajm, Me.txtNarust, Me.TextBox3, Me.TextBox4, Me.txtOkrsek})
        Me.Detail.Height = 0.1968504!
        Me.Detail.Name = "Detail"
        '
        'txtPrajm
        '
        Me.txtPrajm.DataField = "PRAJM"
        Me.txtPrajm.Height = 0.1968504!
        Me.txtPrajm.Left = 0!
        Me.txtPrajm.Name = "txtPrajm"
        Me.txtPrajm.Style = "color: Black; font-size: 9pt; ddo-char-set: 1"
        Me.txtPrajm.Text = "PRAJM"
        Me.txtPrajm.Top = 0!
        Me.txtPrajm.Width = 1.772835!
        '
        'txtNarust
        '
        Me.txtNarust.DataField = "NARUSTPOKLES"
        Me.txtNarust.Height = 0.1968504!
        Me.txtNarust.Left = 5.515748!
        Me.txtNarust.Name = "txtNarust"
        Me.txtNarust.OutputFormat = resources.GetString("txtNarust.OutputFormat")
        Me.txtNarust.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtNarust.Text = "NARUSTPOKLES"
        Me.txtNarust.Top = 0!
        Me.txtNarust.Width = 0.9282517!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox3.DataField = "MINULY_CELKEM"
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 3.148819!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Text = "MINULY_CELKEM"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 1.188402!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox4.DataField = "SOUCASNY_CELKEM"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 4.337401!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox4.Text = "SOUCASNY_CELKEM"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 1.178165!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblNarust, Me.Label4, Me.Label5, Me.Label3})
        Me.ReportHeader1.Height = 0.2597445!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1972445!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Klient"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.772835!
        '
        'lblNarust
        '
        Me.lblNarust.Height = 0.1972445!
        Me.lblNarust.HyperLink = Nothing
        Me.lblNarust.Left = 5.515748!
        Me.lblNarust.Name = "lblNarust"
        Me.lblNarust.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.lblNarust.Tag = "C"
        Me.lblNarust.Text = "Nárůst o"
        Me.lblNarust.Top = 0!
        Me.lblNarust.Width = 0.9282517!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972445!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.148819!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Minulý měsíc"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.188402!
        '
        'Label5
        '
        Me.Label5.Height = 0.1972445!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.337401!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Tento měsíc"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.178165!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNarust2, Me.Label2, Me.txtMinuly2, Me.txtSoucasny2})
        Me.ReportFooter1.Height = 0.2362205!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'txtNarust2
        '
        Me.txtNarust2.Height = 0.2362205!
        Me.txtNarust2.Left = 5.193!
        Me.txtNarust2.Name = "txtNarust2"
        Me.txtNarust2.OutputFormat = resources.GetString("txtNarust2.OutputFormat")
        Me.txtNarust2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.txtNarust2.Text = Nothing
        Me.txtNarust2.Top = 0!
        Me.txtNarust2.Width = 1.251!
        '
        'Label2
        '
        Me.Label2.Height = 0.236!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Celkem"
        Me.Label2.Top = 7.450583E-09!
        Me.Label2.Width = 2.481!
        '
        'txtMinuly2
        '
        Me.txtMinuly2.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtMinuly2.DataField = "MINULY_CELKEM"
        Me.txtMinuly2.Height = 0.2362205!
        Me.txtMinuly2.Left = 3.148819!
        Me.txtMinuly2.Name = "txtMinuly2"
        Me.txtMinuly2.OutputFormat = resources.GetString("txtMinuly2.OutputFormat")
        Me.txtMinuly2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.txtMinuly2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtMinuly2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtMinuly2.Text = "MINULY_CELKEM"
        Me.txtMinuly2.Top = 0!
        Me.txtMinuly2.Width = 1.188402!
        '
        'txtSoucasny2
        '
        Me.txtSoucasny2.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtSoucasny2.DataField = "SOUCASNY_CELKEM"
        Me.txtSoucasny2.Height = 0.2362205!
        Me.txtSoucasny2.Left = 4.337401!
        Me.txtSoucasny2.Name = "txtSoucasny2"
        Me.txtSoucasny2.OutputFormat = resources.GetString("txtSoucasny2.OutputFormat")
        Me.txtSoucasny2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.txtSoucasny2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtSoucasny2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtSoucasny2.Text = "SOUCASNY_CELKEM"
        Me.txtSoucasny2.Top = 0!
        Me.txtSoucasny2.Width = 1.178347!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.772835!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Okrsek"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.375984!
        '
        'txtOkrsek
        '
        Me.txtOkrsek.DataField = "OKRSEK"
        Me.txtOkrsek.Height = 0.1968504!
        Me.txtOkrsek.Left = 1.772835!
        Me.txtOkrsek.Name = "txtOkrsek"
        Me.txtOkrsek.Style = "color: Black; font-size: 9pt; ddo-char-set: 1"
        Me.txtOkrsek.Text = "PRAJM"
        Me.txtOkrsek.Top = 0!
        Me.txtOkrsek.Width = 1.375984!
        '
        'rptKontrolaPeceSub2
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.496063!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: no" &
            "rmal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNarust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNarust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNarust2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinuly2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSoucasny2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMinuly2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSoucasny2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents lblNarust As GrapeCity.ActiveReports.SectionReportModel.Label
    Public WithEvents txtNarust As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents txtNarust2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOkrsek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
