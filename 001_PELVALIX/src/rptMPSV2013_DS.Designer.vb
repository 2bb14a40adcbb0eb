'<summary>
'Summary description for rptMPSV2013_DS.
'</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptMPSV2013_DS
	Inherits clsWelberioReport

#Region "ActiveReports Designer generated code"
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMPSV2013_DS))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHygiena = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontaktSP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVychovne = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPravaZajmy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeuticke = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStrava = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBeznapece = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHygiena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontaktSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVychovne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPravaZajmy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeznapece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtPohlavi, Me.txtCena, Me.txtCelkem, Me.txtPecovatelka, Me.TextBox2, Me.txtHygiena, Me.txtKontaktSP, Me.txtVychovne, Me.txtPravaZajmy, Me.txtTerapeuticke, Me.txtStrava, Me.txtBeznapece})
        Me.Detail.Height = 0.1574804!
        Me.Detail.Name = "Detail"
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "PRAJM"
        Me.txtDatum.Height = 0.1574803!
        Me.txtDatum.Left = 0.0!
        Me.txtDatum.MultiLine = False
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.txtDatum.Text = "PRAJM"
        Me.txtDatum.Top = 0.0!
        Me.txtDatum.Width = 1.688977!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.DataField = "MUZ"
        Me.txtPohlavi.Height = 0.1574803!
        Me.txtPohlavi.Left = 2.324409!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Text = "MUZ"
        Me.txtPohlavi.Top = 8.940697E-08!
        Me.txtPohlavi.Width = 0.3937007!
        '
        'txtCena
        '
        Me.txtCena.DataField = "NAROZENDNE"
        Me.txtCena.Height = 0.1574803!
        Me.txtCena.Left = 2.71811!
        Me.txtCena.Name = "txtCena"
        Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
        Me.txtCena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCena.Text = "NAROZENDNE"
        Me.txtCena.Top = 8.940697E-08!
        Me.txtCena.Width = 0.8185042!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "POCETDNU"
        Me.txtCelkem.Height = 0.1574803!
        Me.txtCelkem.Left = 3.536614!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtCelkem.Text = "HODINTERENNICH"
        Me.txtCelkem.Top = 8.940697E-08!
        Me.txtCelkem.Width = 0.5476379!
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.DataField = "OSCIS"
        Me.txtPecovatelka.Height = 0.1574803!
        Me.txtPecovatelka.Left = 1.688976!
        Me.txtPecovatelka.MultiLine = False
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPecovatelka.Text = "OSCIS"
        Me.txtPecovatelka.Top = 8.940697E-08!
        Me.txtPecovatelka.Width = 0.6354331!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "HODINAMBULANTNICH"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 4.084252!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox2.Text = "HODINTERENNICH"
        Me.TextBox2.Top = 8.940697E-08!
        Me.TextBox2.Width = 0.5476379!
        '
        'txtHygiena
        '
        Me.txtHygiena.DataField = "HYGIENA"
        Me.txtHygiena.Height = 0.1574803!
        Me.txtHygiena.Left = 5.460629!
        Me.txtHygiena.Name = "txtHygiena"
        Me.txtHygiena.OutputFormat = resources.GetString("txtHygiena.OutputFormat")
        Me.txtHygiena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtHygiena.Text = Nothing
        Me.txtHygiena.Top = 8.940697E-08!
        Me.txtHygiena.Width = 0.8287402!
        '
        'txtKontaktSP
        '
        Me.txtKontaktSP.DataField = "KONTAKTSP"
        Me.txtKontaktSP.Height = 0.1574803!
        Me.txtKontaktSP.Left = 6.289369!
        Me.txtKontaktSP.Name = "txtKontaktSP"
        Me.txtKontaktSP.OutputFormat = resources.GetString("txtKontaktSP.OutputFormat")
        Me.txtKontaktSP.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtKontaktSP.Text = Nothing
        Me.txtKontaktSP.Top = 8.940697E-08!
        Me.txtKontaktSP.Width = 0.8287402!
        '
        'txtVychovne
        '
        Me.txtVychovne.DataField = "VYCHOVNE"
        Me.txtVychovne.Height = 0.1574803!
        Me.txtVychovne.Left = 7.11811!
        Me.txtVychovne.Name = "txtVychovne"
        Me.txtVychovne.OutputFormat = resources.GetString("txtVychovne.OutputFormat")
        Me.txtVychovne.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtVychovne.Text = Nothing
        Me.txtVychovne.Top = 8.940697E-08!
        Me.txtVychovne.Width = 0.8287402!
        '
        'txtPravaZajmy
        '
        Me.txtPravaZajmy.DataField = "PRAVAZAJMY"
        Me.txtPravaZajmy.Height = 0.1574803!
        Me.txtPravaZajmy.Left = 7.946852!
        Me.txtPravaZajmy.Name = "txtPravaZajmy"
        Me.txtPravaZajmy.OutputFormat = resources.GetString("txtPravaZajmy.OutputFormat")
        Me.txtPravaZajmy.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPravaZajmy.Text = Nothing
        Me.txtPravaZajmy.Top = 8.940697E-08!
        Me.txtPravaZajmy.Width = 0.8287402!
        '
        'txtTerapeuticke
        '
        Me.txtTerapeuticke.DataField = "TERAPEUTICKE"
        Me.txtTerapeuticke.Height = 0.1574803!
        Me.txtTerapeuticke.Left = 8.775588!
        Me.txtTerapeuticke.Name = "txtTerapeuticke"
        Me.txtTerapeuticke.OutputFormat = resources.GetString("txtTerapeuticke.OutputFormat")
        Me.txtTerapeuticke.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtTerapeuticke.Text = Nothing
        Me.txtTerapeuticke.Top = 8.940697E-08!
        Me.txtTerapeuticke.Width = 0.8287402!
        '
        'txtStrava
        '
        Me.txtStrava.DataField = "MASTRAVU"
        Me.txtStrava.Height = 0.1574803!
        Me.txtStrava.Left = 9.604331!
        Me.txtStrava.Name = "txtStrava"
        Me.txtStrava.OutputFormat = resources.GetString("txtStrava.OutputFormat")
        Me.txtStrava.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtStrava.Text = Nothing
        Me.txtStrava.Top = 8.940697E-08!
        Me.txtStrava.Width = 0.8287402!
        '
        'txtBeznapece
        '
        Me.txtBeznapece.DataField = "BEZNAPECE"
        Me.txtBeznapece.Height = 0.1574803!
        Me.txtBeznapece.Left = 4.63189!
        Me.txtBeznapece.Name = "txtBeznapece"
        Me.txtBeznapece.OutputFormat = resources.GetString("txtBeznapece.OutputFormat")
        Me.txtBeznapece.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtBeznapece.Text = Nothing
        Me.txtBeznapece.Top = 8.940697E-08!
        Me.txtBeznapece.Width = 0.8287402!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox48, Me.TextBox49})
        Me.ReportFooter.Height = 0.2914488!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Line1, Me.Line2, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox12, Me.TextBox15, Me.TextBox17, Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox11})
        Me.PageHeader.Height = 1.15163!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3149606!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 15.75pt"
        Me.lblNadpis.Text = "Statistika MPSV 2013 (kontrolní sestava)"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086611!
        '
        'Line1
        '
        Me.Line1.Height = 8.940697E-08!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4062992!
        Me.Line1.Width = 10.43307!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.43307!
        Me.Line1.Y1 = 0.4062993!
        Me.Line1.Y2 = 0.4062992!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.072047!
        Me.Line2.Width = 10.43307!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.43307!
        Me.Line2.Y1 = 1.072047!
        Me.Line2.Y2 = 1.072047!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2094488!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox7.Text = "Klient"
        Me.TextBox7.Top = 0.6358268!
        Me.TextBox7.Width = 1.688977!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2094488!
        Me.TextBox8.Left = 1.688976!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox8.Text = "Ident."
        Me.TextBox8.Top = 0.6358269!
        Me.TextBox8.Width = 0.6354333!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.2094488!
        Me.TextBox9.Left = 2.324409!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox9.Text = "Muž?"
        Me.TextBox9.Top = 0.6358269!
        Me.TextBox9.Width = 0.3937007!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2094488!
        Me.TextBox10.Left = 2.71811!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox10.Text = "Narozen(a)"
        Me.TextBox10.Top = 0.6358269!
        Me.TextBox10.Width = 0.8185042!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2094488!
        Me.TextBox12.Left = 3.536614!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox12.Text = "Dnů"
        Me.TextBox12.Top = 0.6358269!
        Me.TextBox12.Width = 0.5476379!
        '
        'TextBox15
        '
        Me.TextBox15.Height = 0.2094488!
        Me.TextBox15.Left = 4.084252!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox15.Text = "Hodin"
        Me.TextBox15.Top = 0.6358269!
        Me.TextBox15.Width = 0.5476379!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.2094488!
        Me.TextBox17.Left = 5.460629!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox17.Text = "Hygiena?"
        Me.TextBox17.Top = 0.6358269!
        Me.TextBox17.Width = 0.8287396!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.3551182!
        Me.TextBox1.Left = 6.289369!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Text = "Kontakt se spol. prostř."
        Me.TextBox1.Top = 0.5728347!
        Me.TextBox1.Width = 0.8287396!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.5397638!
        Me.TextBox3.Left = 7.11811!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox3.Text = "Výchovné, vzdělávací, aktivizační"
        Me.TextBox3.Top = 0.4688977!
        Me.TextBox3.Width = 0.8287396!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.5397638!
        Me.TextBox4.Left = 7.946852!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox4.Text = "Uplatňování práv a zájmů"
        Me.TextBox4.Top = 0.4696851!
        Me.TextBox4.Width = 0.8287396!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.5397638!
        Me.TextBox5.Left = 8.775588!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox5.Text = "Sociálně terapeutické"
        Me.TextBox5.Top = 0.4688977!
        Me.TextBox5.Width = 0.8287396!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.5397638!
        Me.TextBox6.Left = 9.604331!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox6.Text = "Strava"
        Me.TextBox6.Top = 0.4696851!
        Me.TextBox6.Width = 0.8287396!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.5389764!
        Me.TextBox11.Left = 4.63189!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox11.Text = "Běžná péče o osobu"
        Me.TextBox11.Top = 0.4696852!
        Me.TextBox11.Width = 0.8287396!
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
        Me.ReportInfo1.Left = 8.289763!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.143434!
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
        Me.lblZapati.Width = 2.66811!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 1.970079!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 6.319685!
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
        Me.TextBox48.Top = 0.082!
        Me.TextBox48.Width = 1.347638!
        '
        'TextBox49
        '
        Me.TextBox49.Height = 0.2094488!
        Me.TextBox49.Left = 0.0!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox49.Text = "Celkem záznamů:"
        Me.TextBox49.Top = 0.082!
        Me.TextBox49.Width = 1.253937!
        '
        'rptMPSV2013_DS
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
        Me.PrintWidth = 10.43307!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238" _
            , "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font" &
            "-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238" _
            , "Heading3", "Normal"))
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHygiena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontaktSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVychovne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPravaZajmy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeuticke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeznapece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHygiena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontaktSP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVychovne As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPravaZajmy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeuticke As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStrava As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBeznapece As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
