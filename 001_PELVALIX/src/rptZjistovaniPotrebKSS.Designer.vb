Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptZjistovaniPotrebKSS

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the designer.  
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZjistovaniPotrebKSS))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.subPomucky = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeaderOblast = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterOblast = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeaderTema = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterTema = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeaderPotreba = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooterPotreba = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeaderKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZAKLADNIPRANIUZIVATELE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblZAKLADNIPRANIUZIVATELE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZAKLADNIPOKYNY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblZAKLADNIPOKYNY = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooterKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZAKLADNIPRANIUZIVATELE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZAKLADNIPRANIUZIVATELE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZAKLADNIPOKYNY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZAKLADNIPOKYNY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox11, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.subPomucky})
        Me.Detail.Height = 1.86811!
        Me.Detail.Name = "Detail"
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "DETAIL"
        Me.TextBox11.Height = 0.2165354!
        Me.TextBox11.Left = 0.0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox11.Style = "font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set:" &
    " 238"
        Me.TextBox11.Text = "(potreba detail)"
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 10.16732!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label6.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Způsob podpory podle přání klienta:"
        Me.Label6.Top = 0.280315!
        Me.Label6.Width = 2.885433!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Rizika:"
        Me.Label7.Top = 0.8114174!
        Me.Label7.Width = 2.885433!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label8.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Pomůcky, zajištění:"
        Me.Label8.Top = 1.35315!
        Me.Label8.Width = 4.409449!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.550788!
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label9.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Intenzita péče:"
        Me.Label9.Top = 1.35315!
        Me.Label9.Width = 1.021653!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.415354!
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label10.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Kdo podporu zajistí:"
        Me.Label10.Top = 1.35315!
        Me.Label10.Width = 1.407875!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "ZPUSOBPODPORY"
        Me.TextBox12.Height = 0.2755905!
        Me.TextBox12.Left = 0.0!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox12.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox12.Text = Nothing
        Me.TextBox12.Top = 0.480315!
        Me.TextBox12.Width = 10.51181!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "RIZIKA"
        Me.TextBox13.Height = 0.2755905!
        Me.TextBox13.Left = 0.0!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox13.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox13.Text = Nothing
        Me.TextBox13.Top = 1.011417!
        Me.TextBox13.Width = 10.51181!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "INTENZITAPECE"
        Me.TextBox14.Height = 0.2!
        Me.TextBox14.Left = 5.572441!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox14.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox14.Text = Nothing
        Me.TextBox14.Top = 1.35315!
        Me.TextBox14.Width = 1.688583!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "KDOPODPORUZAJISTI"
        Me.TextBox15.Height = 0.2000001!
        Me.TextBox15.Left = 8.823229!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox15.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox15.Text = Nothing
        Me.TextBox15.Top = 1.35315!
        Me.TextBox15.Width = 1.688583!
        '
        'subPomucky
        '
        Me.subPomucky.CloseBorder = False
        Me.subPomucky.Height = 0.3149606!
        Me.subPomucky.Left = 0.0!
        Me.subPomucky.Name = "subPomucky"
        Me.subPomucky.Report = Nothing
        Me.subPomucky.ReportName = "subPomucky"
        Me.subPomucky.Top = 1.55315!
        Me.subPomucky.Width = 4.409449!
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
        Me.ReportInfo1.Left = 8.110237!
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
        Me.ReportInfo2.Width = 5.748033!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3091372!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3090551!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Karta sociální služby"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 6.933465!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeaderOblast
        '
        Me.GroupHeaderOblast.BackColor = System.Drawing.Color.LightBlue
        Me.GroupHeaderOblast.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox8})
        Me.GroupHeaderOblast.DataField = "OBLAST_ID"
        Me.GroupHeaderOblast.Height = 0.2834646!
        Me.GroupHeaderOblast.KeepTogether = True
        Me.GroupHeaderOblast.Name = "GroupHeaderOblast"
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "OBLAST"
        Me.TextBox8.Height = 0.2834646!
        Me.TextBox8.Left = 0.0!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox8.Style = "font-size: 14.25pt; font-weight: bold; ddo-char-set: 238"
        Me.TextBox8.Text = "(oblast)"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 10.16732!
        '
        'GroupFooterOblast
        '
        Me.GroupFooterOblast.Height = 0.0!
        Me.GroupFooterOblast.Name = "GroupFooterOblast"
        '
        'GroupHeaderTema
        '
        Me.GroupHeaderTema.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupHeaderTema.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9})
        Me.GroupHeaderTema.DataField = "TEMA_ID"
        Me.GroupHeaderTema.Height = 0.2417323!
        Me.GroupHeaderTema.Name = "GroupHeaderTema"
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "TEMA"
        Me.TextBox9.Height = 0.2417323!
        Me.TextBox9.Left = 0.0!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox9.Style = "font-size: 12pt; font-weight: bold; ddo-char-set: 238"
        Me.TextBox9.Text = "(tema)"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 10.16732!
        '
        'GroupFooterTema
        '
        Me.GroupFooterTema.Height = 0.0!
        Me.GroupFooterTema.Name = "GroupFooterTema"
        '
        'GroupHeaderPotreba
        '
        Me.GroupHeaderPotreba.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupHeaderPotreba.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10})
        Me.GroupHeaderPotreba.DataField = "POTREBA_ID"
        Me.GroupHeaderPotreba.Height = 0.2165354!
        Me.GroupHeaderPotreba.Name = "GroupHeaderPotreba"
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "POTREBA"
        Me.TextBox10.Height = 0.2165354!
        Me.TextBox10.Left = 0.0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox10.Style = "font-size: 11.25pt; font-weight: bold; ddo-char-set: 238"
        Me.TextBox10.Text = "(potreba)"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 10.16732!
        '
        'GroupFooterPotreba
        '
        Me.GroupFooterPotreba.Height = 0.0!
        Me.GroupFooterPotreba.Name = "GroupFooterPotreba"
        '
        'GroupHeaderKlient
        '
        Me.GroupHeaderKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.txtZAKLADNIPRANIUZIVATELE, Me.lblZAKLADNIPRANIUZIVATELE, Me.txtZAKLADNIPOKYNY, Me.lblZAKLADNIPOKYNY})
        Me.GroupHeaderKlient.DataField = "KLIENT_ID"
        Me.GroupHeaderKlient.Height = 1.464961!
        Me.GroupHeaderKlient.Name = "GroupHeaderKlient"
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 7.152556E-07!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Klient:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.5318891!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "PRAJM"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.5318898!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.469291!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.197638!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Datum narození:"
        Me.Label2.Top = 0.2!
        Me.Label2.Width = 1.125984!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.197638!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Rodné číslo:"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.125984!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.176772!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Adresa:"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.6051182!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Datum:"
        Me.Label5.Top = 0.2!
        Me.Label5.Width = 0.5318898!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "DATUM"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.5318898!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.2!
        Me.TextBox2.Width = 2.469291!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "RODNE"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 4.323622!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.61496!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "NAROZENDNE"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 4.323622!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.2!
        Me.TextBox4.Width = 1.61496!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ULICE"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 6.78189!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox5.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox5.Text = Nothing
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 2.42756!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "MESTO"
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 7.261024!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 0.1999999!
        Me.TextBox6.Width = 1.948425!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "PSC"
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 6.78189!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox7.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 238"
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 0.1999999!
        Me.TextBox7.Width = 0.4791336!
        '
        'txtZAKLADNIPRANIUZIVATELE
        '
        Me.txtZAKLADNIPRANIUZIVATELE.DataField = "ZAKLADNIPRANIUZIVATELE"
        Me.txtZAKLADNIPRANIUZIVATELE.Height = 0.2755906!
        Me.txtZAKLADNIPRANIUZIVATELE.Left = 0.0!
        Me.txtZAKLADNIPRANIUZIVATELE.Name = "txtZAKLADNIPRANIUZIVATELE"
        Me.txtZAKLADNIPRANIUZIVATELE.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZAKLADNIPRANIUZIVATELE.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.txtZAKLADNIPRANIUZIVATELE.Text = Nothing
        Me.txtZAKLADNIPRANIUZIVATELE.Top = 1.18937!
        Me.txtZAKLADNIPRANIUZIVATELE.Width = 10.51181!
        '
        'lblZAKLADNIPRANIUZIVATELE
        '
        Me.lblZAKLADNIPRANIUZIVATELE.Height = 0.2!
        Me.lblZAKLADNIPRANIUZIVATELE.HyperLink = Nothing
        Me.lblZAKLADNIPRANIUZIVATELE.Left = 0.0!
        Me.lblZAKLADNIPRANIUZIVATELE.Name = "lblZAKLADNIPRANIUZIVATELE"
        Me.lblZAKLADNIPRANIUZIVATELE.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.lblZAKLADNIPRANIUZIVATELE.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.lblZAKLADNIPRANIUZIVATELE.Tag = "C"
        Me.lblZAKLADNIPRANIUZIVATELE.Text = "Základní přání uživatele:"
        Me.lblZAKLADNIPRANIUZIVATELE.Top = 0.9893702!
        Me.lblZAKLADNIPRANIUZIVATELE.Width = 2.885433!
        '
        'txtZAKLADNIPOKYNY
        '
        Me.txtZAKLADNIPOKYNY.DataField = "ZAKLADNIPOKYNY"
        Me.txtZAKLADNIPOKYNY.Height = 0.2755906!
        Me.txtZAKLADNIPOKYNY.Left = 0.0!
        Me.txtZAKLADNIPOKYNY.Name = "txtZAKLADNIPOKYNY"
        Me.txtZAKLADNIPOKYNY.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtZAKLADNIPOKYNY.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.txtZAKLADNIPOKYNY.Text = Nothing
        Me.txtZAKLADNIPOKYNY.Top = 0.6582678!
        Me.txtZAKLADNIPOKYNY.Width = 10.51181!
        '
        'lblZAKLADNIPOKYNY
        '
        Me.lblZAKLADNIPOKYNY.Height = 0.2!
        Me.lblZAKLADNIPOKYNY.HyperLink = Nothing
        Me.lblZAKLADNIPOKYNY.Left = 0.0!
        Me.lblZAKLADNIPOKYNY.Name = "lblZAKLADNIPOKYNY"
        Me.lblZAKLADNIPOKYNY.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.lblZAKLADNIPOKYNY.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.lblZAKLADNIPOKYNY.Tag = "C"
        Me.lblZAKLADNIPOKYNY.Text = "Základní pokyny:"
        Me.lblZAKLADNIPOKYNY.Top = 0.4582677!
        Me.lblZAKLADNIPOKYNY.Width = 2.885433!
        '
        'GroupFooterKlient
        '
        Me.GroupFooterKlient.Height = 0.0!
        Me.GroupFooterKlient.Name = "GroupFooterKlient"
        Me.GroupFooterKlient.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'rptZjistovaniPotrebKSS
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.5905512!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.47244!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeaderKlient)
        Me.Sections.Add(Me.GroupHeaderOblast)
        Me.Sections.Add(Me.GroupHeaderTema)
        Me.Sections.Add(Me.GroupHeaderPotreba)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterPotreba)
        Me.Sections.Add(Me.GroupFooterTema)
        Me.Sections.Add(Me.GroupFooterOblast)
        Me.Sections.Add(Me.GroupFooterKlient)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZAKLADNIPRANIUZIVATELE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZAKLADNIPRANIUZIVATELE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZAKLADNIPOKYNY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZAKLADNIPOKYNY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeaderOblast As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooterOblast As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeaderTema As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterTema As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeaderPotreba As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterPotreba As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeaderKlient As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooterKlient As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents subPomucky As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtZAKLADNIPRANIUZIVATELE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblZAKLADNIPRANIUZIVATELE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtZAKLADNIPOKYNY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblZAKLADNIPOKYNY As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
