<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptPece80Hodin
    Inherits clsWelberioMonthlyReport
    Implements System.ICloneable

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer 
    'Do not modify it using the code editor.

    'Do not dispose objects here, in al cases use Dispose method

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPece80Hodin))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCas = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMaxCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCasCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCasCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.Field9, Me.txtCas, Me.TextBox1, Me.txtMaxCena, Me.TextBox3})
        Me.Detail.Height = 0.1965278!
        Me.Detail.Name = "Detail"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "PRAJM"
        Me.txtNAZEV.Height = 0.1965278!
        Me.txtNAZEV.Left = 0.0!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtNAZEV.Text = "PRAJM"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 1.96!
        '
        'Field9
        '
        Me.Field9.DataField = "HODIN"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 1.96!
        Me.Field9.Name = "Field9"
        Me.Field9.OutputFormat = resources.GetString("Field9.OutputFormat")
        Me.Field9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field9.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.Field9.Text = "HODIN"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 0.984!
        '
        'txtCas
        '
        Me.txtCas.Height = 0.1965278!
        Me.txtCas.Left = 2.944!
        Me.txtCas.Name = "txtCas"
        Me.txtCas.OutputFormat = resources.GetString("txtCas.OutputFormat")
        Me.txtCas.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtCas.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtCas.Text = "HODINY H:M"
        Me.txtCas.Top = 0.0!
        Me.txtCas.Width = 0.984!
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox1.DataField = "MIN_CENA"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 3.928!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox1.Text = "MIN_CENA"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.8969996!
        '
        'txtMaxCena
        '
        Me.txtMaxCena.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.txtMaxCena.DataField = "MAX_CENA"
        Me.txtMaxCena.Height = 0.1965278!
        Me.txtMaxCena.Left = 4.825!
        Me.txtMaxCena.Name = "txtMaxCena"
        Me.txtMaxCena.OutputFormat = resources.GetString("txtMaxCena.OutputFormat")
        Me.txtMaxCena.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtMaxCena.Style = "color: LimeGreen; font-size: 9pt; font-weight: bold; text-align: right; ddo-char-" & _
            "set: 238"
        Me.txtMaxCena.Text = "MAX_CENA"
        Me.txtMaxCena.Top = 0.0!
        Me.txtMaxCena.Width = 0.8969993!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox3.DataField = "CELKEM_CENA"
        Me.TextBox3.Height = 0.1965278!
        Me.TextBox3.Left = 5.722!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Text = "CELKEM_CENA"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.365!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox4, Me.TextBox5, Me.txtCasCelkem, Me.Label5})
        Me.ReportFooter.Height = 0.4732223!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label1
        '
        Me.Label1.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Tag = "C"
        Me.Label1.Text = "CELKEM"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.96!
        '
        'TextBox4
        '
        Me.TextBox4.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.TextBox4.DataField = "HODIN"
        Me.TextBox4.Height = 0.1965278!
        Me.TextBox4.Left = 1.96!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-family: Arial; font-size: 9pt; font-weight: bold; text-align: right; ddo-cha" & _
            "r-set: 238"
        Me.TextBox4.SummaryRunning = CType(2, GrapeCity.ActiveReports.SectionReportModel.SummaryRunning)
        Me.TextBox4.SummaryType = CType(1, GrapeCity.ActiveReports.SectionReportModel.SummaryType)
        Me.TextBox4.Text = "HODIN"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.984!
        '
        'TextBox5
        '
        Me.TextBox5.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.TextBox5.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox5.DataField = "CELKEM_CENA"
        Me.TextBox5.Height = 0.1965278!
        Me.TextBox5.Left = 3.928!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-family: Arial; font-size: 9pt; font-weight: bold; text-align: right; ddo-cha" & _
            "r-set: 1"
        Me.TextBox5.SummaryRunning = CType(2, GrapeCity.ActiveReports.SectionReportModel.SummaryRunning)
        Me.TextBox5.SummaryType = CType(1, GrapeCity.ActiveReports.SectionReportModel.SummaryType)
        Me.TextBox5.Text = "CELKEM_CENA"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 3.159!
        '
        'txtCasCelkem
        '
        Me.txtCasCelkem.Border.TopStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.txtCasCelkem.Height = 0.1965278!
        Me.txtCasCelkem.Left = 2.944!
        Me.txtCasCelkem.Name = "txtCasCelkem"
        Me.txtCasCelkem.OutputFormat = resources.GetString("txtCasCelkem.OutputFormat")
        Me.txtCasCelkem.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtCasCelkem.Style = "font-family: Arial; font-size: 9pt; font-weight: bold; text-align: right; ddo-cha" & _
            "r-set: 1"
        Me.txtCasCelkem.Text = "HODINY H:M"
        Me.txtCasCelkem.Top = 0.0!
        Me.txtCasCelkem.Width = 0.984!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label2, Me.Label3, Me.Label4})
        Me.PageHeader.Height = 0.7875!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Péče nad 80 hodin měsíčně (hodinové úkony)"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.610417!
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0.0!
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
        Me.Field4.Top = 0.0!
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
        Me.Label6.Top = 0.0!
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
        Me.Label7.Top = 0.0!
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
        Me.Field5.Top = 0.0!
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
        Me.Field6.Top = 0.0!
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
        Me.Label8.Top = 0.0!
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
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5902778!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.086805!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Klient"
        Me.Label12.Top = 0.5902778!
        Me.Label12.Width = 1.96!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1972222!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.96!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label13.Style = "text-align: right"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Celkem hodin"
        Me.Label13.Top = 0.5902778!
        Me.Label13.Width = 0.9840278!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.1972222!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.928!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label14.Style = "text-align: right"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Min. cena"
        Me.Label14.Top = 0.59!
        Me.Label14.Width = 0.8969997!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.1972222!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.944!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "text-align: right"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Celkem čas"
        Me.Label2.Top = 0.59!
        Me.Label2.Width = 0.9840278!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.825!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "text-align: right"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Max. cena"
        Me.Label3.Top = 0.59!
        Me.Label3.Width = 0.897!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.1972222!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.722!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "text-align: right"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Celková cena"
        Me.Label4.Top = 0.59!
        Me.Label4.Width = 1.365001!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label5
        '
        Me.Label5.ClassName = "Heading2"
        Me.Label5.Height = 0.1972222!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-size: 9.75pt; font-weight: normal"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "*pokud je hodinová sazba vyšší než 135 Kč je označena ve sloupci Max. cena červen" & _
            "ou barvou."
        Me.Label5.Top = 0.276!
        Me.Label5.Width = 7.087!
        '
        'rptPece80Hodin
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
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.087!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                    "38", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fon" & _
                    "t-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
                    "8", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                    "38", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCasCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents txtCas As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaxCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCasCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
