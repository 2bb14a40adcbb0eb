<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaADLSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPosledniTest As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBody As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtHodnoceni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaADLSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtPosledniTest = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtBody = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHodnoceni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosledniTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBody, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHodnoceni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPohlavi, Me.TextBox1, Me.TextBox2})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPohlavi.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPohlavi.DataField = "DATUM"
        Me.txtPohlavi.Height = 0.2362205!
        Me.txtPohlavi.Left = 0.0!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = ""
        Me.txtPohlavi.Text = "DATUM"
        Me.txtPohlavi.Top = 0.0!
        Me.txtPohlavi.Width = 1.166535!
        '
        'TextBox1
        '
        Me.TextBox1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "HODNOCENI"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 2.009843!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "HODNOCENI"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.687402!
        '
        'TextBox2
        '
        Me.TextBox2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "CELK_BODY"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 1.166535!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-al" &
    "ign: middle; ddo-char-set: 238"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "CELK_BODY"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.843307!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label2, Me.Label3, Me.Label1, Me.Label4, Me.txtPocet})
        Me.ReportHeader.Height = 0.8496063!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd" &
    "o-char-set: 238"
        Me.Label5.Text = "Datum"
        Me.Label5.Top = 0.6133859!
        Me.Label5.Width = 1.166535!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.166535!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd" &
    "o-char-set: 238"
        Me.Label2.Text = "Body"
        Me.Label2.Top = 0.6133859!
        Me.Label2.Width = 0.8433077!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.009843!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd" &
    "o-char-set: 238"
        Me.Label3.Text = "Hodnocení"
        Me.Label3.Top = 0.6133859!
        Me.Label3.Width = 1.687402!
        '
        'Label1
        '
        Me.Label1.Height = 0.2417323!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label1.Style = "background-color: CadetBlue; color: White; font-size: 11.25pt; font-weight: bold; v" &
    "ertical-align: middle; ddo-char-set: 238; ddo-font-vertical: none"
        Me.Label1.Text = "Historie testů"
        Me.Label1.Top = 0.3716536!
        Me.Label1.Width = 3.697244!
        '
        'Label4
        '
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label4.Text = "Celkový počet testů"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.437402!
        '
        'txtPocet
        '
        Me.txtPocet.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPocet.Height = 0.2362205!
        Me.txtPocet.Left = 1.437402!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPocet.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtPocet.Tag = ""
        Me.txtPocet.Text = Nothing
        Me.txtPocet.Top = 0.0!
        Me.txtPocet.Width = 5.649213!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPosledniTest, Me.Label6, Me.Label7, Me.txtBody, Me.Label8, Me.txtHodnoceni})
        Me.ReportFooter.Height = 1.604331!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtPosledniTest
        '
        Me.txtPosledniTest.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPosledniTest.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPosledniTest.Height = 0.2362205!
        Me.txtPosledniTest.Left = 1.072835!
        Me.txtPosledniTest.Name = "txtPosledniTest"
        Me.txtPosledniTest.OutputFormat = resources.GetString("txtPosledniTest.OutputFormat")
        Me.txtPosledniTest.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPosledniTest.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtPosledniTest.Tag = ""
        Me.txtPosledniTest.Text = Nothing
        Me.txtPosledniTest.Top = 0.2082677!
        Me.txtPosledniTest.Width = 6.013781!
        '
        'Label6
        '
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label6.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label6.Text = "Poslední test"
        Me.Label6.Top = 0.2082677!
        Me.Label6.Width = 1.072835!
        '
        'Label7
        '
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.9236221!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label7.Text = "Skóre"
        Me.Label7.Top = 0.4444882!
        Me.Label7.Width = 1.072835!
        '
        'txtBody
        '
        Me.txtBody.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtBody.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBody.Height = 0.9236221!
        Me.txtBody.Left = 1.072835!
        Me.txtBody.Name = "txtBody"
        Me.txtBody.OutputFormat = resources.GetString("txtBody.OutputFormat")
        Me.txtBody.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtBody.Style = "font-size: 50.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.txtBody.Tag = ""
        Me.txtBody.Text = "XX"
        Me.txtBody.Top = 0.4444882!
        Me.txtBody.Width = 6.013781!
        '
        'Label8
        '
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label8.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label8.Text = "Hodnocení"
        Me.Label8.Top = 1.36811!
        Me.Label8.Width = 1.072835!
        '
        'txtHodnoceni
        '
        Me.txtHodnoceni.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtHodnoceni.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtHodnoceni.Height = 0.2362205!
        Me.txtHodnoceni.Left = 1.072835!
        Me.txtHodnoceni.Name = "txtHodnoceni"
        Me.txtHodnoceni.OutputFormat = resources.GetString("txtHodnoceni.OutputFormat")
        Me.txtHodnoceni.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtHodnoceni.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238" &
    ""
        Me.txtHodnoceni.Tag = ""
        Me.txtHodnoceni.Text = Nothing
        Me.txtHodnoceni.Top = 1.36811!
        Me.txtHodnoceni.Width = 6.013781!
        '
        'rptMegaADLSub
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosledniTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBody, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHodnoceni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
