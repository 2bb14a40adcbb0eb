''' <summary>
''' Summary description for rptMegaPeceMesicSub.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaPeceMesicSub
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtMesic As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPocet As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtUkon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Public Sub New()
        InitializeComponent()
    End Sub
    Protected  Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaPeceMesicSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtMesic = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPocet = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtUkon = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        CType(Me.txtMesic,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPocet,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtUkon,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.FromArgb(CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(245,Byte),Integer))
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtMesic, Me.txtPocet, Me.txtUkon})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtMesic
        '
        Me.txtMesic.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.txtMesic.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMesic.Height = 0.2362205!
        Me.txtMesic.Left = 0!
        Me.txtMesic.Name = "txtMesic"
        Me.txtMesic.OutputFormat = resources.GetString("txtMesic.OutputFormat")
        Me.txtMesic.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.txtMesic.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"& _ 
            ""
        Me.txtMesic.Tag = ""
        Me.txtMesic.Text = Nothing
        Me.txtMesic.Top = 0!
        Me.txtMesic.Width = 1.348032!
        '
        'txtPocet
        '
        Me.txtPocet.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPocet.DataField = "POCET"
        Me.txtPocet.Height = 0.2362205!
        Me.txtPocet.Left = 5.935827!
        Me.txtPocet.Name = "txtPocet"
        Me.txtPocet.OutputFormat = resources.GetString("txtPocet.OutputFormat")
        Me.txtPocet.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.txtPocet.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; vertical-align: middle; "& _ 
            "ddo-char-set: 238"
        Me.txtPocet.Tag = ""
        Me.txtPocet.Text = "POCET"
        Me.txtPocet.Top = 0!
        Me.txtPocet.Width = 1.150786!
        '
        'txtUkon
        '
        Me.txtUkon.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.txtUkon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtUkon.DataField = "UKON"
        Me.txtUkon.Height = 0.2362205!
        Me.txtUkon.Left = 1.348032!
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.OutputFormat = resources.GetString("txtUkon.OutputFormat")
        Me.txtUkon.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.txtUkon.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"& _ 
            ""
        Me.txtUkon.Tag = ""
        Me.txtUkon.Text = "UKON"
        Me.txtUkon.Top = 0!
        Me.txtUkon.Width = 4.587797!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label1, Me.Label6})
        Me.ReportHeader.Height = 0.2362205!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd"& _ 
            "o-char-set: 238"
        Me.Label5.Text = "Měsíc"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.348032!
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.935827!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.Label1.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; text-align: right; vertical-"& _ 
            "align: middle; ddo-char-set: 238"
        Me.Label1.Text = "Počet"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.150788!
        '
        'Label6
        '
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.348032!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1,0,1,0)
        Me.Label6.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd"& _ 
            "o-char-set: 238"
        Me.Label6.Text = "Úkon"
        Me.Label6.Top = 0!
        Me.Label6.Width = 4.587795!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'rptMegaPeceMesicSub
        '
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz"& _ 
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtMesic,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPocet,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUkon,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
