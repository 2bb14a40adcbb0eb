Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptMPSV2014_CHB
    Inherits PELVALIX.clsWelberioReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMPSV2014_CHB))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKlient = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUhrada = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPomocDomov = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontakt = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAktCinnosti = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZajmy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeuticke = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStrava = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZajisteniStravy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUhrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPomocDomov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAktCinnosti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZajmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZajisteniStravy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label8, Me.lblKlient, Me.Label2, Me.Label1, Me.Label9, Me.Label4, Me.Label5, Me.Label7, Me.Label10, Me.Label11, Me.Label15, Me.Label14, Me.Line1})
        Me.PageHeader.Height = 0.4338584!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label6
        '
        Me.Label6.Height = 0.1771654!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.705906!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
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
        Me.Label8.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: left; text-justify: auto; ddo-char-set: 238"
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
        Me.lblKlient.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: left; text-justify: auto; ddo-char-set: 238"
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
        Me.Label2.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label2.Text = "Os. číslo"
        Me.Label2.Top = 0.2527559!
        Me.Label2.Width = 0.5169291!
        '
        'Label1
        '
        Me.Label1.Height = 0.1767716!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.388583!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label1.Text = "Setkání"
        Me.Label1.Top = 0.2523623!
        Me.Label1.Width = 0.6940944!
        '
        'Label9
        '
        Me.Label9.Height = 0.1767717!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.082677!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label9.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label9.Text = "Hodin"
        Me.Label9.Top = 0.2503937!
        Me.Label9.Width = 0.6940942!
        '
        'Label4
        '
        Me.Label4.Height = 0.2972442!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.9563!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label4.Text = "Pomoc s domácností"
        Me.Label4.Top = 0.1366142!
        Me.Label4.Width = 0.6531496!
        '
        'Label5
        '
        Me.Label5.Height = 0.2972442!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.609449!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label5.Text = "Kontakt se spol."
        Me.Label5.Top = 0.1338583!
        Me.Label5.Width = 0.5271649!
        '
        'Label7
        '
        Me.Label7.Height = 0.2992126!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.136615!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label7.Text = "Akt. činnosti"
        Me.Label7.Top = 0.1338583!
        Me.Label7.Width = 0.5586615!
        '
        'Label10
        '
        Me.Label10.Height = 0.2984253!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.695276!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label10.Text = "Uplatňování práv, zájmů"
        Me.Label10.Top = 0.1307087!
        Me.Label10.Width = 0.6732283!
        '
        'Label11
        '
        Me.Label11.Height = 0.2984253!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 8.368505!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label11.Text = "Terapeutické činnosti "
        Me.Label11.Top = 0.1307087!
        Me.Label11.Width = 0.7251968!
        '
        'Label15
        '
        Me.Label15.Height = 0.2964568!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 9.373623!
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label15.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label15.Text = "Zajištění stravy"
        Me.Label15.Top = 0.1366142!
        Me.Label15.Width = 0.5795269!
        '
        'Label14
        '
        Me.Label14.Height = 0.4271655!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 9.953151!
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label14.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; text-justify: auto; ddo-char-set: 238"
        Me.Label14.Text = "Pomoc s přípravou stravy"
        Me.Label14.Top = 0!
        Me.Label14.Width = 0.5586605!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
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
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.txtPohlavi, Me.txtUhrada, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.txtPomocDomov, Me.txtKontakt, Me.txtAktCinnosti, Me.txtZajmy, Me.txtTerapeuticke, Me.txtStrava, Me.txtZajisteniStravy})
        Me.Detail.Height = 0.1791339!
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
        Me.txtKlient.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: left; ddo-char-set: 1"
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
        Me.txtPohlavi.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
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
        Me.txtUhrada.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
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
        Me.TextBox1.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.5169291!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "navstevpobytovych"
        Me.TextBox2.Height = 0.1791339!
        Me.TextBox2.Left = 3.388583!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.6940944!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "hodinpobytovych"
        Me.TextBox3.Height = 0.1791339!
        Me.TextBox3.Left = 4.082677!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.6940947!
        '
        'txtPomocDomov
        '
        Me.txtPomocDomov.DataField = "pomocdomapobytovych"
        Me.txtPomocDomov.Height = 0.1791339!
        Me.txtPomocDomov.Left = 5.9563!
        Me.txtPomocDomov.Name = "txtPomocDomov"
        Me.txtPomocDomov.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPomocDomov.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtPomocDomov.Text = Nothing
        Me.txtPomocDomov.Top = 0!
        Me.txtPomocDomov.Width = 0.6531496!
        '
        'txtKontakt
        '
        Me.txtKontakt.DataField = "kontaktsp"
        Me.txtKontakt.Height = 0.1791339!
        Me.txtKontakt.Left = 6.609449!
        Me.txtKontakt.Name = "txtKontakt"
        Me.txtKontakt.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtKontakt.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtKontakt.Text = Nothing
        Me.txtKontakt.Top = 0!
        Me.txtKontakt.Width = 0.5271654!
        '
        'txtAktCinnosti
        '
        Me.txtAktCinnosti.DataField = "vychovnepobytovych"
        Me.txtAktCinnosti.Height = 0.1791339!
        Me.txtAktCinnosti.Left = 7.136615!
        Me.txtAktCinnosti.Name = "txtAktCinnosti"
        Me.txtAktCinnosti.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtAktCinnosti.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtAktCinnosti.Text = Nothing
        Me.txtAktCinnosti.Top = 0!
        Me.txtAktCinnosti.Width = 0.5586605!
        '
        'txtZajmy
        '
        Me.txtZajmy.DataField = "pravazajmypobytovych"
        Me.txtZajmy.Height = 0.1791339!
        Me.txtZajmy.Left = 7.695276!
        Me.txtZajmy.Name = "txtZajmy"
        Me.txtZajmy.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZajmy.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtZajmy.Text = Nothing
        Me.txtZajmy.Top = 0!
        Me.txtZajmy.Width = 0.6732282!
        '
        'txtTerapeuticke
        '
        Me.txtTerapeuticke.DataField = "terapeutickepobytovych"
        Me.txtTerapeuticke.Height = 0.1791339!
        Me.txtTerapeuticke.Left = 8.368505!
        Me.txtTerapeuticke.Name = "txtTerapeuticke"
        Me.txtTerapeuticke.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtTerapeuticke.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtTerapeuticke.Text = Nothing
        Me.txtTerapeuticke.Top = 0!
        Me.txtTerapeuticke.Width = 0.7251968!
        '
        'txtStrava
        '
        Me.txtStrava.DataField = "mastravu"
        Me.txtStrava.Height = 0.1791339!
        Me.txtStrava.Left = 9.373623!
        Me.txtStrava.Name = "txtStrava"
        Me.txtStrava.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtStrava.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtStrava.Text = Nothing
        Me.txtStrava.Top = 0!
        Me.txtStrava.Width = 0.5795275!
        '
        'txtZajisteniStravy
        '
        Me.txtZajisteniStravy.DataField = "pomocstravapobytovych"
        Me.txtZajisteniStravy.Height = 0.1791339!
        Me.txtZajisteniStravy.Left = 9.953151!
        Me.txtZajisteniStravy.Name = "txtZajisteniStravy"
        Me.txtZajisteniStravy.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZajisteniStravy.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-a" &
    "lign: right; ddo-char-set: 238"
        Me.txtZajisteniStravy.Text = Nothing
        Me.txtZajisteniStravy.Top = 0!
        Me.txtZajisteniStravy.Width = 0.5586615!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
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
        Me.lblNadpis.Text = "Podklady chráněné bydlení"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.959843!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox48, Me.TextBox49})
        Me.ReportFooter.Height = 0.3124488!
        Me.ReportFooter.Name = "ReportFooter"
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
        Me.TextBox48.Top = 0.103!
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
        Me.TextBox49.Top = 0.103!
        Me.TextBox49.Width = 1.253937!
        '
        'rptMPSV2014_CHB
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5511811!
        Me.PageSettings.Margins.Right = 0.5511811!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.51181!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
        ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUhrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPomocDomov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAktCinnosti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZajmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZajisteniStravy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUhrada As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblKlient As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPomocDomov As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontakt As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAktCinnosti As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZajmy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeuticke As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStrava As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZajisteniStravy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
