''' <summary>
''' Builds a landscape A4 section report with one row per record. Each row shows the client (PRAJM),
''' a sex column worked out from MUZ, the birth date, OSCIS and five yes/no service columns, and the
''' report ends with a record count. InitializeComponent gives each header label the same Left and
''' Width as the detail box below it, so moving a column means changing both. The constructor then
''' replaces the heading text. On each run, ReportStart resets the shared sudaLicha flag, and each
''' Detail.Format event shades the row, fills the sex box and rewrites the five service boxes as
''' "Ano" or "Ne" through TextBoxToBoolean.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptMPSV2018_TP
    Inherits PELVALIX.clsWelberioReport

    'Poznámka: Následující postup je vyžadován pro Návrháře sestav
    'Může být provedeno pomocí Návrháře sestav. Nepoužívejte Editor kódu. 
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This box has no DataField; its text comes from MUZ in Detail_Format.
    ''' </summary>
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txtUhrada is bound to NAROZENDNE under the "Narozen" label, and its display format is loaded
    ''' from the resource file.
    ''' </summary>
    Private WithEvents txtUhrada As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This box and the four after it are bound to data fields, but TextBoxToBoolean overwrites
    ''' their Text on every row.
    ''' </summary>
    Private WithEvents txtHlasEleKomunikace As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontakt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZachranka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZajmy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeuticke As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblKlient As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' This is a grand-total Count over PRAJM, so it closes the report with the record count.
    ''' </summary>
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' The row-shading toggle shared by ReportStart and Detail_Format; when it is True, the next
    ''' row is painted gray.
    ''' </summary>
    Private sudaLicha As Boolean

    ''' <summary>
    ''' Only forwards to the base class; no controls are released here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Poznámka: Následující postup vyžaduje Návrhář sestav.
    'Může být upraven pomocí Návrháře sestav. Nepoužívejte Editor kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMPSV2018_TP))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUhrada = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHlasEleKomunikace = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontakt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZachranka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZajmy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeuticke = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKlient = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUhrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHlasEleKomunikace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZachranka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZajmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.txtPohlavi, Me.txtUhrada, Me.TextBox1, Me.txtHlasEleKomunikace, Me.txtKontakt, Me.txtZachranka, Me.txtZajmy, Me.txtTerapeuticke})
        Me.Detail.Height = 0.1825669!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtKlient
        '
        Me.txtKlient.DataField = "PRAJM"
        Me.txtKlient.Height = 0.1791339!
        Me.txtKlient.Left = 0!
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtKlient.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtKlient.Text = Nothing
        Me.txtKlient.Top = 0!
        Me.txtKlient.Width = 1.705906!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Height = 0.1791339!
        Me.txtPohlavi.Left = 1.705906!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtPohlavi.Text = Nothing
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 0.4755907!
        '
        'txtUhrada
        '
        Me.txtUhrada.DataField = "NAROZENDNE"
        Me.txtUhrada.Height = 0.1791339!
        Me.txtUhrada.Left = 2.181496!
        Me.txtUhrada.Name = "txtUhrada"
        Me.txtUhrada.OutputFormat = resources.GetString("txtUhrada.OutputFormat")
        Me.txtUhrada.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtUhrada.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtUhrada.Text = Nothing
        Me.txtUhrada.Top = 0!
        Me.txtUhrada.Width = 0.6901577!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OSCIS"
        Me.TextBox1.Height = 0.1791339!
        Me.TextBox1.Left = 2.871654!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.5169291!
        '
        'txtHlasEleKomunikace
        '
        Me.txtHlasEleKomunikace.DataField = "hlaselekomunikace"
        Me.txtHlasEleKomunikace.Height = 0.1791339!
        Me.txtHlasEleKomunikace.Left = 6.958001!
        Me.txtHlasEleKomunikace.Name = "txtHlasEleKomunikace"
        Me.txtHlasEleKomunikace.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtHlasEleKomunikace.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtHlasEleKomunikace.Text = Nothing
        Me.txtHlasEleKomunikace.Top = 0!
        Me.txtHlasEleKomunikace.Width = 0.7254481!
        '
        'txtKontakt
        '
        Me.txtKontakt.DataField = "kontaktsp"
        Me.txtKontakt.Height = 0.1791339!
        Me.txtKontakt.Left = 8.586493!
        Me.txtKontakt.Name = "txtKontakt"
        Me.txtKontakt.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtKontakt.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtKontakt.Text = Nothing
        Me.txtKontakt.Top = 0.003433034!
        Me.txtKontakt.Width = 0.5271654!
        '
        'txtZachranka
        '
        Me.txtZachranka.DataField = "zachranka"
        Me.txtZachranka.Height = 0.1791339!
        Me.txtZachranka.Left = 7.683001!
        Me.txtZachranka.Name = "txtZachranka"
        Me.txtZachranka.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZachranka.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtZachranka.Text = Nothing
        Me.txtZachranka.Top = 0!
        Me.txtZachranka.Width = 0.9029999!
        '
        'txtZajmy
        '
        Me.txtZajmy.DataField = "pravazajmy"
        Me.txtZajmy.Height = 0.1791339!
        Me.txtZajmy.Left = 9.113771!
        Me.txtZajmy.Name = "txtZajmy"
        Me.txtZajmy.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZajmy.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtZajmy.Text = Nothing
        Me.txtZajmy.Top = 0.0002913177!
        Me.txtZajmy.Width = 0.6732282!
        '
        'txtTerapeuticke
        '
        Me.txtTerapeuticke.DataField = "terapeuticke"
        Me.txtTerapeuticke.Height = 0.1791339!
        Me.txtTerapeuticke.Left = 9.787001!
        Me.txtTerapeuticke.Name = "txtTerapeuticke"
        Me.txtTerapeuticke.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtTerapeuticke.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 238"
        Me.txtTerapeuticke.Text = Nothing
        Me.txtTerapeuticke.Top = 0.0002913177!
        Me.txtTerapeuticke.Width = 0.7251965!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3438157!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2917323!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 15.75pt; font-weight: bold; text-align: left"
        Me.lblNadpis.Text = "Podklady tísňová péče"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.95984!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox48, Me.TextBox49})
        Me.ReportFooter.Height = 0.2814488!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label8, Me.lblKlient, Me.Label2, Me.Label4, Me.Label5, Me.Label7, Me.Label10, Me.Label11, Me.Line1})
        Me.PageHeader.Height = 0.4345355!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.1771654!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.705906!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label6.Text = "Pohlaví"
        Me.Label6.Top = 0.2531496!
        Me.Label6.Width = 0.4755907!
        '
        'Label8
        '
        Me.Label8.Height = 0.1767717!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.181496!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label8.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: left; text-justify: auto; ddo-char-set: 238"
        Me.Label8.Text = "Narozen"
        Me.Label8.Top = 0.2535433!
        Me.Label8.Width = 0.6901577!
        '
        'lblKlient
        '
        Me.lblKlient.Height = 0.177!
        Me.lblKlient.HyperLink = Nothing
        Me.lblKlient.Left = 0!
        Me.lblKlient.Name = "lblKlient"
        Me.lblKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.lblKlient.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: left; text-justify: auto; ddo-char-set: 238"
        Me.lblKlient.Text = "Klient"
        Me.lblKlient.Top = 0.2531496!
        Me.lblKlient.Width = 1.705906!
        '
        'Label2
        '
        Me.Label2.Height = 0.1771654!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.871654!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label2.Text = "Os. číslo"
        Me.Label2.Top = 0.2527559!
        Me.Label2.Width = 0.5169291!
        '
        'Label4
        '
        Me.Label4.Height = 0.2972442!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.958001!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label4.Text = "Hlas. a ele. komunikace"
        Me.Label4.Top = 0.1366142!
        Me.Label4.Width = 0.7254481!
        '
        'Label5
        '
        Me.Label5.Height = 0.2972442!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 8.586493!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label5.Text = "Kontakt se spol."
        Me.Label5.Top = 0.1372913!
        Me.Label5.Width = 0.5271648!
        '
        'Label7
        '
        Me.Label7.Height = 0.2992126!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.683001!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label7.Text = "Zprostředkování zachr. služby"
        Me.Label7.Top = 0.134!
        Me.Label7.Width = 0.9029999!
        '
        'Label10
        '
        Me.Label10.Height = 0.2984253!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 9.113771!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label10.Text = "Uplatňování práv, zájmů"
        Me.Label10.Top = 0.131!
        Me.Label10.Width = 0.6732283!
        '
        'Label11
        '
        Me.Label11.Height = 0.2984253!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 9.787001!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-" &
    "align: right; text-justify: auto; ddo-char-set: 238"
        Me.Label11.Text = "Terapeutické činnosti "
        Me.Label11.Top = 0.131!
        Me.Label11.Width = 0.7251965!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4330709!
        Me.Line1.Width = 10.51181!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.51181!
        Me.Line1.Y1 = 0.4330709!
        Me.Line1.Y2 = 0.4330709!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox48
        '
        Me.TextBox48.DataField = "PRAJM"
        Me.TextBox48.Height = 0.2094488!
        Me.TextBox48.Left = 1.347638!
        Me.TextBox48.MultiLine = False
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox48.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox48.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox48.Text = "PRAJM"
        Me.TextBox48.Top = 0.072!
        Me.TextBox48.Width = 1.347638!
        '
        'TextBox49
        '
        Me.TextBox49.Height = 0.2094488!
        Me.TextBox49.Left = 0!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox49.Text = "Celkem záznamů:"
        Me.TextBox49.Top = 0.072!
        Me.TextBox49.Width = 1.253937!
        '
        'rptMPSV2018_TP
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5513889!
        Me.PageSettings.Margins.Right = 0.5513889!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.5122!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUhrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHlasEleKomunikace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZachranka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZajmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The caller's title replaces the designer heading text.
    ''' </summary>
    Public Sub New(ByVal nadpis As String)
        Me.InitializeComponent()
        ' lblNadpis exists only after InitializeComponent has run, so this assignment must come
        ' after that call.
        lblNadpis.Text = nadpis
    End Sub

    Private Sub rptMPSV2018_TP_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' The flag is reset on every run, so a regenerated report starts again with a white row.
        sudaLicha = False
    End Sub

    ''' <summary>
    ''' Runs once for each record before it is rendered, so Fields holds the current row's values
    ''' here.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            ' The section is found by the Name set in InitializeComponent, so renaming the section
            ' would break this lookup.
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' The flag flips after the colour is set, so the first row is white, the second gray, and
        ' so on.
        sudaLicha = Not sudaLicha

        ' A null MUZ prints "Ž" just like false, so a client with no recorded sex shows as female.
        If Not IsDBNull(Me.Fields("MUZ").Value) AndAlso CBool(Me.Fields("MUZ").Value) Then
            txtPohlavi.Text = "M"
        Else
            txtPohlavi.Text = "Ž"
        End If

        ' Each call touches only its own box, so their order does not matter. For example,
        ' zachranka = True prints "Ano", while zachranka = 1 prints "Ne".
        TextBoxToBoolean(txtHlasEleKomunikace)
        TextBoxToBoolean(txtKontakt)
        TextBoxToBoolean(txtZachranka)
        TextBoxToBoolean(txtZajmy)
        TextBoxToBoolean(txtTerapeuticke)
    End Sub

    ''' <summary>
    ''' Tests the box's bound Value rather than its Text, then overwrites Text, which is what the
    ''' report prints.
    ''' </summary>
    Private Sub TextBoxToBoolean(ByVal textBox As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        ' Only a real Boolean can print "Ano"; DBNull, numbers or strings all print "Ne", so these
        ' five columns need Boolean source fields.
        If TypeOf textBox.Value Is Boolean Then
            Dim flag As Boolean = CBool(textBox.Value)
            textBox.Text = If(flag, "Ano", "Ne")
        Else
            textBox.Text = "Ne"
        End If
    End Sub

End Class
