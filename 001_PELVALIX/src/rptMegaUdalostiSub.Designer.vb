<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaUdalostiSub
    Inherits GrapeCity.ActiveReports.SectionReport

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the component designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaUdalostiSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMinulost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBudoucnost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinulost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBudoucnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPohlavi, Me.TextBox1, Me.TextBox5, Me.TextBox2})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPohlavi.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPohlavi.DataField = "DATUM_UDALOSTI"
        Me.txtPohlavi.Height = 0.2362205!
        Me.txtPohlavi.Left = 4.649607!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = ""
        Me.txtPohlavi.Text = "DATUM_UDALOSTI"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 1.166535!
        '
        'TextBox1
        '
        Me.TextBox1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "TEXT"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 1.48937!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "TEXT"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 3.160236!
        '
        'TextBox5
        '
        Me.TextBox5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "ZAVAZNOST"
        Me.TextBox5.Height = 0.2362205!
        Me.TextBox5.Left = 5.816142!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ZAVAZNOST"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 1.270472!
        '
        'TextBox2
        '
        Me.TextBox2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "PREDMET"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "PREDMET"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.48937!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label2, Me.Label1, Me.Label4, Me.txtCelkem, Me.Label9, Me.txtMinulost, Me.Label6, Me.txtBudoucnost, Me.Label7, Me.Label8})
        Me.ReportHeader.Height = 1.255906!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.649607!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" &
    "do-char-set: 238"
        Me.Label5.Text = "Datum"
        Me.Label5.Top = 1.019685!
        Me.Label5.Width = 1.166535!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.816142!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" &
    "do-char-set: 238"
        Me.Label2.Text = "Závažnost"
        Me.Label2.Top = 1.019685!
        Me.Label2.Width = 1.270473!
        '
        'Label1
        '
        Me.Label1.Height = 0.2417323!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label1.Style = "background-color: CadetBlue; color: White; font-size: 11.25pt; font-weight: bold;" &
    " vertical-align: middle; ddo-char-set: 238; ddo-font-vertical: none"
        Me.Label1.Text = "Nadcházející události klienta pro přihlášeného uživatele"
        Me.Label1.Top = 0.7779528!
        Me.Label1.Width = 7.086615!
        '
        'Label4
        '
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label4.Text = "Celkový počet událostí"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.812599!
        '
        'txtCelkem
        '
        Me.txtCelkem.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtCelkem.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCelkem.Height = 0.2362205!
        Me.txtCelkem.Left = 1.812599!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtCelkem.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtCelkem.Tag = ""
        Me.txtCelkem.Text = Nothing
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 5.274017!
        '
        'Label9
        '
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label9.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label9.Text = "Události v minulosti"
        Me.Label9.Top = 0.2362205!
        Me.Label9.Width = 1.812599!
        '
        'txtMinulost
        '
        Me.txtMinulost.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtMinulost.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMinulost.Height = 0.2362205!
        Me.txtMinulost.Left = 1.812599!
        Me.txtMinulost.Name = "txtMinulost"
        Me.txtMinulost.OutputFormat = resources.GetString("txtMinulost.OutputFormat")
        Me.txtMinulost.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtMinulost.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtMinulost.Tag = ""
        Me.txtMinulost.Text = Nothing
        Me.txtMinulost.Top = 0.2362205!
        Me.txtMinulost.Width = 5.274017!
        '
        'Label6
        '
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label6.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label6.Text = "Nadcházející události"
        Me.Label6.Top = 0.472441!
        Me.Label6.Width = 1.812599!
        '
        'txtBudoucnost
        '
        Me.txtBudoucnost.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtBudoucnost.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBudoucnost.Height = 0.2362205!
        Me.txtBudoucnost.Left = 1.812599!
        Me.txtBudoucnost.Name = "txtBudoucnost"
        Me.txtBudoucnost.OutputFormat = resources.GetString("txtBudoucnost.OutputFormat")
        Me.txtBudoucnost.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtBudoucnost.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtBudoucnost.Tag = ""
        Me.txtBudoucnost.Text = Nothing
        Me.txtBudoucnost.Top = 0.472441!
        Me.txtBudoucnost.Width = 5.274017!
        '
        'Label7
        '
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" &
    "do-char-set: 238"
        Me.Label7.Text = "Předmět"
        Me.Label7.Top = 1.019685!
        Me.Label7.Width = 1.48937!
        '
        'Label8
        '
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.48937!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label8.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" &
    "do-char-set: 238"
        Me.Label8.Text = "Text"
        Me.Label8.Top = 1.019685!
        Me.Label8.Width = 3.160236!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptMegaUdalostiSub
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor" &
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinulost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBudoucnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMinulost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBudoucnost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
