'''<summary>
'''Summary description for rptSeznamDluzniku.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSeznamDluzniku
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamDluzniku))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtBudePlatit = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtfldUhrazeno1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtfldDluzi1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.fldUhrazeno = New GrapeCity.ActiveReports.Data.Field
        Me.fldDluzi = New GrapeCity.ActiveReports.Data.Field
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBudePlatit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtfldUhrazeno1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtfldDluzi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.Field12, Me.Field13, Me.txtBudePlatit, Me.txtfldUhrazeno1, Me.txtfldDluzi1})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.DataField = "PRAJM"
        Me.txtPRIJMENI.Height = 0.1965278!
        Me.txtPRIJMENI.Left = 0!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.txtPRIJMENI.Text = "PRIJMENI"
        Me.txtPRIJMENI.Top = 0!
        Me.txtPRIJMENI.Width = 1.392913!
        '
        'Field12
        '
        Me.Field12.DataField = "ULICE"
        Me.Field12.Height = 0.1968504!
        Me.Field12.Left = 1.392913!
        Me.Field12.Name = "Field12"
        Me.Field12.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.Field12.Text = "ULICE"
        Me.Field12.Top = 0.001181103!
        Me.Field12.Width = 1.535433!
        '
        'Field13
        '
        Me.Field13.DataField = "MESTO"
        Me.Field13.Height = 0.1968504!
        Me.Field13.Left = 2.928346!
        Me.Field13.Name = "Field13"
        Me.Field13.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.Field13.Text = "MESTO"
        Me.Field13.Top = 0!
        Me.Field13.Width = 1.441732!
        '
        'txtBudePlatit
        '
        Me.txtBudePlatit.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtBudePlatit.DataField = "BUDEPLATIT"
        Me.txtBudePlatit.Height = 0.1968504!
        Me.txtBudePlatit.Left = 4.370079!
        Me.txtBudePlatit.Name = "txtBudePlatit"
        Me.txtBudePlatit.OutputFormat = resources.GetString("txtBudePlatit.OutputFormat")
        Me.txtBudePlatit.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtBudePlatit.Text = "BUDEPLATIT"
        Me.txtBudePlatit.Top = 0!
        Me.txtBudePlatit.Width = 0.8653545!
        '
        'txtfldUhrazeno1
        '
        Me.txtfldUhrazeno1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtfldUhrazeno1.DataField = "fldUhrazeno"
        Me.txtfldUhrazeno1.Height = 0.2!
        Me.txtfldUhrazeno1.Left = 5.235434!
        Me.txtfldUhrazeno1.Name = "txtfldUhrazeno1"
        Me.txtfldUhrazeno1.OutputFormat = resources.GetString("txtfldUhrazeno1.OutputFormat")
        Me.txtfldUhrazeno1.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtfldUhrazeno1.Text = "txtfldUhrazeno1"
        Me.txtfldUhrazeno1.Top = 0.001181102!
        Me.txtfldUhrazeno1.Width = 0.8673229!
        '
        'txtfldDluzi1
        '
        Me.txtfldDluzi1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtfldDluzi1.DataField = "fldDluzi"
        Me.txtfldDluzi1.Height = 0.2!
        Me.txtfldDluzi1.Left = 6.140552!
        Me.txtfldDluzi1.Name = "txtfldDluzi1"
        Me.txtfldDluzi1.OutputFormat = resources.GetString("txtfldDluzi1.OutputFormat")
        Me.txtfldDluzi1.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtfldDluzi1.Text = "txtfldDluzi1"
        Me.txtfldDluzi1.Top = 0!
        Me.txtfldDluzi1.Width = 0.8673229!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line4, Me.Label2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label3, Me.TextBox1})
        Me.ReportFooter.Height = 0.71875!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 7.086805!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.086805!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.1965278!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Celkem "
        Me.Label2.Top = 0.1354331!
        Me.Label2.Width = 1.96875!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox4.DataField = "BUDEPLATIT"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 4.370079!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Text = "BUDEPLATIT"
        Me.TextBox4.Top = 0.1307087!
        Me.TextBox4.Width = 0.8653542!
        '
        'TextBox5
        '
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox5.DataField = "fldUhrazeno"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 5.235434!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox5.Text = "txtfldUhrazeno1"
        Me.TextBox5.Top = 0.1318898!
        Me.TextBox5.Width = 0.8673229!
        '
        'TextBox6
        '
        Me.TextBox6.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox6.DataField = "fldDluzi"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 6.140552!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox6.Text = "txtfldDluzi1"
        Me.TextBox6.Top = 0.1307087!
        Me.TextBox6.Width = 0.8673229!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1965278!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Počet"
        Me.Label3.Top = 0.4165355!
        Me.Label3.Width = 1.96875!
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox1.DataField = "BUDEPLATIT"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 4.370079!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox1.Text = "BUDEPLATIT"
        Me.TextBox1.Top = 0.4161417!
        Me.TextBox1.Width = 2.637795!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Label4, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label12, Me.Label14, Me.Label15, Me.lblFiltr})
        Me.PageHeader.Height = 0.9791667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Klient"
        Me.Label1.Top = 0.6299213!
        Me.Label1.Width = 1.181102!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2951389!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.2951389!
        Me.Line1.Y2 = 0.2951389!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 13pt"
        Me.lblNadpis.Text = "Seznam dlužníků"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 6.004167!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.944882!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.944882!
        Me.Line2.Y2 = 0.944882!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.368111!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Předpis"
        Me.Label4.Top = 0.6299213!
        Me.Label4.Width = 0.8673227!
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0!
        Me.Field3.Width = 0.2951389!
        '
        'Field4
        '
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 9.74375!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field4.Text = "999"
        Me.Field4.Top = 0!
        Me.Field4.Width = 0.2958333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1965278!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 10.03958!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "z"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.1965278!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.153472!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Text = "Strana"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.5902778!
        '
        'Field5
        '
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 10.23611!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field5.Text = "999"
        Me.Field5.Top = 0!
        Me.Field5.Width = 0.2951389!
        '
        'Field6
        '
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 9.74375!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field6.Text = "999"
        Me.Field6.Top = 0!
        Me.Field6.Width = 0.2958333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 10.03958!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "z"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.1965278!
        '
        'Label9
        '
        Me.Label9.Height = 0.1965278!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.153472!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: right"
        Me.Label9.Text = "Strana"
        Me.Label9.Top = 0!
        Me.Label9.Width = 0.5902778!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.140552!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Dluží"
        Me.Label12.Top = 0.6299213!
        Me.Label12.Width = 0.8673227!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.235434!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Uhrazeno"
        Me.Label14.Top = 0.6299213!
        Me.Label14.Width = 0.8673234!
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.392913!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Adresa"
        Me.Label15.Top = 0.6299213!
        Me.Label15.Width = 1.181102!
        '
        'lblFiltr
        '
        Me.lblFiltr.ClassName = "Heading2"
        Me.lblFiltr.Height = 0.1574803!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-family: Arial; font-size: 9pt; font-weight: normal; ddo-char-set: 238"
        Me.lblFiltr.Text = "Adresa"
        Me.lblFiltr.Top = 0.3937007!
        Me.lblFiltr.Width = 7.007875!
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
        Me.ReportInfo2.Width = 2.359056!
        '
        'fldUhrazeno
        '
        Me.fldUhrazeno.DefaultValue = Nothing
        Me.fldUhrazeno.FieldType = GrapeCity.ActiveReports.Data.FieldTypeEnum.None
        Me.fldUhrazeno.Formula = "=((ZAPLACENO == System.DBNull.Value) ? 0 : ZAPLACENO)"
        Me.fldUhrazeno.Name = "fldUhrazeno"
        Me.fldUhrazeno.Tag = Nothing
        '
        'fldDluzi
        '
        Me.fldDluzi.DefaultValue = ""
        Me.fldDluzi.FieldType = GrapeCity.ActiveReports.Data.FieldTypeEnum.None
        Me.fldDluzi.Formula = "=BUDEPLATIT - ((ZAPLACENO == System.DBNull.Value) ? 0 : ZAPLACENO)"
        Me.fldDluzi.Name = "fldDluzi"
        Me.fldDluzi.Tag = Nothing
        '
        'rptSeznamDluzniku
        '
        Me.MasterReport = False
        Me.CalculatedFields.Add(Me.fldUhrazeno)
        Me.CalculatedFields.Add(Me.fldDluzi)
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
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.0875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading3", "Normal"))
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBudePlatit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtfldUhrazeno1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtfldDluzi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtBudePlatit As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtfldUhrazeno1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents fldUhrazeno As GrapeCity.ActiveReports.Data.Field
    Friend WithEvents fldDluzi As GrapeCity.ActiveReports.Data.Field
    Friend WithEvents txtfldDluzi1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
