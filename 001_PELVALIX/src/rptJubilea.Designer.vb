<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJubilea
    Inherits clsWelberioReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Microsoft Visual Basic Component Designer
    '
    'Pro úpravy použijte Nástroj pro návrh Microsoft Visual Basic Component Designer. 
    'Neupravujte, prosím, pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptJubilea))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtOKRSEK = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtADRESA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLET = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNAROZENDNE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtOKRSEK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtADRESA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNAROZENDNE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtOKRSEK, Me.txtPRAJM, Me.txtADRESA, Me.txtLET, Me.txtNAROZENDNE})
        Me.Detail.Height = 0.1569444!
        Me.Detail.Name = "Detail"
        '
        'txtOKRSEK
        '
        Me.txtOKRSEK.DataField = "OKRSEK"
        Me.txtOKRSEK.Height = 0.1574803!
        Me.txtOKRSEK.Left = 5.748032!
        Me.txtOKRSEK.Name = "txtOKRSEK"
        Me.txtOKRSEK.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtOKRSEK.Text = "OKRSEK"
        Me.txtOKRSEK.Top = 0!
        Me.txtOKRSEK.Width = 1.338583!
        '
        'txtPRAJM
        '
        Me.txtPRAJM.Height = 0.1574803!
        Me.txtPRAJM.Left = 0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtPRAJM.Text = "PRAJM"
        Me.txtPRAJM.Top = 0!
        Me.txtPRAJM.Width = 1.574803!
        '
        'txtADRESA
        '
        Me.txtADRESA.DataField = "ADRESA"
        Me.txtADRESA.Height = 0.1574803!
        Me.txtADRESA.Left = 1.653544!
        Me.txtADRESA.Name = "txtADRESA"
        Me.txtADRESA.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtADRESA.Text = "ADRESA"
        Me.txtADRESA.Top = 0!
        Me.txtADRESA.Width = 2.598426!
        '
        'txtLET
        '
        Me.txtLET.DataField = "LET"
        Me.txtLET.Height = 0.1574803!
        Me.txtLET.Left = 5.19685!
        Me.txtLET.Name = "txtLET"
        Me.txtLET.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtLET.Text = "LET"
        Me.txtLET.Top = 0!
        Me.txtLET.Width = 0.472441!
        '
        'txtNAROZENDNE
        '
        Me.txtNAROZENDNE.DataField = "NAROZENDNE"
        Me.txtNAROZENDNE.Height = 0.1574803!
        Me.txtNAROZENDNE.Left = 4.330709!
        Me.txtNAROZENDNE.Name = "txtNAROZENDNE"
        Me.txtNAROZENDNE.OutputFormat = resources.GetString("txtNAROZENDNE.OutputFormat")
        Me.txtNAROZENDNE.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtNAROZENDNE.Text = "NAROZENDNE"
        Me.txtNAROZENDNE.Top = 0!
        Me.txtNAROZENDNE.Width = 0.7874014!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCelkem, Me.Line3})
        Me.ReportFooter.Height = 0.4166667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "PRAJM"
        Me.txtCelkem.Height = 0.1965278!
        Me.txtCelkem.Left = 0!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt"
        Me.txtCelkem.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCelkem.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkem.Text = Nothing
        Me.txtCelkem.Top = 0.1681103!
        Me.txtCelkem.Width = 4.184647!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 7.086611!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.086611!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label12, Me.lblFiltr, Me.Label13, Me.Label14})
        Me.PageHeader.Height = 0.8326389!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Klient"
        Me.Label1.Top = 0.5511812!
        Me.Label1.Width = 1.574803!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Jubilea"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 3.766536!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8181104!
        Me.Line2.Width = 7.086611!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.086611!
        Me.Line2.Y1 = 0.8181104!
        Me.Line2.Y2 = 0.8181104!
        '
        'Label5
        '
        Me.Label5.ClassName = "Heading2"
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.653544!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Adresa"
        Me.Label5.Top = 0.5511812!
        Me.Label5.Width = 2.598425!
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0!
        Me.Field3.Width = 0.2951389!
        '
        'Field4
        '
        Me.Field4.Height = 0.1965278!
        Me.Field4.Left = 9.74375!
        Me.Field4.Name = "Field4"
        Me.Field4.Style = "text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field4.Text = "999"
        Me.Field4.Top = 0!
        Me.Field4.Width = 0.2958333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1965278!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 10.03958!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center"
        Me.Label6.Text = "z"
        Me.Label6.Top = 0!
        Me.Label6.Width = 0.1965278!
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.153472!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Text = "Strana"
        Me.Label7.Top = 0!
        Me.Label7.Width = 0.5902778!
        '
        'Field5
        '
        Me.Field5.Height = 0.1965278!
        Me.Field5.Left = 10.23611!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "text-align: right"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field5.Text = "999"
        Me.Field5.Top = 0!
        Me.Field5.Width = 0.2951389!
        '
        'Field6
        '
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 9.74375!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "text-align: right"
        Me.Field6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field6.Text = "999"
        Me.Field6.Top = 0!
        Me.Field6.Width = 0.2958333!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 10.03958!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center"
        Me.Label8.Text = "z"
        Me.Label8.Top = 0!
        Me.Label8.Width = 0.1965278!
        '
        'Label9
        '
        Me.Label9.Height = 0.1965278!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.153472!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: right"
        Me.Label9.Text = "Strana"
        Me.Label9.Top = 0!
        Me.Label9.Width = 0.5902778!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.748032!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Okrsek"
        Me.Label12.Top = 0.5511812!
        Me.Label12.Width = 1.338583!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.086805!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.19685!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Výročí"
        Me.Label13.Top = 0.5511812!
        Me.Label13.Width = 0.472441!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.330709!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Narozen"
        Me.Label14.Top = 0.5511812!
        Me.Label14.Width = 0.7874014!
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
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0!
        Me.lblZapati.Name = "lblZapati"
        Me.lblZapati.Style = "font-size: 8.25pt"
        Me.lblZapati.Text = "Vytvořeno programem ""Pečovatelská služba"""
        Me.lblZapati.Top = 0!
        Me.lblZapati.Width = 2.362205!
        '
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0!
        Me.ReportInfo3.Width = 2.362204!
        '
        'rptJubilea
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
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.0875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" &
            "8", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: normal; font-variant: inherit; font-weight: bold; font-s" &
            "ize: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" &
            "8", "Heading3", "Normal"))
        CType(Me.txtOKRSEK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtADRESA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNAROZENDNE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtOKRSEK As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtADRESA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLET As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNAROZENDNE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
