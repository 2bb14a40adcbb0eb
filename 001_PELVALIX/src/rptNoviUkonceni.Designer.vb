<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptNoviUkonceni
    Inherits PELVALIX.clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Note: The following procedure is required by the Active REports Designer
    'It can be modified using the Active REports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptNoviUkonceni))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtULICE = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCJEDNACI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblOkrsek = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.grpTyp = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtTyp = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtULICE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCJEDNACI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtULICE, Me.txtNAZEV, Me.txtCJEDNACI, Me.txtOSCIS})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.DataField = "PRAJM"
        Me.txtPRIJMENI.Height = 0.1965278!
        Me.txtPRIJMENI.Left = 0.0!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.Text = "PRIJMENI"
        Me.txtPRIJMENI.Top = 0.0!
        Me.txtPRIJMENI.Width = 1.870139!
        '
        'txtULICE
        '
        Me.txtULICE.DataField = "ADR"
        Me.txtULICE.Height = 0.1965278!
        Me.txtULICE.Left = 1.96875!
        Me.txtULICE.Name = "txtULICE"
        Me.txtULICE.Text = "ULICE"
        Me.txtULICE.Top = 0.0!
        Me.txtULICE.Width = 4.527083!
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "NAZEV"
        Me.txtNAZEV.Height = 0.1965278!
        Me.txtNAZEV.Left = 8.858334!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Text = "NAZEV"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 1.279167!
        '
        'txtCJEDNACI
        '
        Me.txtCJEDNACI.DataField = "CJEDNACI"
        Me.txtCJEDNACI.Height = 0.1965278!
        Me.txtCJEDNACI.Left = 7.381945!
        Me.txtCJEDNACI.Name = "txtCJEDNACI"
        Me.txtCJEDNACI.Text = "CJEDNACI"
        Me.txtCJEDNACI.Top = 0.0!
        Me.txtCJEDNACI.Width = 1.377778!
        '
        'txtOSCIS
        '
        Me.txtOSCIS.DataField = "OSCIS"
        Me.txtOSCIS.Height = 0.1965278!
        Me.txtOSCIS.Left = 6.594444!
        Me.txtOSCIS.Name = "txtOSCIS"
        Me.txtOSCIS.Style = "text-align: right"
        Me.txtOSCIS.Text = "OSCIS"
        Me.txtOSCIS.Top = 0.0!
        Me.txtOSCIS.Width = 0.6888889!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label10, Me.Line4})
        Me.ReportFooter.Height = 1.083333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label10
        '
        Me.Label10.Height = 0.1965278!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.184722!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9pt; font-style: italic; text-align: center"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "podpis odpovědného pracovníka"
        Me.Label10.Top = 0.8861111!
        Me.Label10.Width = 2.952778!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 7.184722!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.7875!
        Me.Line4.Width = 2.952777!
        Me.Line4.X1 = 7.184722!
        Me.Line4.X2 = 10.1375!
        Me.Line4.Y1 = 0.7875!
        Me.Line4.Y2 = 0.7875!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.lblNadpis, Me.Line1, Me.Line2, Me.lblFiltr, Me.lblOkrsek, Me.Label8, Me.Label9})
        Me.PageHeader.Height = 1.03125!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1973316!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Příjmení a jméno"
        Me.Label1.Top = 0.6888889!
        Me.Label1.Width = 1.870139!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.96875!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Adresa"
        Me.Label3.Top = 0.6888889!
        Me.Label3.Width = 2.066667!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "DZAHAJENI"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-size: 14pt; font-weight: bold"
        Me.lblNadpis.Text = "Noví klienti a ukončená péče"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.118055!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5902778!
        Me.Line1.Width = 10.1375!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.1375!
        Me.Line1.Y1 = 0.5902778!
        Me.Line1.Y2 = 0.5902778!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9840278!
        Me.Line2.Width = 10.1375!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.1375!
        Me.Line2.Y1 = 0.9840278!
        Me.Line2.Y2 = 0.9840278!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2951389!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 10pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 10.1375!
        '
        'lblOkrsek
        '
        Me.lblOkrsek.ClassName = "Heading2"
        Me.lblOkrsek.Height = 0.1972222!
        Me.lblOkrsek.HyperLink = Nothing
        Me.lblOkrsek.Left = 8.858334!
        Me.lblOkrsek.Name = "lblOkrsek"
        Me.lblOkrsek.Style = "font-weight: bold"
        Me.lblOkrsek.Tag = "C"
        Me.lblOkrsek.Text = "Okrsek"
        Me.lblOkrsek.Top = 0.6888889!
        Me.lblOkrsek.Width = 1.279167!
        '
        'Label8
        '
        Me.Label8.ClassName = "Heading2"
        Me.Label8.Height = 0.1972222!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.381945!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Jednací číslo"
        Me.Label8.Top = 0.6888889!
        Me.Label8.Width = 1.377778!
        '
        'Label9
        '
        Me.Label9.ClassName = "Heading2"
        Me.Label9.Height = 0.1972222!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 6.594444!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-weight: bold; text-align: right"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Os. číslo"
        Me.Label9.Top = 0.6888889!
        Me.Label9.Width = 0.6888889!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'grpTyp
        '
        Me.grpTyp.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTyp})
        Me.grpTyp.DataField = "TYPSLOVY"
        Me.grpTyp.Height = 0.1979167!
        Me.grpTyp.Name = "grpTyp"
        '
        'txtTyp
        '
        Me.txtTyp.DataField = "TYPSLOVY"
        Me.txtTyp.Height = 0.1965278!
        Me.txtTyp.Left = 0.0!
        Me.txtTyp.Name = "txtTyp"
        Me.txtTyp.Style = "font-weight: bold"
        Me.txtTyp.Text = Nothing
        Me.txtTyp.Top = 0.0!
        Me.txtTyp.Width = 1.870079!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.1979167!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 7.811028!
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
        Me.lblZapati.Width = 2.56378!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.165354!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 5.51181!
        '
        'rptNoviUkonceni
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7875!
        Me.PageSettings.Margins.Right = 0.7875!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 10.11458!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.grpTyp)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "DZAHAJENI", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: normal; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading3", "Normal"))
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtULICE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCJEDNACI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkrsek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtULICE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCJEDNACI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblOkrsek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents grpTyp As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtTyp As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
