<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDotace
    Inherits PELVALIX.clsWelberioSeasonReport

    'Form overrides dispose to clean up the component list. 
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDotace))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.grpDonator = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field3, Me.Field8, Me.Field9, Me.Field10})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'Field1
        '
        Me.Field1.DataField = "PRAJM"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 0.1965278!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "background-color: rgb(255,255,255); font-size: 9pt; vertical-align: middle"
        Me.Field1.Text = "NAZEV"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 1.772222!
        '
        'Field3
        '
        Me.Field3.DataField = "DOTACECELKEM"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 6.102083!
        Me.Field3.Name = "Field3"
        Me.Field3.OutputFormat = resources.GetString("Field3.OutputFormat")
        Me.Field3.Style = "background-color: rgb(255,255,255); font-size: 9pt; text-align: right; vertical-" & _
            "align: middle"
        Me.Field3.Text = "CELKEM"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.9847222!
        '
        'Field8
        '
        Me.Field8.DataField = "ULICE"
        Me.Field8.Height = 0.1965278!
        Me.Field8.Left = 2.066667!
        Me.Field8.Name = "Field8"
        Me.Field8.Style = "background-color: rgb(255,255,255); font-size: 9pt; vertical-align: middle"
        Me.Field8.Text = "NAZEV"
        Me.Field8.Top = 0.0!
        Me.Field8.Width = 1.870139!
        '
        'Field9
        '
        Me.Field9.DataField = "PSC"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 4.035417!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "background-color: rgb(255,255,255); font-size: 9pt; text-align: right; vertical-a" & _
            "lign: middle"
        Me.Field9.Text = "NAZEV"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 0.5902778!
        '
        'Field10
        '
        Me.Field10.DataField = "MESTO"
        Me.Field10.Height = 0.1965278!
        Me.Field10.Left = 4.724306!
        Me.Field10.Name = "Field10"
        Me.Field10.Style = "background-color: rgb(255,255,255); font-size: 9pt; vertical-align: middle"
        Me.Field10.Text = "NAZEV"
        Me.Field10.Top = 0.0!
        Me.Field10.Width = 1.279861!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line1, Me.Label6, Me.lblNadpis, Me.Line2, Me.lblFiltr})
        Me.PageHeader.Height = 1.010417!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.1972222!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1965278!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "vertical-align: middle"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Klient"
        Me.Label2.Top = 0.6888889!
        Me.Label2.Width = 0.7875!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.9840278!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.9840278!
        Me.Line1.Y2 = 0.9840278!
        '
        'Label6
        '
        Me.Label6.Height = 0.1972222!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.102083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right; vertical-align: middle"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Celkem"
        Me.Label6.Top = 0.6888889!
        Me.Label6.Width = 0.9847222!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Vyúčtování dotací"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086805!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5902778!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.5902778!
        Me.Line2.Y2 = 0.5902778!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = "Label7"
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 5.905556!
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
        'grpDonator
        '
        Me.grpDonator.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field6})
        Me.grpDonator.DataField = "DONATOR"
        Me.grpDonator.Height = 0.1968504!
        Me.grpDonator.Name = "grpDonator"
        '
        'Field6
        '
        Me.Field6.DataField = "DONATOR"
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 0.09861111!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.Field6.Text = "DONATOR"
        Me.Field6.Top = 0.0!
        Me.Field6.Width = 4.417925!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Field7})
        Me.GroupFooter2.Height = 0.1979167!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.09861111!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Celkem donátor:"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 2.755556!
        '
        'Field7
        '
        Me.Field7.DataField = "DOTACECELKEM"
        Me.Field7.Height = 0.1965278!
        Me.Field7.Left = 6.102083!
        Me.Field7.Name = "Field7"
        Me.Field7.OutputFormat = resources.GetString("Field7.OutputFormat")
        Me.Field7.Style = "background-color: rgb(255,255,255); font-size: 10pt; font-weight: bold; text-alig" & _
            "n: right; vertical-align: middle"
        Me.Field7.SummaryGroup = "grpDonator"
        Me.Field7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field7.Text = "CELKEM"
        Me.Field7.Top = 0.0!
        Me.Field7.Width = 0.9847222!
        '
        'rptDotace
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
        Me.Sections.Add(Me.grpDonator)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-ch" & _
                    "ar-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-ch" & _
                    "ar-set: 238", "Heading3", "Normal"))
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents grpDonator As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
