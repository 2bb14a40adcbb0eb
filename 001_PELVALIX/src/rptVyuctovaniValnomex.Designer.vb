<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptVyuctovaniValnomex
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the report designer
    'Do not modify the following code using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim rpt_OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptVyuctovaniValnomex))
        Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPosledniho = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPoslednihoStav = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblZaObdobi = New GrapeCity.ActiveReports.SectionReportModel.Label()
        subVyuctovani = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblStavCelkemK = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblZaObdobi2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblZaObdobi3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPosledniho2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPoslednihoStav2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblObdrzeno = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblPozadovano = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        subStvrzenka = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        lblZahlavi = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        lblZaMesic = New GrapeCity.ActiveReports.SectionReportModel.Label()
        PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPosledniho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPoslednihoStav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZaObdobi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblStavCelkemK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZaObdobi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZaObdobi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPosledniho2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPoslednihoStav2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblObdrzeno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblPozadovano, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZahlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZaMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.ColumnSpacing = 0!
        Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Label5, Field1, Label6, Field2, Field3, Field4, Label7, Field5, Label8, lblPosledniho, lblPoslednihoStav, Label9, lblZaObdobi, subVyuctovani, Line1, Label10, Label11, Label12, lblStavCelkemK, lblZaObdobi2, lblZaObdobi3, lblPosledniho2, lblPoslednihoStav2, lblObdrzeno, lblPozadovano, lblTotal, Label14, subStvrzenka, Label15, Label16, Label17, Label18})
        Detail.Height = 3.832639!
        Detail.Name = "Detail"
        Detail.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label5
        '
        Label5.Height = 0.1965278!
        Label5.HyperLink = Nothing
        Label5.Left = 0!
        Label5.Name = "Label5"
        Label5.Style = ""
        Label5.Tag = "C"
        Label5.Text = "Klient:"
        Label5.Top = 0!
        Label5.Width = 0.6888889!
        '
        'Field1
        '
        Field1.DataField = "PRAJM"
        Field1.Height = 0.1965278!
        Field1.Left = 0.6888889!
        Field1.Name = "Field1"
        Field1.Text = Nothing
        Field1.Top = 0!
        Field1.Width = 2.067361!
        '
        'Label6
        '
        Label6.Height = 0.1972222!
        Label6.HyperLink = Nothing
        Label6.Left = 0!
        Label6.Name = "Label6"
        Label6.Style = ""
        Label6.Tag = "C"
        Label6.Text = "Adresa:"
        Label6.Top = 0.1965278!
        Label6.Width = 0.6888889!
        '
        'Field2
        '
        Field2.DataField = "ULICE"
        Field2.Height = 0.1972222!
        Field2.Left = 0.6888889!
        Field2.Name = "Field2"
        Field2.Text = Nothing
        Field2.Top = 0.1965278!
        Field2.Width = 2.067361!
        '
        'Field3
        '
        Field3.DataField = "MESTO"
        Field3.Height = 0.1965278!
        Field3.Left = 1.279861!
        Field3.Name = "Field3"
        Field3.Text = Nothing
        Field3.Top = 0.39375!
        Field3.Width = 2.066667!
        '
        'Field4
        '
        Field4.DataField = "PSC"
        Field4.Height = 0.1965278!
        Field4.Left = 0.6888889!
        Field4.Name = "Field4"
        Field4.Style = "text-align: right"
        Field4.Text = Nothing
        Field4.Top = 0.39375!
        Field4.Width = 0.4923611!
        '
        'Label7
        '
        Label7.Height = 0.1965278!
        Label7.HyperLink = Nothing
        Label7.Left = 4.330555!
        Label7.Name = "Label7"
        Label7.Style = ""
        Label7.Tag = "C"
        Label7.Text = "Osobní číslo:"
        Label7.Top = 0!
        Label7.Width = 0.8861111!
        '
        'Field5
        '
        Field5.DataField = "OSCIS"
        Field5.Height = 0.1965278!
        Field5.Left = 5.216667!
        Field5.Name = "Field5"
        Field5.Text = Nothing
        Field5.Top = 0!
        Field5.Width = 0.9840278!
        '
        'Label8
        '
        Label8.Height = 0.1972222!
        Label8.HyperLink = Nothing
        Label8.Left = 0!
        Label8.Name = "Label8"
        Label8.Style = "font-weight: bold"
        Label8.Tag = "C"
        Label8.Text = "Zůstatek z předchozího období k"
        Label8.Top = 0.6888889!
        Label8.Width = 2.263889!
        '
        'lblPosledniho
        '
        lblPosledniho.Height = 0.1972222!
        lblPosledniho.HyperLink = Nothing
        lblPosledniho.Left = 2.263889!
        lblPosledniho.Name = "lblPosledniho"
        lblPosledniho.Style = ""
        lblPosledniho.Text = "mesic rok"
        lblPosledniho.Top = 0.6888889!
        lblPosledniho.Width = 1.870139!
        '
        'lblPoslednihoStav
        '
        lblPoslednihoStav.Height = 0.1972222!
        lblPoslednihoStav.HyperLink = Nothing
        lblPoslednihoStav.Left = 5.118055!
        lblPoslednihoStav.Name = "lblPoslednihoStav"
        lblPoslednihoStav.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        lblPoslednihoStav.Text = "mesic rok"
        lblPoslednihoStav.Top = 0.6888889!
        lblPoslednihoStav.Width = 1.96875!
        '
        'Label9
        '
        Label9.Height = 0.1972222!
        Label9.HyperLink = Nothing
        Label9.Left = 0!
        Label9.Name = "Label9"
        Label9.Style = "font-weight: bold"
        Label9.Tag = "C"
        Label9.Text = "Přijaté zálohy/vrácené peníze ke dni"
        Label9.Top = 0.9840278!
        Label9.Width = 4.134028!
        '
        'lblZaObdobi
        '
        lblZaObdobi.Height = 0.1972222!
        lblZaObdobi.HyperLink = Nothing
        lblZaObdobi.Left = 2.75625!
        lblZaObdobi.Name = "lblZaObdobi"
        lblZaObdobi.Style = ""
        lblZaObdobi.Text = "mesic rok"
        lblZaObdobi.Top = 1.672917!
        lblZaObdobi.Width = 1.968056!
        '
        'subVyuctovani
        '
        subVyuctovani.CloseBorder = False
        subVyuctovani.Height = 0.39375!
        subVyuctovani.Left = 0!
        subVyuctovani.Name = "subVyuctovani"
        subVyuctovani.Report = Nothing
        subVyuctovani.Top = 1.18125!
        subVyuctovani.Width = 7.086805!
        '
        'Line1
        '
        Line1.Height = 0!
        Line1.Left = 0!
        Line1.LineWeight = 1.0!
        Line1.Name = "Line1"
        Line1.Top = 2.75625!
        Line1.Width = 7.086805!
        Line1.X1 = 0!
        Line1.X2 = 7.086805!
        Line1.Y1 = 2.75625!
        Line1.Y2 = 2.75625!
        '
        'Label10
        '
        Label10.Height = 0.1972222!
        Label10.HyperLink = Nothing
        Label10.Left = 0!
        Label10.Name = "Label10"
        Label10.Style = ""
        Label10.Tag = "C"
        Label10.Text = "Zůstatek z předchozího období k"
        Label10.Top = 2.854167!
        Label10.Width = 2.066667!
        '
        'Label11
        '
        Label11.Height = 0.1965278!
        Label11.HyperLink = Nothing
        Label11.Left = 0!
        Label11.Name = "Label11"
        Label11.Style = ""
        Label11.Tag = "C"
        Label11.Text = "přijaté peníze/vrácené peníze v"
        Label11.Top = 3.051389!
        Label11.Width = 1.96875!
        '
        'Label12
        '
        Label12.Height = 0.1972222!
        Label12.HyperLink = Nothing
        Label12.Left = 0!
        Label12.Name = "Label12"
        Label12.Style = ""
        Label12.Tag = "C"
        Label12.Text = "odebrané služby v"
        Label12.Top = 3.247917!
        Label12.Width = 1.279861!
        '
        'lblStavCelkemK
        '
        lblStavCelkemK.Height = 0.1965278!
        lblStavCelkemK.HyperLink = Nothing
        lblStavCelkemK.Left = 0!
        lblStavCelkemK.Name = "lblStavCelkemK"
        lblStavCelkemK.Style = "font-size: 12pt; font-weight: bold"
        lblStavCelkemK.Tag = ""
        lblStavCelkemK.Text = "stav celkem k"
        lblStavCelkemK.Top = 3.445139!
        lblStavCelkemK.Width = 2.066667!
        '
        'lblZaObdobi2
        '
        lblZaObdobi2.Height = 0.1965278!
        lblZaObdobi2.HyperLink = Nothing
        lblZaObdobi2.Left = 1.96875!
        lblZaObdobi2.Name = "lblZaObdobi2"
        lblZaObdobi2.Style = ""
        lblZaObdobi2.Text = "mesic rok"
        lblZaObdobi2.Top = 3.051389!
        lblZaObdobi2.Width = 1.771528!
        '
        'lblZaObdobi3
        '
        lblZaObdobi3.Height = 0.1972222!
        lblZaObdobi3.HyperLink = Nothing
        lblZaObdobi3.Left = 1.279861!
        lblZaObdobi3.Name = "lblZaObdobi3"
        lblZaObdobi3.Style = ""
        lblZaObdobi3.Text = "mesic rok"
        lblZaObdobi3.Top = 3.247917!
        lblZaObdobi3.Width = 1.771528!
        '
        'lblPosledniho2
        '
        lblPosledniho2.Height = 0.1972222!
        lblPosledniho2.HyperLink = Nothing
        lblPosledniho2.Left = 2.066667!
        lblPosledniho2.Name = "lblPosledniho2"
        lblPosledniho2.Style = ""
        lblPosledniho2.Text = "mesic rok"
        lblPosledniho2.Top = 2.854167!
        lblPosledniho2.Width = 1.772222!
        '
        'lblPoslednihoStav2
        '
        lblPoslednihoStav2.Height = 0.1972222!
        lblPoslednihoStav2.HyperLink = Nothing
        lblPoslednihoStav2.Left = 5.118055!
        lblPoslednihoStav2.Name = "lblPoslednihoStav2"
        lblPoslednihoStav2.Style = "text-align: right"
        lblPoslednihoStav2.Text = "mesic rok"
        lblPoslednihoStav2.Top = 2.854167!
        lblPoslednihoStav2.Width = 1.96875!
        '
        'lblObdrzeno
        '
        lblObdrzeno.Height = 0.1965278!
        lblObdrzeno.HyperLink = Nothing
        lblObdrzeno.Left = 5.118055!
        lblObdrzeno.Name = "lblObdrzeno"
        lblObdrzeno.Style = "text-align: right"
        lblObdrzeno.Text = "mesic rok"
        lblObdrzeno.Top = 3.051389!
        lblObdrzeno.Width = 1.96875!
        '
        'lblPozadovano
        '
        lblPozadovano.Height = 0.1972222!
        lblPozadovano.HyperLink = Nothing
        lblPozadovano.Left = 5.118055!
        lblPozadovano.Name = "lblPozadovano"
        lblPozadovano.Style = "text-align: right"
        lblPozadovano.Text = "mesic rok"
        lblPozadovano.Top = 3.247917!
        lblPozadovano.Width = 1.96875!
        '
        'lblTotal
        '
        lblTotal.Height = 0.1965278!
        lblTotal.HyperLink = Nothing
        lblTotal.Left = 5.118055!
        lblTotal.Name = "lblTotal"
        lblTotal.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        lblTotal.Text = "mesic rok"
        lblTotal.Top = 3.445139!
        lblTotal.Width = 1.96875!
        '
        'Label14
        '
        Label14.Height = 0.1972222!
        Label14.HyperLink = Nothing
        Label14.Left = 0!
        Label14.Name = "Label14"
        Label14.Style = "font-weight: bold"
        Label14.Tag = "C"
        Label14.Text = "Odebrané pečovatelské služby v měsíci"
        Label14.Top = 1.672917!
        Label14.Width = 2.75625!
        '
        'subStvrzenka
        '
        subStvrzenka.CloseBorder = False
        subStvrzenka.Height = 0.39375!
        subStvrzenka.Left = 0!
        subStvrzenka.Name = "subStvrzenka"
        subStvrzenka.Report = Nothing
        subStvrzenka.Top = 2.165278!
        subStvrzenka.Width = 7.086805!
        '
        'Label15
        '
        Label15.Height = 0.1965278!
        Label15.HyperLink = Nothing
        Label15.Left = 0!
        Label15.Name = "Label15"
        Label15.Style = "font-weight: bold"
        Label15.Tag = "C"
        Label15.Text = "Název úkonu"
        Label15.Top = 1.96875!
        Label15.Width = 3.346528!
        '
        'Label16
        '
        Label16.Height = 0.1965278!
        Label16.HyperLink = Nothing
        Label16.Left = 3.346528!
        Label16.Name = "Label16"
        Label16.Style = "font-weight: bold; text-align: right"
        Label16.Tag = "C"
        Label16.Text = "Počet úkonů"
        Label16.Top = 1.96875!
        Label16.Width = 0.9840278!
        '
        'Label17
        '
        Label17.Height = 0.1965278!
        Label17.HyperLink = Nothing
        Label17.Left = 4.330555!
        Label17.Name = "Label17"
        Label17.Style = "font-weight: bold; text-align: right"
        Label17.Tag = "C"
        Label17.Text = "Cena"
        Label17.Top = 1.96875!
        Label17.Width = 1.673611!
        '
        'Label18
        '
        Label18.Height = 0.1965278!
        Label18.HyperLink = Nothing
        Label18.Left = 6.004167!
        Label18.Name = "Label18"
        Label18.Style = "font-weight: bold; text-align: right"
        Label18.Tag = "C"
        Label18.Text = "Celkem"
        Label18.Top = 1.96875!
        Label18.Width = 1.082639!
        '
        'ReportHeader
        '
        ReportHeader.Height = 0!
        ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        ReportFooter.Height = 0!
        ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {lblZahlavi, Label4, lblZaMesic})
        PageHeader.Height = 1.364583!
        PageHeader.Name = "PageHeader"
        '
        'lblZahlavi
        '
        lblZahlavi.ClassName = "Heading1"
        lblZahlavi.Height = 0.1965278!
        lblZahlavi.HyperLink = Nothing
        lblZahlavi.Left = 0!
        lblZahlavi.Name = "lblZahlavi"
        lblZahlavi.Style = "font-size: 12pt; text-align: center; vertical-align: middle"
        lblZahlavi.Text = "Ústav pomoci Vzorovice"
        lblZahlavi.Top = 0!
        lblZahlavi.Width = 7.086805!
        '
        'Label4
        '
        Label4.ClassName = "Heading1"
        Label4.Height = 0.2958333!
        Label4.HyperLink = Nothing
        Label4.Left = 0!
        Label4.Name = "Label4"
        Label4.Style = "font-size: 12pt; text-align: center; text-decoration: underline; vertical-align: " &
    "middle"
        Label4.Text = "Vyúčtování úkonů sociální služby"
        Label4.Top = 0.5902778!
        Label4.Width = 7.086805!
        '
        'lblZaMesic
        '
        lblZaMesic.ClassName = "Heading1"
        lblZaMesic.Height = 0.1972222!
        lblZaMesic.HyperLink = Nothing
        lblZaMesic.Left = 0!
        lblZaMesic.Name = "lblZaMesic"
        lblZaMesic.Style = "font-size: 12pt; text-align: center; text-decoration: underline; vertical-align: " &
    "middle"
        lblZaMesic.Text = "za září 2004"
        lblZaMesic.Top = 0.9840278!
        lblZaMesic.Width = 7.086805!
        '
        'PageFooter
        '
        PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {ReportInfo1, lblZapati, ReportInfo2})
        PageFooter.Height = 0.1574803!
        PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        ReportInfo1.Height = 0.1574803!
        ReportInfo1.Left = 4.72126!
        ReportInfo1.Name = "ReportInfo1"
        ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        ReportInfo1.Top = 0!
        ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        lblZapati.Height = 0.1574803!
        lblZapati.HyperLink = Nothing
        lblZapati.Left = 0!
        lblZapati.Name = "lblZapati"
        lblZapati.Style = "font-size: 8.25pt"
        lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        lblZapati.Top = 0!
        lblZapati.Width = 2.362205!
        '
        'ReportInfo2
        '
        ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        ReportInfo2.Height = 0.1574803!
        ReportInfo2.Left = 2.362205!
        ReportInfo2.Name = "ReportInfo2"
        ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        ReportInfo2.Top = 0!
        ReportInfo2.Width = 2.359055!
        '
        'rptVyuctovaniValnomex
        '
        MasterReport = False
        rpt_OleDBDataSource1.ConnectionString = ""
        rpt_OleDBDataSource1.SQL = ""
        DataSource = rpt_OleDBDataSource1
        PageSettings.DefaultPaperSize = False
        PageSettings.Margins.Bottom = 0.5902778!
        PageSettings.Margins.Left = 0.5902778!
        PageSettings.Margins.Right = 0.5902778!
        PageSettings.Margins.Top = 0.5902778!
        PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        PageSettings.PaperHeight = 11.69291!
        PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        PageSettings.PaperWidth = 8.269444!
        PrintWidth = 7.083333!
        ScriptLanguage = "VB.NET"
        Sections.Add(ReportHeader)
        Sections.Add(PageHeader)
        Sections.Add(Detail)
        Sections.Add(PageFooter)
        Sections.Add(ReportFooter)
        StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-" &
                    "weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit" &
                    "; ddo-char-set: 238", "Heading1", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-" &
                    "size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-" &
                    "size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPosledniho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPoslednihoStav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZaObdobi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblStavCelkemK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZaObdobi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZaObdobi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPosledniho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPoslednihoStav2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblObdrzeno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblPozadovano, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZahlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZaMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaMesic As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
