<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptMPSV2013_pecovatelska
    Inherits PELVALIX.clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim defaultOleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptMPSV2013_pecovatelska))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCena = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtStrava = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtZdarma = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZdarma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtPohlavi, Me.txtCena, Me.txtCelkem, Me.txtPecovatelka, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.txtStrava, Me.TextBox5, Me.TextBox6, Me.txtZdarma})
        Me.Detail.Height = 0.1574803!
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
        Me.txtDatum.Width = 3.225197!
        '
        'txtPohlavi
        '
        Me.txtPohlavi.DataField = "MUZ"
        Me.txtPohlavi.Height = 0.1574803!
        Me.txtPohlavi.Left = 4.39173!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Text = "MUZ"
        Me.txtPohlavi.Top = 0.0!
        Me.txtPohlavi.Width = 0.3937007!
        '
        'txtCena
        '
        Me.txtCena.DataField = "NAROZENDNE"
        Me.txtCena.Height = 0.1574803!
        Me.txtCena.Left = 4.785431!
        Me.txtCena.Name = "txtCena"
        Me.txtCena.OutputFormat = resources.GetString("txtCena.OutputFormat")
        Me.txtCena.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtCena.Text = "NAROZENDNE"
        Me.txtCena.Top = 0.0!
        Me.txtCena.Width = 0.8185042!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "HODINTERENNICH"
        Me.txtCelkem.Height = 0.1574803!
        Me.txtCelkem.Left = 5.603935!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.txtCelkem.Text = "HODINTERENNICH"
        Me.txtCelkem.Top = 0.0!
        Me.txtCelkem.Width = 0.5476379!
        '
        'txtPecovatelka
        '
        Me.txtPecovatelka.DataField = "OSCIS"
        Me.txtPecovatelka.Height = 0.1574803!
        Me.txtPecovatelka.Left = 3.225197!
        Me.txtPecovatelka.MultiLine = False
        Me.txtPecovatelka.Name = "txtPecovatelka"
        Me.txtPecovatelka.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtPecovatelka.Text = "OSCIS"
        Me.txtPecovatelka.Top = 0.0!
        Me.txtPecovatelka.Width = 1.166533!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NAVSTEVTERENNICH"
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 6.151573!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox1.Text = "NAVSTEVTERENNICH"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.5476379!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "HODINAMBULANTNICH"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 6.69921!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox2.Text = "HODINTERENNICH"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.5476379!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "NAVSTEVAMBULANTNICH"
        Me.TextBox3.Height = 0.1574803!
        Me.TextBox3.Left = 7.246848!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox3.Text = "NAVSTEVTERENNICH"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.5476379!
        '
        'txtStrava
        '
        Me.txtStrava.DataField = "MASTRAVU"
        Me.txtStrava.Height = 0.1574803!
        Me.txtStrava.Left = 7.794486!
        Me.txtStrava.Name = "txtStrava"
        Me.txtStrava.OutputFormat = resources.GetString("txtStrava.OutputFormat")
        Me.txtStrava.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtStrava.Text = "MASTRAVU"
        Me.txtStrava.Top = 0.0!
        Me.txtStrava.Width = 0.5476379!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "PRANIZEHLENI"
        Me.TextBox5.Height = 0.1574803!
        Me.TextBox5.Left = 8.342124!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox5.Text = "PRANIZEHLENI"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.5476379!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "VELKYNAKUP"
        Me.TextBox6.Height = 0.1574803!
        Me.TextBox6.Left = 8.889762!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox6.Text = "PRANIZEHLENI"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.5476379!
        '
        'txtZdarma
        '
        Me.txtZdarma.DataField = "MAPECIZDARMA"
        Me.txtZdarma.Height = 0.1574803!
        Me.txtZdarma.Left = 9.437402!
        Me.txtZdarma.Name = "txtZdarma"
        Me.txtZdarma.OutputFormat = resources.GetString("txtZdarma.OutputFormat")
        Me.txtZdarma.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.txtZdarma.Text = "MAPECIZDARMA"
        Me.txtZdarma.Top = 0.0!
        Me.txtZdarma.Width = 0.9956695!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.TextBox20, Me.TextBox21})
        Me.ReportFooter.Height = 0.3031496!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0007874368!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.43307!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.43307!
        Me.Line3.Y1 = 0.0007874368!
        Me.Line3.Y2 = 0.0!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "PRAJM"
        Me.TextBox20.Height = 0.2094488!
        Me.TextBox20.Left = 1.347638!
        Me.TextBox20.MultiLine = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox20.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox20.Text = "PRAJM"
        Me.TextBox20.Top = 0.09370083!
        Me.TextBox20.Width = 1.347638!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.2094488!
        Me.TextBox21.Left = 0.0!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox21.Text = "Celkem záznamů:"
        Me.TextBox21.Top = 0.09370083!
        Me.TextBox21.Width = 1.253937!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Line1, Me.Line2, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox4})
        Me.PageHeader.Height = 0.9537951!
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
        Me.Line2.Height = 2.980232E-07!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9468504!
        Me.Line2.Width = 10.43307!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.43307!
        Me.Line2.Y1 = 0.9468507!
        Me.Line2.Y2 = 0.9468504!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2094488!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox7.Text = "Klient"
        Me.TextBox7.Top = 0.5732284!
        Me.TextBox7.Width = 3.225197!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2094488!
        Me.TextBox8.Left = 3.225197!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox8.Text = "Ident."
        Me.TextBox8.Top = 0.5732284!
        Me.TextBox8.Width = 1.166533!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.2094488!
        Me.TextBox9.Left = 4.39173!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox9.Text = "Muž?"
        Me.TextBox9.Top = 0.5732284!
        Me.TextBox9.Width = 0.3937007!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2094488!
        Me.TextBox10.Left = 4.785431!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox10.Text = "Narozen(a)"
        Me.TextBox10.Top = 0.5732284!
        Me.TextBox10.Width = 0.8185042!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.2094488!
        Me.TextBox11.Left = 5.603935!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox11.Text = "Terénních"
        Me.TextBox11.Top = 0.4688977!
        Me.TextBox11.Width = 1.095276!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2094488!
        Me.TextBox12.Left = 5.603935!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox12.Text = "Hodin"
        Me.TextBox12.Top = 0.6783465!
        Me.TextBox12.Width = 0.5476379!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.2094488!
        Me.TextBox13.Left = 6.151573!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox13.Text = "Návštěv"
        Me.TextBox13.Top = 0.6783465!
        Me.TextBox13.Width = 0.5476378!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.2094488!
        Me.TextBox14.Left = 6.699211!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox14.Text = "Ambulantních"
        Me.TextBox14.Top = 0.4688977!
        Me.TextBox14.Width = 1.095276!
        '
        'TextBox15
        '
        Me.TextBox15.Height = 0.2094488!
        Me.TextBox15.Left = 6.69921!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox15.Text = "Hodin"
        Me.TextBox15.Top = 0.6783465!
        Me.TextBox15.Width = 0.5476379!
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.2094488!
        Me.TextBox16.Left = 7.246848!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox16.Text = "Návštěv"
        Me.TextBox16.Top = 0.6783465!
        Me.TextBox16.Width = 0.5476378!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.2094488!
        Me.TextBox17.Left = 7.794486!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox17.Text = "Strava?"
        Me.TextBox17.Top = 0.5732284!
        Me.TextBox17.Width = 0.5476382!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.2094488!
        Me.TextBox18.Left = 8.342124!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox18.Text = "Prádlo"
        Me.TextBox18.Top = 0.5732284!
        Me.TextBox18.Width = 0.5476382!
        '
        'TextBox19
        '
        Me.TextBox19.Height = 0.4188976!
        Me.TextBox19.Left = 8.889762!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox19.Text = "Velký nákup"
        Me.TextBox19.Top = 0.4688977!
        Me.TextBox19.Width = 0.5476379!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2094488!
        Me.TextBox4.Left = 9.437402!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.TextBox4.Text = "Péče zdarma?"
        Me.TextBox4.Top = 0.5732284!
        Me.TextBox4.Width = 0.9956695!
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
        Me.ReportInfo2.Width = 5.708268!
        '
        'rptMPSV2013_pecovatelska
        '
        Me.MasterReport = False
        defaultOleDBDataSource1.ConnectionString = ""
        defaultOleDBDataSource1.SQL = ""
        Me.DataSource = defaultOleDBDataSource1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & _
                    "t-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
                    "8", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-s" & _
                    "ize: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-" & _
                    "size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZdarma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCena As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStrava As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZdarma As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
