<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Class rptQRScammersSubAdresy
    Inherits PELVALIX.clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'clean up any resources being used.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptQRScammersSubAdresy))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.Detail.Height = 0.195!
        Me.Detail.Name = "Detail"
        '
        'txtKlient
        '
        Me.txtKlient.DataField = "PRAJM"
        Me.txtKlient.Height = 0.195!
        Me.txtKlient.Left = 0!
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.OutputFormat = resources.GetString("txtKlient.OutputFormat")
        Me.txtKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.txtKlient.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.txtKlient.Text = "PRAJM"
        Me.txtKlient.Top = 0!
        Me.txtKlient.Width = 1.694!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OSCIS"
        Me.TextBox1.Height = 0.195!
        Me.TextBox1.Left = 1.694!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox1.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox1.Text = "OSCIS"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.851!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "ULICE"
        Me.TextBox2.Height = 0.195!
        Me.TextBox2.Left = 2.545!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox2.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox2.Text = "ULICE"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.966!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "MESTO"
        Me.TextBox3.Height = 0.195!
        Me.TextBox3.Left = 4.511!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox3.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox3.Text = "MESTO"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 1.825!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PSC"
        Me.TextBox4.Height = 0.195!
        Me.TextBox4.Left = 6.336!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.TextBox4.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.TextBox4.Text = "PSC"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.7499995!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label12, Me.Label3, Me.Label5, Me.Label2, Me.Label10})
        Me.ReportHeader1.Height = 0.5412445!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.1972445!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label4.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Klient"
        Me.Label4.Top = 0.344!
        Me.Label4.Width = 1.694!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.545!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Ulice"
        Me.Label12.Top = 0.344!
        Me.Label12.Width = 1.966!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.694!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label3.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Os. číslo"
        Me.Label3.Top = 0.344!
        Me.Label3.Width = 0.851!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.1972445!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.511!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label5.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Město"
        Me.Label5.Top = 0.344!
        Me.Label5.Width = 1.825!
        '
        'Label2
        '
        Me.Label2.Height = 0.241!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label2.Style = "color: Brown; font-size: 12pt; font-weight: bold; vertical-align: middle; ddo-ch" &
    "ar-set: 238; ddo-font-vertical: none"
        Me.Label2.Text = "Nesprávně vyplněné adresy"
        Me.Label2.Top = 0.04100001!
        Me.Label2.Width = 7.086!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.1972222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.336!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(2, 0, 2, 0)
        Me.Label10.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "PSČ"
        Me.Label10.Top = 0.344!
        Me.Label10.Width = 0.75!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'rptQRScammersSubAdresy
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086159!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
