<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaIPPSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Poznámka: Následující procedura je vyžadována návrhářem sestav
    'Pro úpravu použijte návrhář sestav.  
    'Neupravujte tuto proceduru v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaIPPSub))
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
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPosledniPlan = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPredDny = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosledniPlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPredDny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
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
        Me.txtPohlavi.Left = 1.791732!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-a" & _
    "lign: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = ""
        Me.txtPohlavi.Text = "DATUM"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 1.249606!
        '
        'TextBox1
        '
        Me.TextBox1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "PRAJM"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-a" & _
    "lign: middle; ddo-char-set: 238"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "PRAJM"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.791732!
        '
        'TextBox2
        '
        Me.TextBox2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "REVIZE"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 3.041339!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "background-color: WhiteSmoke; font-size: 9.75pt; font-weight: normal; vertical-a" & _
    "lign: middle; ddo-char-set: 238"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "REVIZE"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.426772!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label2, Me.Label3, Me.Label1, Me.Label4, Me.txtPocet, Me.Label7, Me.Label6, Me.txtPosledniPlan, Me.txtPredDny})
        Me.ReportHeader.Height = 1.985039!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.791732!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" & _
    "do-char-set: 238"
        Me.Label5.Text = "Datum sestavení"
        Me.Label5.Top = 1.748819!
        Me.Label5.Width = 1.249606!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.041339!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" & _
    "do-char-set: 238"
        Me.Label2.Text = "Datum příští revize"
        Me.Label2.Top = 1.748819!
        Me.Label2.Width = 1.426772!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; d" & _
    "do-char-set: 238"
        Me.Label3.Text = "Klíčový pracovník"
        Me.Label3.Top = 1.748819!
        Me.Label3.Width = 1.791732!
        '
        'Label1
        '
        Me.Label1.Height = 0.2417323!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label1.Style = "background-color: CadetBlue; color: White; font-size: 11.25pt; font-weight: bold;" & _
    " vertical-align: middle; ddo-char-set: 238; ddo-font-vertical: none"
        Me.Label1.Text = "Historie plánů"
        Me.Label1.Top = 1.507087!
        Me.Label1.Width = 4.468111!
        '
        'Label4
        '
        Me.Label4.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label4.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label4.Text = "Celkový počet plánů"
        Me.Label4.Top = 0!
        Me.Label4.Width = 1.562599!
        '
        'txtPocet
        '
        Me.txtPocet.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPocet.Height = 0.2362205!
        Me.txtPocet.Left = 1.562599!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPocet.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 23" & _
    "8"
        Me.txtPocet.Tag = ""
        Me.txtPocet.Text = Nothing
        Me.txtPocet.Top = 0!
        Me.txtPocet.Width = 5.524017!
        '
        'Label7
        '
        Me.Label7.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.9236222!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label7.Text = "To je (dnů) starý plán"
        Me.Label7.Top = 0.472441!
        Me.Label7.Width = 1.072835!
        '
        'Label6
        '
        Me.Label6.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(10, 0, 1, 0)
        Me.Label6.Style = "color: CadetBlue; vertical-align: middle"
        Me.Label6.Text = "Poslední plán"
        Me.Label6.Top = 0.2362205!
        Me.Label6.Width = 1.072835!
        '
        'txtPosledniPlan
        '
        Me.txtPosledniPlan.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.txtPosledniPlan.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPosledniPlan.Height = 0.2362205!
        Me.txtPosledniPlan.Left = 1.072835!
        Me.txtPosledniPlan.Name = "txtPosledniPlan"
        Me.txtPosledniPlan.OutputFormat = resources.GetString("txtPosledniPlan.OutputFormat")
        Me.txtPosledniPlan.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPosledniPlan.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 23" & _
    "8"
        Me.txtPosledniPlan.Tag = ""
        Me.txtPosledniPlan.Text = Nothing
        Me.txtPosledniPlan.Top = 0.2362205!
        Me.txtPosledniPlan.Width = 6.013781!
        '
        'txtPredDny
        '
        Me.txtPredDny.Border.TopColor = System.Drawing.Color.CadetBlue
        Me.txtPredDny.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPredDny.Height = 0.9236222!
        Me.txtPredDny.Left = 1.072835!
        Me.txtPredDny.Name = "txtPredDny"
        Me.txtPredDny.OutputFormat = resources.GetString("txtPredDny.OutputFormat")
        Me.txtPredDny.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPredDny.Style = "font-size: 50.25pt; font-weight: bold; vertical-align: middle; ddo-char-set: 238"
        Me.txtPredDny.Tag = ""
        Me.txtPredDny.Text = "XX"
        Me.txtPredDny.Top = 0.472441!
        Me.txtPredDny.Width = 6.013781!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptMegaIPPSub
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: n" & _
            "ormal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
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
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosledniPlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPredDny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtPosledniPlan As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPredDny As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
