'''<summary>
'''Summary description for rptKontrolaPeceSub1.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rptKontrolaPeceSub1
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The data source must supply PRAJM, OKRSEK and CELKEM fields, because the controls bind by
    ''' those names.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Detail repeats once per data row. It lays out PRAJM at 0, OKRSEK at 2.387 and CELKEM at
    ''' 5.245 inches, ending near 6.496, inside PrintWidth.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptKontrolaPeceSub1))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOkrsek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrajm, Me.TextBox1, Me.txtOkrsek})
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
        Me.txtPrajm.Width = 2.387402!
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox1.DataField = "CELKEM"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 5.244882!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Text = "CELKEM"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.251!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4})
        Me.ReportHeader1.Height = 0.1972445!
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
        Me.Label1.Width = 2.387402!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.244882!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Celkem"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.251!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.Label2})
        Me.ReportFooter1.Height = 0.2362205!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'TextBox2
        '
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox2.DataField = "CELKEM"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 5.244882!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set" &
    ": 1"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox2.Text = "CELKEM"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.251!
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
        Me.Label2.Top = 7.450581E-09!
        Me.Label2.Width = 2.481!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972445!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.387402!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Okrsek"
        Me.Label4.Top = 0!
        Me.Label4.Width = 2.387401!
        '
        'txtOkrsek
        '
        Me.txtOkrsek.DataField = "OKRSEK"
        Me.txtOkrsek.Height = 0.1968504!
        Me.txtOkrsek.Left = 2.387402!
        Me.txtOkrsek.Name = "txtOkrsek"
        Me.txtOkrsek.Style = "color: Black; font-size: 9pt; ddo-char-set: 1"
        Me.txtOkrsek.Text = "PRAJM"
        Me.txtOkrsek.Top = 0!
        Me.txtOkrsek.Width = 2.387401!
        '
        'rptKontrolaPeceSub1
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 6.496063!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight" &
            ": normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The header prints once, above the rows, with labels at the detail columns' left offsets so
    ''' headings align.
    ''' </summary>
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' The footer prints once, after the last row, pairing its label with the CELKEM grand total.
    ''' </summary>
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows each row's CELKEM amount in the cs-CZ currency format.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sums CELKEM over every detail row as a grand total shown in the report footer.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The OKRSEK column starts exactly where txtPrajm's 2.387-inch width ends.
    ''' </summary>
    Private WithEvents txtOkrsek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
