<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptUzaverkaObedu
    Inherits clsWelberioMonthlyReport
    Implements ICloneable


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptUzaverkaObedu))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtkli1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtzam1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtcelk1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtkli1d = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPodpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblUkon = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtkli1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtzam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcelk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtkli1d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPodpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUkon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtkli1, Me.txtzam1, Me.txtcelk1, Me.txtkli1d})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'txtkli1
        '
        Me.txtkli1.DataField = "NAZEV"
        Me.txtkli1.Height = 0.1965278!
        Me.txtkli1.Left = 1.771528!
        Me.txtkli1.Name = "txtkli1"
        Me.txtkli1.Style = "text-align: left"
        Me.txtkli1.Text = Nothing
        Me.txtkli1.Top = 0.0!
        Me.txtkli1.Width = 4.724306!
        '
        'txtzam1
        '
        Me.txtzam1.DataField = "OBEDU"
        Me.txtzam1.Height = 0.1965278!
        Me.txtzam1.Left = 6.594444!
        Me.txtzam1.Name = "txtzam1"
        Me.txtzam1.OutputFormat = resources.GetString("txtzam1.OutputFormat")
        Me.txtzam1.Style = "text-align: right"
        Me.txtzam1.Text = Nothing
        Me.txtzam1.Top = 0.0!
        Me.txtzam1.Width = 0.8861111!
        '
        'txtcelk1
        '
        Me.txtcelk1.DataField = "CENAOBEDA"
        Me.txtcelk1.Height = 0.1965278!
        Me.txtcelk1.Left = 7.578472!
        Me.txtcelk1.Name = "txtcelk1"
        Me.txtcelk1.OutputFormat = resources.GetString("txtcelk1.OutputFormat")
        Me.txtcelk1.Style = "text-align: right"
        Me.txtcelk1.Text = Nothing
        Me.txtcelk1.Top = 0.0!
        Me.txtcelk1.Width = 1.082639!
        '
        'txtkli1d
        '
        Me.txtkli1d.DataField = "CELKEM"
        Me.txtkli1d.Height = 0.1965278!
        Me.txtkli1d.Left = 8.858334!
        Me.txtkli1d.Name = "txtkli1d"
        Me.txtkli1d.OutputFormat = resources.GetString("txtkli1d.OutputFormat")
        Me.txtkli1d.Style = "text-align: right"
        Me.txtkli1d.Text = Nothing
        Me.txtkli1d.Top = 0.0!
        Me.txtkli1d.Width = 0.9840278!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line5, Me.Field4, Me.Field6, Me.Label17, Me.lblPodpis})
        Me.ReportFooter.Height = 1.645833!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 10.03958!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.03958!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.0!
        '
        'Field4
        '
        Me.Field4.DataField = "OBEDU"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 6.594444!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field4.Text = Nothing
        Me.Field4.Top = 0.09861111!
        Me.Field4.Width = 0.8861111!
        '
        'Field6
        '
        Me.Field6.DataField = "CELKEM"
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 8.858334!
        Me.Field6.Name = "Field6"
        Me.Field6.OutputFormat = resources.GetString("Field6.OutputFormat")
        Me.Field6.Style = "font-weight: bold; text-align: right"
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field6.Text = Nothing
        Me.Field6.Top = 0.09861111!
        Me.Field6.Width = 0.9840278!
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.1965278!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-weight: bold"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Celkem"
        Me.Label17.Top = 0.09861111!
        Me.Label17.Width = 1.870139!
        '
        'lblPodpis
        '
        Me.lblPodpis.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPodpis.ClassName = "Heading2"
        Me.lblPodpis.Height = 0.1972222!
        Me.lblPodpis.HyperLink = Nothing
        Me.lblPodpis.Left = 7.088583!
        Me.lblPodpis.Name = "lblPodpis"
        Me.lblPodpis.Style = "font-size: 9.75pt; font-weight: normal; text-align: center"
        Me.lblPodpis.Tag = "C"
        Me.lblPodpis.Text = ""
        Me.lblPodpis.Top = 1.448425!
        Me.lblPodpis.Width = 2.95315!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblNadpis, Me.Line1, Me.Line2, Me.lblFiltr, Me.lblUkon, Me.Label8, Me.Label9, Me.Label10})
        Me.PageHeader.Height = 1.03125!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1972222!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Kategorie"
        Me.Label1.Top = 0.6888889!
        Me.Label1.Width = 1.672917!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "DZAHAJENI"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 14pt; font-weight: bold"
        Me.lblNadpis.Text = "Uzávěrka obědů"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.118055!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5902778!
        Me.Line1.Width = 10.03958!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.03958!
        Me.Line1.Y1 = 0.5902778!
        Me.Line1.Y2 = 0.5902778!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9840278!
        Me.Line2.Width = 10.03958!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.03958!
        Me.Line2.Y1 = 0.9840278!
        Me.Line2.Y2 = 0.9840278!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2951389!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 10pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 10.03958!
        '
        'lblUkon
        '
        Me.lblUkon.ClassName = "Heading2"
        Me.lblUkon.Height = 0.1972222!
        Me.lblUkon.HyperLink = Nothing
        Me.lblUkon.Left = 1.771528!
        Me.lblUkon.Name = "lblUkon"
        Me.lblUkon.Style = "font-weight: bold; text-align: left"
        Me.lblUkon.Tag = ""
        Me.lblUkon.Text = "Úkon"
        Me.lblUkon.Top = 0.6888889!
        Me.lblUkon.Width = 3.346528!
        '
        'Label8
        '
        Me.Label8.ClassName = "Heading2"
        Me.Label8.Height = 0.1972222!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.594444!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold; text-align: right"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Počet"
        Me.Label8.Top = 0.6888889!
        Me.Label8.Width = 0.8861111!
        '
        'Label9
        '
        Me.Label9.ClassName = "Heading2"
        Me.Label9.Height = 0.1972222!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 7.578472!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-weight: bold; text-align: right"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Cena"
        Me.Label9.Top = 0.6888889!
        Me.Label9.Width = 1.082639!
        '
        'Label10
        '
        Me.Label10.ClassName = "Heading2"
        Me.Label10.Height = 0.1972222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 8.858334!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: bold; text-align: right"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem"
        Me.Label10.Top = 0.6888889!
        Me.Label10.Width = 0.9840278!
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
        Me.ReportInfo1.Left = 7.811028!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.22874!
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
        Me.lblZapati.Width = 2.56378!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.165354!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 5.51181!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI})
        Me.GroupHeader.DataField = "KATEGORIE"
        Me.GroupHeader.Height = 0.1979167!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.DataField = "KATEGORIE"
        Me.txtPRIJMENI.Height = 0.1965278!
        Me.txtPRIJMENI.Left = 0.0!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.Text = "PRIJMENI"
        Me.txtPRIJMENI.Top = 0.0!
        Me.txtPRIJMENI.Width = 1.672917!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field7, Me.Field8})
        Me.GroupFooter1.Height = 0.1979167!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Field7
        '
        Me.Field7.DataField = "CELKEM"
        Me.Field7.Height = 0.1965278!
        Me.Field7.Left = 8.858334!
        Me.Field7.Name = "Field7"
        Me.Field7.OutputFormat = resources.GetString("Field7.OutputFormat")
        Me.Field7.Style = "text-align: right"
        Me.Field7.SummaryGroup = "GroupHeader"
        Me.Field7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field7.Text = Nothing
        Me.Field7.Top = 0.0!
        Me.Field7.Width = 0.9840278!
        '
        'Field8
        '
        Me.Field8.DataField = "OBEDU"
        Me.Field8.Height = 0.1965278!
        Me.Field8.Left = 6.594444!
        Me.Field8.Name = "Field8"
        Me.Field8.OutputFormat = resources.GetString("Field8.OutputFormat")
        Me.Field8.Style = "text-align: right"
        Me.Field8.SummaryGroup = "GroupHeader"
        Me.Field8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field8.Text = Nothing
        Me.Field8.Top = 0.0!
        Me.Field8.Width = 0.8861111!
        '
        'rptUzaverkaObedu
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7875!
        Me.PageSettings.Margins.Right = 0.7875!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 10.04173!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "DZAHAJENI", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading3", "Normal"))
        CType(Me.txtkli1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtzam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcelk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtkli1d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPodpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUkon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtkli1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtzam1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtcelk1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtkli1d As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblPodpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblUkon As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
