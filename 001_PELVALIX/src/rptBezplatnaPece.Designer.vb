<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class rptBezplatnaPece

    'UPOZORNĚNÍ TATO SESTAVA ZRCADLÍ rptUhrazenaPece!! Pokud se mění jedna upravit i druhou!

    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "ActiveReport Designer generated code"

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBezplatnaPece))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.Field12})
        Me.Detail.Height = 0.1763889!
        Me.Detail.Name = "Detail"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "PRAJM"
        Me.txtNAZEV.Height = 0.1965278!
        Me.txtNAZEV.Left = 0!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Text = "PRAJM"
        Me.txtNAZEV.Top = 0!
        Me.txtNAZEV.Width = 5.356299!
        '
        'Field12
        '
        Me.Field12.DataField = "CELKEM"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 5.905513!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Style = "text-align: right"
        Me.Field12.Text = "CELKEM"
        Me.Field12.Top = 0!
        Me.Field12.Width = 1.181293!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line4, Me.TextBox2})
        Me.ReportFooter.Height = 0.2951389!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Celkem"
        Me.Label1.Top = 0.09861111!
        Me.Label1.Width = 1.575!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 7.086805!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 7.086805!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "CELKEM"
        Me.TextBox2.Height = 0.1965278!
        Me.TextBox2.Left = 5.905556!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "text-align: right"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox2.Text = "CELKEM"
        Me.TextBox2.Top = 0.09861111!
        Me.TextBox2.Width = 1.18125!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label12, Me.Label16})
        Me.PageHeader.Height = 0.90625!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Seznam provedené péče"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 5.610417!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8861111!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.8861111!
        Me.Line2.Y2 = 0.8861111!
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
        'Field4
        '
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 9.74375!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field4.Text = "999"
        Me.Field4.Top = 0!
        Me.Field4.Width = 0.2958333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1965278!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 10.03958!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "z"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.1965278!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.153472!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Text = "Strana"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.5902778!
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
        'Field6
        '
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 9.74375!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field6.Text = "999"
        Me.Field6.Top = 0!
        Me.Field6.Width = 0.2958333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 10.03958!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "z"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.1965278!
        '
        'Label9
        '
        Me.Label9.Height = 0.1965278!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.153472!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: right"
        Me.Label9.Text = "Strana"
        Me.Label9.Top = 0!
        Me.Label9.Width = 0.5902778!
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
        Me.lblFiltr.Width = 7.086805!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Klient"
        Me.Label12.Top = 0.5902778!
        Me.Label12.Width = 5.356299!
        '
        'Label16
        '
        Me.Label16.ClassName = "Heading2"
        Me.Label16.Height = 0.1972222!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 5.905513!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: right"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Celkem"
        Me.Label16.Top = 0.5902778!
        Me.Label16.Width = 1.181293!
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
        Me.ReportInfo2.Width = 2.359055!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.GroupHeader.DataField = "OKRSEK"
        Me.GroupHeader.Height = 0.2395833!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OKRSEK"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox1.Text = "PRAJM"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 5.356299!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field13, Me.Line3, Me.Label17})
        Me.GroupFooter1.Height = 0.4680555!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Field13
        '
        Me.Field13.DataField = "CELKEM"
        Me.Field13.Height = 0.1965278!
        Me.Field13.Left = 5.905556!
        Me.Field13.Name = "Field13"
        Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
        Me.Field13.Style = "text-align: right"
        Me.Field13.SummaryGroup = "GroupHeader"
        Me.Field13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field13.Text = "CELKEM"
        Me.Field13.Top = 0.09861111!
        Me.Field13.Width = 1.18125!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 7.086805!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.086805!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.1965278!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = ""
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Celkem"
        Me.Label17.Top = 0.09861111!
        Me.Label17.Width = 1.575!
        '
        'rptBezplatnaPece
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
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.083333!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
                    "et: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
                    "et: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
                    "et: 238", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region
End Class
