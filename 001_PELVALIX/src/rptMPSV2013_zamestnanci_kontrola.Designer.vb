<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptMPSV2013_zamestnanci_kontrola
    Inherits clsWelberioReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the designer
    'It can be modified using the designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMPSV2013_zamestnanci_kontrola))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.TextBox1})
        Me.Detail.Height = 0.1811845!
        Me.Detail.Name = "Detail"
        '
        'txtKlient
        '
        Me.txtKlient.DataField = "PRAJM"
        Me.txtKlient.Height = 0.1791339!
        Me.txtKlient.Left = 0.0!
        Me.txtKlient.Name = "txtKlient"
        Me.txtKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtKlient.Style = "font-size: 9.75pt; text-align: left; ddo-char-set: 1"
        Me.txtKlient.Text = Nothing
        Me.txtKlient.Top = 0.0!
        Me.txtKlient.Width = 1.896221!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OSCIS"
        Me.TextBox1.Height = 0.1791339!
        Me.TextBox1.Left = 1.896063!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9.75pt; text-align: left; ddo-char-set: 1"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.146063!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3438157!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2728347!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 15.75pt; font-weight: bold; ddo-char-set: 1"
        Me.lblNadpis.Text = "Kontrola zaměstnanců"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 3.838977!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label7, Me.Line1})
        Me.PageHeader.Height = 0.2503623!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1980001!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.896063!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label1.Text = "Osobní číslo"
        Me.Label1.Top = 3.72529E-09!
        Me.Label1.Width = 1.146063!
        '
        'Label7
        '
        Me.Label7.Height = 0.1980001!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "font-size: 9.75pt; font-weight: bold"
        Me.Label7.Text = "Zaměstnanec"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 1.896063!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1980315!
        Me.Line1.Width = 3.042126!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 3.042126!
        Me.Line1.Y1 = 0.1980315!
        Me.Line1.Y2 = 0.1980315!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.lblZapati})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 1.970079!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.887795!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 4.857873!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.22874!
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
        Me.lblZapati.Width = 2.688583!
        '
        'rptMPSV2013_zamestnanci_kontrola
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5513889!
        Me.PageSettings.Margins.Right = 0.5513889!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
#Disable Warning BC42302 ' Komentář XML musí mít platný atribut {0}'
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
