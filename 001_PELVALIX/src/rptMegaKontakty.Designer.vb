<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaKontakty
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeaderDatum As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooterDatum As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaKontakty))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeaderDatum = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooterDatum = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.FromArgb(245, 245, 245)
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPohlavi, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.txtPohlavi.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPohlavi.DataField = "JMENO"
        Me.txtPohlavi.Height = 0.2362205!
        Me.txtPohlavi.Left = 0!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = ""
        Me.txtPohlavi.Text = "JMENO"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 1.233465!
        '
        'TextBox1
        '
        Me.TextBox1.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "EMAIL"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 2.202362!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "EMAIL"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.499606!
        '
        'TextBox2
        '
        Me.TextBox2.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox2.DataField = "TYP"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 3.701969!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9.75pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "TYP"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.375197!
        '
        'TextBox3
        '
        Me.TextBox3.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "VYCHOZI"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 5.733071!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "VYCHOZI"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.6039373!
        '
        'TextBox4
        '
        Me.TextBox4.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.DataField = "TELEFON"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 1.233464!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TELEFON"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.9688979!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label6, Me.Label7})
        Me.ReportHeader.Height = 0.2362205!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label5.Text = "Jméno"
        Me.Label5.Top = 7.450583E-09!
        Me.Label5.Width = 1.233465!
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.202362!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label1.Text = "Email"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.499606!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.701969!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label2.Text = "Kontakt"
        Me.Label2.Top = 0!
        Me.Label2.Width = 1.375197!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.733071!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label3.Text = "Výchozí"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.6039373!
        '
        'Label4
        '
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.233464!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label4.Text = "Telefon"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.9688979!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeaderDatum
        '
        Me.GroupHeaderDatum.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
        Me.GroupHeaderDatum.DataField = "DATUM"
        Me.GroupHeaderDatum.Height = 0!
        Me.GroupHeaderDatum.Name = "GroupHeaderDatum"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 7.086618!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086618!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'GroupFooterDatum
        '
        Me.GroupFooterDatum.Height = 0!
        Me.GroupFooterDatum.Name = "GroupFooterDatum"
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.077166!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label6.Text = "Vztah"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.655905!
        '
        'TextBox5
        '
        Me.TextBox5.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox5.DataField = "VZTAH"
        Me.TextBox5.Height = 0.2362205!
        Me.TextBox5.Left = 5.077166!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-size: 9.75pt; font-weight: normal; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "VZTAH"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.6559054!
        '
        'Label7
        '
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(255, 255, 255)
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.337008!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.Label7.Text = "Informace"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.7496067!
        '
        'TextBox6
        '
        Me.TextBox6.Border.TopColor = System.Drawing.Color.FromArgb(95, 158, 160)
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "INFORMACE"
        Me.TextBox6.Height = 0.2362205!
        Me.TextBox6.Left = 6.337008!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "INFORMACE"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.7496067!
        '
        'rptMegaKontakty
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeaderDatum)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterDatum)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
