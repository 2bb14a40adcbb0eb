<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptKnihaDPS
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCBYTU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTELEFON As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNASTUP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZavislost As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMaPS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKonec As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtPrajmSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptKnihaDPS))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCBYTU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTELEFON = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNASTUP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZavislost = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaPS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKonec = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPrajmSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCBYTU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNASTUP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZavislost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrajmSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtCBYTU, Me.txtTELEFON, Me.txtNASTUP, Me.TextBox1, Me.txtZavislost, Me.txtMaPS, Me.txtKonec})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "PRAJM"
        Me.txtPRAJM.Height = 0.2362205!
        Me.txtPRAJM.Left = 0.0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-family: Arial; font-size: 10pt; ddo-char-set: 238"
        Me.txtPRAJM.Text = "PRAJM"
        Me.txtPRAJM.Top = 0.0!
        Me.txtPRAJM.Width = 1.574803!
        '
        'txtCBYTU
        '
        Me.txtCBYTU.DataField = "CBYTU"
        Me.txtCBYTU.Height = 0.2362205!
        Me.txtCBYTU.Left = 1.653544!
        Me.txtCBYTU.Name = "txtCBYTU"
        Me.txtCBYTU.Style = "font-family: Arial; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtCBYTU.Text = "CBYTU"
        Me.txtCBYTU.Top = 0.0!
        Me.txtCBYTU.Width = 0.472441!
        '
        'txtTELEFON
        '
        Me.txtTELEFON.DataField = "TELEFON"
        Me.txtTELEFON.Height = 0.2362205!
        Me.txtTELEFON.Left = 2.283465!
        Me.txtTELEFON.Name = "txtTELEFON"
        Me.txtTELEFON.Style = "font-family: Arial; font-size: 10pt; text-align: left; ddo-char-set: 238"
        Me.txtTELEFON.Text = Nothing
        Me.txtTELEFON.Top = 0.0!
        Me.txtTELEFON.Width = 0.8858271!
        '
        'txtNASTUP
        '
        Me.txtNASTUP.DataField = "NASTUP"
        Me.txtNASTUP.Height = 0.2362205!
        Me.txtNASTUP.Left = 7.677167!
        Me.txtNASTUP.Name = "txtNASTUP"
        Me.txtNASTUP.OutputFormat = resources.GetString("txtNASTUP.OutputFormat")
        Me.txtNASTUP.Style = "font-family: Arial; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtNASTUP.Text = "NASTUP"
        Me.txtNASTUP.Top = 0.0!
        Me.txtNASTUP.Width = 1.082677!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "MOBIL"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 3.307087!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: Arial; font-size: 10pt; text-align: left; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.8858271!
        '
        'txtZavislost
        '
        Me.txtZavislost.Height = 0.2362205!
        Me.txtZavislost.Left = 4.330709!
        Me.txtZavislost.Name = "txtZavislost"
        Me.txtZavislost.Style = "font-family: Arial; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtZavislost.Text = "ZAVISLOST"
        Me.txtZavislost.Top = 0.0!
        Me.txtZavislost.Width = 1.653544!
        '
        'txtMaPS
        '
        Me.txtMaPS.Height = 0.2362205!
        Me.txtMaPS.Left = 6.062993!
        Me.txtMaPS.Name = "txtMaPS"
        Me.txtMaPS.Style = "font-family: Arial; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtMaPS.Text = "ZAVISLOST"
        Me.txtMaPS.Top = 0.0!
        Me.txtMaPS.Width = 1.259842!
        '
        'txtKonec
        '
        Me.txtKonec.DataField = "KONEC"
        Me.txtKonec.Height = 0.2362205!
        Me.txtKonec.Left = 8.924014!
        Me.txtKonec.Name = "txtKonec"
        Me.txtKonec.OutputFormat = resources.GetString("txtKonec.OutputFormat")
        Me.txtKonec.Style = "font-family: Arial; font-size: 10pt; text-align: right; ddo-char-set: 238"
        Me.txtKonec.Text = "NASTUP"
        Me.txtKonec.Top = 0.0!
        Me.txtKonec.Width = 1.082677!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.txtPrajmSum, Me.Label10})
        Me.ReportFooter.Height = 0.3196851!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.23611!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.23611!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'txtPrajmSum
        '
        Me.txtPrajmSum.DataField = "PRAJM"
        Me.txtPrajmSum.Height = 0.2362205!
        Me.txtPrajmSum.Left = 2.283465!
        Me.txtPrajmSum.Name = "txtPrajmSum"
        Me.txtPrajmSum.Style = "font-family: Arial; font-size: 10pt; ddo-char-set: 238"
        Me.txtPrajmSum.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtPrajmSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtPrajmSum.Text = "PRAJM"
        Me.txtPrajmSum.Top = 0.08346459!
        Me.txtPrajmSum.Width = 1.574803!
        '
        'Label10
        '
        Me.Label10.Height = 0.2362205!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem obyvatel DPS:"
        Me.Label10.Top = 0.08346459!
        Me.Label10.Width = 2.125984!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label3, Me.Label4, Me.Line1, Me.Line2, Me.Label9, Me.Label12, Me.Label13, Me.Label2, Me.Label7, Me.Label8})
        Me.PageHeader.Height = 0.7291667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Příjmení a jméno"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.476389!
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.574803!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Č. bytu"
        Me.Label3.Top = 0.3937007!
        Me.Label3.Width = 0.5511812!
        '
        'Label4
        '
        Me.Label4.Height = 0.2951389!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 11pt; font-weight: bold"
        Me.Label4.Text = "Kniha DPS"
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
        'Label9
        '
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.307087!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Mobil"
        Me.Label9.Top = 0.3937007!
        Me.Label9.Width = 0.8661417!
        '
        'Label12
        '
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.283465!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Telefon"
        Me.Label12.Top = 0.3937007!
        Me.Label12.Width = 0.8858271!
        '
        'Label13
        '
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.677167!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Bydlí od"
        Me.Label13.Top = 0.3937007!
        Me.Label13.Width = 1.082639!
        '
        'Label2
        '
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.330709!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Stupeň závislosti"
        Me.Label2.Top = 0.3937007!
        Me.Label2.Width = 1.653544!
        '
        'Label7
        '
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.062993!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Zavedená PS?"
        Me.Label7.Top = 0.3937007!
        Me.Label7.Width = 1.259842!
        '
        'Label8
        '
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.924014!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Bydlí do"
        Me.Label8.Top = 0.3937007!
        Me.Label8.Width = 1.082639!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblZapati, Me.ReportInfo3, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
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
        Me.ReportInfo3.Width = 5.386614!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 7.748819!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.362205!
        '
        'rptKnihaDPS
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
        Me.PageSettings.PaperWidth = 8.266666!
        Me.PrintWidth = 10.11111!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set: 238", "Heading1", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCBYTU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNASTUP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZavislost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrajmSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
