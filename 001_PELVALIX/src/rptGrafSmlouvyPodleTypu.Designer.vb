<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptGrafSmlouvyPodleTypu
    Inherits clsWelberioReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents graf As GrapeCity.ActiveReports.SectionReportModel.ChartControl
    Private WithEvents lbl1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTypx As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCelkem As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.graf = New GrapeCity.ActiveReports.SectionReportModel.ChartControl()
        Dim ChartArea1 As GrapeCity.ActiveReports.Chart.ChartArea = New GrapeCity.ActiveReports.Chart.ChartArea()
        Dim Series1 As GrapeCity.ActiveReports.Chart.Series = New GrapeCity.ActiveReports.Chart.Series()
        Me.lbl1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTypx = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.graf})
        Me.ReportHeader.Height = 4.5!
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTypx, Me.txtPocet})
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
        Me.lblNadpis.Text = "Smlouvy podle typu"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.086615!
        '
        'graf
        '
        ChartArea1.Name = "defaultArea"
        Me.graf.ChartAreas.AddRange(New GrapeCity.ActiveReports.Chart.ChartArea() {ChartArea1})
        Me.graf.Height = 4.0!
        Me.graf.Left = 0!
        Me.graf.Name = "graf"
        Series1.ChartArea = ChartArea1
        Series1.Name = "Series1"
        Series1.Type = CType(13, GrapeCity.ActiveReports.Chart.ChartType)
        Series1.ValueMembersY = "pocet"
        Series1.ValueMemberX = "typx"
        Me.graf.Series.AddRange(New GrapeCity.ActiveReports.Chart.Series() {Series1})
        Me.graf.Top = 0.4!
        Me.graf.Width = 7.086615!
        '
        'lbl1
        '
        Me.lbl1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl1.Height = 0.2!
        Me.lbl1.Left = 0.0000!
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Style = "font-weight: bold; text-align: left"
        Me.lbl1.Text = "Typ smlouvy"
        Me.lbl1.Top = 0!
        Me.lbl1.Width = 4.0!
        '
        'txtTypx
        '
        Me.txtTypx.DataField = "typx"
        Me.txtTypx.Height = 0.2!
        Me.txtTypx.Left = 0.0000!
        Me.txtTypx.Name = "txtTypx"
        Me.txtTypx.Style = "text-align: left"
        Me.txtTypx.Text = Nothing
        Me.txtTypx.Top = 0!
        Me.txtTypx.Width = 4.0!
        '
        'lbl2
        '
        Me.lbl2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.2!
        Me.lbl2.Left = 4.0000!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "font-weight: bold; text-align: right"
        Me.lbl2.Text = "Počet"
        Me.lbl2.Top = 0!
        Me.lbl2.Width = 2.0!
        '
        'txtPocet
        '
        Me.txtPocet.DataField = "pocet"
        Me.txtPocet.Height = 0.2!
        Me.txtPocet.Left = 4.0000!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = "#,##0"
        Me.txtPocet.Style = "text-align: right"
        Me.txtPocet.Text = Nothing
        Me.txtPocet.Top = 0!
        Me.txtPocet.Width = 2.0!
        '
        'lblCelkem
        '
        Me.lblCelkem.Height = 0.2!
        Me.lblCelkem.Left = 0!
        Me.lblCelkem.Name = "lblCelkem"
        Me.lblCelkem.Style = "font-weight: bold"
        Me.lblCelkem.Text = "Celkem smluv:"
        Me.lblCelkem.Top = 0!
        Me.lblCelkem.Width = 1.5!
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.DataField = "pocet"
        Me.txtCelkemSum.Height = 0.2!
        Me.txtCelkemSum.Left = 4.0000!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = "#,##0"
        Me.txtCelkemSum.Style = "font-weight: bold; text-align: right"
        Me.txtCelkemSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Text = Nothing
        Me.txtCelkemSum.Top = 0!
        Me.txtCelkemSum.Width = 2.0!
        '
        'rptGrafSmlouvyPodleTypu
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
