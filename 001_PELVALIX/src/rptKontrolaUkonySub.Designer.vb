<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptKontrolaUkonySub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJednotka As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJednotka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNazev, Me.txtPocet, Me.txtJednotka})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'txtNazev
        '
        Me.txtNazev.DataField = "nazev"
        Me.txtNazev.Height = 0.2!
        Me.txtNazev.Left = 0.0000!
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Style = "text-align: left"
        Me.txtNazev.Text = Nothing
        Me.txtNazev.Top = 0!
        Me.txtNazev.Width = 3.5!
        '
        'txtPocet
        '
        Me.txtPocet.DataField = "pocet"
        Me.txtPocet.Height = 0.2!
        Me.txtPocet.Left = 3.5000!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = "#,##0.##"
        Me.txtPocet.Style = "text-align: right"
        Me.txtPocet.Text = Nothing
        Me.txtPocet.Top = 0!
        Me.txtPocet.Width = 1.0!
        '
        'txtJednotka
        '
        Me.txtJednotka.DataField = "jednotka"
        Me.txtJednotka.Height = 0.2!
        Me.txtJednotka.Left = 4.5000!
        Me.txtJednotka.Name = "txtJednotka"
        Me.txtJednotka.Style = "text-align: left"
        Me.txtJednotka.Text = Nothing
        Me.txtJednotka.Top = 0!
        Me.txtJednotka.Width = 1.5!
        '
        'rptKontrolaUkonySub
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
