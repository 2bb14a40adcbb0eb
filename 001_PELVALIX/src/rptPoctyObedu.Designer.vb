<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPoctyObedu
    Inherits clsWelberioMonthlyReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As Global.System.ComponentModel.ComponentResourceManager = New Global.System.ComponentModel.ComponentResourceManager(GetType(rptPoctyObedu))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPOCET = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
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
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Me.Detail.ColumnCount = 3
        Me.Detail.ColumnSpacing = 0F
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtPOCET})
        Me.Detail.Height = 0.1965278F
        Me.Detail.Name = "Detail"
        ' 
        ' txtPRAJM
        ' 
        Me.txtPRAJM.DataField = "PRAJM"
        Me.txtPRAJM.Height = 0.1965278F
        Me.txtPRAJM.Left = 0F
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Text = "PRAJM"
        Me.txtPRAJM.Top = 0F
        Me.txtPRAJM.Width = 1.771528F
        ' 
        ' txtPOCET
        ' 
        Me.txtPOCET.DataField = "POCET"
        Me.txtPOCET.Height = 0.1965278F
        Me.txtPOCET.Left = 1.771528F
        Me.txtPOCET.Name = "txtPOCET"
        Me.txtPOCET.OutputFormat = resources.GetString("txtPOCET.OutputFormat")
        Me.txtPOCET.Style = "text-align: right"
        Me.txtPOCET.Text = "POCET"
        Me.txtPOCET.Top = 0F
        Me.txtPOCET.Width = 0.4923611F
        ' 
        ' ReportHeader
        ' 
        Me.ReportHeader.Height = 0F
        Me.ReportHeader.Name = "ReportHeader"
        ' 
        ' ReportFooter
        ' 
        Me.ReportFooter.Height = 0F
        Me.ReportFooter.Name = "ReportFooter"
        ' 
        ' PageHeader
        ' 
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17})
        Me.PageHeader.Height = 0.8951389F
        Me.PageHeader.Name = "PageHeader"
        ' 
        ' Line1
        ' 
        Me.Line1.Height = 0F
        Me.Line1.Left = 0F
        Me.Line1.LineWeight = 2F
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611F
        Me.Line1.Width = 7.086805F
        Me.Line1.X1 = 0F
        Me.Line1.X2 = 7.086805F
        Me.Line1.Y1 = 0.4923611F
        Me.Line1.Y2 = 0.4923611F
        ' 
        ' lblNadpis
        ' 
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389F
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0F
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Počty obědů"
        Me.lblNadpis.Top = 0F
        Me.lblNadpis.Width = 5.610417F
        ' 
        ' Line2
        ' 
        Me.Line2.Height = 0F
        Me.Line2.Left = 0F
        Me.Line2.LineWeight = 1F
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8861111F
        Me.Line2.Width = 7.086805F
        Me.Line2.X1 = 0F
        Me.Line2.X2 = 7.086805F
        Me.Line2.Y1 = 0.8861111F
        Me.Line2.Y2 = 0.8861111F
        ' 
        ' Field3
        ' 
        Me.Field3.Height = 0.1965278F
        Me.Field3.Left = 10.23611F
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0F
        Me.Field3.Width = 0.2951389F
        ' 
        ' Field4
        ' 
        Me.Field4.Height = 0.1965278F
        Me.Field4.Left = 9.74375F
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field4.Text = "999"
        Me.Field4.Top = 0F
        Me.Field4.Width = 0.2958333F
        ' 
        ' Label6
        ' 
        Me.Label6.Height = 0.1965278F
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 10.03958F
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "z"
        Me.Label6.Top = 0F
        Me.Label6.Width = 0.1965278F
        ' 
        ' Label7
        ' 
        Me.Label7.Height = 0.1965278F
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.153472F
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Text = "Strana"
        Me.Label7.Top = 0F
        Me.Label7.Width = 0.5902778F
        ' 
        ' Field5
        ' 
        Me.Field5.Height = 0.1965278F
        Me.Field5.Left = 10.23611F
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field5.Text = "999"
        Me.Field5.Top = 0F
        Me.Field5.Width = 0.2951389F
        ' 
        ' Field6
        ' 
        Me.Field6.Height = 0.1965278F
        Me.Field6.Left = 9.74375F
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field6.Text = "999"
        Me.Field6.Top = 0F
        Me.Field6.Width = 0.2958333F
        ' 
        ' Label8
        ' 
        Me.Label8.Height = 0.1965278F
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 10.03958F
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "z"
        Me.Label8.Top = 0F
        Me.Label8.Width = 0.1965278F
        ' 
        ' Label9
        ' 
        Me.Label9.Height = 0.1965278F
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.153472F
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: right"
        Me.Label9.Text = "Strana"
        Me.Label9.Top = 0F
        Me.Label9.Width = 0.5902778F
        ' 
        ' lblFiltr
        ' 
        Me.lblFiltr.Height = 0.1972222F
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0F
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389F
        Me.lblFiltr.Width = 7.086805F
        ' 
        ' Label12
        ' 
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1972222F
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0F
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Příjmení a jméno"
        Me.Label12.Top = 0.5902778F
        Me.Label12.Width = 1.771528F
        ' 
        ' Label13
        ' 
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1972222F
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.771528F
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: right"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Počet"
        Me.Label13.Top = 0.5902778F
        Me.Label13.Width = 0.4923611F
        ' 
        ' Label14
        ' 
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.1972222F
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.3625F
        Me.Label14.Name = "Label14"
        Me.Label14.Style = ""
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Příjmení a jméno"
        Me.Label14.Top = 0.5902778F
        Me.Label14.Width = 1.771528F
        ' 
        ' Label15
        ' 
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.1972222F
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.134028F
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: right"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Počet"
        Me.Label15.Top = 0.5902778F
        Me.Label15.Width = 0.4916667F
        ' 
        ' Label16
        ' 
        Me.Label16.ClassName = "Heading2"
        Me.Label16.Height = 0.1972222F
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.724306F
        Me.Label16.Name = "Label16"
        Me.Label16.Style = ""
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Příjmení a jméno"
        Me.Label16.Top = 0.5902778F
        Me.Label16.Width = 1.771528F
        ' 
        ' Label17
        ' 
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.1972222F
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.495833F
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "text-align: right"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Počet"
        Me.Label17.Top = 0.5902778F
        Me.Label17.Width = 0.4923611F
        ' 
        ' PageFooter
        ' 
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803F
        Me.PageFooter.Name = "PageFooter"
        ' 
        ' ReportInfo1
        ' 
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803F
        Me.ReportInfo1.Left = 4.72126F
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0F
        Me.ReportInfo1.Width = 2.362205F
        ' 
        ' lblZapati
        ' 
        Me.lblZapati.Height = 0.1574803F
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0F
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0F
        Me.lblZapati.Width = 2.362205F
        ' 
        ' ReportInfo2
        ' 
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803F
        Me.ReportInfo2.Left = 2.362205F
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0F
        Me.ReportInfo2.Width = 2.359055F
        ' 
        ' rptPoctyObedu
        ' 
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778F
        Me.PageSettings.Margins.Left = 0.5902778F
        Me.PageSettings.Margins.Right = 0.5902778F
        Me.PageSettings.Margins.Top = 0.5902778F
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291F
        Me.PageSettings.PaperKind = Global.System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444F
        Me.PrintWidth = 7.0875F
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fon" &
    "t-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
    "38", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: normal; font-variant: inherit; font-weight: bold; fon" &
    "t-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
    "38", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fon" &
    "t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
    "38", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPOCET As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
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
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
