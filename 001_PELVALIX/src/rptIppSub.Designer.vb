<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptIppSub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCetnost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPopis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZpusobpodpory As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPomucky_uprava_prostredi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRizika As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCetnost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPopis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZpusobpodpory = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPomucky_uprava_prostredi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRizika = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNazev, Me.txtCetnost, Me.txtPopis, Me.txtZpusobpodpory, Me.txtPomucky_uprava_prostredi, Me.txtRizika})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'txtNazev
        '
        Me.txtNazev.DataField = "NAZEV"
        Me.txtNazev.Height = 0.2!
        Me.txtNazev.Left = 0.0000!
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Style = "text-align: left"
        Me.txtNazev.Text = Nothing
        Me.txtNazev.Top = 0!
        Me.txtNazev.Width = 1.8!
        '
        'txtCetnost
        '
        Me.txtCetnost.DataField = "CETNOST"
        Me.txtCetnost.Height = 0.2!
        Me.txtCetnost.Left = 1.8000!
        Me.txtCetnost.Name = "txtCetnost"
        Me.txtCetnost.Style = "text-align: left"
        Me.txtCetnost.Text = Nothing
        Me.txtCetnost.Top = 0!
        Me.txtCetnost.Width = 0.9!
        '
        'txtPopis
        '
        Me.txtPopis.DataField = "POPIS"
        Me.txtPopis.Height = 0.2!
        Me.txtPopis.Left = 2.7000!
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Style = "text-align: left"
        Me.txtPopis.Text = Nothing
        Me.txtPopis.Top = 0!
        Me.txtPopis.Width = 1.6!
        '
        'txtZpusobpodpory
        '
        Me.txtZpusobpodpory.DataField = "ZPUSOBPODPORY"
        Me.txtZpusobpodpory.Height = 0.2!
        Me.txtZpusobpodpory.Left = 4.3000!
        Me.txtZpusobpodpory.Name = "txtZpusobpodpory"
        Me.txtZpusobpodpory.Style = "text-align: left"
        Me.txtZpusobpodpory.Text = Nothing
        Me.txtZpusobpodpory.Top = 0!
        Me.txtZpusobpodpory.Width = 1.0!
        '
        'txtPomucky_uprava_prostredi
        '
        Me.txtPomucky_uprava_prostredi.DataField = "POMUCKY_UPRAVA_PROSTREDI"
        Me.txtPomucky_uprava_prostredi.Height = 0.2!
        Me.txtPomucky_uprava_prostredi.Left = 5.3000!
        Me.txtPomucky_uprava_prostredi.Name = "txtPomucky_uprava_prostredi"
        Me.txtPomucky_uprava_prostredi.Style = "text-align: left"
        Me.txtPomucky_uprava_prostredi.Text = Nothing
        Me.txtPomucky_uprava_prostredi.Top = 0!
        Me.txtPomucky_uprava_prostredi.Width = 0.9!
        '
        'txtRizika
        '
        Me.txtRizika.DataField = "RIZIKA"
        Me.txtRizika.Height = 0.2!
        Me.txtRizika.Left = 6.2000!
        Me.txtRizika.Name = "txtRizika"
        Me.txtRizika.Style = "text-align: left"
        Me.txtRizika.Text = Nothing
        Me.txtRizika.Top = 0!
        Me.txtRizika.Width = 0.9!
        '
        'rptIppSub
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.5905512!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintWidth = 7.086615!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))

    End Sub

End Class
