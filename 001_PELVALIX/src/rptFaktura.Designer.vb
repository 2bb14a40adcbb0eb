<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptFaktura
    Inherits clsFakturaBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Reports Designer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblBanka As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblUcet As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblVS As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtxVS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKS As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblOdberatel As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOICO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtODIC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDVystaveni As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDVystaveni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDSPLATNOSTI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtONazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOUlice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOPSC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOMESTO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPPrijmeni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPULICE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPPSC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPMesto As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPrijemce As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subFakdetail As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents txtZneni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSS As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtxSS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents lblDNAZEV As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDPRAJM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDULICE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDPSC2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDMESTO As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDICO As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDDIC As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDBANKA As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblDUCET As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtZpusobUhrady As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblVlevo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVpravo As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblidentifikace As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents QRKod As GrapeCity.ActiveReports.SectionReportModel.Barcode

    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptFaktura))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.lblVpravo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVlevo = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblBanka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblUcet = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblVS = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtxVS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKS = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblOdberatel = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOICO = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtODIC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDVystaveni = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDVystaveni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDSPLATNOSTI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtONazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOUlice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOPSC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOMESTO = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPPrijmeni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPULICE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPPSC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPMesto = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZpusobUhrady = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPrijemce = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subFakdetail = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.txtZneni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSS = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtxSS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDNAZEV = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDPRAJM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDULICE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDPSC2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDMESTO = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDICO = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDDIC = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDBANKA = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDUCET = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblidentifikace = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.QRKod = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUcet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtxVS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOdberatel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtODIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDVystaveni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDVystaveni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDSPLATNOSTI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtONazev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOUlice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOPSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOMESTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPNazev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPrijmeni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPULICE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPPSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZpusobUhrady, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrijemce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZneni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtxSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDULICE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDPSC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDMESTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDICO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDDIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDBANKA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDUCET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblidentifikace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVpravo, Me.lblVlevo, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Label1, Me.Label2, Me.Label3, Me.lblBanka, Me.lblUcet, Me.Line5, Me.lblVS, Me.txtxVS, Me.lblKS, Me.txtKS, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.lblOdberatel, Me.Label5, Me.txtOICO, Me.txtODIC, Me.Label6, Me.lblDVystaveni, Me.Label7, Me.Label8, Me.txtDVystaveni, Me.txtDSPLATNOSTI, Me.txtONazev, Me.txtOPRIJMENI, Me.txtOUlice, Me.txtOPSC, Me.txtOMESTO, Me.txtPNazev, Me.txtPPrijmeni, Me.txtPULICE, Me.txtPPSC, Me.txtPMesto, Me.Label4, Me.txtZpusobUhrady, Me.lblPrijemce, Me.subFakdetail, Me.txtZneni, Me.Line10, Me.lblNadpis, Me.lblSS, Me.txtxSS, Me.lblDNAZEV, Me.lblDPRAJM, Me.lblDULICE, Me.lblDPSC2, Me.lblDMESTO, Me.lblDICO, Me.lblDDIC, Me.lblDBANKA, Me.lblDUCET, Me.lblidentifikace, Me.QRKod})
        Me.Detail.Height = 9.645666!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'lblVpravo
        '
        Me.lblVpravo.Height = 0.2362205!
        Me.lblVpravo.HyperLink = Nothing
        Me.lblVpravo.Left = 4.330709!
        Me.lblVpravo.Name = "lblVpravo"
        Me.lblVpravo.Style = "font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.lblVpravo.Tag = "C"
        Me.lblVpravo.Text = "Razítko:"
        Me.lblVpravo.Top = 9.066536!
        Me.lblVpravo.Width = 1.968504!
        '
        'lblVlevo
        '
        Me.lblVlevo.Height = 0.2362205!
        Me.lblVlevo.HyperLink = Nothing
        Me.lblVlevo.Left = 0.3937008!
        Me.lblVlevo.Name = "lblVlevo"
        Me.lblVlevo.Style = "font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.lblVlevo.Tag = "C"
        Me.lblVlevo.Text = "Vystavil:"
        Me.lblVlevo.Top = 9.066535!
        Me.lblVlevo.Width = 1.968504!
        '
        'Line1
        '
        Me.Line1.Height = 9.133859!
        Me.Line1.Left = 0.07874014!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3149606!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.07874014!
        Me.Line1.X2 = 0.07874014!
        Me.Line1.Y1 = 0.3149606!
        Me.Line1.Y2 = 9.448819!
        '
        'Line2
        '
        Me.Line2.Height = 9.133859!
        Me.Line2.Left = 7.401576!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.3149606!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 7.401576!
        Me.Line2.X2 = 7.401576!
        Me.Line2.Y1 = 0.3149606!
        Me.Line2.Y2 = 9.448819!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.07874014!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.3149606!
        Me.Line3.Width = 7.322836!
        Me.Line3.X1 = 0.07874014!
        Me.Line3.X2 = 7.401576!
        Me.Line3.Y1 = 0.3149606!
        Me.Line3.Y2 = 0.3149606!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.07874014!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.779528!
        Me.Line4.Width = 7.322836!
        Me.Line4.X1 = 0.07874014!
        Me.Line4.X2 = 7.401576!
        Me.Line4.Y1 = 3.779528!
        Me.Line4.Y2 = 3.779528!
        '
        'Label1
        '
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.1574803!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: SteelBlue; font-size: 9pt; font-style: italic"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Dodavatel:"
        Me.Label1.Top = 0.3937007!
        Me.Label1.Width = 1.338583!
        '
        'Label2
        '
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1574803!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right"
        Me.Label2.Text = "IČO:"
        Me.Label2.Top = 1.811024!
        Me.Label2.Width = 0.3149606!
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.732284!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: right"
        Me.Label3.Text = "DIČ:"
        Me.Label3.Top = 1.811024!
        Me.Label3.Width = 0.3149605!
        '
        'lblBanka
        '
        Me.lblBanka.Height = 0.2362207!
        Me.lblBanka.HyperLink = Nothing
        Me.lblBanka.Left = 0.1574803!
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Style = ""
        Me.lblBanka.Text = "Banka:"
        Me.lblBanka.Top = 2.125984!
        Me.lblBanka.Width = 0.7086611!
        '
        'lblUcet
        '
        Me.lblUcet.Height = 0.2362204!
        Me.lblUcet.HyperLink = Nothing
        Me.lblUcet.Left = 0.1574803!
        Me.lblUcet.Name = "lblUcet"
        Me.lblUcet.Style = ""
        Me.lblUcet.Text = "Číslo účtu:"
        Me.lblUcet.Top = 2.362205!
        Me.lblUcet.Width = 0.7086611!
        '
        'Line5
        '
        Me.Line5.Height = 3.464567!
        Me.Line5.Left = 3.543307!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.3149606!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 3.543307!
        Me.Line5.X2 = 3.543307!
        Me.Line5.Y1 = 0.3149606!
        Me.Line5.Y2 = 3.779528!
        '
        'lblVS
        '
        Me.lblVS.Height = 0.2362205!
        Me.lblVS.HyperLink = Nothing
        Me.lblVS.Left = 3.622047!
        Me.lblVS.Name = "lblVS"
        Me.lblVS.Style = ""
        Me.lblVS.Tag = "C"
        Me.lblVS.Text = "Variabilní symbol:"
        Me.lblVS.Top = 0.3937007!
        Me.lblVS.Width = 1.259842!
        '
        'txtxVS
        '
        Me.txtxVS.DataField = "VS"
        Me.txtxVS.Height = 0.2362205!
        Me.txtxVS.Left = 4.881889!
        Me.txtxVS.Name = "txtxVS"
        Me.txtxVS.Style = "text-align: right"
        Me.txtxVS.Text = "VS"
        Me.txtxVS.Top = 0.3937007!
        Me.txtxVS.Width = 0.8661417!
        '
        'lblKS
        '
        Me.lblKS.Height = 0.2362205!
        Me.lblKS.HyperLink = Nothing
        Me.lblKS.Left = 5.826772!
        Me.lblKS.Name = "lblKS"
        Me.lblKS.Style = ""
        Me.lblKS.Tag = "C"
        Me.lblKS.Text = "Konst. symbol:"
        Me.lblKS.Top = 0.3937007!
        Me.lblKS.Width = 1.023622!
        '
        'txtKS
        '
        Me.txtKS.DataField = "KS"
        Me.txtKS.Height = 0.2362206!
        Me.txtKS.Left = 6.692914!
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Style = "text-align: right"
        Me.txtKS.Text = "KS"
        Me.txtKS.Top = 0.3937007!
        Me.txtKS.Width = 0.629921!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 3.543307!
        Me.Line6.LineWeight = 3.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.944882!
        Me.Line6.Width = 3.858269!
        Me.Line6.X1 = 3.543307!
        Me.Line6.X2 = 7.401576!
        Me.Line6.Y1 = 0.944882!
        Me.Line6.Y2 = 0.944882!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 3.543307!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.598425!
        Me.Line7.Width = 3.858269!
        Me.Line7.X1 = 3.543307!
        Me.Line7.X2 = 7.401576!
        Me.Line7.Y1 = 2.598425!
        Me.Line7.Y2 = 2.598425!
        '
        'Line8
        '
        Me.Line8.Height = 1.653543!
        Me.Line8.Left = 3.543307!
        Me.Line8.LineWeight = 3.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.944882!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.543307!
        Me.Line8.X2 = 3.543307!
        Me.Line8.Y1 = 0.944882!
        Me.Line8.Y2 = 2.598425!
        '
        'Line9
        '
        Me.Line9.Height = 1.653543!
        Me.Line9.Left = 7.401576!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.944882!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 7.401576!
        Me.Line9.X2 = 7.401576!
        Me.Line9.Y1 = 0.944882!
        Me.Line9.Y2 = 2.598425!
        '
        'lblOdberatel
        '
        Me.lblOdberatel.Height = 0.2362205!
        Me.lblOdberatel.HyperLink = Nothing
        Me.lblOdberatel.Left = 3.622047!
        Me.lblOdberatel.Name = "lblOdberatel"
        Me.lblOdberatel.Style = "color: SteelBlue; font-size: 9pt; font-style: italic"
        Me.lblOdberatel.Tag = "C"
        Me.lblOdberatel.Text = "Odběratel:"
        Me.lblOdberatel.Top = 1.023622!
        Me.lblOdberatel.Width = 0.7086611!
        '
        'Label5
        '
        Me.Label5.Height = 0.2362204!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.409449!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: right"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "IČO:"
        Me.Label5.Top = 1.023622!
        Me.Label5.Width = 0.3149607!
        '
        'txtOICO
        '
        Me.txtOICO.DataField = "OICO"
        Me.txtOICO.Height = 0.2362204!
        Me.txtOICO.Left = 4.72441!
        Me.txtOICO.Name = "txtOICO"
        Me.txtOICO.Text = "OICO"
        Me.txtOICO.Top = 1.023622!
        Me.txtOICO.Width = 0.8661417!
        '
        'txtODIC
        '
        Me.txtODIC.DataField = "ODIC"
        Me.txtODIC.Height = 0.2362204!
        Me.txtODIC.Left = 6.062993!
        Me.txtODIC.Name = "txtODIC"
        Me.txtODIC.Text = "ODIC"
        Me.txtODIC.Top = 1.023622!
        Me.txtODIC.Width = 1.181102!
        '
        'Label6
        '
        Me.Label6.Height = 0.2362204!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.748032!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "DIČ:"
        Me.Label6.Top = 1.023622!
        Me.Label6.Width = 0.3149605!
        '
        'lblDVystaveni
        '
        Me.lblDVystaveni.Height = 0.2362207!
        Me.lblDVystaveni.HyperLink = Nothing
        Me.lblDVystaveni.Left = 0.1574803!
        Me.lblDVystaveni.Name = "lblDVystaveni"
        Me.lblDVystaveni.Style = ""
        Me.lblDVystaveni.Tag = "C"
        Me.lblDVystaveni.Text = "Datum vystavení:"
        Me.lblDVystaveni.Top = 2.913386!
        Me.lblDVystaveni.Width = 1.889764!
        '
        'Label7
        '
        Me.Label7.Height = 0.2362204!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.1574803!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Datum splatnosti:"
        Me.Label7.Top = 3.149606!
        Me.Label7.Width = 1.889764!
        '
        'Label8
        '
        Me.Label8.Height = 0.2362207!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.1574803!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Tag = "C"
        Me.Label8.Text = ""
        Me.Label8.Top = 3.385827!
        Me.Label8.Width = 3.228346!
        '
        'txtDVystaveni
        '
        Me.txtDVystaveni.DataField = "DVYSTAVENI"
        Me.txtDVystaveni.Height = 0.2362207!
        Me.txtDVystaveni.Left = 2.047244!
        Me.txtDVystaveni.Name = "txtDVystaveni"
        Me.txtDVystaveni.OutputFormat = resources.GetString("txtDVystaveni.OutputFormat")
        Me.txtDVystaveni.Style = "text-align: right"
        Me.txtDVystaveni.Text = "DVYSTAVENI"
        Me.txtDVystaveni.Top = 2.913386!
        Me.txtDVystaveni.Width = 1.338583!
        '
        'txtDSPLATNOSTI
        '
        Me.txtDSPLATNOSTI.DataField = "DSPLATNOSTI"
        Me.txtDSPLATNOSTI.Height = 0.2362204!
        Me.txtDSPLATNOSTI.Left = 2.047244!
        Me.txtDSPLATNOSTI.Name = "txtDSPLATNOSTI"
        Me.txtDSPLATNOSTI.OutputFormat = resources.GetString("txtDSPLATNOSTI.OutputFormat")
        Me.txtDSPLATNOSTI.Style = "text-align: right"
        Me.txtDSPLATNOSTI.Text = "DSPLATNOSTI"
        Me.txtDSPLATNOSTI.Top = 3.149606!
        Me.txtDSPLATNOSTI.Width = 1.338583!
        '
        'txtONazev
        '
        Me.txtONazev.DataField = "ONAZEV"
        Me.txtONazev.Height = 0.2362205!
        Me.txtONazev.Left = 3.858268!
        Me.txtONazev.Name = "txtONazev"
        Me.txtONazev.Style = "font-size: 11.25pt; font-weight: bold"
        Me.txtONazev.Text = "ONAZEV"
        Me.txtONazev.Top = 1.338583!
        Me.txtONazev.Width = 3.228347!
        '
        'txtOPRIJMENI
        '
        Me.txtOPRIJMENI.DataField = "OPRAJM"
        Me.txtOPRIJMENI.Height = 0.2362205!
        Me.txtOPRIJMENI.Left = 3.858268!
        Me.txtOPRIJMENI.Name = "txtOPRIJMENI"
        Me.txtOPRIJMENI.Style = "font-size: 11.25pt; font-weight: bold"
        Me.txtOPRIJMENI.Text = "OPRAJM"
        Me.txtOPRIJMENI.Top = 1.653543!
        Me.txtOPRIJMENI.Width = 3.228347!
        '
        'txtOUlice
        '
        Me.txtOUlice.DataField = "OULICE"
        Me.txtOUlice.Height = 0.2362205!
        Me.txtOUlice.Left = 3.858268!
        Me.txtOUlice.Name = "txtOUlice"
        Me.txtOUlice.Style = "font-size: 11.25pt; font-weight: bold"
        Me.txtOUlice.Text = "OULICE"
        Me.txtOUlice.Top = 1.968504!
        Me.txtOUlice.Width = 3.228347!
        '
        'txtOPSC
        '
        Me.txtOPSC.DataField = "OPSC2"
        Me.txtOPSC.Height = 0.2362206!
        Me.txtOPSC.Left = 3.858268!
        Me.txtOPSC.Name = "txtOPSC"
        Me.txtOPSC.Style = "font-size: 11.25pt; font-weight: bold"
        Me.txtOPSC.Text = "OPSC"
        Me.txtOPSC.Top = 2.283465!
        Me.txtOPSC.Width = 0.6299213!
        '
        'txtOMESTO
        '
        Me.txtOMESTO.DataField = "OMESTO"
        Me.txtOMESTO.Height = 0.2362205!
        Me.txtOMESTO.Left = 4.48819!
        Me.txtOMESTO.Name = "txtOMESTO"
        Me.txtOMESTO.Style = "font-size: 11.25pt; font-weight: bold"
        Me.txtOMESTO.Text = "OMESTO"
        Me.txtOMESTO.Top = 2.283465!
        Me.txtOMESTO.Width = 2.598426!
        '
        'txtPNazev
        '
        Me.txtPNazev.DataField = "PNAZEV"
        Me.txtPNazev.Height = 0.1574802!
        Me.txtPNazev.Left = 3.858268!
        Me.txtPNazev.Name = "txtPNazev"
        Me.txtPNazev.Style = "font-size: 9pt"
        Me.txtPNazev.Text = "PNAZEV"
        Me.txtPNazev.Top = 2.992126!
        Me.txtPNazev.Width = 3.228347!
        '
        'txtPPrijmeni
        '
        Me.txtPPrijmeni.DataField = "PPRAJM"
        Me.txtPPrijmeni.Height = 0.1574802!
        Me.txtPPrijmeni.Left = 3.858268!
        Me.txtPPrijmeni.Name = "txtPPrijmeni"
        Me.txtPPrijmeni.Style = "font-size: 9pt"
        Me.txtPPrijmeni.Text = "PPRAJM"
        Me.txtPPrijmeni.Top = 3.149606!
        Me.txtPPrijmeni.Width = 3.228347!
        '
        'txtPULICE
        '
        Me.txtPULICE.DataField = "PULICE"
        Me.txtPULICE.Height = 0.1574802!
        Me.txtPULICE.Left = 3.858268!
        Me.txtPULICE.Name = "txtPULICE"
        Me.txtPULICE.Style = "font-size: 9pt"
        Me.txtPULICE.Text = "PULICE"
        Me.txtPULICE.Top = 3.307087!
        Me.txtPULICE.Width = 3.228347!
        '
        'txtPPSC
        '
        Me.txtPPSC.DataField = "PPSC2"
        Me.txtPPSC.Height = 0.1574802!
        Me.txtPPSC.Left = 3.858268!
        Me.txtPPSC.Name = "txtPPSC"
        Me.txtPPSC.Style = "font-size: 9pt"
        Me.txtPPSC.Text = "PPSC"
        Me.txtPPSC.Top = 3.464567!
        Me.txtPPSC.Width = 0.472441!
        '
        'txtPMesto
        '
        Me.txtPMesto.DataField = "PMESTO"
        Me.txtPMesto.Height = 0.1574802!
        Me.txtPMesto.Left = 4.409449!
        Me.txtPMesto.Name = "txtPMesto"
        Me.txtPMesto.Style = "font-size: 9pt"
        Me.txtPMesto.Text = "PMESTO"
        Me.txtPMesto.Top = 3.464567!
        Me.txtPMesto.Width = 2.677166!
        '
        'Label4
        '
        Me.Label4.Height = 0.2362207!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1574803!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Forma:"
        Me.Label4.Top = 2.598425!
        Me.Label4.Width = 0.7086611!
        '
        'txtZpusobUhrady
        '
        Me.txtZpusobUhrady.DataField = "ZPUSOBUHRADY"
        Me.txtZpusobUhrady.Height = 0.2362205!
        Me.txtZpusobUhrady.Left = 0.8661418!
        Me.txtZpusobUhrady.Name = "txtZpusobUhrady"
        Me.txtZpusobUhrady.Text = "ZPUSOBUHRADY"
        Me.txtZpusobUhrady.Top = 2.598425!
        Me.txtZpusobUhrady.Width = 2.519685!
        '
        'lblPrijemce
        '
        Me.lblPrijemce.Height = 0.2362205!
        Me.lblPrijemce.HyperLink = Nothing
        Me.lblPrijemce.Left = 3.622047!
        Me.lblPrijemce.Name = "lblPrijemce"
        Me.lblPrijemce.Style = "color: SteelBlue; font-size: 9pt; font-style: italic"
        Me.lblPrijemce.Tag = "C"
        Me.lblPrijemce.Text = "Konečný příjemce:"
        Me.lblPrijemce.Top = 2.677165!
        Me.lblPrijemce.Width = 1.732283!
        '
        'subFakdetail
        '
        Me.subFakdetail.CloseBorder = False
        Me.subFakdetail.Height = 0.3149607!
        Me.subFakdetail.Left = 0.07874016!
        Me.subFakdetail.Name = "subFakdetail"
        Me.subFakdetail.Report = Nothing
        Me.subFakdetail.ReportName = "subFakDetail"
        Me.subFakdetail.Top = 4.453544!
        Me.subFakdetail.Width = 7.322833!
        '
        'txtZneni
        '
        Me.txtZneni.DataField = "ZNENI"
        Me.txtZneni.Height = 0.2362204!
        Me.txtZneni.Left = 0.1574803!
        Me.txtZneni.Name = "txtZneni"
        Me.txtZneni.Text = "ZNENI"
        Me.txtZneni.Top = 4.059843!
        Me.txtZneni.Width = 7.165354!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.07874014!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 9.448819!
        Me.Line10.Width = 7.322836!
        Me.Line10.X1 = 0.07874014!
        Me.Line10.X2 = 7.401576!
        Me.Line10.Y1 = 9.448819!
        Me.Line10.Y2 = 9.448819!
        '
        'lblNadpis
        '
        Me.lblNadpis.Height = 0.2362205!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.07874012!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "color: SteelBlue; font-size: 14.25pt; font-style: normal; text-align: right"
        Me.lblNadpis.Text = "Faktura:"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.322835!
        '
        'lblSS
        '
        Me.lblSS.Height = 0.2362205!
        Me.lblSS.HyperLink = Nothing
        Me.lblSS.Left = 3.622047!
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Style = ""
        Me.lblSS.Tag = "C"
        Me.lblSS.Text = "Specifický symbol:"
        Me.lblSS.Top = 0.6299213!
        Me.lblSS.Width = 1.259842!
        '
        'txtxSS
        '
        Me.txtxSS.DataField = "SS"
        Me.txtxSS.Height = 0.2362205!
        Me.txtxSS.Left = 4.881889!
        Me.txtxSS.Name = "txtxSS"
        Me.txtxSS.Style = "text-align: right"
        Me.txtxSS.Text = "SS"
        Me.txtxSS.Top = 0.6299213!
        Me.txtxSS.Width = 0.8661417!
        '
        'lblDNAZEV
        '
        Me.lblDNAZEV.Height = 0.3937008!
        Me.lblDNAZEV.HyperLink = Nothing
        Me.lblDNAZEV.Left = 0.1574804!
        Me.lblDNAZEV.Name = "lblDNAZEV"
        Me.lblDNAZEV.Style = ""
        Me.lblDNAZEV.Tag = "C"
        Me.lblDNAZEV.Text = "[dodavatel název]"
        Me.lblDNAZEV.Top = 0.6299213!
        Me.lblDNAZEV.Width = 3.228346!
        '
        'lblDPRAJM
        '
        Me.lblDPRAJM.Height = 0.2362205!
        Me.lblDPRAJM.HyperLink = Nothing
        Me.lblDPRAJM.Left = 0.1574804!
        Me.lblDPRAJM.Name = "lblDPRAJM"
        Me.lblDPRAJM.Style = ""
        Me.lblDPRAJM.Tag = "C"
        Me.lblDPRAJM.Text = "[dodavatel příjmení a jméno]"
        Me.lblDPRAJM.Top = 1.023622!
        Me.lblDPRAJM.Width = 3.228346!
        '
        'lblDULICE
        '
        Me.lblDULICE.Height = 0.2362205!
        Me.lblDULICE.HyperLink = Nothing
        Me.lblDULICE.Left = 0.1574804!
        Me.lblDULICE.Name = "lblDULICE"
        Me.lblDULICE.Style = ""
        Me.lblDULICE.Tag = "C"
        Me.lblDULICE.Text = "[dodavatel ulice]"
        Me.lblDULICE.Top = 1.259843!
        Me.lblDULICE.Width = 3.228346!
        '
        'lblDPSC2
        '
        Me.lblDPSC2.Height = 0.2362205!
        Me.lblDPSC2.HyperLink = Nothing
        Me.lblDPSC2.Left = 0.1574804!
        Me.lblDPSC2.Name = "lblDPSC2"
        Me.lblDPSC2.Style = ""
        Me.lblDPSC2.Tag = "C"
        Me.lblDPSC2.Text = "[dodavatel PSČ]"
        Me.lblDPSC2.Top = 1.496063!
        Me.lblDPSC2.Width = 0.472441!
        '
        'lblDMESTO
        '
        Me.lblDMESTO.Height = 0.2362205!
        Me.lblDMESTO.HyperLink = Nothing
        Me.lblDMESTO.Left = 0.7086616!
        Me.lblDMESTO.Name = "lblDMESTO"
        Me.lblDMESTO.Style = ""
        Me.lblDMESTO.Tag = "C"
        Me.lblDMESTO.Text = "[dodavatel město]"
        Me.lblDMESTO.Top = 1.496063!
        Me.lblDMESTO.Width = 2.677166!
        '
        'lblDICO
        '
        Me.lblDICO.Height = 0.2362205!
        Me.lblDICO.HyperLink = Nothing
        Me.lblDICO.Left = 0.472441!
        Me.lblDICO.Name = "lblDICO"
        Me.lblDICO.Style = ""
        Me.lblDICO.Tag = "C"
        Me.lblDICO.Text = "[dodavatel IČO]"
        Me.lblDICO.Top = 1.811024!
        Me.lblDICO.Width = 1.023622!
        '
        'lblDDIC
        '
        Me.lblDDIC.Height = 0.2362205!
        Me.lblDDIC.HyperLink = Nothing
        Me.lblDDIC.Left = 2.047244!
        Me.lblDDIC.Name = "lblDDIC"
        Me.lblDDIC.Style = ""
        Me.lblDDIC.Tag = "C"
        Me.lblDDIC.Text = "[dodavatel DIČ]"
        Me.lblDDIC.Top = 1.811024!
        Me.lblDDIC.Width = 1.023622!
        '
        'lblDBANKA
        '
        Me.lblDBANKA.Height = 0.2362205!
        Me.lblDBANKA.HyperLink = Nothing
        Me.lblDBANKA.Left = 0.8661418!
        Me.lblDBANKA.Name = "lblDBANKA"
        Me.lblDBANKA.Style = ""
        Me.lblDBANKA.Tag = "C"
        Me.lblDBANKA.Text = "[dodavatel banka]"
        Me.lblDBANKA.Top = 2.125984!
        Me.lblDBANKA.Width = 2.519685!
        '
        'lblDUCET
        '
        Me.lblDUCET.Height = 0.2362205!
        Me.lblDUCET.HyperLink = Nothing
        Me.lblDUCET.Left = 0.8661418!
        Me.lblDUCET.Name = "lblDUCET"
        Me.lblDUCET.Style = ""
        Me.lblDUCET.Tag = "C"
        Me.lblDUCET.Text = "[dodavatel číslo účtu]"
        Me.lblDUCET.Top = 2.362205!
        Me.lblDUCET.Width = 2.519685!
        '
        'lblidentifikace
        '
        Me.lblidentifikace.Height = 0.2362205!
        Me.lblidentifikace.HyperLink = Nothing
        Me.lblidentifikace.Left = 0.1574803!
        Me.lblidentifikace.Name = "lblidentifikace"
        Me.lblidentifikace.Style = ""
        Me.lblidentifikace.Tag = "C"
        Me.lblidentifikace.Text = " ."
        Me.lblidentifikace.Top = 3.823622!
        Me.lblidentifikace.Width = 7.165355!
        '
        'QRKod
        '
        Me.QRKod.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.QRKod.Height = 1.0!
        Me.QRKod.Left = 0.157!
        Me.QRKod.Name = "QRKod"
        Me.QRKod.QRCodeOptions = "Err=H,Ver=1,Con=0"
        Me.QRKod.QuietZoneBottom = 0.05!
        Me.QRKod.QuietZoneLeft = 0.05!
        Me.QRKod.QuietZoneRight = 0.05!
        Me.QRKod.QuietZoneTop = 0.05!
        Me.QRKod.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.QRCode
        Me.QRKod.Text = "SPD*1.0*ACC:CZ0012345678901234567890*AM:1234.59*CC:CZK*DT:20210205*MSG:PLATBA" & _
    " ZA PECI*X-VS:1234567890"
        Me.QRKod.Top = 7.952!
        Me.QRKod.Width = 1.0!
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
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
        Me.ReportInfo1.Left = 5.039371!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.07874016!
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
        Me.ReportInfo2.Left = 2.522835!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.359056!
        '
        'rptFaktura
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = CType(0.5902778!, Single)
        Me.PageSettings.Margins.Left = CType(0.3937500000000001!, Single)
        Me.PageSettings.Margins.Right = CType(0.3937500000000001!, Single)
        Me.PageSettings.Margins.Top = CType(0.5902778!, Single)
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.480313!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 238; vertical-align: middle", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.lblVpravo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVlevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUcet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtxVS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOdberatel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtODIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDVystaveni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDVystaveni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDSPLATNOSTI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtONazev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOUlice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOPSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOMESTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPNazev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPrijmeni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPULICE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPPSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZpusobUhrady, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrijemce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZneni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtxSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDULICE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDPSC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDMESTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDICO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDDIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDBANKA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDUCET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblidentifikace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
