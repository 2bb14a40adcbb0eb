<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptMPSV2017_ODL
    Inherits PELVALIX.clsWelberioReport

    'Formulář přepisuje metodu Dispose, aby vyčistil seznam součástí.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Poznámka: Následující procedura je vyžadována Návrhářem sestav
    'Může být změněna pomocí Návrháře sestav.  Nemodifikujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMPSV2017_ODL))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStravaT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBeznapeceT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBeznapeceA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHygienaT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHygienaA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontaktSPT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontaktSPA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVychovneT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVychovneA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeutickeT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeutickeA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPravaZajmyT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPravaZajmyA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStravaP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStravaA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBeznapeceP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHygienaP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKontaktSPP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVychovneP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTerapeutickeP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPravaZajmyP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStravaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeznapeceT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeznapeceA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHygienaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHygienaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontaktSPT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontaktSPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVychovneT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVychovneA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeutickeT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeutickeA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPravaZajmyT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPravaZajmyA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStravaP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStravaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeznapeceP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHygienaP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontaktSPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVychovneP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerapeutickeP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPravaZajmyP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtPohlavi, Me.txtCena, Me.txtCelkem, Me.txtPecovatelka, Me.TextBox2, Me.TextBox16, Me.TextBox20, Me.TextBox21, Me.txtStravaT, Me.txtBeznapeceT, Me.txtBeznapeceA, Me.txtHygienaT, Me.txtHygienaA, Me.txtKontaktSPT, Me.txtKontaktSPA, Me.txtVychovneT, Me.txtVychovneA, Me.txtTerapeutickeT, Me.txtTerapeutickeA, Me.txtPravaZajmyT, Me.txtPravaZajmyA, Me.TextBox25, Me.txtStravaP, Me.txtStravaA, Me.txtBeznapeceP, Me.txtHygienaP, Me.txtKontaktSPP, Me.txtVychovneP, Me.txtTerapeutickeP, Me.txtPravaZajmyP, Me.TextBox35})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "PRAJM"
        Me.txtDatum.Height = 0.1574803!
        Me.txtDatum.Left = 0!
        Me.txtDatum.MultiLine = False
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.txtDatum.Text = "PRAJM"
        Me.txtDatum.Top = 0!
        Me.txtDatum.Width = 1.347638!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.DataField = "MUZ"
        Me.txtPohlavi.Height = 0.1574803!
        Me.txtPohlavi.Left = 1.983071!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Text = "MUZ"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 0.3937007!
        '
        'txtCena
        '
        Me.txtCena.DataField = "NAROZENDNE"
        Me.txtCena.Height = 0.1574803!
        Me.txtCena.Left = 2.376772!
        Me.txtCena.Name = "txtCena"
        Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
        Me.txtCena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCena.Text = "NAROZENDNE"
        Me.txtCena.Top = 0!
        Me.txtCena.Width = 0.8185042!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "POCETDNU"
        Me.txtCelkem.Height = 0.1574803!
        Me.txtCelkem.Left = 3.195276!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtCelkem.Text = "HODINTERENNICH"
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 0.349606!
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.DataField = "OSCIS"
        Me.txtPecovatelka.Height = 0.1574803!
        Me.txtPecovatelka.Left = 1.347638!
        Me.txtPecovatelka.MultiLine = False
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPecovatelka.Text = "OSCIS"
        Me.txtPecovatelka.Top = 0!
        Me.txtPecovatelka.Width = 0.6354331!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "HODINAMBULANTNICH"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 3.804725!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 0.2598424!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "HODINTERENNICH"
        Me.TextBox16.Height = 0.1574803!
        Me.TextBox16.Left = 3.544882!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0!
        Me.TextBox16.Width = 0.2598427!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "NAVSTEVTERENNICH"
        Me.TextBox20.Height = 0.1574803!
        Me.TextBox20.Left = 4.332284!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox20.Text = Nothing
        Me.TextBox20.Top = 0!
        Me.TextBox20.Width = 0.2598423!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "NAVSTEVAMBULANTNICH"
        Me.TextBox21.Height = 0.1574803!
        Me.TextBox21.Left = 4.592126!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox21.Text = Nothing
        Me.TextBox21.Top = 0!
        Me.TextBox21.Width = 0.2598423!
        '
        'txtStravaT
        '
        Me.txtStravaT.DataField = "mastravu_terenni"
        Me.txtStravaT.Height = 0.1574803!
        Me.txtStravaT.Left = 5.119685!
        Me.txtStravaT.Name = "txtStravaT"
        Me.txtStravaT.OutputFormat = resources.GetString("txtStravaT.OutputFormat")
        Me.txtStravaT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtStravaT.Text = Nothing
        Me.txtStravaT.Top = 0!
        Me.txtStravaT.Width = 0.1968508!
        '
        'txtBeznapeceT
        '
        Me.txtBeznapeceT.DataField = "BEZNAPECETERENNICH"
        Me.txtBeznapeceT.Height = 0.1574803!
        Me.txtBeznapeceT.Left = 5.708662!
        Me.txtBeznapeceT.Name = "txtBeznapeceT"
        Me.txtBeznapeceT.OutputFormat = resources.GetString("txtBeznapeceT.OutputFormat")
        Me.txtBeznapeceT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtBeznapeceT.Text = Nothing
        Me.txtBeznapeceT.Top = 0!
        Me.txtBeznapeceT.Width = 0.2598423!
        '
        'txtBeznapeceA
        '
        Me.txtBeznapeceA.DataField = "BEZNAPECEAMBULANTNICH"
        Me.txtBeznapeceA.Height = 0.1574803!
        Me.txtBeznapeceA.Left = 5.968504!
        Me.txtBeznapeceA.Name = "txtBeznapeceA"
        Me.txtBeznapeceA.OutputFormat = resources.GetString("txtBeznapeceA.OutputFormat")
        Me.txtBeznapeceA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtBeznapeceA.Text = Nothing
        Me.txtBeznapeceA.Top = 0!
        Me.txtBeznapeceA.Width = 0.2598423!
        '
        'txtHygienaT
        '
        Me.txtHygienaT.DataField = "HYGIENATERENNICH"
        Me.txtHygienaT.Height = 0.1574803!
        Me.txtHygienaT.Left = 6.496457!
        Me.txtHygienaT.Name = "txtHygienaT"
        Me.txtHygienaT.OutputFormat = resources.GetString("txtHygienaT.OutputFormat")
        Me.txtHygienaT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtHygienaT.Text = Nothing
        Me.txtHygienaT.Top = 0!
        Me.txtHygienaT.Width = 0.2598423!
        '
        'txtHygienaA
        '
        Me.txtHygienaA.DataField = "HYGIENAAMBULANTNICH"
        Me.txtHygienaA.Height = 0.1574803!
        Me.txtHygienaA.Left = 6.756299!
        Me.txtHygienaA.Name = "txtHygienaA"
        Me.txtHygienaA.OutputFormat = resources.GetString("txtHygienaA.OutputFormat")
        Me.txtHygienaA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtHygienaA.Text = Nothing
        Me.txtHygienaA.Top = 0!
        Me.txtHygienaA.Width = 0.2598428!
        '
        'txtKontaktSPT
        '
        Me.txtKontaktSPT.DataField = "KONTAKTSPTERENNICH"
        Me.txtKontaktSPT.Height = 0.1574803!
        Me.txtKontaktSPT.Left = 7.283861!
        Me.txtKontaktSPT.Name = "txtKontaktSPT"
        Me.txtKontaktSPT.OutputFormat = resources.GetString("txtKontaktSPT.OutputFormat")
        Me.txtKontaktSPT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtKontaktSPT.Text = Nothing
        Me.txtKontaktSPT.Top = 0!
        Me.txtKontaktSPT.Width = 0.2598399!
        '
        'txtKontaktSPA
        '
        Me.txtKontaktSPA.DataField = "KONTAKTSPAMBULANTNICH"
        Me.txtKontaktSPA.Height = 0.1574803!
        Me.txtKontaktSPA.Left = 7.543701!
        Me.txtKontaktSPA.Name = "txtKontaktSPA"
        Me.txtKontaktSPA.OutputFormat = resources.GetString("txtKontaktSPA.OutputFormat")
        Me.txtKontaktSPA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtKontaktSPA.Text = Nothing
        Me.txtKontaktSPA.Top = 0!
        Me.txtKontaktSPA.Width = 0.2598428!
        '
        'txtVychovneT
        '
        Me.txtVychovneT.DataField = "VYCHOVNETERENNICH"
        Me.txtVychovneT.Height = 0.1574803!
        Me.txtVychovneT.Left = 8.071264!
        Me.txtVychovneT.Name = "txtVychovneT"
        Me.txtVychovneT.OutputFormat = resources.GetString("txtVychovneT.OutputFormat")
        Me.txtVychovneT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtVychovneT.Text = Nothing
        Me.txtVychovneT.Top = 0!
        Me.txtVychovneT.Width = 0.2590512!
        '
        'txtVychovneA
        '
        Me.txtVychovneA.DataField = "VYCHOVNEAMBULANTNICH"
        Me.txtVychovneA.Height = 0.1574803!
        Me.txtVychovneA.Left = 8.330316!
        Me.txtVychovneA.Name = "txtVychovneA"
        Me.txtVychovneA.OutputFormat = resources.GetString("txtVychovneA.OutputFormat")
        Me.txtVychovneA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtVychovneA.Text = Nothing
        Me.txtVychovneA.Top = 0!
        Me.txtVychovneA.Width = 0.2598428!
        '
        'txtTerapeutickeT
        '
        Me.txtTerapeutickeT.DataField = "TERAPEUTICKETERENNICH"
        Me.txtTerapeutickeT.Height = 0.1574803!
        Me.txtTerapeutickeT.Left = 8.85866!
        Me.txtTerapeutickeT.Name = "txtTerapeutickeT"
        Me.txtTerapeutickeT.OutputFormat = resources.GetString("txtTerapeutickeT.OutputFormat")
        Me.txtTerapeutickeT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtTerapeutickeT.Text = Nothing
        Me.txtTerapeutickeT.Top = 0!
        Me.txtTerapeutickeT.Width = 0.259057!
        '
        'txtTerapeutickeA
        '
        Me.txtTerapeutickeA.DataField = "TERAPEUTICKEAMBULANTNICH"
        Me.txtTerapeutickeA.Height = 0.1574803!
        Me.txtTerapeutickeA.Left = 9.117717!
        Me.txtTerapeutickeA.Name = "txtTerapeutickeA"
        Me.txtTerapeutickeA.OutputFormat = resources.GetString("txtTerapeutickeA.OutputFormat")
        Me.txtTerapeutickeA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtTerapeutickeA.Text = Nothing
        Me.txtTerapeutickeA.Top = 0!
        Me.txtTerapeutickeA.Width = 0.2598428!
        '
        'txtPravaZajmyT
        '
        Me.txtPravaZajmyT.DataField = "PRAVAZAJMYTERENNICH"
        Me.txtPravaZajmyT.Height = 0.1574803!
        Me.txtPravaZajmyT.Left = 9.64567!
        Me.txtPravaZajmyT.Name = "txtPravaZajmyT"
        Me.txtPravaZajmyT.OutputFormat = resources.GetString("txtPravaZajmyT.OutputFormat")
        Me.txtPravaZajmyT.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtPravaZajmyT.Text = Nothing
        Me.txtPravaZajmyT.Top = 0!
        Me.txtPravaZajmyT.Width = 0.2594489!
        '
        'txtPravaZajmyA
        '
        Me.txtPravaZajmyA.DataField = "PRAVAZAJMYAMBULANTNICH"
        Me.txtPravaZajmyA.Height = 0.1574803!
        Me.txtPravaZajmyA.Left = 9.905119!
        Me.txtPravaZajmyA.Name = "txtPravaZajmyA"
        Me.txtPravaZajmyA.OutputFormat = resources.GetString("txtPravaZajmyA.OutputFormat")
        Me.txtPravaZajmyA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtPravaZajmyA.Text = Nothing
        Me.txtPravaZajmyA.Top = 0!
        Me.txtPravaZajmyA.Width = 0.2598428!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "navstevpobytovych"
        Me.TextBox25.Height = 0.1574803!
        Me.TextBox25.Left = 4.851969!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox25.Text = Nothing
        Me.TextBox25.Top = 0!
        Me.TextBox25.Width = 0.2677163!
        '
        'txtStravaP
        '
        Me.txtStravaP.DataField = "mastravu_pobyt"
        Me.txtStravaP.Height = 0.1574803!
        Me.txtStravaP.Left = 5.513386!
        Me.txtStravaP.Name = "txtStravaP"
        Me.txtStravaP.OutputFormat = resources.GetString("txtStravaP.OutputFormat")
        Me.txtStravaP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtStravaP.Text = Nothing
        Me.txtStravaP.Top = 0!
        Me.txtStravaP.Width = 0.1952758!
        '
        'txtStravaA
        '
        Me.txtStravaA.DataField = "mastravu_ambulatni"
        Me.txtStravaA.Height = 0.1574803!
        Me.txtStravaA.Left = 5.316536!
        Me.txtStravaA.Name = "txtStravaA"
        Me.txtStravaA.OutputFormat = resources.GetString("txtStravaA.OutputFormat")
        Me.txtStravaA.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtStravaA.Text = Nothing
        Me.txtStravaA.Top = 0!
        Me.txtStravaA.Width = 0.1968504!
        '
        'txtBeznapeceP
        '
        Me.txtBeznapeceP.DataField = "beznapecepobytovych"
        Me.txtBeznapeceP.Height = 0.1574803!
        Me.txtBeznapeceP.Left = 6.236615!
        Me.txtBeznapeceP.Name = "txtBeznapeceP"
        Me.txtBeznapeceP.OutputFormat = resources.GetString("txtBeznapeceP.OutputFormat")
        Me.txtBeznapeceP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtBeznapeceP.Text = Nothing
        Me.txtBeznapeceP.Top = 0!
        Me.txtBeznapeceP.Width = 0.2598423!
        '
        'txtHygienaP
        '
        Me.txtHygienaP.DataField = "hygienapobytovych"
        Me.txtHygienaP.Height = 0.1574803!
        Me.txtHygienaP.Left = 7.024016!
        Me.txtHygienaP.Name = "txtHygienaP"
        Me.txtHygienaP.OutputFormat = resources.GetString("txtHygienaP.OutputFormat")
        Me.txtHygienaP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtHygienaP.Text = Nothing
        Me.txtHygienaP.Top = 0!
        Me.txtHygienaP.Width = 0.2598428!
        '
        'txtKontaktSPP
        '
        Me.txtKontaktSPP.DataField = "kontaktpobytovych"
        Me.txtKontaktSPP.Height = 0.1574803!
        Me.txtKontaktSPP.Left = 7.811418!
        Me.txtKontaktSPP.Name = "txtKontaktSPP"
        Me.txtKontaktSPP.OutputFormat = resources.GetString("txtKontaktSPP.OutputFormat")
        Me.txtKontaktSPP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtKontaktSPP.Text = Nothing
        Me.txtKontaktSPP.Top = 0!
        Me.txtKontaktSPP.Width = 0.2598428!
        '
        'txtVychovneP
        '
        Me.txtVychovneP.DataField = "vychovnepobytovych"
        Me.txtVychovneP.Height = 0.1574803!
        Me.txtVychovneP.Left = 8.590158!
        Me.txtVychovneP.Name = "txtVychovneP"
        Me.txtVychovneP.OutputFormat = resources.GetString("txtVychovneP.OutputFormat")
        Me.txtVychovneP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtVychovneP.Text = Nothing
        Me.txtVychovneP.Top = 0!
        Me.txtVychovneP.Width = 0.2598428!
        '
        'txtTerapeutickeP
        '
        Me.txtTerapeutickeP.DataField = "terapeutickepobytovych"
        Me.txtTerapeutickeP.Height = 0.1574803!
        Me.txtTerapeutickeP.Left = 9.37756!
        Me.txtTerapeutickeP.Name = "txtTerapeutickeP"
        Me.txtTerapeutickeP.OutputFormat = resources.GetString("txtTerapeutickeP.OutputFormat")
        Me.txtTerapeutickeP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtTerapeutickeP.Text = Nothing
        Me.txtTerapeutickeP.Top = 0!
        Me.txtTerapeutickeP.Width = 0.2598428!
        '
        'txtPravaZajmyP
        '
        Me.txtPravaZajmyP.DataField = "pravazajmypobytovych"
        Me.txtPravaZajmyP.Height = 0.1574803!
        Me.txtPravaZajmyP.Left = 10.17323!
        Me.txtPravaZajmyP.Name = "txtPravaZajmyP"
        Me.txtPravaZajmyP.OutputFormat = resources.GetString("txtPravaZajmyP.OutputFormat")
        Me.txtPravaZajmyP.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtPravaZajmyP.Text = Nothing
        Me.txtPravaZajmyP.Top = 0!
        Me.txtPravaZajmyP.Width = 0.2598428!
        '
        'TextBox35
        '
        Me.TextBox35.DataField = "hodinpobytovych"
        Me.TextBox35.Height = 0.1574803!
        Me.TextBox35.Left = 4.064567!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox35.Text = Nothing
        Me.TextBox35.Top = 0!
        Me.TextBox35.Width = 0.2598424!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox48, Me.TextBox49})
        Me.ReportFooter.Height = 0.2614488!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Line1, Me.Line2, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox12, Me.TextBox15, Me.TextBox17, Me.TextBox1, Me.TextBox11, Me.TextBox18, Me.TextBox26, Me.TextBox3, Me.TextBox6, Me.TextBox37, Me.TextBox38, Me.TextBox19, Me.TextBox24, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox36, Me.TextBox43, Me.TextBox44, Me.TextBox4, Me.TextBox5, Me.TextBox22, Me.TextBox23, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox13, Me.TextBox14, Me.TextBox34})
        Me.PageHeader.Height = 1.078991!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3149606!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 15.75pt"
        Me.lblNadpis.Text = "Statistika MPSV 2013 (kontrolní sestava)"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.086611!
        '
        'Line1
        '
        Me.Line1.Height = 0.0007874966!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4055118!
        Me.Line1.Width = 10.43307!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.43307!
        Me.Line1.Y1 = 0.4062993!
        Me.Line1.Y2 = 0.4055118!
        '
        'Line2
        '
        Me.Line2.Height = 0.0007870197!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.07126!
        Me.Line2.Width = 10.43307!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.43307!
        Me.Line2.Y1 = 1.072047!
        Me.Line2.Y2 = 1.07126!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2094488!
        Me.TextBox7.Left = 0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox7.Text = "Klient"
        Me.TextBox7.Top = 0.6358268!
        Me.TextBox7.Width = 1.347638!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2094488!
        Me.TextBox8.Left = 1.347638!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox8.Text = "Ident."
        Me.TextBox8.Top = 0.6358268!
        Me.TextBox8.Width = 0.6354333!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.2094488!
        Me.TextBox9.Left = 1.983071!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox9.Text = "Muž?"
        Me.TextBox9.Top = 0.6358268!
        Me.TextBox9.Width = 0.3937007!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2094488!
        Me.TextBox10.Left = 2.376772!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox10.Text = "Narozen(a)"
        Me.TextBox10.Top = 0.6358268!
        Me.TextBox10.Width = 0.8185042!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2094488!
        Me.TextBox12.Left = 3.195276!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox12.Text = "Dnů"
        Me.TextBox12.Top = 0.6358268!
        Me.TextBox12.Width = 0.349606!
        '
        'TextBox15
        '
        Me.TextBox15.Height = 0.2086614!
        Me.TextBox15.Left = 3.544882!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox15.Text = "Hodin"
        Me.TextBox15.Top = 0.4704725!
        Me.TextBox15.Width = 0.7874014!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.2094488!
        Me.TextBox17.Left = 5.119686!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox17.Text = "Strava?"
        Me.TextBox17.Top = 0.4728347!
        Me.TextBox17.Width = 0.5889766!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.3307088!
        Me.TextBox1.Left = 5.708662!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Text = "Běžná péče"
        Me.TextBox1.Top = 0.4677166!
        Me.TextBox1.Width = 0.7874014!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.2086614!
        Me.TextBox11.Left = 4.332284!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox11.Text = "Návštěv"
        Me.TextBox11.Top = 0.4677166!
        Me.TextBox11.Width = 0.7874014!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.2086614!
        Me.TextBox18.Left = 4.332284!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox18.Text = "T"
        Me.TextBox18.Top = 0.676378!
        Me.TextBox18.Width = 0.2598425!
        '
        'TextBox26
        '
        Me.TextBox26.Height = 0.3307088!
        Me.TextBox26.Left = 6.496063!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox26.Text = "Hygiena"
        Me.TextBox26.Top = 0.4677166!
        Me.TextBox26.Width = 0.7874014!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.3307088!
        Me.TextBox3.Left = 7.283465!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox3.Text = "Kontakt se spol."
        Me.TextBox3.Top = 0.4728347!
        Me.TextBox3.Width = 0.7874014!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.3307088!
        Me.TextBox6.Left = 8.070868!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox6.Text = "Výchovné vzdělávací"
        Me.TextBox6.Top = 0.4728347!
        Me.TextBox6.Width = 0.7874014!
        '
        'TextBox37
        '
        Me.TextBox37.Height = 0.3307088!
        Me.TextBox37.Left = 9.645666!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox37.Text = "Práva zájmy"
        Me.TextBox37.Top = 0.4677166!
        Me.TextBox37.Width = 0.7874014!
        '
        'TextBox38
        '
        Me.TextBox38.Height = 0.3295276!
        Me.TextBox38.Left = 8.858271!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        Me.TextBox38.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox38.Text = "Terapeutické"
        Me.TextBox38.Top = 0.4688977!
        Me.TextBox38.Width = 0.7874014!
        '
        'TextBox19
        '
        Me.TextBox19.Height = 0.2086614!
        Me.TextBox19.Left = 4.592126!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox19.Text = "A"
        Me.TextBox19.Top = 0.6822835!
        Me.TextBox19.Width = 0.2598426!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.2086614!
        Me.TextBox24.Left = 4.851969!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox24.Text = "P"
        Me.TextBox24.Top = 0.6822835!
        Me.TextBox24.Width = 0.2677164!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.2086614!
        Me.TextBox31.Left = 5.119685!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox31.Text = "T"
        Me.TextBox31.Top = 0.6822835!
        Me.TextBox31.Width = 0.1968504!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.2086614!
        Me.TextBox32.Left = 5.316536!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox32.Text = "A"
        Me.TextBox32.Top = 0.6822835!
        Me.TextBox32.Width = 0.1968504!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.2086614!
        Me.TextBox33.Left = 5.513386!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox33.Text = "P"
        Me.TextBox33.Top = 0.6822835!
        Me.TextBox33.Width = 0.1952753!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.2086614!
        Me.TextBox36.Left = 5.708662!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox36.Text = "T"
        Me.TextBox36.Top = 0.8043308!
        Me.TextBox36.Width = 0.2598426!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.2086614!
        Me.TextBox43.Left = 5.968504!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        Me.TextBox43.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox43.Text = "A"
        Me.TextBox43.Top = 0.8043308!
        Me.TextBox43.Width = 0.2598426!
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.2086614!
        Me.TextBox44.Left = 6.228347!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        Me.TextBox44.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox44.Text = "P"
        Me.TextBox44.Top = 0.8043308!
        Me.TextBox44.Width = 0.2677164!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2086614!
        Me.TextBox4.Left = 6.496457!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox4.Text = "T"
        Me.TextBox4.Top = 0.8043308!
        Me.TextBox4.Width = 0.2598426!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2086614!
        Me.TextBox5.Left = 6.756299!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox5.Text = "A"
        Me.TextBox5.Top = 0.8043308!
        Me.TextBox5.Width = 0.2598426!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.2086614!
        Me.TextBox22.Left = 7.016142!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox22.Text = "P"
        Me.TextBox22.Top = 0.8043308!
        Me.TextBox22.Width = 0.2677164!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.2086614!
        Me.TextBox23.Left = 7.283859!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox23.Text = "T"
        Me.TextBox23.Top = 0.7984252!
        Me.TextBox23.Width = 0.2598426!
        '
        'TextBox27
        '
        Me.TextBox27.Height = 0.2086614!
        Me.TextBox27.Left = 7.543701!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox27.Text = "A"
        Me.TextBox27.Top = 0.7984252!
        Me.TextBox27.Width = 0.2598426!
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.2086614!
        Me.TextBox28.Left = 7.803544!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox28.Text = "P"
        Me.TextBox28.Top = 0.7984253!
        Me.TextBox28.Width = 0.2677164!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.2086614!
        Me.TextBox29.Left = 8.070473!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox29.Text = "T"
        Me.TextBox29.Top = 0.7984252!
        Me.TextBox29.Width = 0.2598426!
        '
        'TextBox30
        '
        Me.TextBox30.Height = 0.2086614!
        Me.TextBox30.Left = 8.330316!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox30.Text = "A"
        Me.TextBox30.Top = 0.7984252!
        Me.TextBox30.Width = 0.2598426!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.2086614!
        Me.TextBox39.Left = 8.590158!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        Me.TextBox39.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox39.Text = "P"
        Me.TextBox39.Top = 0.7984252!
        Me.TextBox39.Width = 0.2677164!
        '
        'TextBox40
        '
        Me.TextBox40.Height = 0.2086614!
        Me.TextBox40.Left = 8.857875!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        Me.TextBox40.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox40.Text = "T"
        Me.TextBox40.Top = 0.7984252!
        Me.TextBox40.Width = 0.2598426!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.2086614!
        Me.TextBox41.Left = 9.117717!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox41.Text = "A"
        Me.TextBox41.Top = 0.7984252!
        Me.TextBox41.Width = 0.2598426!
        '
        'TextBox42
        '
        Me.TextBox42.Height = 0.2086614!
        Me.TextBox42.Left = 9.37756!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox42.Text = "P"
        Me.TextBox42.Top = 0.7984252!
        Me.TextBox42.Width = 0.2677164!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.2086614!
        Me.TextBox45.Left = 9.645276!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        Me.TextBox45.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox45.Text = "T"
        Me.TextBox45.Top = 0.7984252!
        Me.TextBox45.Width = 0.2598426!
        '
        'TextBox46
        '
        Me.TextBox46.Height = 0.2086614!
        Me.TextBox46.Left = 9.905119!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox46.Text = "A"
        Me.TextBox46.Top = 0.7984252!
        Me.TextBox46.Width = 0.2598426!
        '
        'TextBox47
        '
        Me.TextBox47.Height = 0.2086614!
        Me.TextBox47.Left = 10.16496!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox47.Text = "P"
        Me.TextBox47.Top = 0.7984252!
        Me.TextBox47.Width = 0.2677164!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.2086614!
        Me.TextBox13.Left = 3.544883!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox13.Text = "T"
        Me.TextBox13.Top = 0.6822835!
        Me.TextBox13.Width = 0.2598425!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.2086614!
        Me.TextBox14.Left = 3.804725!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox14.Text = "A"
        Me.TextBox14.Top = 0.676378!
        Me.TextBox14.Width = 0.2598426!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.2086614!
        Me.TextBox34.Left = 4.064568!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox34.Text = "P"
        Me.TextBox34.Top = 0.676378!
        Me.TextBox34.Width = 0.2677164!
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
        Me.ReportInfo1.Left = 8.070473!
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
        Me.ReportInfo2.Width = 5.708268!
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
        Me.TextBox48.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox48.Text = "PRAJM"
        Me.TextBox48.Top = 0.052!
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
        Me.TextBox49.Top = 0.052!
        Me.TextBox49.Width = 1.253937!
        '
        'rptMPSV2017_ODL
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
                    "et: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; " &
                    "font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" &
                    " 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
                    "et: 238", "Heading3", "Normal"))
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStravaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeznapeceT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeznapeceA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHygienaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHygienaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontaktSPT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontaktSPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVychovneT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVychovneA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeutickeT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeutickeA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPravaZajmyT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPravaZajmyA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStravaP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStravaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeznapeceP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHygienaP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontaktSPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVychovneP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerapeutickeP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPravaZajmyP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStravaT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBeznapeceT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBeznapeceA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHygienaT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHygienaA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontaktSPT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontaktSPA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVychovneT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVychovneA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeutickeT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeutickeA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPravaZajmyT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPravaZajmyA As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStravaP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStravaA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBeznapeceP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHygienaP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKontaktSPP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVychovneP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTerapeutickeP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPravaZajmyP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
