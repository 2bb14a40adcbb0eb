<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSeznamKlientuPodrobny
    Inherits clsWelberioReport

    'Required by the Microsoft ActiveReportsdesigner
    'Do not modify with code editor
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Microsoft ActiveReportsDesigner
    'Do not modify with the code editor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamKlientuPodrobny))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJMENO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtULICE = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPSC = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMESTO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtLEKAR = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtRODNE = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJMENO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtULICE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPSC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMESTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLEKAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRODNE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtJMENO, Me.txtULICE, Me.txtPSC, Me.txtMESTO, Me.txtLEKAR, Me.txtRODNE, Me.Field3, Me.Field4})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Line1, Me.Line2, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12})
        Me.PageHeader.Height = 0.78125!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Příjmení"
        Me.Label1.Top = 0.39375!
        Me.Label1.Width = 1.18125!
        '
        'Label2
        '
        Me.Label2.Height = 0.1965278!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.18125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Jméno"
        Me.Label2.Top = 0.39375!
        Me.Label2.Width = 0.9840278!
        '
        'Label3
        '
        Me.Label3.Height = 0.1965278!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.165278!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Ulice"
        Me.Label3.Top = 0.39375!
        Me.Label3.Width = 1.575!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading1"
        Me.Label4.Height = 0.2951389!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 11pt; font-weight: bold"
        Me.Label4.Text = "Podrobný seznam klientů"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 2.657639!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2951389!
        Me.Line1.Width = 10.23611!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.23611!
        Me.Line1.Y1 = 0.2951389!
        Me.Line1.Y2 = 0.2951389!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.6888889!
        Me.Line2.Width = 10.23611!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.23611!
        Me.Line2.Y1 = 0.6888889!
        Me.Line2.Y2 = 0.6888889!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.740278!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold; text-align: left"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "PSČ"
        Me.Label7.Top = 0.39375!
        Me.Label7.Width = 0.4916667!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.231945!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Město"
        Me.Label8.Top = 0.39375!
        Me.Label8.Width = 1.673611!
        '
        'Label9
        '
        Me.Label9.Height = 0.1965278!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.905556!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-weight: bold"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Lékař"
        Me.Label9.Top = 0.39375!
        Me.Label9.Width = 1.377778!
        '
        'Label10
        '
        Me.Label10.Height = 0.1965278!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 9.252084!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: bold; text-align: right"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Rodné číslo"
        Me.Label10.Top = 0.39375!
        Me.Label10.Width = 0.9840278!
        '
        'Label11
        '
        Me.Label11.Height = 0.1965278!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.283333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-weight: bold"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Pojišťovna"
        Me.Label11.Top = 0.39375!
        Me.Label11.Width = 1.082639!
        '
        'Label12
        '
        Me.Label12.Height = 0.1965278!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.365973!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: right"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Narozen"
        Me.Label12.Top = 0.39375!
        Me.Label12.Width = 0.8861111!
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.DataField = "PRIJMENI"
        Me.txtPRIJMENI.Height = 0.1965278!
        Me.txtPRIJMENI.Left = 0.0!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.Text = "PRIJMENI"
        Me.txtPRIJMENI.Top = 0.0!
        Me.txtPRIJMENI.Width = 1.18125!
        '
        'txtJMENO
        '
        Me.txtJMENO.DataField = "JMENO"
        Me.txtJMENO.Height = 0.1965278!
        Me.txtJMENO.Left = 1.18125!
        Me.txtJMENO.Name = "txtJMENO"
        Me.txtJMENO.Text = "JMENO"
        Me.txtJMENO.Top = 0.0!
        Me.txtJMENO.Width = 0.9840278!
        '
        'txtULICE
        '
        Me.txtULICE.DataField = "ULICE"
        Me.txtULICE.Height = 0.1965278!
        Me.txtULICE.Left = 2.165278!
        Me.txtULICE.Name = "txtULICE"
        Me.txtULICE.Text = "ULICE"
        Me.txtULICE.Top = 0.0!
        Me.txtULICE.Width = 1.575!
        '
        'txtPSC
        '
        Me.txtPSC.DataField = "PSC"
        Me.txtPSC.Height = 0.1965278!
        Me.txtPSC.Left = 3.740278!
        Me.txtPSC.Name = "txtPSC"
        Me.txtPSC.Text = "99999"
        Me.txtPSC.Top = 0.0!
        Me.txtPSC.Width = 0.4916667!
        '
        'txtMESTO
        '
        Me.txtMESTO.CanGrow = False
        Me.txtMESTO.DataField = "MESTO"
        Me.txtMESTO.Height = 0.1965278!
        Me.txtMESTO.Left = 4.231945!
        Me.txtMESTO.Name = "txtMESTO"
        Me.txtMESTO.Text = "MESTO"
        Me.txtMESTO.Top = 0.0!
        Me.txtMESTO.Width = 1.673611!
        '
        'txtLEKAR
        '
        Me.txtLEKAR.DataField = "LEKAR"
        Me.txtLEKAR.Height = 0.1965278!
        Me.txtLEKAR.Left = 5.905556!
        Me.txtLEKAR.Name = "txtLEKAR"
        Me.txtLEKAR.Text = "LEKAR"
        Me.txtLEKAR.Top = 0.0!
        Me.txtLEKAR.Width = 1.377778!
        '
        'txtRODNE
        '
        Me.txtRODNE.DataField = "RODNE"
        Me.txtRODNE.Height = 0.1965278!
        Me.txtRODNE.Left = 9.252084!
        Me.txtRODNE.Name = "txtRODNE"
        Me.txtRODNE.Style = "text-align: right"
        Me.txtRODNE.Text = "8001011234"
        Me.txtRODNE.Top = 0.0!
        Me.txtRODNE.Width = 0.9840278!
        '
        'Field3
        '
        Me.Field3.DataField = "POJISTOVNA"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 7.283333!
        Me.Field3.Name = "Field3"
        Me.Field3.Text = "POJISTOVNA"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 1.082639!
        '
        'Field4
        '
        Me.Field4.DataField = "NAROZENDNE"
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 8.365973!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = Resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "text-align: right"
        Me.Field4.Text = "1.1.1980"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.8861111!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 7.874016!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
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
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.362205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 5.511812!
        '
        'rptSeznamKlientuPodrobny
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.68958!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 10.23958!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(Resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-s" & _
                    "ize-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set:" & _
                    " 238", "Heading1", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJMENO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtULICE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPSC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMESTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLEKAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRODNE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJMENO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtULICE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPSC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMESTO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLEKAR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRODNE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
