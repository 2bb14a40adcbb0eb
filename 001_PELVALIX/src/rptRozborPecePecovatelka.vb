Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptRozborPecePecovatelka
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    'Poznámka: Následující postup je vyžadován programem Report Designer.
    'Může být upraven pomocí programu Report Designer.  
    'Neupravujte ho v editoru kódu.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Right-aligned under the "Počet" heading (Label13), sharing its left edge of 7.752361 and
    ''' width of about 0.4917, so the column stays lined up with its heading.
    ''' </summary>
    Private WithEvents txtPOCET As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows CENAUKONU in the column under the "Cena" heading (Label14), which has the same left
    ''' edge of 8.303541.
    ''' </summary>
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The line total comes from the CELKEM column as delivered. It is not worked out here from
    ''' POCET and CENAUKONU, so the source data must already hold the product.
    ''' </summary>
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows KLIENT beneath the "Klient" heading (Label4), with the same left edge of 1.483858 and
    ''' width of 2.138189.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Shows NAZEV beneath the "Úkon" heading (Label12), with the same left edge and width.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' DATUMOD and DATUMDO sit together under the single "Čas" heading (Label2). That heading
    ''' starts at 0 and is 1.369292 wide, which matches 0.7393701 + 0.6299213, the right edge of
    ''' TextBox4.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Has a height of 0, so it prints nothing but is still added to Sections.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Draws the rule across the full print width at the top of the report footer, above the period
    ''' total.
    ''' </summary>
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Sums CELKEM over every row of the report. This is the period total.
    ''' </summary>
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Repeats on every page with the title, the caregiver line and the column headings.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' All three lines are 10.43307 wide, which matches PrintWidth. On landscape A4 the page is
    ''' 11.69291 wide, and 11.69291 − 2 × 0.5902778 leaves 10.51 for content.
    ''' </summary>
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Set to the caregiver text at ReportStart. MultiLine is False, so long text stays on one
    ''' line.
    ''' </summary>
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Holds the page counter, the run date and the footer text on each page.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' The group breaks each time DATUM changes. Rows must arrive ordered by DATUM, or one day
    ''' splits into several groups with separate day totals.
    ''' </summary>
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Prints the DATUM of the current group. Because the group header repeats on each page, a day
    ''' that runs onto the next page shows its date again.
    ''' </summary>
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Sums CELKEM over one DATUM group and resets at the next. This is the day total.
    ''' </summary>
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' Used only as header text in this class. It does not filter rows.
    ''' </summary>
    Private pecovatelka As String

    'POZNÁMKA: Následující postup je vyžadován programem Report Designer.
    'Lze jej upravit v programu Report Designer.
    'Neupravujte jej v editoru kódu.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only forwards to the base class. No fields of this class are released here.
        MyBase.Dispose(disposing)
    End Sub

    'POZNÁMKA: Následující postup je vyžadován programem Active Reports Designer.
    'Může být upraven v programu Active Reports Designer.  
    'Neupravujte ho v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptRozborPecePecovatelka))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPOCET = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPOCET, Me.Field9, Me.Field10, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.Detail.Height = 0.1980315!
        Me.Detail.Name = "Detail"
        '
        'txtPOCET
        '
        Me.txtPOCET.DataField = "POCET"
        Me.txtPOCET.Height = 0.1968504!
        Me.txtPOCET.Left = 7.752361!
        Me.txtPOCET.Name = "txtPOCET"
        Me.txtPOCET.OutputFormat = resources.GetString("txtPOCET.OutputFormat")
        Me.txtPOCET.Style = "text-align: right"
        Me.txtPOCET.Text = "POCET"
        Me.txtPOCET.Top = 0.001181103!
        Me.txtPOCET.Width = 0.4917322!
        '
        'Field9
        '
        Me.Field9.DataField = "CENAUKONU"
        Me.Field9.Height = 0.1968504!
        Me.Field9.Left = 8.303541!
        Me.Field9.Name = "Field9"
        Me.Field9.OutputFormat = resources.GetString("Field9.OutputFormat")
        Me.Field9.Style = "text-align: right"
        Me.Field9.Text = "CENAUKONU"
        Me.Field9.Top = 0.001181103!
        Me.Field9.Width = 0.8862208!
        '
        'Field10
        '
        Me.Field10.DataField = "CELKEM"
        Me.Field10.Height = 0.1968504!
        Me.Field10.Left = 9.448819!
        Me.Field10.Name = "Field10"
        Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
        Me.Field10.Style = "text-align: right"
        Me.Field10.Text = "CELKEM"
        Me.Field10.Top = 0.001181103!
        Me.Field10.Width = 0.9842521!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "KLIENT"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 1.483858!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "text-align: left"
        Me.TextBox1.Text = "KLIENT"
        Me.TextBox1.Top = 0.001181103!
        Me.TextBox1.Width = 2.138189!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "NAZEV"
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 3.723229!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "text-align: left"
        Me.TextBox2.Text = "NAZEV"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 3.880709!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DATUMOD"
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; text-align: right"
        Me.TextBox3.Text = "DATUMOD"
        Me.TextBox3.Top = 0.001181103!
        Me.TextBox3.Width = 0.6299213!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "DATUMDO"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 0.7393701!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 9pt; text-align: right"
        Me.TextBox4.Text = "DATUMDO"
        Me.TextBox4.Top = 0.001181103!
        Me.TextBox4.Width = 0.6299213!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label3, Me.TextBox5})
        Me.ReportFooter.Height = 0.3015529!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0003937008!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.43307!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.43307!
        Me.Line3.Y1 = 0.0003937008!
        Me.Line3.Y2 = 0.0!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Arial; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Celkem za období"
        Me.Label3.Top = 0.1043307!
        Me.Label3.Width = 2.460417!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "CELKEM"
        Me.TextBox5.Height = 0.1965278!
        Me.TextBox5.Left = 9.448819!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox5.Text = "CELKEM"
        Me.TextBox5.Top = 0.1043307!
        Me.TextBox5.Width = 0.9843778!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label4, Me.Label2})
        Me.PageHeader.Height = 0.9569445!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.000158608!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 10.43307!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.43307!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4925197!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Počty obědů"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.610417!
        '
        'Line2
        '
        Me.Line2.Height = 0.0002839565!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8858271!
        Me.Line2.Width = 10.43307!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.43307!
        Me.Line2.Y1 = 0.8861111!
        Me.Line2.Y2 = 0.8858271!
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
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.723229!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Úkon"
        Me.Label12.Top = 0.5925197!
        Me.Label12.Width = 3.880709!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1972222!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.752361!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: right"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Počet"
        Me.Label13.Top = 0.5901575!
        Me.Label13.Width = 0.4916667!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.1972222!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 8.303541!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: right"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Cena"
        Me.Label14.Top = 0.5901575!
        Me.Label14.Width = 0.8861111!
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 9.448819!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: right"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Celkem"
        Me.Label15.Top = 0.5901575!
        Me.Label15.Width = 0.9842521!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.483858!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Klient"
        Me.Label4.Top = 0.5929134!
        Me.Label4.Width = 2.138189!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.1972222!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: left"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Čas"
        Me.Label2.Top = 0.5925197!
        Me.Label2.Width = 1.369292!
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
        Me.ReportInfo1.Left = 8.070867!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0.0!
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.362205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 5.708662!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field11})
        Me.GroupHeader.DataField = "DATUM"
        Me.GroupHeader.Height = 0.25!
        Me.GroupHeader.Name = "GroupHeader"
        Me.GroupHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Field11
        '
        Me.Field11.DataField = "DATUM"
        Me.Field11.Height = 0.1965278!
        Me.Field11.Left = 0.0!
        Me.Field11.Name = "Field11"
        Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
        Me.Field11.Style = "font-weight: bold; ddo-char-set: 1"
        Me.Field11.Text = Nothing
        Me.Field11.Top = 0.0!
        Me.Field11.Width = 3.936805!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field13, Me.Label1})
        Me.GroupFooter1.Height = 0.25!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Field13
        '
        Me.Field13.DataField = "CELKEM"
        Me.Field13.Height = 0.1965278!
        Me.Field13.Left = 9.448819!
        Me.Field13.Name = "Field13"
        Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
        Me.Field13.Style = "font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Field13.SummaryGroup = "GroupHeader"
        Me.Field13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field13.Text = "CELKEM"
        Me.Field13.Top = 0.0007874013!
        Me.Field13.Width = 0.9843778!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1972222!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Arial; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Celkem za den"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.460417!
        '
        'rptRozborPecePecovatelka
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
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.4332!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: b" &
            "old; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char" &
            "-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading3", "Normal"))
        CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because ReportStart later writes into controls it
    ''' creates. The stored caregiver text is only read when the report starts.
    ''' </summary>
    Public Sub New(ByVal pecovatelka As String)
        MyBase.New()

        'Tato volání jsou vyžadována Návrhářem.
        InitializeComponent()

        'Přidat veškerý kód inicializace za volání InitializeComponent.
        Me.pecovatelka = pecovatelka
    End Sub

    Private Sub rptRozborPecePecovatelka_ReportStart(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles Me.ReportStart
        ' DatumOd and DatumDo are read when the report starts, so they must be set before it runs.
        ' This replaces the designer title.
        Me.lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
        Me.lblFiltr.Text = pecovatelka
    End Sub

    ''' <summary>
    ''' Copies are built through the same constructor, so they get a fresh designer layout.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        ' The copy receives only the caregiver text. Period values set on this instance are not
        ' copied here.
        Return New rptRozborPecePecovatelka(Me.pecovatelka)
    End Function
End Class
