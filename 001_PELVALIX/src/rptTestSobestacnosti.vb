Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

''' <summary>
''' Builds a landscape A4 section report that lists clients with their previous and last ADL and
''' IADL points, each point's text rating, and a change code per test, with a comment column. The
''' constructor lays out the sections and stores the district text. ReportStart then zeroes the
''' counters and sets the heading. FetchData tallies change codes once per row, Detail_Format shades
''' alternate rows, and ReportFooter_Format writes the tallies next to grand-total averages computed
''' by the report engine. Clone rebuilds an instance with the same district so the report can be run
''' again from a clean state.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptTestSobestacnosti
    Inherits clsWelberioSeasonReport
    Implements System.ICloneable

    ''' <summary>
    ''' Forwards straight to the base report, since this class keeps nothing of its own to release.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim DataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTestSobestacnosti))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPocetZaznamu = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtADLPlus = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtADL0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtADLMinus = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtIADLPlus = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtIADL0 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtIADLMinus = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo4 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocetZaznamu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADLPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADL0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADLMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIADLPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIADL0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIADLMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17})
        Me.Detail.Height = 0.1968504!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "KLIENT"
        Me.txtPRAJM.Height = 0.1968504!
        Me.txtPRAJM.Left = 0.0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPRAJM.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtPRAJM.Text = Nothing
        Me.txtPRAJM.Top = 0.0!
        Me.txtPRAJM.Width = 1.490945!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "PREV_ADL"
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 1.490945!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.4354331!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "LAST_ADL"
        Me.TextBox4.Height = 0.1968504!
        Me.TextBox4.Left = 3.107874!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.4354329!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "PREV_IADL"
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 5.294095!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.4354329!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "LAST_IADL"
        Me.TextBox6.Height = 0.1968504!
        Me.TextBox6.Left = 6.911024!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.4354329!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "VYSLEDEK_IADL"
        Me.TextBox7.Height = 0.1968504!
        Me.TextBox7.Left = 8.527951!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox7.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.5653543!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "VYSLEDEK_ADL"
        Me.TextBox8.Height = 0.1968504!
        Me.TextBox8.Left = 4.724803!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox8.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.TextBox8.Text = Nothing
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.5692918!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TEXT"
        Me.TextBox9.Height = 0.1968504!
        Me.TextBox9.Left = 9.097243!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox9.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 1.413385!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "PREV_ADL_TEXT"
        Me.TextBox14.Height = 0.1968504!
        Me.TextBox14.Left = 1.926378!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox14.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox14.Text = Nothing
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 1.181496!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "LAST_ADL_TEXT"
        Me.TextBox15.Height = 0.1968504!
        Me.TextBox15.Left = 3.543307!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox15.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox15.Text = Nothing
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 1.181496!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "PREV_IADL_TEXT"
        Me.TextBox16.Height = 0.1968504!
        Me.TextBox16.Left = 5.729529!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox16.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 1.181496!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "LAST_IADL_TEXT"
        Me.TextBox17.Height = 0.1968504!
        Me.TextBox17.Left = 7.346458!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox17.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox17.Text = Nothing
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 1.181496!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.TextBox1, Me.Label15, Me.Label16, Me.TextBox2})
        Me.ReportHeader.Height = 0.8229167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Hodnocení soběstačnosti"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 10.51063!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "DATUMOD"
        Me.TextBox1.Height = 0.2051181!
        Me.TextBox1.Left = 0.9527562!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.3574803!
        Me.TextBox1.Width = 1.418504!
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.205118!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.1834646!
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label15.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Datum od:"
        Me.Label15.Top = 0.3574803!
        Me.Label15.Width = 0.7622048!
        '
        'Label16
        '
        Me.Label16.ClassName = "Heading2"
        Me.Label16.Height = 0.205118!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.1834646!
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label16.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Datum do:"
        Me.Label16.Top = 0.5625985!
        Me.Label16.Width = 0.7622048!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "DATUMDO"
        Me.TextBox2.Height = 0.2051181!
        Me.TextBox2.Left = 0.9527562!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9pt; vertical-align: middle"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.5625985!
        Me.TextBox2.Width = 1.418504!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.txtPocetZaznamu, Me.Label18, Me.Label19, Me.txtADLPlus, Me.Label20, Me.Label21, Me.txtADL0, Me.txtADLMinus, Me.Label22, Me.txtIADLPlus, Me.Label23, Me.Label24, Me.txtIADL0, Me.txtIADLMinus, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.Label25, Me.Line2})
        Me.ReportFooter.Height = 1.401526!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.1948819!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label17.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Shrnutí:"
        Me.Label17.Top = 0.2917323!
        Me.Label17.Width = 1.335039!
        '
        'txtPocetZaznamu
        '
        Me.txtPocetZaznamu.Height = 0.2051181!
        Me.txtPocetZaznamu.Left = 1.749606!
        Me.txtPocetZaznamu.Name = "txtPocetZaznamu"
        Me.txtPocetZaznamu.OutputFormat = resources.GetString("txtPocetZaznamu.OutputFormat")
        Me.txtPocetZaznamu.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPocetZaznamu.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtPocetZaznamu.Text = Nothing
        Me.txtPocetZaznamu.Top = 0.5492126!
        Me.txtPocetZaznamu.Width = 1.418504!
        '
        'Label18
        '
        Me.Label18.ClassName = "Heading2"
        Me.Label18.Height = 0.205118!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.1834646!
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label18.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Celkový počet klientů:"
        Me.Label18.Top = 0.5492126!
        Me.Label18.Width = 1.566142!
        '
        'Label19
        '
        Me.Label19.ClassName = "Heading2"
        Me.Label19.Height = 0.205118!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.1834646!
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label19.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "ADL počet (+):"
        Me.Label19.Top = 0.7543305!
        Me.Label19.Width = 1.566142!
        '
        'txtADLPlus
        '
        Me.txtADLPlus.Height = 0.2051181!
        Me.txtADLPlus.Left = 1.749606!
        Me.txtADLPlus.Name = "txtADLPlus"
        Me.txtADLPlus.OutputFormat = resources.GetString("txtADLPlus.OutputFormat")
        Me.txtADLPlus.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtADLPlus.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtADLPlus.Text = Nothing
        Me.txtADLPlus.Top = 0.7543305!
        Me.txtADLPlus.Width = 1.418504!
        '
        'Label20
        '
        Me.Label20.ClassName = "Heading2"
        Me.Label20.Height = 0.205118!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.1834646!
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label20.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "ADL počet (0):"
        Me.Label20.Top = 0.9594486!
        Me.Label20.Width = 1.566142!
        '
        'Label21
        '
        Me.Label21.ClassName = "Heading2"
        Me.Label21.Height = 0.205118!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.1834646!
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label21.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "ADL počet (-):"
        Me.Label21.Top = 1.164567!
        Me.Label21.Width = 1.566142!
        '
        'txtADL0
        '
        Me.txtADL0.Height = 0.2051181!
        Me.txtADL0.Left = 1.749606!
        Me.txtADL0.Name = "txtADL0"
        Me.txtADL0.OutputFormat = resources.GetString("txtADL0.OutputFormat")
        Me.txtADL0.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtADL0.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtADL0.Text = Nothing
        Me.txtADL0.Top = 0.9594486!
        Me.txtADL0.Width = 1.418504!
        '
        'txtADLMinus
        '
        Me.txtADLMinus.Height = 0.2051181!
        Me.txtADLMinus.Left = 1.749606!
        Me.txtADLMinus.Name = "txtADLMinus"
        Me.txtADLMinus.OutputFormat = resources.GetString("txtADLMinus.OutputFormat")
        Me.txtADLMinus.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtADLMinus.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtADLMinus.Text = Nothing
        Me.txtADLMinus.Top = 1.164567!
        Me.txtADLMinus.Width = 1.418504!
        '
        'Label22
        '
        Me.Label22.ClassName = "Heading2"
        Me.Label22.Height = 0.205118!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.583858!
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label22.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label22.Tag = "C"
        Me.Label22.Text = "IADL počet (+):"
        Me.Label22.Top = 0.7543305!
        Me.Label22.Width = 1.566142!
        '
        'txtIADLPlus
        '
        Me.txtIADLPlus.Height = 0.2051181!
        Me.txtIADLPlus.Left = 5.150001!
        Me.txtIADLPlus.Name = "txtIADLPlus"
        Me.txtIADLPlus.OutputFormat = resources.GetString("txtIADLPlus.OutputFormat")
        Me.txtIADLPlus.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtIADLPlus.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtIADLPlus.Text = Nothing
        Me.txtIADLPlus.Top = 0.7543305!
        Me.txtIADLPlus.Width = 1.418504!
        '
        'Label23
        '
        Me.Label23.ClassName = "Heading2"
        Me.Label23.Height = 0.205118!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.583858!
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label23.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label23.Tag = "C"
        Me.Label23.Text = "IADL počet (0):"
        Me.Label23.Top = 0.9594494!
        Me.Label23.Width = 1.566142!
        '
        'Label24
        '
        Me.Label24.ClassName = "Heading2"
        Me.Label24.Height = 0.205118!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.583858!
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label24.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label24.Tag = "C"
        Me.Label24.Text = "IADL počet (-):"
        Me.Label24.Top = 1.164567!
        Me.Label24.Width = 1.566142!
        '
        'txtIADL0
        '
        Me.txtIADL0.Height = 0.2051181!
        Me.txtIADL0.Left = 5.150001!
        Me.txtIADL0.Name = "txtIADL0"
        Me.txtIADL0.OutputFormat = resources.GetString("txtIADL0.OutputFormat")
        Me.txtIADL0.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtIADL0.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtIADL0.Text = Nothing
        Me.txtIADL0.Top = 0.9594494!
        Me.txtIADL0.Width = 1.418504!
        '
        'txtIADLMinus
        '
        Me.txtIADLMinus.Height = 0.2051181!
        Me.txtIADLMinus.Left = 5.150001!
        Me.txtIADLMinus.Name = "txtIADLMinus"
        Me.txtIADLMinus.OutputFormat = resources.GetString("txtIADLMinus.OutputFormat")
        Me.txtIADLMinus.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtIADLMinus.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtIADLMinus.Text = Nothing
        Me.txtIADLMinus.Top = 1.164567!
        Me.txtIADLMinus.Width = 1.418504!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "PREV_ADL"
        Me.TextBox10.Height = 0.2279528!
        Me.TextBox10.Left = 1.490945!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox10.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox10.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
        Me.TextBox10.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.4354332!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "LAST_ADL"
        Me.TextBox11.Height = 0.2279528!
        Me.TextBox11.Left = 3.107874!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox11.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
        Me.TextBox11.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.4354331!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "PREV_IADL"
        Me.TextBox12.Height = 0.2279528!
        Me.TextBox12.Left = 5.294095!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox12.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
        Me.TextBox12.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox12.Text = Nothing
        Me.TextBox12.Top = 0.0!
        Me.TextBox12.Width = 0.4354331!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "LAST_IADL"
        Me.TextBox13.Height = 0.2279528!
        Me.TextBox13.Left = 6.911024!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox13.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Avg
        Me.TextBox13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox13.Text = Nothing
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.4354329!
        '
        'Label25
        '
        Me.Label25.ClassName = "Heading2"
        Me.Label25.Height = 0.2279528!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label25.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label25.Tag = "C"
        Me.Label25.Text = "Průměr:"
        Me.Label25.Top = 0.0!
        Me.Label25.Width = 1.490945!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 10.51181!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.51181!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label4, Me.Label5, Me.Label2, Me.Label3, Me.Label12, Me.Label6, Me.Label26, Me.Label27, Me.Label7, Me.Label11, Me.Label8, Me.Label9, Me.Label10, Me.Label13, Me.Label14, Me.Label28, Me.Label29})
        Me.PageHeader.Height = 0.6458169!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2051181!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Klient"
        Me.Label1.Top = 0.4094488!
        Me.Label1.Width = 1.490945!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.205118!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 9.093306!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Komentář"
        Me.Label4.Top = 0.4094489!
        Me.Label4.Width = 1.417322!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.ClassName = "Heading2"
        Me.Label5.Height = 0.4098425!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.724803!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-weight: bold; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Změna"
        Me.Label5.Top = 0.203937!
        Me.Label5.Width = 0.5692913!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.2051181!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.490945!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "ADL"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.80315!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.2051181!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.926378!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Hodnocení"
        Me.Label3.Top = 0.4094488!
        Me.Label3.Width = 1.181496!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2051181!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.294095!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label12.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "IADL"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 3.80315!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.ClassName = "Heading2"
        Me.Label6.Height = 0.2051181!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.490945!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Body"
        Me.Label6.Top = 0.4094488!
        Me.Label6.Width = 0.4354331!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.ClassName = "Heading2"
        Me.Label26.Height = 0.2051181!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.490945!
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label26.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label26.Tag = "C"
        Me.Label26.Text = "Předchozí"
        Me.Label26.Top = 0.203937!
        Me.Label26.Width = 1.616929!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.ClassName = "Heading2"
        Me.Label27.Height = 0.2051181!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.107874!
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label27.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label27.Tag = "C"
        Me.Label27.Text = "Poslední"
        Me.Label27.Top = 0.203937!
        Me.Label27.Width = 1.616929!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.ClassName = "Heading2"
        Me.Label7.Height = 0.2051181!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.543307!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Hodnocení"
        Me.Label7.Top = 0.4094488!
        Me.Label7.Width = 1.181496!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.ClassName = "Heading2"
        Me.Label11.Height = 0.2051181!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.107874!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Body"
        Me.Label11.Top = 0.4094488!
        Me.Label11.Width = 0.4354331!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.ClassName = "Heading2"
        Me.Label8.Height = 0.4074803!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.527951!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label8.Style = "font-weight: bold; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Změna"
        Me.Label8.Top = 0.2062992!
        Me.Label8.Width = 0.5692913!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.ClassName = "Heading2"
        Me.Label9.Height = 0.2051181!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.729529!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label9.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Hodnocení"
        Me.Label9.Top = 0.4094488!
        Me.Label9.Width = 1.181496!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.ClassName = "Heading2"
        Me.Label10.Height = 0.2051181!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.294095!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Body"
        Me.Label10.Top = 0.4094488!
        Me.Label10.Width = 0.4354331!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.2051181!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.294095!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label13.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Předchozí"
        Me.Label13.Top = 0.203937!
        Me.Label13.Width = 1.616929!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.2051181!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.911024!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label14.Style = "font-weight: bold; text-align: center; ddo-char-set: 238"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Poslední"
        Me.Label14.Top = 0.203937!
        Me.Label14.Width = 1.616929!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.ClassName = "Heading2"
        Me.Label28.Height = 0.2051181!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 7.346458!
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label28.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label28.Tag = "C"
        Me.Label28.Text = "Hodnocení"
        Me.Label28.Top = 0.4094488!
        Me.Label28.Width = 1.181496!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.ClassName = "Heading2"
        Me.Label29.Height = 0.2051181!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.911024!
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label29.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label29.Tag = "C"
        Me.Label29.Text = "Body"
        Me.Label29.Top = 0.4094488!
        Me.Label29.Width = 0.4354331!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo3, Me.ReportInfo4, Me.lblZapati})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 8.28307!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 2.22874!
        '
        'ReportInfo4
        '
        Me.ReportInfo4.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo4.Height = 0.1574803!
        Me.ReportInfo4.Left = 2.37126!
        Me.ReportInfo4.Name = "ReportInfo4"
        Me.ReportInfo4.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo4.Top = 0.0!
        Me.ReportInfo4.Width = 5.911812!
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
        Me.lblZapati.Width = 2.37126!
        '
        'rptTestSobestacnosti
        '
        Me.MasterReport = False
        DataSource1.ConnectionString = ""
        DataSource1.SQL = ""
        Me.DataSource = DataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.51181!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                        "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                        "38", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: normal; font-variant: inherit; font-weight: bold; fo" & _
                        "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                        "38", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
                        "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                        "38", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocetZaznamu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADLPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADL0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADLMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIADLPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIADL0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIADLMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Its Format event drives the alternating row shading; Detail_Format reaches this same section
    ''' by its name "Detail".
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Bound to KLIENT and sits in the first column under the "Klient" heading, 1.49 inches wide.
    ''' </summary>
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox3 and TextBox4 hold PREV_ADL and LAST_ADL points, TextBox14 and TextBox15 their text
    ''' ratings, and TextBox8 the ADL change code. TextBox5, TextBox6, TextBox16, TextBox17 and
    ''' TextBox7 are the matching IADL columns, and TextBox9 shows TEXT.
    ''' </summary>
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox1 and TextBox2 show DATUMOD and DATUMDO in the report header, so both values are
    ''' taken from the data source, not from the constructor.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Has no DataField; its text is written only in ReportFooter_Format.
    ''' </summary>
    Private WithEvents txtPocetZaznamu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtADLPlus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtADL0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtADLMinus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtIADLPlus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtIADL0 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtIADLMinus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox10 to TextBox13 average PREV_ADL, LAST_ADL, PREV_IADL and LAST_IADL over all rows.
    ''' Each one shares the Left of its detail column, for example 1.490945 for TextBox3 and
    ''' TextBox10, so the averages line up under the points.
    ''' </summary>
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Draws a 2-point rule at the top of the report footer across the full print width of 10.51181
    ''' inches.
    ''' </summary>
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Holds two tiers of headings: ADL and IADL spanning 3.8 inches on top, then Předchozí and
    ''' Poslední, then Body and Hodnocení over each score column.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' ReportInfo3 prints the page number out of the page count, and ReportInfo4 prints the run
    ''' date and time.
    ''' </summary>
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo4 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' District text given to the constructor. In the code shown here it is used only for the
    ''' heading and is passed on by Clone.
    ''' </summary>
    Private okrsky As String

    ''' <summary>
    ''' InitializeComponent must run first because ReportStart later writes into lblNadpis, which it
    ''' creates.
    ''' </summary>
    Public Sub New(ByVal okrsky As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.okrsky = okrsky
    End Sub

    ''' <summary>
    ''' These counters are filled in FetchData and written to the report footer. They stay valid
    ''' only if ReportStart runs before the first fetch.
    ''' </summary>
    Private PocetZaznamu As Integer
    ''' <summary>
    ''' Each of these counters matches exactly one literal code for one test.
    ''' </summary>
    Private sobestacnostADLPlus As Integer
    Private sobestacnostADL0 As Integer
    Private sobestacnostADLMinus As Integer
    Private sobestacnostIADLPlus As Integer
    Private sobestacnostIADL0 As Integer
    Private sobestacnostIADLMinus As Integer


    ''' <summary>
    ''' Runs once per fetched row. A row is counted in the total even when its result code is not
    ''' exactly "+", "-" or "0". It then lands in no bucket. For example, 10 rows with 4 "+", 5 "0"
    ''' and one other value show a total of 10 but buckets adding up to 9.
    ''' </summary>
    Private Sub rptTestSobestacnosti_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The final call arrives with EOF set and no row, so checking EOF keeps that call from
        ' being counted as a client.
        If eArgs.EOF = False Then
            Dim VysledekADL As String
            Dim VysledekIADL As String
            ' Counted before the codes are inspected, so every fetched row adds to the total.
            PocetZaznamu += 1

            ' The ADL and IADL results are tallied separately, so one client can fall into a
            ' different bucket for each.
            VysledekADL = Me.Fields("VYSLEDEK_ADL").Value
            ' Matching is exact string equality, so a code such as " +" or "++" falls into no
            ' bucket.
            Select Case VysledekADL
                Case "+"
                    sobestacnostADLPlus += 1
                Case "-"
                    sobestacnostADLMinus += 1
                Case "0"
                    sobestacnostADL0 += 1
            End Select

            ' The IADL code is read and matched on its own, regardless of what the ADL code was.
            VysledekIADL = Me.Fields("VYSLEDEK_IADL").Value
            Select Case VysledekIADL
                Case "+"
                    sobestacnostIADLPlus += 1
                Case "-"
                    sobestacnostIADLMinus += 1
                Case "0"
                    sobestacnostIADL0 += 1
            End Select
        End If
    End Sub



    ''' <summary>
    ''' This flag is not reset in ReportStart. It keeps its value across runs of the same instance,
    ''' so only a new instance starts its first row on white.
    ''' </summary>
    Private sudaLicha As Boolean
    ''' <summary>
    ''' Alternates the row background between white and grey on each formatted detail row.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A new instance starts with the flag False, so rows 1, 2 and 3 come out white, grey and
        ' white.
        If Me.sudaLicha = True Then
            ' Finds the section by its name, which InitializeComponent set to "Detail", so it is
            ' the same object as the Detail field.
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' The flag is flipped after the colour is chosen, so the next formatted row gets the other
        ' colour.
        Me.sudaLicha = Not Me.sudaLicha 'Nastaveni protichozi hodnoty
    End Sub


    ''' <summary>
    ''' Resets the counters so that running the same instance again starts from zero and does not
    ''' add to the previous run's totals.
    ''' </summary>
    Private Sub rptTestSobestacnosti_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' ReportStart fires before any FetchData, so zeroing here gives each run its own tallies.
        Me.PocetZaznamu = 0
        Me.sobestacnostADLPlus = 0
        Me.sobestacnostADL0 = 0
        Me.sobestacnostADLMinus = 0
        Me.sobestacnostIADLPlus = 0
        Me.sobestacnostIADL0 = 0
        Me.sobestacnostIADLMinus = 0

        'naplneni parametru v ReportHeader
        Dim nadpis As String

        ' In VB, Nothing compares equal to "", so a district passed as Nothing also gives the
        ' all-districts heading.
        If Me.okrsky = "" Then
            ' Used when no district text is given.
            nadpis = "Hodnocení soběstačnosti - všechny okrsky"
        Else
            ' For a district "3" the heading reads "Hodnocení soběstačnosti, okrsek: '3'".
            nadpis = String.Format("Hodnocení soběstačnosti, okrsek: '{0}'", Me.okrsky)
        End If

        ' Replaces the fixed heading text set in InitializeComponent.
        Me.lblNadpis.Text = nadpis
    End Sub


    ''' <summary>
    ''' The report footer is formatted after all detail rows have been fetched, so the counters are
    ''' final here. The averages beside them come from the grand-total summary fields, not from this
    ''' code.
    ''' </summary>
    Private Sub ReportFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        'naplneni dat v ReportFooter
        Me.txtPocetZaznamu.Text = Me.PocetZaznamu
        ' Each Integer is converted to its decimal text when assigned, so a count of 7 shows as
        ' "7".
        Me.txtADLPlus.Text = Me.sobestacnostADLPlus
        Me.txtADL0.Text = Me.sobestacnostADL0
        Me.txtADLMinus.Text = Me.sobestacnostADLMinus
        Me.txtIADLPlus.Text = Me.sobestacnostIADLPlus
        Me.txtIADL0.Text = Me.sobestacnostIADL0
        Me.txtIADLMinus.Text = Me.sobestacnostIADLMinus
    End Sub

    ''' <summary>
    ''' Builds a fresh report with the same district text. Counters and the shading flag start from
    ''' their defaults rather than being copied.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Going through the constructor runs InitializeComponent again, so the copy gets its own
        ' controls instead of sharing this instance's.
        Dim pom As New rptTestSobestacnosti(Me.okrsky)
        Return pom
    End Function
End Class
