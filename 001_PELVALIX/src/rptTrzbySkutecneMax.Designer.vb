<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptTrzbySkutecneMax
    Inherits clsWelberioSeasonReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTrzbySkutecneMax))
        Dim Oledbdatasource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtBudePlatit = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBudePlatitCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBudePlatit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBudePlatitCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrajm, Me.txtBudePlatit, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPrajm
        '
        Me.txtPrajm.DataField = "NAZEV"
        Me.txtPrajm.Height = 0.2362205!
        Me.txtPrajm.Left = 0!
        Me.txtPrajm.Name = "txtPrajm"
        Me.txtPrajm.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.txtPrajm.Style = "color: Black; font-size: 9pt; ddo-char-set: 1"
        Me.txtPrajm.Text = "NAZEV"
        Me.txtPrajm.Top = 0!
        Me.txtPrajm.Width = 2.481!
        '
        'txtBudePlatit
        '
        Me.txtBudePlatit.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtBudePlatit.DataField = "Skutečná cena"
        Me.txtBudePlatit.Height = 0.2362205!
        Me.txtBudePlatit.Left = 3.34!
        Me.txtBudePlatit.Name = "txtBudePlatit"
        Me.txtBudePlatit.OutputFormat = resources.GetString("txtBudePlatit.OutputFormat")
        Me.txtBudePlatit.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.txtBudePlatit.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtBudePlatit.Text = "Skutečná cena"
        Me.txtBudePlatit.Top = 0!
        Me.txtBudePlatit.Width = 1.273!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Počet"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 2.537!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox1.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Text = "Počet"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.72!
        '
        'TextBox2
        '
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox2.DataField = "Celkem skutečně"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 4.668!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox2.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox2.Text = "Celkem skutečně"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.325001!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox3.DataField = "Max. cena"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 6.062!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox3.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Text = "Max. cena"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 1.325001!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox4.DataField = "Celkem maximálně"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 7.47!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox4.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox4.Text = "Celkem maximálně"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 1.325001!
        '
        'TextBox5
        '
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox5.DataField = "Rozdíl"
        Me.TextBox5.Height = 0.2362205!
        Me.TextBox5.Left = 8.871!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox5.Style = "color: Black; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox5.Text = "Rozdíl"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 1.171!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label10, Me.txtBudePlatitCelkem, Me.Line4, Me.TextBox6, Me.TextBox7, Me.Label6})
        Me.ReportFooter.Height = 0.826!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label10
        '
        Me.Label10.Height = 0.1972445!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label10.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem:"
        Me.Label10.Top = 0.1145669!
        Me.Label10.Width = 3.657874!
        '
        'txtBudePlatitCelkem
        '
        Me.txtBudePlatitCelkem.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtBudePlatitCelkem.DataField = "Celkem skutečně"
        Me.txtBudePlatitCelkem.Height = 0.1972441!
        Me.txtBudePlatitCelkem.Left = 4.668!
        Me.txtBudePlatitCelkem.Name = "txtBudePlatitCelkem"
        Me.txtBudePlatitCelkem.OutputFormat = resources.GetString("txtBudePlatitCelkem.OutputFormat")
        Me.txtBudePlatitCelkem.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.txtBudePlatitCelkem.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" & _
            " 1"
        Me.txtBudePlatitCelkem.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtBudePlatitCelkem.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtBudePlatitCelkem.Text = "Celkem skutečně"
        Me.txtBudePlatitCelkem.Top = 0.115!
        Me.txtBudePlatitCelkem.Width = 1.325!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 10.042!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.042!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox6.DataField = "Celkem maximálně"
        Me.TextBox6.Height = 0.1972441!
        Me.TextBox6.Left = 7.47!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox6.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" & _
            " 1"
        Me.TextBox6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox6.Text = "Celkem maximálně"
        Me.TextBox6.Top = 0.115!
        Me.TextBox6.Width = 1.325!
        '
        'TextBox7
        '
        Me.TextBox7.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox7.DataField = "Rozdíl"
        Me.TextBox7.Height = 0.1972441!
        Me.TextBox7.Left = 8.871!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.TextBox7.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set:" & _
            " 1"
        Me.TextBox7.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox7.Text = "Rozdíl"
        Me.TextBox7.Top = 0.115!
        Me.TextBox7.Width = 1.169!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.lblFiltr, Me.Label3, Me.Label4, Me.Label5, Me.Label11, Me.Label12, Me.Label13})
        Me.PageHeader.Height = 1.002945!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1972445!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label1.Style = "color: Black; font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Úkon"
        Me.Label1.Top = 0.7086611!
        Me.Label1.Width = 2.481!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5902778!
        Me.Line1.Width = 10.042!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.042!
        Me.Line1.Y1 = 0.5902778!
        Me.Line1.Y2 = 0.5902778!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading1"
        Me.Label2.Height = 0.2951389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label2.Style = "color: Black"
        Me.Label2.Text = "Skutečné vs. maximální možné tržby"
        Me.Label2.Top = 0!
        Me.Label2.Width = 5.549!
        '
        'Line2
        '
        Me.Line2.Height = 1.192093E-07!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.996!
        Me.Line2.Width = 10.042!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.042!
        Me.Line2.Y1 = 0.9960001!
        Me.Line2.Y2 = 0.996!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.lblFiltr.Style = "color: Black"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.086805!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.537!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label3.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Počet"
        Me.Label3.Top = 0.7090001!
        Me.Label3.Width = 0.72!
        '
        'Label4
        '
        Me.Label4.Height = 0.197!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.34!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label4.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Skutečná cena"
        Me.Label4.Top = 0.7090001!
        Me.Label4.Width = 1.273!
        '
        'Label5
        '
        Me.Label5.Height = 0.197!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.668!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label5.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Celkem skutečně"
        Me.Label5.Top = 0.7090001!
        Me.Label5.Width = 1.325!
        '
        'Label11
        '
        Me.Label11.Height = 0.197!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.062!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label11.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Maximalní cena"
        Me.Label11.Top = 0.7090001!
        Me.Label11.Width = 1.325!
        '
        'Label12
        '
        Me.Label12.Height = 0.197!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.47!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label12.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Celkem maximálně"
        Me.Label12.Top = 0.7090001!
        Me.Label12.Width = 1.325!
        '
        'Label13
        '
        Me.Label13.Height = 0.1972445!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 8.871!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label13.Style = "color: Black; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Rozdíl"
        Me.Label13.Top = 0.7090001!
        Me.Label13.Width = 1.169!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.05208334!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label6
        '
        Me.Label6.Height = 0.378!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 0, 0, 0)
        Me.Label6.Style = "color: Black"
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.Top = 0.448!
        Me.Label6.Width = 10.042!
        '
        'rptTrzbySkutecneMax
        '
        Me.MasterReport = False
        Oledbdatasource1.ConnectionString = ""
        Oledbdatasource1.SQL = ""
        Me.DataSource = Oledbdatasource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.042!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-ad" & _
                    "just: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set: 238", "Heading1", "Normal"))
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBudePlatit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBudePlatitCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBudePlatit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBudePlatitCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
