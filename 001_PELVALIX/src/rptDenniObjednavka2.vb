Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Lays out a daily lunch-order report in ActiveReports. InitializeComponent builds a page header,
''' three nested group headers with their footers, and a detail row showing CILNAZEVX, PRACOVNIK and
''' the OBEDU count. It then adds the sections in nesting order. Each footer sums OBEDU for its
''' group. ReportStart fills the filter line from DatumOd before any rows print.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptDenniObjednavka2
    Inherits clsWelberioDailyReport

    Implements ICloneable

#Region "ActiveReports Designer generated code"
    Private WithEvents Detail As Detail
    Private WithEvents Field5 As TextBox
    Private WithEvents Field4 As TextBox
    Private WithEvents Field3 As TextBox
    Private WithEvents ReportHeader As ReportHeader
    Private WithEvents ReportFooter As ReportFooter
    Private WithEvents PageHeader As PageHeader
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Line1 As Line
    Private WithEvents Line2 As Line
    Private WithEvents Label11 As Label
    Private WithEvents lblFiltr As Label
    Private WithEvents PageFooter As PageFooter
    ''' <summary>
    ''' Groups nest as skupina, then CISOBEDA, then CILNAZEVX. A group breaks whenever its field
    ''' value changes, so rows must arrive sorted in that order, or the subtotals will split.
    ''' </summary>
    Private WithEvents grpSkupina As GroupHeader
    ''' <summary>
    ''' Kept together on one page, and a page break follows it, so each skupina group starts on a
    ''' fresh page.
    ''' </summary>
    Private WithEvents GroupFooter4 As GroupFooter
    Private WithEvents Label14 As Label
    ''' <summary>
    ''' A running subtotal within grpSkupina; by this footer it equals the group's whole OBEDU sum.
    ''' </summary>
    Private WithEvents Field10 As TextBox
    Private WithEvents Line4 As Line
    Private WithEvents grpCisobeda As GroupHeader
    Private WithEvents Field11 As TextBox
    ''' <summary>
    ''' Example: within one CISOBEDA, rows OBEDU 2 and 3 under one CILNAZEVX, then 4 under the next,
    ''' give Field8 footers of 5 and 4 and a Field13 total of 9.
    ''' </summary>
    Private WithEvents GroupFooter3 As GroupFooter
    Private WithEvents Label15 As Label
    Private WithEvents Field12 As TextBox
    Private WithEvents Field13 As TextBox
    Private WithEvents grpTrasa As GroupHeader
    Private WithEvents GroupFooter2 As GroupFooter
    Private WithEvents Field8 As TextBox
    Private WithEvents Label13 As Label
    Private WithEvents Field9 As TextBox
    Private WithEvents ReportInfo1 As ReportInfo
    Private WithEvents lblZapati As Label
    Private WithEvents ReportInfo2 As ReportInfo
    Private WithEvents lblPole1 As Label
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'This method is required by the Visual Basic Report Designer
    'It can be modified using the Visual Basic Report Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDenniObjednavka2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.grpSkupina = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblPole1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.grpCisobeda = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.grpTrasa = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPole1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field5, Me.Field4, Me.Field3})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'Field5
        '
        Me.Field5.DataField = "OBEDU"
        Me.Field5.Height = 0.1574803!
        Me.Field5.Left = 4.72441!
        Me.Field5.Name = "Field5"
        Me.Field5.OutputFormat = resources.GetString("Field5.OutputFormat")
        Me.Field5.Style = "font-family: 'Arial'; font-size: 9pt; text-align: right; vertical-align: middle; " &
    "ddo-char-set: 1"
        Me.Field5.Text = "OBEDU"
        Me.Field5.Top = 0!
        Me.Field5.Width = 0.7874014!
        '
        'Field4
        '
        Me.Field4.DataField = "PRACOVNIK"
        Me.Field4.Height = 0.1574803!
        Me.Field4.Left = 2.440945!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "font-family: 'Arial'; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.Field4.Text = "PRAJM"
        Me.Field4.Top = 0!
        Me.Field4.Width = 1.574803!
        '
        'Field3
        '
        Me.Field3.DataField = "CILNAZEVX"
        Me.Field3.Height = 0.1574803!
        Me.Field3.Left = 0.1574803!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "font-family: 'Arial'; font-size: 9pt; text-align: right; vertical-align: middle; " &
    "ddo-char-set: 1"
        Me.Field3.Text = "PRAJM"
        Me.Field3.Top = 0!
        Me.Field3.Width = 2.204724!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.Line1, Me.Line2, Me.Label11, Me.lblFiltr})
        Me.PageHeader.Height = 1.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7086611!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Typ oběda"
        Me.Label3.Top = 0.6299213!
        Me.Label3.Width = 1.259842!
        '
        'Label4
        '
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 11pt; font-weight: bold"
        Me.Label4.Text = "Denní objednávka obědů"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 2.834646!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5511812!
        Me.Line1.Width = 7.086611!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086611!
        Me.Line1.Y1 = 0.5511812!
        Me.Line1.Y2 = 0.5511812!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.944882!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.944882!
        Me.Line2.Y2 = 0.944882!
        '
        'Label11
        '
        Me.Label11.ClassName = "Heading2"
        Me.Label11.Height = 0.2362205!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.566929!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Počet"
        Me.Label11.Top = 0.6299213!
        Me.Label11.Width = 0.944882!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2362205!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2362205!
        Me.lblFiltr.Width = 6.929134!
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
        Me.ReportInfo2.Width = 2.359055!
        '
        'grpSkupina
        '
        Me.grpSkupina.DataField = "skupina"
        Me.grpSkupina.Height = 0.0!
        Me.grpSkupina.Name = "grpSkupina"
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPole1, Me.Label14, Me.Field10, Me.Line4})
        Me.GroupFooter4.Height = 1.379019!
        Me.GroupFooter4.KeepTogether = True
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.GroupFooter4.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblPole1
        '
        Me.lblPole1.Height = 0.1979167!
        Me.lblPole1.HyperLink = Nothing
        Me.lblPole1.Left = 4.72441!
        Me.lblPole1.Name = "lblPole1"
        Me.lblPole1.Style = "text-align: center"
        Me.lblPole1.Tag = "C"
        Me.lblPole1.Text = ""
        Me.lblPole1.Top = 1.181102!
        Me.lblPole1.Width = 2.359056!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.1965278!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Celkem"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.7875!
        '
        'Field10
        '
        Me.Field10.DataField = "OBEDU"
        Me.Field10.Height = 0.2362205!
        Me.Field10.Left = 4.566929!
        Me.Field10.Name = "Field10"
        Me.Field10.Style = "font-family: 'Arial'; font-size: 11pt; font-weight: bold; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 238"
        Me.Field10.SummaryGroup = "grpSkupina"
        Me.Field10.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Field10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field10.Text = "OBEDU"
        Me.Field10.Top = 0.0!
        Me.Field10.Width = 0.944882!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 4.724306!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.18125!
        Me.Line4.Width = 2.362499!
        Me.Line4.X1 = 4.724306!
        Me.Line4.X2 = 7.086805!
        Me.Line4.Y1 = 1.18125!
        Me.Line4.Y2 = 1.18125!
        '
        'grpCisobeda
        '
        Me.grpCisobeda.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field11})
        Me.grpCisobeda.DataField = "CISOBEDA"
        Me.grpCisobeda.Height = 0.2361111!
        Me.grpCisobeda.Name = "grpCisobeda"
        '
        'Field11
        '
        Me.Field11.DataField = "CISOBEDA"
        Me.Field11.Height = 0.2362205!
        Me.Field11.Left = 0.0!
        Me.Field11.Name = "Field11"
        Me.Field11.Style = "font-family: 'Arial'; font-size: 10pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.Field11.Text = "CISOBEDA"
        Me.Field11.Top = 0.0!
        Me.Field11.Width = 1.279167!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Field12, Me.Field13})
        Me.GroupFooter3.Height = 0.2362205!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Celkem za"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 0.7874014!
        '
        'Field12
        '
        Me.Field12.DataField = "CISOBEDA"
        Me.Field12.Height = 0.2362205!
        Me.Field12.Left = 0.7874014!
        Me.Field12.Name = "Field12"
        Me.Field12.Style = "font-family: 'Arial'; font-size: 10pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
        Me.Field12.Text = "PRAJM"
        Me.Field12.Top = 0.0!
        Me.Field12.Width = 1.181102!
        '
        'Field13
        '
        Me.Field13.DataField = "OBEDU"
        Me.Field13.Height = 0.2362205!
        Me.Field13.Left = 4.566929!
        Me.Field13.Name = "Field13"
        Me.Field13.Style = "font-family: 'Arial'; font-size: 10pt; font-weight: bold; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 238"
        Me.Field13.SummaryGroup = "grpCisobeda"
        Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field13.Text = "OBEDU"
        Me.Field13.Top = 0.0!
        Me.Field13.Width = 0.944882!
        '
        'grpTrasa
        '
        Me.grpTrasa.DataField = "CILNAZEVX"
        Me.grpTrasa.Height = 0.0!
        Me.grpTrasa.Name = "grpTrasa"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field8, Me.Label13, Me.Field9})
        Me.GroupFooter2.Height = 0.1968504!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Field8
        '
        Me.Field8.DataField = "OBEDU"
        Me.Field8.Height = 0.1968504!
        Me.Field8.Left = 4.566929!
        Me.Field8.Name = "Field8"
        Me.Field8.Style = "font-family: 'Arial'; font-size: 9pt; font-weight: bold; text-align: right; vert" &
    "ical-align: middle; ddo-char-set: 1"
        Me.Field8.SummaryGroup = "grpTrasa"
        Me.Field8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field8.Text = "OBEDU"
        Me.Field8.Top = 0.0!
        Me.Field8.Width = 0.944882!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1968504!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.1574803!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: Arial; font-size: 9pt; font-weight: bold; text-align: left; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Celkem za"
        Me.Label13.Top = 0.0!
        Me.Label13.Width = 0.7874014!
        '
        'Field9
        '
        Me.Field9.DataField = "CILNAZEVX"
        Me.Field9.Height = 0.1968504!
        Me.Field9.Left = 0.944882!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "font-family: 'Arial'; font-size: 9pt; font-weight: bold; vertical-align: middle; " &
    "ddo-char-set: 1"
        Me.Field9.Text = "PRAJM"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 1.732283!
        '
        'rptDenniObjednavka2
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
        Me.PageSettings.PaperWidth = 8.266666!
        Me.PrintWidth = 7.083333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.grpSkupina)
        Me.Sections.Add(Me.grpCisobeda)
        Me.Sections.Add(Me.grpTrasa)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " &
            "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " &
            "238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" &
            "8", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " &
            "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " &
            "238", "Heading3", "Normal"))
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPole1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region

    ''' <summary>
    ''' The layout is fixed here; no data source is set beyond the one InitializeComponent creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rptDenniObjednavka2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Both placeholders format the same DatumOd value: {0:dddd} gives the weekday name and
        ' {0:d} the short date, both in the current culture.
        lblFiltr.Text = String.Format("{0:dddd} {0:d}", DatumOd)
    End Sub

    ''' <summary>
    ''' Returns a new instance built only by InitializeComponent, so nothing set on this instance
    ''' afterwards is carried over.
    ''' </summary>
    Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptDenniObjednavka2
    End Function
End Class
