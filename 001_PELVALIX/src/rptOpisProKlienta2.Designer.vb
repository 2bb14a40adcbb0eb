<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptOpisProKlienta2
    Inherits clsWelberioReport
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer Layout tool.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptOpisProKlienta2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPocetMinut = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUkoncen = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtKlientPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPocetMinut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkoncen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlientPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.txtPocet, Me.txtPocetMinut, Me.txtUkoncen})
        Me.Detail.Height = 0.230315!
        Me.Detail.Name = "Detail"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "DATUM"
        Me.txtNAZEV.Height = 0.230315!
        Me.txtNAZEV.Left = 0!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.OutputFormat = resources.GetString("txtNAZEV.OutputFormat")
        Me.txtNAZEV.Style = "vertical-align: middle"
        Me.txtNAZEV.Text = "DATUM"
        Me.txtNAZEV.Top = 0!
        Me.txtNAZEV.Width = 1.08189!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NAZEV"
        Me.TextBox1.Height = 0.230315!
        Me.TextBox1.Left = 1.181102!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox1.Text = "NAZEV"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 4.429135!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "PRAJM"
        Me.TextBox2.Height = 0.230315!
        Me.TextBox2.Left = 5.723228!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "vertical-align: middle"
        Me.TextBox2.Text = "PRAJM"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 1.575201!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DATUMOD"
        Me.TextBox3.Height = 0.230315!
        Me.TextBox3.Left = 8.067715!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "text-align: right; vertical-align: middle"
        Me.TextBox3.Text = "PRAJM"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.7291389!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "JEDNOTKA"
        Me.TextBox4.Height = 0.230315!
        Me.TextBox4.Left = 7.454722!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "text-align: right; vertical-align: middle"
        Me.TextBox4.Text = "PRAJM"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.518898!
        '
        'txtPocet
        '
        Me.txtPocet.DataField = "POCET"
        Me.txtPocet.Height = 0.230315!
        Me.txtPocet.Left = 8.796854!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Style = "text-align: right; vertical-align: middle"
        Me.txtPocet.Text = "POCET"
        Me.txtPocet.Top = 0!
        Me.txtPocet.Width = 0.5437005!
        '
        'txtPocetMinut
        '
        Me.txtPocetMinut.DataField = "POCETMINUT"
        Me.txtPocetMinut.Height = 0.230315!
        Me.txtPocetMinut.Left = 8.796847!
        Me.txtPocetMinut.Name = "txtPocetMinut"
        Me.txtPocetMinut.OutputFormat = resources.GetString("txtPocetMinut.OutputFormat")
        Me.txtPocetMinut.Style = "text-align: right; vertical-align: middle"
        Me.txtPocetMinut.Text = "POCET"
        Me.txtPocetMinut.Top = 0!
        Me.txtPocetMinut.Width = 0.5437005!
        '
        'txtUkoncen
        '
        Me.txtUkoncen.DataField = "UKONCEN"
        Me.txtUkoncen.Height = 0.230315!
        Me.txtUkoncen.Left = 9.448819!
        Me.txtUkoncen.Name = "txtUkoncen"
        Me.txtUkoncen.OutputFormat = resources.GetString("txtUkoncen.OutputFormat")
        Me.txtUkoncen.Style = "text-align: right; vertical-align: middle"
        Me.txtUkoncen.Text = "POCET"
        Me.txtUkoncen.Top = 0!
        Me.txtUkoncen.Width = 0.7291347!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field5, Me.lblFiltr, Me.Label12, Me.Label1, Me.Label2, Me.Label3, Me.Label13, Me.Label14, Me.Label4})
        Me.PageHeader.Height = 0.9166667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.000158608!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 10.19882!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.19882!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4925197!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; ddo-char-set: 1"
        Me.lblNadpis.Text = "Soupis úkonů v kalendáři"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 8.558271!
        '
        'Line2
        '
        Me.Line2.Height = 0.0002839565!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8858271!
        Me.Line2.Width = 10.19882!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.19882!
        Me.Line2.Y1 = 0.8861111!
        Me.Line2.Y2 = 0.8858271!
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0!
        Me.Field3.Width = 0.2951389!
        '
        'Field5
        '
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 10.23611!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field5.Text = "999"
        Me.Field5.Top = 0!
        Me.Field5.Width = 0.2951389!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 9.448819!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Datum"
        Me.Label12.Top = 0.5511812!
        Me.Label12.Width = 1.08189!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.181102!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Úkon"
        Me.Label1.Top = 0.5511812!
        Me.Label1.Width = 4.429135!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 7.454722!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Jedn."
        Me.Label2.Top = 0.551181!
        Me.Label2.Width = 0.518898!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 8.796854!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Počet"
        Me.Label3.Top = 0.5511812!
        Me.Label3.Width = 0.5437009!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.723228!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: Arial; ddo-char-set: 1"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Pečovatelka"
        Me.Label13.Top = 0.5511812!
        Me.Label13.Width = 1.575197!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 8.067715!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Zahájen"
        Me.Label14.Top = 0.551181!
        Me.Label14.Width = 0.729134!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 9.448819!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Arial; text-align: right; ddo-char-set: 1"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Ukončen"
        Me.Label4.Top = 0.5511812!
        Me.Label4.Width = 0.729134!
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
        Me.ReportInfo1.Left = 7.874016!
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
        Me.ReportInfo2.Width = 5.511811!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlientPrajm})
        Me.GroupHeader1.DataField = "ID"
        Me.GroupHeader1.Height = 0.2604167!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'txtKlientPrajm
        '
        Me.txtKlientPrajm.DataField = "KLIENTPRAJM"
        Me.txtKlientPrajm.Height = 0.230315!
        Me.txtKlientPrajm.Left = 0!
        Me.txtKlientPrajm.Name = "txtKlientPrajm"
        Me.txtKlientPrajm.OutputFormat = resources.GetString("txtKlientPrajm.OutputFormat")
        Me.txtKlientPrajm.Style = "font-size: 11pt; font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.txtKlientPrajm.Text = "KLIENTPRAJM"
        Me.txtKlientPrajm.Top = 0!
        Me.txtKlientPrajm.Width = 3.842126!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.TextBox8})
        Me.GroupFooter1.Height = 0.2598426!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line3
        '
        Me.Line3.Height = 0.0002840758!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 10.19882!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.19882!
        Me.Line3.Y1 = 0.0002840758!
        Me.Line3.Y2 = 0!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "CELKEM"
        Me.TextBox8.Height = 0.230315!
        Me.TextBox8.Left = 8.727563!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "text-align: right; vertical-align: middle"
        Me.TextBox8.SummaryGroup = "GroupHeader1"
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Text = "PRAJM"
        Me.TextBox8.Top = 0.02952756!
        Me.TextBox8.Width = 1.471256!
        '
        'rptOpisProKlienta2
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
        Me.PrintWidth = 10.23622!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
            ": 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold;" &
            " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
            ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
            ": 238", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPocetMinut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkoncen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlientPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocetMinut As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUkoncen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtKlientPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
