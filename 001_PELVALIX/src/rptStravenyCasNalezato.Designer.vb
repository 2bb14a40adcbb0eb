<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptStravenyCasNalezato
    Inherits clsWelberioSeasonReport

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
    Private WithEvents txtPracovnik As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtZakladni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFakultativni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCelkem As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPracovnik = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZakladni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFakultativni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl1, Me.lbl2, Me.lbl3, Me.lbl4})
        Me.PageHeader.Height = 0.2!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPracovnik, Me.txtZakladni, Me.txtFakultativni, Me.txtCelkem})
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
        Me.lblNadpis.Text = "Strávený čas"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 10.5!
        '
        'lbl1
        '
        Me.lbl1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl1.Height = 0.2!
        Me.lbl1.Left = 0.0000!
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Style = "font-weight: bold; text-align: left"
        Me.lbl1.Text = "Pracovník"
        Me.lbl1.Top = 0!
        Me.lbl1.Width = 4.0!
        '
        'txtPracovnik
        '
        Me.txtPracovnik.DataField = "PRACOVNIK"
        Me.txtPracovnik.Height = 0.2!
        Me.txtPracovnik.Left = 0.0000!
        Me.txtPracovnik.Name = "txtPracovnik"
        Me.txtPracovnik.Style = "text-align: left"
        Me.txtPracovnik.Text = Nothing
        Me.txtPracovnik.Top = 0!
        Me.txtPracovnik.Width = 4.0!
        '
        'lbl2
        '
        Me.lbl2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.2!
        Me.lbl2.Left = 4.0000!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "font-weight: bold; text-align: right"
        Me.lbl2.Text = "Základní"
        Me.lbl2.Top = 0!
        Me.lbl2.Width = 2.0!
        '
        'txtZakladni
        '
        Me.txtZakladni.DataField = "ZAKLADNI"
        Me.txtZakladni.Height = 0.2!
        Me.txtZakladni.Left = 4.0000!
        Me.txtZakladni.Name = "txtZakladni"
        Me.txtZakladni.OutputFormat = "#,##0.00"
        Me.txtZakladni.Style = "text-align: right"
        Me.txtZakladni.Text = Nothing
        Me.txtZakladni.Top = 0!
        Me.txtZakladni.Width = 2.0!
        '
        'lbl3
        '
        Me.lbl3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Height = 0.2!
        Me.lbl3.Left = 6.0000!
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Style = "font-weight: bold; text-align: right"
        Me.lbl3.Text = "Fakultativní"
        Me.lbl3.Top = 0!
        Me.lbl3.Width = 2.0!
        '
        'txtFakultativni
        '
        Me.txtFakultativni.DataField = "FAKULTATIVNI"
        Me.txtFakultativni.Height = 0.2!
        Me.txtFakultativni.Left = 6.0000!
        Me.txtFakultativni.Name = "txtFakultativni"
        Me.txtFakultativni.OutputFormat = "#,##0.00"
        Me.txtFakultativni.Style = "text-align: right"
        Me.txtFakultativni.Text = Nothing
        Me.txtFakultativni.Top = 0!
        Me.txtFakultativni.Width = 2.0!
        '
        'lbl4
        '
        Me.lbl4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Height = 0.2!
        Me.lbl4.Left = 8.0000!
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Style = "font-weight: bold; text-align: right"
        Me.lbl4.Text = "Celkem"
        Me.lbl4.Top = 0!
        Me.lbl4.Width = 2.0!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEM"
        Me.txtCelkem.Height = 0.2!
        Me.txtCelkem.Left = 8.0000!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = "#,##0.00"
        Me.txtCelkem.Style = "text-align: right"
        Me.txtCelkem.Text = Nothing
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 2.0!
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
        Me.txtCelkemSum.Left = 8.0000!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = "#,##0.00"
        Me.txtCelkemSum.Style = "font-weight: bold; text-align: right"
        Me.txtCelkemSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Text = Nothing
        Me.txtCelkemSum.Top = 0!
        Me.txtCelkemSum.Width = 2.0!
        '
        'rptStravenyCasNalezato
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.5905512!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintWidth = 10.5!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))

    End Sub

End Class
