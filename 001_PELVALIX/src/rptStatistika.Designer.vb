<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptStatistika
    Inherits clsWelberioSeasonReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptStatistika))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblOkrsek = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field2, Me.Field3, Me.Field4, Me.Field5, Me.Field6, Me.Field7})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'Field1
        '
        Me.Field1.DataField = "POCSTAV"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 1.96875!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "text-align: right"
        Me.Field1.Text = "POCSTAV"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 0.39375!
        '
        'Field2
        '
        Me.Field2.DataField = "NARUST"
        Me.Field2.Height = 0.1965278!
        Me.Field2.Left = 2.75625!
        Me.Field2.Name = "Field2"
        Me.Field2.Style = "text-align: right"
        Me.Field2.Text = "POCSTAV"
        Me.Field2.Top = 0.0!
        Me.Field2.Width = 0.3930556!
        '
        'Field3
        '
        Me.Field3.DataField = "UBYTEK"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 3.543056!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.Text = "POCSTAV"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.39375!
        '
        'Field4
        '
        Me.Field4.DataField = "CELKSTAV"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 4.330555!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.Text = "POCSTAV"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.39375!
        '
        'Field5
        '
        Me.Field5.DataField = "KEKONCI"
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 5.118055!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.Text = "POCSTAV"
        Me.Field5.Top = 0.0!
        Me.Field5.Width = 0.39375!
        '
        'Field6
        '
        Me.Field6.DataField = "ROZHODNUTI"
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 5.905556!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.Text = "POCSTAV"
        Me.Field6.Top = 0.0!
        Me.Field6.Width = 0.39375!
        '
        'Field7
        '
        Me.Field7.DataField = "NAZEV"
        Me.Field7.Height = 0.1965278!
        Me.Field7.Left = 0.0!
        Me.Field7.Name = "Field7"
        Me.Field7.Style = "text-align: left"
        Me.Field7.Text = "OKRSEK"
        Me.Field7.Top = 0.0!
        Me.Field7.Width = 1.771528!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblFiltr, Me.Line1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.lblOkrsek})
        Me.ReportHeader.Height = 2.197917!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading1"
        Me.Label1.Height = 0.2951389!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "Statistický výkaz"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.724306!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1965278!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.39375!
        Me.lblFiltr.Width = 7.086805!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.165278!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 2.165278!
        Me.Line1.Y2 = 2.165278!
        '
        'Label2
        '
        Me.Label2.Angle = 900
        Me.Label2.Height = 1.476389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.96875!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right; vertical-align: bottom"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Počáteční stav klientů"
        Me.Label2.Top = 0.6888889!
        Me.Label2.Width = 0.39375!
        '
        'Label3
        '
        Me.Label3.Angle = 900
        Me.Label3.Height = 1.476389!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.75625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: right; vertical-align: bottom"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Nárůst v období"
        Me.Label3.Top = 0.6888889!
        Me.Label3.Width = 0.3930556!
        '
        'Label4
        '
        Me.Label4.Angle = 900
        Me.Label4.Height = 1.476389!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.543056!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: right; vertical-align: bottom"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Úbytek v období"
        Me.Label4.Top = 0.6888889!
        Me.Label4.Width = 0.39375!
        '
        'Label5
        '
        Me.Label5.Angle = 900
        Me.Label5.Height = 1.476389!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.330555!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: right; vertical-align: bottom"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Celkový stav"
        Me.Label5.Top = 0.6888889!
        Me.Label5.Width = 0.39375!
        '
        'Label6
        '
        Me.Label6.Angle = 900
        Me.Label6.Height = 1.476389!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.118055!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right; vertical-align: bottom"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Stav ke konci období"
        Me.Label6.Top = 0.6888889!
        Me.Label6.Width = 0.39375!
        '
        'Label7
        '
        Me.Label7.Angle = 900
        Me.Label7.Height = 1.476389!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.905556!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right; vertical-align: bottom"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Počet vydaných Smluv"
        Me.Label7.Top = 0.6888889!
        Me.Label7.Width = 0.39375!
        '
        'lblOkrsek
        '
        Me.lblOkrsek.Height = 0.2951389!
        Me.lblOkrsek.HyperLink = Nothing
        Me.lblOkrsek.Left = 0.0!
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Style = "vertical-align: middle"
        Me.lblOkrsek.Tag = "C"
        Me.lblOkrsek.Text = "Okrsek"
        Me.lblOkrsek.Top = 1.870139!
        Me.lblOkrsek.Width = 1.771528!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader
        '
        Me.GroupHeader.Height = 0.0!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Field8, Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.Field13, Me.Line2})
        Me.GroupFooter1.Height = 0.25!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "vertical-align: middle"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Celkem"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 1.771528!
        '
        'Field8
        '
        Me.Field8.DataField = "POCSTAV"
        Me.Field8.Height = 0.1965278!
        Me.Field8.Left = 1.96875!
        Me.Field8.Name = "Field8"
        Me.Field8.Style = "text-align: right"
        Me.Field8.SummaryGroup = "GroupHeader"
        Me.Field8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field8.Text = "POCSTAV"
        Me.Field8.Top = 0.0!
        Me.Field8.Width = 0.39375!
        '
        'Field9
        '
        Me.Field9.DataField = "NARUST"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 2.75625!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "text-align: right"
        Me.Field9.SummaryGroup = "GroupHeader"
        Me.Field9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field9.Text = "POCSTAV"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 0.3930556!
        '
        'Field10
        '
        Me.Field10.DataField = "UBYTEK"
        Me.Field10.Height = 0.1965278!
        Me.Field10.Left = 3.543056!
        Me.Field10.Name = "Field10"
        Me.Field10.Style = "text-align: right"
        Me.Field10.SummaryGroup = "GroupHeader"
        Me.Field10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field10.Text = "POCSTAV"
        Me.Field10.Top = 0.0!
        Me.Field10.Width = 0.39375!
        '
        'Field11
        '
        Me.Field11.DataField = "CELKSTAV"
        Me.Field11.Height = 0.1965278!
        Me.Field11.Left = 4.330555!
        Me.Field11.Name = "Field11"
        Me.Field11.Style = "text-align: right"
        Me.Field11.SummaryGroup = "GroupHeader"
        Me.Field11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field11.Text = "POCSTAV"
        Me.Field11.Top = 0.0!
        Me.Field11.Width = 0.39375!
        '
        'Field12
        '
        Me.Field12.DataField = "KEKONCI"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 5.118055!
        Me.Field12.Name = "Field12"
        Me.Field12.Style = "text-align: right"
        Me.Field12.SummaryGroup = "GroupHeader"
        Me.Field12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field12.Text = "POCSTAV"
        Me.Field12.Top = 0.0!
        Me.Field12.Width = 0.39375!
        '
        'Field13
        '
        Me.Field13.DataField = "ROZHODNUTI"
        Me.Field13.Height = 0.1965278!
        Me.Field13.Left = 5.905556!
        Me.Field13.Name = "Field13"
        Me.Field13.Style = "text-align: right"
        Me.Field13.SummaryGroup = "GroupHeader"
        Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field13.Text = "POCSTAV"
        Me.Field13.Top = 0.0!
        Me.Field13.Width = 0.39375!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo3})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 4.725197!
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
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 2.362992!
        '
        'rptStatistika
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-" & _
                    "char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: " & _
                    "bold; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-cha" & _
                    "r-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-" & _
                    "char-set: 238", "Heading3", "Normal"))
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOkrsek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
