<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptKSSResene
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
    Private WithEvents lbl1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtOblast As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPotreba As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtM12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOblast = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPotreba = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtM12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl1, Me.lbl2, Me.lbl3, Me.lbl4, Me.lbl5, Me.lbl6, Me.lbl7, Me.lbl8, Me.lbl9, Me.lbl10, Me.lbl11, Me.lbl12, Me.lbl13, Me.lbl14})
        Me.PageHeader.Height = 0.2!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtOblast, Me.txtPotreba, Me.txtM1, Me.txtM2, Me.txtM3, Me.txtM4, Me.txtM5, Me.txtM6, Me.txtM7, Me.txtM8, Me.txtM9, Me.txtM10, Me.txtM11, Me.txtM12})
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
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3090551!
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Text = "Seznam řešených potřeb"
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
        Me.lbl1.Text = "Oblast"
        Me.lbl1.Top = 0!
        Me.lbl1.Width = 1.6!
        '
        'txtOblast
        '
        Me.txtOblast.DataField = "OBLAST"
        Me.txtOblast.Height = 0.2!
        Me.txtOblast.Left = 0.0000!
        Me.txtOblast.Name = "txtOblast"
        Me.txtOblast.Style = "text-align: left"
        Me.txtOblast.Text = Nothing
        Me.txtOblast.Top = 0!
        Me.txtOblast.Width = 1.6!
        '
        'lbl2
        '
        Me.lbl2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl2.Height = 0.2!
        Me.lbl2.Left = 1.6000!
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Style = "font-weight: bold; text-align: left"
        Me.lbl2.Text = "Potřeba"
        Me.lbl2.Top = 0!
        Me.lbl2.Width = 2.5!
        '
        'txtPotreba
        '
        Me.txtPotreba.DataField = "POTREBA"
        Me.txtPotreba.Height = 0.2!
        Me.txtPotreba.Left = 1.6000!
        Me.txtPotreba.Name = "txtPotreba"
        Me.txtPotreba.Style = "text-align: left"
        Me.txtPotreba.Text = Nothing
        Me.txtPotreba.Top = 0!
        Me.txtPotreba.Width = 2.5!
        '
        'lbl3
        '
        Me.lbl3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl3.Height = 0.2!
        Me.lbl3.Left = 4.1000!
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Style = "font-weight: bold; text-align: right"
        Me.lbl3.Text = "1"
        Me.lbl3.Top = 0!
        Me.lbl3.Width = 0.5!
        '
        'txtM1
        '
        Me.txtM1.DataField = "M1"
        Me.txtM1.Height = 0.2!
        Me.txtM1.Left = 4.1000!
        Me.txtM1.Name = "txtM1"
        Me.txtM1.Style = "text-align: right"
        Me.txtM1.Text = Nothing
        Me.txtM1.Top = 0!
        Me.txtM1.Width = 0.5!
        '
        'lbl4
        '
        Me.lbl4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl4.Height = 0.2!
        Me.lbl4.Left = 4.6000!
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Style = "font-weight: bold; text-align: right"
        Me.lbl4.Text = "2"
        Me.lbl4.Top = 0!
        Me.lbl4.Width = 0.5!
        '
        'txtM2
        '
        Me.txtM2.DataField = "M2"
        Me.txtM2.Height = 0.2!
        Me.txtM2.Left = 4.6000!
        Me.txtM2.Name = "txtM2"
        Me.txtM2.Style = "text-align: right"
        Me.txtM2.Text = Nothing
        Me.txtM2.Top = 0!
        Me.txtM2.Width = 0.5!
        '
        'lbl5
        '
        Me.lbl5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl5.Height = 0.2!
        Me.lbl5.Left = 5.1000!
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Style = "font-weight: bold; text-align: right"
        Me.lbl5.Text = "3"
        Me.lbl5.Top = 0!
        Me.lbl5.Width = 0.5!
        '
        'txtM3
        '
        Me.txtM3.DataField = "M3"
        Me.txtM3.Height = 0.2!
        Me.txtM3.Left = 5.1000!
        Me.txtM3.Name = "txtM3"
        Me.txtM3.Style = "text-align: right"
        Me.txtM3.Text = Nothing
        Me.txtM3.Top = 0!
        Me.txtM3.Width = 0.5!
        '
        'lbl6
        '
        Me.lbl6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl6.Height = 0.2!
        Me.lbl6.Left = 5.6000!
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Style = "font-weight: bold; text-align: right"
        Me.lbl6.Text = "4"
        Me.lbl6.Top = 0!
        Me.lbl6.Width = 0.5!
        '
        'txtM4
        '
        Me.txtM4.DataField = "M4"
        Me.txtM4.Height = 0.2!
        Me.txtM4.Left = 5.6000!
        Me.txtM4.Name = "txtM4"
        Me.txtM4.Style = "text-align: right"
        Me.txtM4.Text = Nothing
        Me.txtM4.Top = 0!
        Me.txtM4.Width = 0.5!
        '
        'lbl7
        '
        Me.lbl7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl7.Height = 0.2!
        Me.lbl7.Left = 6.1000!
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Style = "font-weight: bold; text-align: right"
        Me.lbl7.Text = "5"
        Me.lbl7.Top = 0!
        Me.lbl7.Width = 0.5!
        '
        'txtM5
        '
        Me.txtM5.DataField = "M5"
        Me.txtM5.Height = 0.2!
        Me.txtM5.Left = 6.1000!
        Me.txtM5.Name = "txtM5"
        Me.txtM5.Style = "text-align: right"
        Me.txtM5.Text = Nothing
        Me.txtM5.Top = 0!
        Me.txtM5.Width = 0.5!
        '
        'lbl8
        '
        Me.lbl8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl8.Height = 0.2!
        Me.lbl8.Left = 6.6000!
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Style = "font-weight: bold; text-align: right"
        Me.lbl8.Text = "6"
        Me.lbl8.Top = 0!
        Me.lbl8.Width = 0.5!
        '
        'txtM6
        '
        Me.txtM6.DataField = "M6"
        Me.txtM6.Height = 0.2!
        Me.txtM6.Left = 6.6000!
        Me.txtM6.Name = "txtM6"
        Me.txtM6.Style = "text-align: right"
        Me.txtM6.Text = Nothing
        Me.txtM6.Top = 0!
        Me.txtM6.Width = 0.5!
        '
        'lbl9
        '
        Me.lbl9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl9.Height = 0.2!
        Me.lbl9.Left = 7.1000!
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Style = "font-weight: bold; text-align: right"
        Me.lbl9.Text = "7"
        Me.lbl9.Top = 0!
        Me.lbl9.Width = 0.5!
        '
        'txtM7
        '
        Me.txtM7.DataField = "M7"
        Me.txtM7.Height = 0.2!
        Me.txtM7.Left = 7.1000!
        Me.txtM7.Name = "txtM7"
        Me.txtM7.Style = "text-align: right"
        Me.txtM7.Text = Nothing
        Me.txtM7.Top = 0!
        Me.txtM7.Width = 0.5!
        '
        'lbl10
        '
        Me.lbl10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl10.Height = 0.2!
        Me.lbl10.Left = 7.6000!
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Style = "font-weight: bold; text-align: right"
        Me.lbl10.Text = "8"
        Me.lbl10.Top = 0!
        Me.lbl10.Width = 0.5!
        '
        'txtM8
        '
        Me.txtM8.DataField = "M8"
        Me.txtM8.Height = 0.2!
        Me.txtM8.Left = 7.6000!
        Me.txtM8.Name = "txtM8"
        Me.txtM8.Style = "text-align: right"
        Me.txtM8.Text = Nothing
        Me.txtM8.Top = 0!
        Me.txtM8.Width = 0.5!
        '
        'lbl11
        '
        Me.lbl11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl11.Height = 0.2!
        Me.lbl11.Left = 8.1000!
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Style = "font-weight: bold; text-align: right"
        Me.lbl11.Text = "9"
        Me.lbl11.Top = 0!
        Me.lbl11.Width = 0.5!
        '
        'txtM9
        '
        Me.txtM9.DataField = "M9"
        Me.txtM9.Height = 0.2!
        Me.txtM9.Left = 8.1000!
        Me.txtM9.Name = "txtM9"
        Me.txtM9.Style = "text-align: right"
        Me.txtM9.Text = Nothing
        Me.txtM9.Top = 0!
        Me.txtM9.Width = 0.5!
        '
        'lbl12
        '
        Me.lbl12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl12.Height = 0.2!
        Me.lbl12.Left = 8.6000!
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Style = "font-weight: bold; text-align: right"
        Me.lbl12.Text = "10"
        Me.lbl12.Top = 0!
        Me.lbl12.Width = 0.5!
        '
        'txtM10
        '
        Me.txtM10.DataField = "M10"
        Me.txtM10.Height = 0.2!
        Me.txtM10.Left = 8.6000!
        Me.txtM10.Name = "txtM10"
        Me.txtM10.Style = "text-align: right"
        Me.txtM10.Text = Nothing
        Me.txtM10.Top = 0!
        Me.txtM10.Width = 0.5!
        '
        'lbl13
        '
        Me.lbl13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl13.Height = 0.2!
        Me.lbl13.Left = 9.1000!
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Style = "font-weight: bold; text-align: right"
        Me.lbl13.Text = "11"
        Me.lbl13.Top = 0!
        Me.lbl13.Width = 0.5!
        '
        'txtM11
        '
        Me.txtM11.DataField = "M11"
        Me.txtM11.Height = 0.2!
        Me.txtM11.Left = 9.1000!
        Me.txtM11.Name = "txtM11"
        Me.txtM11.Style = "text-align: right"
        Me.txtM11.Text = Nothing
        Me.txtM11.Top = 0!
        Me.txtM11.Width = 0.5!
        '
        'lbl14
        '
        Me.lbl14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl14.Height = 0.2!
        Me.lbl14.Left = 9.6000!
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Style = "font-weight: bold; text-align: right"
        Me.lbl14.Text = "12"
        Me.lbl14.Top = 0!
        Me.lbl14.Width = 0.5!
        '
        'txtM12
        '
        Me.txtM12.DataField = "M12"
        Me.txtM12.Height = 0.2!
        Me.txtM12.Left = 9.6000!
        Me.txtM12.Name = "txtM12"
        Me.txtM12.Style = "text-align: right"
        Me.txtM12.Text = Nothing
        Me.txtM12.Top = 0!
        Me.txtM12.Width = 0.5!
        '
        'rptKSSResene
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
