<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptCrosstab
    Inherits clsWelberioReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDbDataSource1 As Global.GrapeCity.ActiveReports.Data.OleDBDataSource = New Global.GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCrosstab))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtTrasa = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.lblSkupina = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        CType(Me.txtTrasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSkupina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTrasa})
        Me.Detail.Height = 0.2361111!
        Me.Detail.Name = "Detail"
        '
        'txtTrasa
        '
        Me.txtTrasa.DataField = "TRASA"
        Me.txtTrasa.Height = 0.2362205!
        Me.txtTrasa.Left = 0.0!
        Me.txtTrasa.Name = "txtTrasa"
        Me.txtTrasa.Style = "vertical-align: middle"
        Me.txtTrasa.Text = "TRASA"
        Me.txtTrasa.Top = 0.0!
        Me.txtTrasa.Width = 1.968504!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblFiltr})
        Me.PageHeader.Height = 0.5201388!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Denní objednávka obědů v tabulce"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.079134!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.086805!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.lblZapati, Me.ReportInfo3})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 4.72441!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.362205!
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
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 2.362204!
        '
        'GroupHeader
        '
        Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblSkupina, Me.Line2, Me.Label12, Me.Label1})
        Me.GroupHeader.DataField = "skupina"
        Me.GroupHeader.Height = 0.7868056!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'lblSkupina
        '
        Me.lblSkupina.DataField = "skupina"
        Me.lblSkupina.Height = 0.2362205!
        Me.lblSkupina.Left = 1.102363!
        Me.lblSkupina.Name = "lblSkupina"
        Me.lblSkupina.Text = "skupina"
        Me.lblSkupina.Top = 0.0!
        Me.lblSkupina.Width = 5.984252!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.7795278!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.7795278!
        Me.Line2.Y2 = 0.7795278!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Trasa"
        Me.Label12.Top = 0.3149606!
        Me.Label12.Width = 1.968504!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Skupina tras:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.023622!
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label19, Me.Line3})
        Me.GroupFooter.Height = 0.4159722!
        Me.GroupFooter.Name = "GroupFooter"
        '
        'Label19
        '
        Me.Label19.ClassName = "Heading2"
        Me.Label19.Height = 0.1965278!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-weight: bold"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "Celkem"
        Me.Label19.Top = 0.09861111!
        Me.Label19.Width = 1.96875!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 7.086805!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.086805!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'rptCrosstab
        '
        Me.MasterReport = False
        oleDbDataSource1.ConnectionString = ""
        oleDbDataSource1.SQL = ""
        Me.DataSource = oleDbDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086715!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading3", "Normal"))
        CType(Me.txtTrasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSkupina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtTrasa As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblSkupina As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
