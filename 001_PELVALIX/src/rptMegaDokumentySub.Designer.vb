<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaDokumentySub
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPopis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVelikost As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPopis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVelikost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDatum, Me.txtNazev, Me.txtPopis, Me.txtVelikost})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "DATUM"
        Me.txtDatum.Height = 0.2!
        Me.txtDatum.Left = 0.0000!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = "d"
        Me.txtDatum.Style = "text-align: left"
        Me.txtDatum.Text = Nothing
        Me.txtDatum.Top = 0!
        Me.txtDatum.Width = 1.0!
        '
        'txtNazev
        '
        Me.txtNazev.DataField = "NAZEV"
        Me.txtNazev.Height = 0.2!
        Me.txtNazev.Left = 1.0000!
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Style = "text-align: left"
        Me.txtNazev.Text = Nothing
        Me.txtNazev.Top = 0!
        Me.txtNazev.Width = 2.6!
        '
        'txtPopis
        '
        Me.txtPopis.DataField = "POPIS"
        Me.txtPopis.Height = 0.2!
        Me.txtPopis.Left = 3.6000!
        Me.txtPopis.Name = "txtPopis"
        Me.txtPopis.Style = "text-align: left"
        Me.txtPopis.Text = Nothing
        Me.txtPopis.Top = 0!
        Me.txtPopis.Width = 2.6!
        '
        'txtVelikost
        '
        Me.txtVelikost.DataField = "VELIKOST"
        Me.txtVelikost.Height = 0.2!
        Me.txtVelikost.Left = 6.2000!
        Me.txtVelikost.Name = "txtVelikost"
        Me.txtVelikost.OutputFormat = "#,##0 kB"
        Me.txtVelikost.Style = "text-align: right"
        Me.txtVelikost.Text = Nothing
        Me.txtVelikost.Top = 0!
        Me.txtVelikost.Width = 0.9!
        '
        'rptMegaDokumentySub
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
