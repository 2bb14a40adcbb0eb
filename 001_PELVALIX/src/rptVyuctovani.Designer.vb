<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptVyuctovani

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptVyuctovani))
         Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPosledniho = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPoslednihoStav = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblZaObdobi = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.subVyuctovani = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblStavCelkemK = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblZaObdobi2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblZaObdobi3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPosledniho2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPoslednihoStav2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblObdrzeno = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPozadovano = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.subStvrzenka = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblZahlavi = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblZaMesic = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
         CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Field1,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Field2,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Field3,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Field4,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Field5,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblPosledniho,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblPoslednihoStav,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZaObdobi,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblStavCelkemK,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZaObdobi2,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZaObdobi3,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblPosledniho2,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblPoslednihoStav2,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblObdrzeno,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblPozadovano,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblTotal,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZahlavi,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblNadpis,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZaMesic,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.lblZapati,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
         CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Field1, Me.Label6, Me.Field2, Me.Field3, Me.Field4, Me.Label7, Me.Field5, Me.Label8, Me.lblPosledniho, Me.lblPoslednihoStav, Me.Label9, Me.lblZaObdobi, Me.subVyuctovani, Me.Line1, Me.Label10, Me.Label11, Me.Label12, Me.lblStavCelkemK, Me.lblZaObdobi2, Me.lblZaObdobi3, Me.lblPosledniho2, Me.lblPoslednihoStav2, Me.lblObdrzeno, Me.lblPozadovano, Me.lblTotal, Me.Label14, Me.subStvrzenka, Me.Label15, Me.Label16, Me.Label17, Me.Label18})
        Me.Detail.Height = 3.832639!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label5
        '
        Me.Label5.Height = 0.1965278!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Klient:"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.6888889!
        '
        'Field1
        '
        Me.Field1.DataField = "PRAJM"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 0.6888889!
        Me.Field1.Name = "Field1"
        Me.Field1.Text = Nothing
        Me.Field1.Top = 0!
        Me.Field1.Width = 2.067361!
        '
        'Label6
        '
        Me.Label6.Height = 0.1972222!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Adresa:"
        Me.Label6.Top = 0.1965278!
        Me.Label6.Width = 0.6888889!
        '
        'Field2
        '
        Me.Field2.DataField = "ULICE"
        Me.Field2.Height = 0.1972222!
        Me.Field2.Left = 0.6888889!
        Me.Field2.Name = "Field2"
        Me.Field2.Text = Nothing
        Me.Field2.Top = 0.1965278!
        Me.Field2.Width = 2.067361!
        '
        'Field3
        '
        Me.Field3.DataField = "MESTO"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 1.279861!
        Me.Field3.Name = "Field3"
        Me.Field3.Text = Nothing
        Me.Field3.Top = 0.39375!
        Me.Field3.Width = 2.066667!
        '
        'Field4
        '
        Me.Field4.DataField = "PSC"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 0.6888889!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.Text = Nothing
        Me.Field4.Top = 0.39375!
        Me.Field4.Width = 0.4923611!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.330555!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Osobní číslo:"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.8861111!
        '
        'Field5
        '
        Me.Field5.DataField = "OSCIS"
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 5.216667!
        Me.Field5.Name = "Field5"
        Me.Field5.Text = Nothing
        Me.Field5.Top = 0!
        Me.Field5.Width = 0.9840278!
        '
        'Label8
        '
        Me.Label8.Height = 0.1972222!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Zůstatek z předchozího období k"
        Me.Label8.Top = 0.6888889!
        Me.Label8.Width = 2.263889!
        '
        'lblPosledniho
        '
        Me.lblPosledniho.Height = 0.1972222!
        Me.lblPosledniho.HyperLink = Nothing
        Me.lblPosledniho.Left = 2.263889!
        Me.lblPosledniho.Name = "lblPosledniho"
        Me.lblPosledniho.Style = ""
        Me.lblPosledniho.Text = "mesic rok"
        Me.lblPosledniho.Top = 0.6888889!
        Me.lblPosledniho.Width = 1.870139!
        '
        'lblPoslednihoStav
        '
        Me.lblPoslednihoStav.Height = 0.1972222!
        Me.lblPoslednihoStav.HyperLink = Nothing
        Me.lblPoslednihoStav.Left = 5.118055!
        Me.lblPoslednihoStav.Name = "lblPoslednihoStav"
        Me.lblPoslednihoStav.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.lblPoslednihoStav.Text = "mesic rok"
        Me.lblPoslednihoStav.Top = 0.6888889!
        Me.lblPoslednihoStav.Width = 1.96875!
        '
        'Label9
        '
        Me.Label9.Height = 0.1972222!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-weight: bold"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Přijaté zálohy/vrácené peníze ke dni"
        Me.Label9.Top = 0.9840278!
        Me.Label9.Width = 4.134028!
        '
        'lblZaObdobi
        '
        Me.lblZaObdobi.Height = 0.1972222!
        Me.lblZaObdobi.HyperLink = Nothing
        Me.lblZaObdobi.Left = 2.75625!
        Me.lblZaObdobi.Name = "lblZaObdobi"
        Me.lblZaObdobi.Style = ""
        Me.lblZaObdobi.Text = "mesic rok"
        Me.lblZaObdobi.Top = 1.672917!
        Me.lblZaObdobi.Width = 1.968056!
        '
        'subVyuctovani
        '
        Me.subVyuctovani.CloseBorder = False
        Me.subVyuctovani.Height = 0.39375!
        Me.subVyuctovani.Left = 0!
        Me.subVyuctovani.Name = "subVyuctovani"
        Me.subVyuctovani.Report = Nothing
        Me.subVyuctovani.Top = 1.18125!
        Me.subVyuctovani.Width = 7.086805!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.75625!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 2.75625!
        Me.Line1.Y2 = 2.75625!
        '
        'Label10
        '
        Me.Label10.Height = 0.1972222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = ""
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Zůstatek z předchozího období k"
        Me.Label10.Top = 2.854167!
        Me.Label10.Width = 2.066667!
        '
        'Label11
        '
        Me.Label11.Height = 0.1965278!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = ""
        Me.Label11.Tag = "C"
        Me.Label11.Text = "přijaté peníze/vrácené peníze v"
        Me.Label11.Top = 3.051389!
        Me.Label11.Width = 1.96875!
        '
        'Label12
        '
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "odebrané služby v"
        Me.Label12.Top = 3.247917!
        Me.Label12.Width = 1.279861!
        '
        'lblStavCelkemK
        '
        Me.lblStavCelkemK.Height = 0.1965278!
        Me.lblStavCelkemK.HyperLink = Nothing
        Me.lblStavCelkemK.Left = 0!
        Me.lblStavCelkemK.Name = "lblStavCelkemK"
        Me.lblStavCelkemK.Style = "font-size: 12pt; font-weight: bold"
        Me.lblStavCelkemK.Tag = ""
        Me.lblStavCelkemK.Text = "stav celkem k"
        Me.lblStavCelkemK.Top = 3.445139!
        Me.lblStavCelkemK.Width = 2.066667!
        '
        'lblZaObdobi2
        '
        Me.lblZaObdobi2.Height = 0.1965278!
        Me.lblZaObdobi2.HyperLink = Nothing
        Me.lblZaObdobi2.Left = 1.96875!
        Me.lblZaObdobi2.Name = "lblZaObdobi2"
        Me.lblZaObdobi2.Style = ""
        Me.lblZaObdobi2.Text = "mesic rok"
        Me.lblZaObdobi2.Top = 3.051389!
        Me.lblZaObdobi2.Width = 1.771528!
        '
        'lblZaObdobi3
        '
        Me.lblZaObdobi3.Height = 0.1972222!
        Me.lblZaObdobi3.HyperLink = Nothing
        Me.lblZaObdobi3.Left = 1.279861!
        Me.lblZaObdobi3.Name = "lblZaObdobi3"
        Me.lblZaObdobi3.Style = ""
        Me.lblZaObdobi3.Text = "mesic rok"
        Me.lblZaObdobi3.Top = 3.247917!
        Me.lblZaObdobi3.Width = 1.771528!
        '
        'lblPosledniho2
        '
        Me.lblPosledniho2.Height = 0.1972222!
        Me.lblPosledniho2.HyperLink = Nothing
        Me.lblPosledniho2.Left = 2.066667!
        Me.lblPosledniho2.Name = "lblPosledniho2"
        Me.lblPosledniho2.Style = ""
        Me.lblPosledniho2.Text = "mesic rok"
        Me.lblPosledniho2.Top = 2.854167!
        Me.lblPosledniho2.Width = 1.772222!
        '
        'lblPoslednihoStav2
        '
        Me.lblPoslednihoStav2.Height = 0.1972222!
        Me.lblPoslednihoStav2.HyperLink = Nothing
        Me.lblPoslednihoStav2.Left = 5.118055!
        Me.lblPoslednihoStav2.Name = "lblPoslednihoStav2"
        Me.lblPoslednihoStav2.Style = "text-align: right"
        Me.lblPoslednihoStav2.Text = "mesic rok"
        Me.lblPoslednihoStav2.Top = 2.854167!
        Me.lblPoslednihoStav2.Width = 1.96875!
        '
        'lblObdrzeno
        '
        Me.lblObdrzeno.Height = 0.1965278!
        Me.lblObdrzeno.HyperLink = Nothing
        Me.lblObdrzeno.Left = 5.118055!
        Me.lblObdrzeno.Name = "lblObdrzeno"
        Me.lblObdrzeno.Style = "text-align: right"
        Me.lblObdrzeno.Text = "mesic rok"
        Me.lblObdrzeno.Top = 3.051389!
        Me.lblObdrzeno.Width = 1.96875!
        '
        'lblPozadovano
        '
        Me.lblPozadovano.Height = 0.1972222!
        Me.lblPozadovano.HyperLink = Nothing
        Me.lblPozadovano.Left = 5.118055!
        Me.lblPozadovano.Name = "lblPozadovano"
        Me.lblPozadovano.Style = "text-align: right"
        Me.lblPozadovano.Text = "mesic rok"
        Me.lblPozadovano.Top = 3.247917!
        Me.lblPozadovano.Width = 1.96875!
        '
        'lblTotal
        '
        Me.lblTotal.Height = 0.1965278!
        Me.lblTotal.HyperLink = Nothing
        Me.lblTotal.Left = 5.118055!
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.lblTotal.Text = "mesic rok"
        Me.lblTotal.Top = 3.445139!
        Me.lblTotal.Width = 1.96875!
        '
        'Label14
        '
        Me.Label14.Height = 0.1972222!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-weight: bold"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Odebrané pečovatelské služby v měsíci"
        Me.Label14.Top = 1.672917!
        Me.Label14.Width = 2.75625!
        '
        'subStvrzenka
        '
        Me.subStvrzenka.CloseBorder = False
        Me.subStvrzenka.Height = 0.39375!
        Me.subStvrzenka.Left = 0!
        Me.subStvrzenka.Name = "subStvrzenka"
        Me.subStvrzenka.Report = Nothing
        Me.subStvrzenka.Top = 2.165278!
        Me.subStvrzenka.Width = 7.086805!
        '
        'Label15
        '
        Me.Label15.Height = 0.1965278!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-weight: bold"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Název úkonu"
        Me.Label15.Top = 1.96875!
        Me.Label15.Width = 3.346528!
        '
        'Label16
        '
        Me.Label16.Height = 0.1965278!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.346528!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-weight: bold; text-align: right"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Počet úkonů"
        Me.Label16.Top = 1.96875!
        Me.Label16.Width = 0.9840278!
        '
        'Label17
        '
        Me.Label17.Height = 0.1965278!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.330555!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-weight: bold; text-align: right"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Cena"
        Me.Label17.Top = 1.96875!
        Me.Label17.Width = 1.673611!
        '
        'Label18
        '
        Me.Label18.Height = 0.1965278!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.004167!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-weight: bold; text-align: right"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Celkem"
        Me.Label18.Top = 1.96875!
        Me.Label18.Width = 1.082639!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblZahlavi, Me.lblNadpis, Me.lblZaMesic})
        Me.PageHeader.Height = 1.364583!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblZahlavi
        '
        Me.lblZahlavi.ClassName = "Heading1"
        Me.lblZahlavi.Height = 0.1965278!
        Me.lblZahlavi.HyperLink = Nothing
        Me.lblZahlavi.Left = 0!
        Me.lblZahlavi.Name = "lblZahlavi"
        Me.lblZahlavi.Style = "font-size: 12pt; text-align: center; vertical-align: middle"
        Me.lblZahlavi.Tag = "C"
        Me.lblZahlavi.Text = "Domov pomoci Vzorov"
        Me.lblZahlavi.Top = 0!
        Me.lblZahlavi.Width = 7.086805!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2958333!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 12pt; text-align: center; text-decoration: underline; vertical-align: m"& _ 
            "iddle"
        Me.lblNadpis.Tag = "C"
        Me.lblNadpis.Text = "Vyúčtování úkonů sociální služby"
        Me.lblNadpis.Top = 0.5902778!
        Me.lblNadpis.Width = 7.086805!
        '
        'lblZaMesic
        '
        Me.lblZaMesic.ClassName = "Heading1"
        Me.lblZaMesic.Height = 0.1972222!
        Me.lblZaMesic.HyperLink = Nothing
        Me.lblZaMesic.Left = 0!
        Me.lblZaMesic.Name = "lblZaMesic"
        Me.lblZaMesic.Style = "font-size: 12pt; text-align: center; text-decoration: underline; vertical-align: m"& _ 
            "iddle"
        Me.lblZaMesic.Text = "za září 2004"
        Me.lblZaMesic.Top = 0.9840278!
        Me.lblZaMesic.Width = 7.086805!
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
        Me.ReportInfo2.Width = 2.359056!
        '
        'rptVyuctovani
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.083333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _ 
                    "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s"& _ 
                    "et: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fo"& _ 
                    "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: "& _ 
                    "238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _ 
                    "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s"& _ 
                    "et: 238", "Heading3", "Normal"))
         CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Field1,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Field2,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Field3,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Field4,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Field5,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblPosledniho,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblPoslednihoStav,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZaObdobi,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblStavCelkemK,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZaObdobi2,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZaObdobi3,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblPosledniho2,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblPoslednihoStav2,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblObdrzeno,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblPozadovano,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblTotal,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZahlavi,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblNadpis,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZaMesic,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.lblZapati,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
         CType(Me,System.ComponentModel.ISupportInitialize).EndInit

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPosledniho As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPoslednihoStav As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaObdobi As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subVyuctovani As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblStavCelkemK As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaObdobi2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaObdobi3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPosledniho2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPoslednihoStav2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblObdrzeno As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPozadovano As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents subStvrzenka As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblZahlavi As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaMesic As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
