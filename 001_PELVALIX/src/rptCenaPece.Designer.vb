<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptCenaPece
    Inherits clsWelberioBimonthlyReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMesic As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCelkem As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMesic = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCelkem = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3090551!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl1, Me.lbl2})
        Me.PageHeader.Height = 0.2!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtMesic, Me.txtCelkem})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblCelkem, Me.txtCelkemSum})
        Me.ReportFooter.Height = 0.2!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3090551!
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Text = "Příjmy v okrsku"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.086615!
        '
        'lbl1
        '
        Me.lbl1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl1.Height = 0.2!
        Me.lbl1.Left = 0.0000!
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Style = "font-weight: bold; text-align: left"
        Me.lbl1.Text = "Měsíc"
        Me.lbl1.Top = 0!
        Me.lbl1.Width = 3.0!
        '
        'txtMesic
        '
        Me.txtMesic.DataField = "MESIC"
        Me.txtMesic.Height = 0.2!
        Me.txtMesic.Left = 0.0000!
        Me.txtMesic.Name = "txtMesic"
        Me.txtMesic.Style = "text-align: left"
        Me.txtMesic.Text = Nothing
        Me.txtMesic.Top = 0!
        Me.txtMesic.Width = 3.0!
        '
        'lbl2
        '
        Me.lbl2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.2!
        Me.lbl2.Left = 3.0000!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "font-weight: bold; text-align: right"
        Me.lbl2.Text = "Cena péče"
        Me.lbl2.Top = 0!
        Me.lbl2.Width = 2.5!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEM"
        Me.txtCelkem.Height = 0.2!
        Me.txtCelkem.Left = 3.0000!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = "#,##0.00 Kč"
        Me.txtCelkem.Style = "text-align: right"
        Me.txtCelkem.Text = Nothing
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 2.5!
        '
        'lblCelkem
        '
        Me.lblCelkem.Height = 0.2!
        Me.lblCelkem.Left = 0!
        Me.lblCelkem.Name = "lblCelkem"
        Me.lblCelkem.Style = "font-weight: bold"
        Me.lblCelkem.Text = "Celkem:"
        Me.lblCelkem.Top = 0!
        Me.lblCelkem.Width = 1.5!
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.DataField = "CELKEM"
        Me.txtCelkemSum.Height = 0.2!
        Me.txtCelkemSum.Left = 3.0000!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = "#,##0.00 Kč"
        Me.txtCelkemSum.Style = "font-weight: bold; text-align: right"
        Me.txtCelkemSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Text = Nothing
        Me.txtCelkemSum.Top = 0!
        Me.txtCelkemSum.Width = 2.5!
        '
        'rptCenaPece
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.5905512!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintWidth = 7.086615!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))

    End Sub

End Class
