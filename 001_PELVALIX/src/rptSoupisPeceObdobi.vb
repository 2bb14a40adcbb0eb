Imports GrapeCity.ActiveReports

''' <summary>
''' Prints a landscape A4 list of care tasks for a period, grouped by client: an OLE DB query stored
''' in the resources feeds the rows, grpKlient starts a new group whenever the ID column changes,
''' and each task row shows name, unit, price, count, total and visits. The footer of each client's
''' group subtotals the totals and visits, then forces a page break, so every client starts on a new
''' page. ReportStart writes the heading from DatumOd and DatumDo, which this class never sets, and
''' resets the shading flag. grpKlient_Format resets the flag for each client, and Detail_Format
''' alternates it per row.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSoupisPeceObdobi
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    ''' <summary>
    ''' True means the next detail row is shaded gray.
    ''' </summary>
    Dim sudaLicha As Boolean

    ''' <summary>
    ''' InitializeComponent must run after the base constructor so that every section and control
    ''' exists before ReportStart or a Format handler writes to lblNadpis or the Detail section.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Grouping by ID only works if the query returns each client's rows next to each other. If
    ''' they are interleaved, the same client gets several headers, several subtotals and several
    ''' pages.
    ''' </summary>
    Private WithEvents grpKlient As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtUkony As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Field5 and txtNavstevCelkem are SubTotals over grpKlient, so they restart at every client.
    ''' For example, a client with task totals 100 and 250 shows 350 here. NewPage.After then ends
    ''' that client's page.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNavstev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNavstevCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSoupisPeceObdobi))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNavstev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.grpKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtUkony = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNavstevCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNavstev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNavstevCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field2, Me.Field3, Me.Field4, Me.TextBox1, Me.txtNavstev})
        Me.Detail.Height = 0.1981026!
        Me.Detail.Name = "Detail"
        '
        'Field1
        '
        Me.Field1.DataField = "NAZEV"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 0.1535433!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "font-size: 9pt; vertical-align: middle"
        Me.Field1.Text = "NAZEV"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 6.001969!
        '
        'Field2
        '
        Me.Field2.DataField = "CENAUKONU"
        Me.Field2.Height = 0.1965278!
        Me.Field2.Left = 6.990159!
        Me.Field2.Name = "Field2"
        Me.Field2.OutputFormat = resources.GetString("Field2.OutputFormat")
        Me.Field2.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field2.Text = "CENAUKONU"
        Me.Field2.Top = 0.001574803!
        Me.Field2.Width = 0.7355646!
        '
        'Field3
        '
        Me.Field3.DataField = "CELKEM"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 8.362598!
        Me.Field3.Name = "Field3"
        Me.Field3.OutputFormat = resources.GetString("Field3.OutputFormat")
        Me.Field3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field3.Text = "CELKEM"
        Me.Field3.Top = 0.001574803!
        Me.Field3.Width = 1.004128!
        '
        'Field4
        '
        Me.Field4.DataField = "POCET"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 7.808269!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field4.Text = "POCET"
        Me.Field4.Top = 0.001574803!
        Me.Field4.Width = 0.4916667!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "JEDNOTKA"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 6.254725!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox1.Text = "CENAUKONU"
        Me.TextBox1.Top = 0.001574803!
        Me.TextBox1.Width = 0.6834644!
        '
        'txtNavstev
        '
        Me.txtNavstev.DataField = "NAVSTEV"
        Me.txtNavstev.Height = 0.1965278!
        Me.txtNavstev.Left = 9.366536!
        Me.txtNavstev.Name = "txtNavstev"
        Me.txtNavstev.OutputFormat = resources.GetString("txtNavstev.OutputFormat")
        Me.txtNavstev.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtNavstev.Text = "NAVSTEV"
        Me.txtNavstev.Top = 0.0!
        Me.txtNavstev.Width = 1.066535!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.2951389!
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
        Me.lblNadpis.Text = "Soupis péče v období"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086805!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line1, Me.Label4, Me.Label5, Me.Label6, Me.Label1, Me.Label7})
        Me.PageHeader.Height = 0.3020833!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.1972222!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "vertical-align: middle"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Klient / Úkon"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 2.816536!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2951389!
        Me.Line1.Width = 10.43307!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.43307!
        Me.Line1.Y1 = 0.2951389!
        Me.Line1.Y2 = 0.2951389!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972222!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.938189!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: right; vertical-align: middle"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Cena"
        Me.Label4.Top = 0.0001367033!
        Me.Label4.Width = 0.7875!
        '
        'Label5
        '
        Me.Label5.Height = 0.1972222!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.808268!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: right; vertical-align: middle"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Počet"
        Me.Label5.Top = 0.0001367033!
        Me.Label5.Width = 0.4916667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1972222!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.3!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right; vertical-align: middle"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Celkem"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.066726!
        '
        'Label1
        '
        Me.Label1.Height = 0.1972222!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.216536!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: right; vertical-align: middle"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Jedn."
        Me.Label1.Top = 0.0001367033!
        Me.Label1.Width = 0.7217514!
        '
        'Label7
        '
        Me.Label7.Height = 0.1972222!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.366536!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right; vertical-align: middle"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Návštěv"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.066726!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.lblZapati, Me.ReportInfo3})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 4.72441!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.362205!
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
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 2.362204!
        '
        'grpKlient
        '
        Me.grpKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtUkony})
        Me.grpKlient.DataField = "ID"
        Me.grpKlient.Height = 0.21875!
        Me.grpKlient.Name = "grpKlient"
        '
        'txtUkony
        '
        Me.txtUkony.DataField = "PRAJM"
        Me.txtUkony.Height = 0.1965278!
        Me.txtUkony.Left = 0.0!
        Me.txtUkony.Name = "txtUkony"
        Me.txtUkony.Style = "background-color: rgb(255,255,255); font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.txtUkony.Text = "PRAJM"
        Me.txtUkony.Top = 0.0!
        Me.txtUkony.Width = 1.96875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field5, Me.Label3, Me.txtNavstevCelkem})
        Me.GroupFooter1.Height = 0.2957404!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Field5
        '
        Me.Field5.DataField = "CELKEM"
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 8.362599!
        Me.Field5.Name = "Field5"
        Me.Field5.OutputFormat = resources.GetString("Field5.OutputFormat")
        Me.Field5.Style = "background-color: rgb(255,255,255); font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Field5.SummaryGroup = "grpKlient"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field5.Text = "CELKEM"
        Me.Field5.Top = 0.0992126!
        Me.Field5.Width = 1.004084!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "CELKEM"
        Me.Label3.Top = 0.0984252!
        Me.Label3.Width = 1.4!
        '
        'txtNavstevCelkem
        '
        Me.txtNavstevCelkem.DataField = "NAVSTEV"
        Me.txtNavstevCelkem.Height = 0.1965278!
        Me.txtNavstevCelkem.Left = 9.429134!
        Me.txtNavstevCelkem.Name = "txtNavstevCelkem"
        Me.txtNavstevCelkem.OutputFormat = resources.GetString("txtNavstevCelkem.OutputFormat")
        Me.txtNavstevCelkem.Style = "background-color: rgb(255,255,255); font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.txtNavstevCelkem.SummaryGroup = "grpKlient"
        Me.txtNavstevCelkem.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtNavstevCelkem.Text = "CELKEM"
        Me.txtNavstevCelkem.Top = 0.0984252!
        Me.txtNavstevCelkem.Width = 1.004083!
        '
        'rptSoupisPeceObdobi
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.43326!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.grpKlient)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNavstev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNavstevCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private Sub rptSoupisPeceObdobi_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Reset here so that running the same instance again starts with a white row.
        sudaLicha = False
        ' Month names follow the current culture. This text replaces the heading set in the
        ' designer.
        lblNadpis.Text = $"Soupis péče v období {DatumOd:MMMM yyyy} - {DatumDo:MMMM yyyy}"
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' sudaLicha is flipped after every row, so rows alternate white and gray. Starting from
        ' False, rows 1, 3, 5 are white and rows 2, 4 are gray.
        If sudaLicha Then
            ' The section is looked up by its name string, not through the Detail field. Renaming
            ' the section in the designer would make this lookup fail even though the field still
            ' compiles.
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub grpKlient_Format(sender As Object, e As EventArgs) Handles grpKlient.Format
        ' Reset at each client header so every client's first task row prints white, whatever the
        ' shading of the last row of the client before.
        sudaLicha = False
    End Sub

    ''' <summary>
    ''' Callers that reuse a report through ICloneable get the designer defaults. The heading is
    ''' rebuilt from the period only when the clone runs its own ReportStart.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a fresh report from the designer layout. Nothing set on this instance, such as
        ' the period, is carried over, so the caller must set it again.
        Return New rptSoupisPeceObdobi()
    End Function
End Class
