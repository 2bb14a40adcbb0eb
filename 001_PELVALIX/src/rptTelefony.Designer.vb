''' <summary>
''' Summary description for rptTelefony.
''' </summary>
Partial Public Class rptTelefony
    Inherits PELVALIX.clsWelberioReport

#Region "ActiveReport Designer generated code"
    Public Sub New()
        '
        ' Required for ActiveReports Designer support
        '
        InitializeComponent()
    End Sub

    Overrides Protected Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtVztah As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeaderPismeno As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtKlientMain As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooterPismeno As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Public WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label

#End Region
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptTelefony))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeaderPismeno = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooterPismeno = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKlientMain = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtVztah = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlientMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVztah, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.txtVztah})
        Me.Detail.Height = 0.1791339!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.333399!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.ReportFooter.Height = 0.2!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeaderPismeno
        '
        Me.GroupHeaderPismeno.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlientMain, Me.Line1})
        Me.GroupHeaderPismeno.DataField = "PISMENO"
        Me.GroupHeaderPismeno.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeaderPismeno.Height = 0.4084975!
        Me.GroupHeaderPismeno.Name = "GroupHeaderPismeno"
        '
        'GroupFooterPismeno
        '
        Me.GroupFooterPismeno.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2})
        Me.GroupFooterPismeno.Height = 0.08333334!
        Me.GroupFooterPismeno.Name = "GroupFooterPismeno"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2917323!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 15.75pt; font-weight: bold; text-align: left"
        Me.lblNadpis.Text = "Telefonní seznam"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086616!
        '
        'txtKlientMain
        '
        Me.txtKlientMain.DataField = "PISMENO"
        Me.txtKlientMain.Height = 0.3043307!
        Me.txtKlientMain.Left = 0.0!
        Me.txtKlientMain.Name = "txtKlientMain"
        Me.txtKlientMain.Style = "font-size: 18pt; font-weight: bold; text-decoration: underline; ddo-char-set: 238"
        Me.txtKlientMain.Text = Nothing
        Me.txtKlientMain.Top = 0.0!
        Me.txtKlientMain.Width = 2.180315!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3043307!
        Me.Line1.Width = 7.086618!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086618!
        Me.Line1.Y1 = 0.3043307!
        Me.Line1.Y2 = 0.3043307!
        '
        'txtKlient
        '
        Me.txtKlient.DataField = "PRAJM"
        Me.txtKlient.Height = 0.1791339!
        Me.txtKlient.Left = 0.0!
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.OutputFormat = resources.GetString("txtKlient.OutputFormat")
        Me.txtKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtKlient.Style = "font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtKlient.Text = Nothing
        Me.txtKlient.Top = 0.0!
        Me.txtKlient.Width = 2.690552!
        '
        'txtVztah
        '
        Me.txtVztah.DataField = "TELEFON"
        Me.txtVztah.Height = 0.1791339!
        Me.txtVztah.Left = 2.690552!
        Me.txtVztah.Name = "txtVztah"
        Me.txtVztah.OutputFormat = resources.GetString("txtVztah.OutputFormat")
        Me.txtVztah.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtVztah.Style = "font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtVztah.Text = Nothing
        Me.txtVztah.Top = 0.0!
        Me.txtVztah.Width = 4.396063!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 7.086618!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086618!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Tag = "C"
        Me.Label1.Text = ""
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 7.086611!
        '
        'rptTelefony
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5513889!
        Me.PageSettings.Margins.Right = 0.5513889!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeaderPismeno)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterPismeno)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" & _
                    "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: itali" & _
                    "c", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlientMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVztah, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
