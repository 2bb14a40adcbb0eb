Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports DDCssLib
Imports GrapeCity.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSeznamTankovani
    Inherits clsWelberioBimonthlyReport
    Implements System.ICloneable

    ''' <summary>
    ''' Prints a list of refuelings grouped by car, one row per record with date, Kč, litres and
    ''' odometer. The group footer adds per-car subtotals of Kč and litres. ReportStart writes the
    ''' DatumOd–DatumDo range into the title. Each group header shows the car's starting odometer.
    ''' Each footer shows the ending odometer, the distance driven and the consumption, all taken
    ''' from modul helper functions. DatumOd and DatumDo are read in these handlers, so they need
    ''' values before the report runs. The OleDB connection string and SQL are left empty here.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Detail control names do not match their content: this box shows DATUM, and the next three
    ''' show KC, LITRU and TACHOMETR.
    ''' </summary>
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCBYTU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTELEFON As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Groups break whenever the "auto" value changes between consecutive rows, so one car forms a
    ''' single group only if its rows arrive together.
    ''' </summary>
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Left empty by the designer; GroupHeader_Format fills it for each car.
    ''' </summary>
    Private WithEvents lblPocatecniStav As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Field4 and Field5 total KC and LITRU with SummaryRunning.Group, so the sums restart at every
    ''' new car rather than running across the report.
    ''' </summary>
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lblKonecnyStav, lblSpotreba and lblNajeto start empty and are filled in GroupFooter_Format.
    ''' </summary>
    Private WithEvents lblKonecnyStav As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Hidden control bound to AUTOID; the group footer reads the car ID from its text for the
    ''' odometer and consumption lookups.
    ''' </summary>
    Private WithEvents txtAutoID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblSpotreba As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNajeto As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Prints the page number and page count; ReportInfo2 prints the run date and time as d.M.yyyy
    ''' H:mm.
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' Builds only the layout; the date range and data source settings are applied to the instance
    ''' afterwards.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

'NOTE: The following procedure is required by the ActiveReports Designer
'It can be modified using the ActiveReports Designer.
'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamTankovani))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCBYTU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTELEFON = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPocatecniStav = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKonecnyStav = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAutoID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSpotreba = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNajeto = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCBYTU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPocatecniStav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKonecnyStav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpotreba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNajeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtCBYTU, Me.txtRC, Me.txtTELEFON})
        Me.Detail.Height = 0.1965278!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "DATUM"
        Me.txtPRAJM.Height = 0.1965278!
        Me.txtPRAJM.Left = 0.0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-family: 'Arial'; font-size: 10pt; ddo-char-set: 238"
        Me.txtPRAJM.Text = Nothing
        Me.txtPRAJM.Top = 0.0!
        Me.txtPRAJM.Width = 1.575!
        '
        'txtCBYTU
        '
        Me.txtCBYTU.DataField = "KC"
        Me.txtCBYTU.Height = 0.1965278!
        Me.txtCBYTU.Left = 1.575!
        Me.txtCBYTU.Name = "txtCBYTU"
        Me.txtCBYTU.OutputFormat = resources.GetString("txtCBYTU.OutputFormat")
        Me.txtCBYTU.Style = "font-family: 'Arial'; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtCBYTU.Text = Nothing
        Me.txtCBYTU.Top = 0.0!
        Me.txtCBYTU.Width = 0.8854167!
        '
        'txtRC
        '
        Me.txtRC.DataField = "LITRU"
        Me.txtRC.Height = 0.1965278!
        Me.txtRC.Left = 2.559028!
        Me.txtRC.Name = "txtRC"
        Me.txtRC.OutputFormat = resources.GetString("txtRC.OutputFormat")
        Me.txtRC.Style = "font-family: 'Arial'; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtRC.Text = Nothing
        Me.txtRC.Top = 0.0!
        Me.txtRC.Width = 0.9840278!
        '
        'txtTELEFON
        '
        Me.txtTELEFON.DataField = "TACHOMETR"
        Me.txtTELEFON.Height = 0.1965278!
        Me.txtTELEFON.Left = 3.641667!
        Me.txtTELEFON.Name = "txtTELEFON"
        Me.txtTELEFON.OutputFormat = resources.GetString("txtTELEFON.OutputFormat")
        Me.txtTELEFON.Style = "font-family: 'Arial'; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtTELEFON.Text = Nothing
        Me.txtTELEFON.Top = 0.0!
        Me.txtTELEFON.Width = 0.8861111!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.lblNadpis, Me.Line1, Me.Line2, Me.Label11, Me.Label12})
        Me.PageHeader.Height = 0.7291667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Datum"
        Me.Label1.Top = 0.39375!
        Me.Label1.Width = 1.476389!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1965278!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.575!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Kč"
        Me.Label3.Top = 0.39375!
        Me.Label3.Width = 0.8854167!
        '
        'lblNadpis
        '
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 11pt; font-weight: bold"
        Me.lblNadpis.Text = "Seznam tankování"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.118055!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2951389!
        Me.Line1.Width = 6.944445!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.944445!
        Me.Line1.Y1 = 0.2951389!
        Me.Line1.Y2 = 0.2951389!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.6888889!
        Me.Line2.Width = 6.944445!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 6.944445!
        Me.Line2.Y1 = 0.6888889!
        Me.Line2.Y2 = 0.6888889!
        '
        'Label11
        '
        Me.Label11.ClassName = "Heading2"
        Me.Label11.Height = 0.1965278!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.559028!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Litrů"
        Me.Label11.Top = 0.39375!
        Me.Label11.Width = 0.9840278!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1965278!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.641667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Tachometr"
        Me.Label12.Top = 0.39375!
        Me.Label12.Width = 0.8861111!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field3, Me.lblPocatecniStav})
        Me.GroupHeader.DataField = "auto"
        Me.GroupHeader.Height = 0.25!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'Field3
        '
        Me.Field3.DataField = "auto"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 0.0!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "font-weight: bold"
        Me.Field3.Text = "auto"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 2.75625!
        '
        'lblPocatecniStav
        '
        Me.lblPocatecniStav.Height = 0.1965278!
        Me.lblPocatecniStav.HyperLink = Nothing
        Me.lblPocatecniStav.Left = 5.315278!
        Me.lblPocatecniStav.Name = "lblPocatecniStav"
        Me.lblPocatecniStav.Style = "text-align: right"
        Me.lblPocatecniStav.Text = Nothing
        Me.lblPocatecniStav.Top = 0.0!
        Me.lblPocatecniStav.Width = 1.672917!
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field4, Me.Field5, Me.Label13, Me.lblKonecnyStav, Me.txtAutoID, Me.lblSpotreba, Me.Line3, Me.lblNajeto})
        Me.GroupFooter.Height = 0.45625!
        Me.GroupFooter.Name = "GroupFooter"
        '
        'Field4
        '
        Me.Field4.DataField = "KC"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 1.575!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-family: 'Arial'; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.Field4.SummaryGroup = "GroupHeader"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field4.Text = Nothing
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.8854167!
        '
        'Field5
        '
        Me.Field5.DataField = "LITRU"
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 2.559028!
        Me.Field5.Name = "Field5"
        Me.Field5.OutputFormat = resources.GetString("Field5.OutputFormat")
        Me.Field5.Style = "font-family: 'Arial'; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.Field5.SummaryGroup = "GroupHeader"
        Me.Field5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field5.Text = Nothing
        Me.Field5.Top = 0.0!
        Me.Field5.Width = 0.9840278!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1965278!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Celkem za auto:"
        Me.Label13.Top = 0.0!
        Me.Label13.Width = 1.476389!
        '
        'lblKonecnyStav
        '
        Me.lblKonecnyStav.Height = 0.1965278!
        Me.lblKonecnyStav.HyperLink = Nothing
        Me.lblKonecnyStav.Left = 5.315278!
        Me.lblKonecnyStav.Name = "lblKonecnyStav"
        Me.lblKonecnyStav.Style = "text-align: right"
        Me.lblKonecnyStav.Text = Nothing
        Me.lblKonecnyStav.Top = 0.0!
        Me.lblKonecnyStav.Width = 1.672917!
        '
        'txtAutoID
        '
        Me.txtAutoID.DataField = "AUTOID"
        Me.txtAutoID.Height = 0.1965278!
        Me.txtAutoID.Left = 3.838889!
        Me.txtAutoID.Name = "txtAutoID"
        Me.txtAutoID.Text = Nothing
        Me.txtAutoID.Top = 0.0!
        Me.txtAutoID.Visible = False
        Me.txtAutoID.Width = 0.2951389!
        '
        'lblSpotreba
        '
        Me.lblSpotreba.Height = 0.1972222!
        Me.lblSpotreba.HyperLink = Nothing
        Me.lblSpotreba.Left = 0.0!
        Me.lblSpotreba.Name = "lblSpotreba"
        Me.lblSpotreba.Style = ""
        Me.lblSpotreba.Text = Nothing
        Me.lblSpotreba.Top = 0.1965278!
        Me.lblSpotreba.Width = 5.118055!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.39375!
        Me.Line3.Width = 6.988194!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 6.988194!
        Me.Line3.Y1 = 0.39375!
        Me.Line3.Y2 = 0.39375!
        '
        'lblNajeto
        '
        Me.lblNajeto.Height = 0.1972222!
        Me.lblNajeto.HyperLink = Nothing
        Me.lblNajeto.Left = 5.315278!
        Me.lblNajeto.Name = "lblNajeto"
        Me.lblNajeto.Style = "text-align: right"
        Me.lblNajeto.Text = Nothing
        Me.lblNajeto.Top = 0.1965278!
        Me.lblNajeto.Width = 1.672917!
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
        'rptSeznamTankovani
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
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCBYTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPocatecniStav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKonecnyStav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpotreba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNajeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private Sub rptSeznamTankovani_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' Both dates print as month and year only, matching the month-based range shown in the
        ' title.
        Me.lblNadpis.Text = String.Format("Seznam tankování za měsíce {0:MMMM yyyy} až {1:MMMM yyyy}", Me.DatumOd, Me.DatumDo)

    End Sub

    ''' <summary>
    ''' Reads the car ID from the current record's autoid field. The footer instead takes it from
    ''' the hidden txtAutoID control.
    ''' </summary>
    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format

        ' The starting reading is taken for this car as of DatumOd, the first day of the chosen
        ' range.
        Me.lblPocatecniStav.Text = "Počáteční stav: " & modul.PocatecniStavKm(Me.Fields("autoid").Value, Me.DatumOd) & " km"

    End Sub

    Private Sub GroupFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter.Format

        ' The ending odometer is the starting reading of the day after DatumDo, so refuelings on
        ' the last day of the period count toward it.
        Me.lblKonecnyStav.Text = "Konečný stav: " & modul.PocatecniStavKm(Me.txtAutoID.Text, DateAdd(DateInterval.Day, 1, Me.DatumDo)) & " km"

        ' & binds more loosely than -, so the subtraction runs before concatenation. Example: end
        ' 12850, start 12000 gives "Najeto: 850 km".
        Me.lblNajeto.Text = "Najeto: " & modul.PocatecniStavKm(Me.txtAutoID.Text, DateAdd(DateInterval.Day, 1, Me.DatumDo)) - modul.PocatecniStavKm(Me.txtAutoID.Text, Me.DatumOd) & " km"
        ' Consumption is requested over DatumOd to DatumDo itself, not to the day after as in the
        ' odometer lookups above.
        Me.lblSpotreba.Text = "Spotřeba vozu: " & modul.SpotrebaVozu(Me.txtAutoID.Text, Me.DatumOd, Me.DatumDo) & " l/100km"

    End Sub

    ''' <summary>
    ''' Returns a new report with no state copied from this instance, so the date range must be set
    ''' on the clone again.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        ' Apart from the date range, the clone is built through the same constructor with the same
        ' designer settings, including the empty data source.
        Return New rptSeznamTankovani
    End Function
End Class
