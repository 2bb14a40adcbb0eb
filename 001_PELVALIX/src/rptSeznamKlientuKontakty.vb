Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Rendering

''' <summary>
''' One detail row per client, with that client's contacts subreport below it. Print width fits A4
''' portrait: 8.269 − 2 × 0.590 margins ≈ 7.089 in.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rptSeznamKlientuKontakty
    Inherits clsWelberioReport


    ''' <summary>
    ''' Prints a client list in which each client row shows name, personal number, phone, street and
    ''' city, followed by that client's contacts. The constructor builds the layout and then sets
    ''' the inherited muzuBarvitRadkyZprincipu flag to False. Once per run, the ReportStart handler
    ''' creates the contacts subreport and its data source. For each client row, the Detail.Format
    ''' handler points that same source at the row's ID.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' The detail columns run left to right: name 0–2.218, number 2.218–2.808, phone 2.901–3.983,
    ''' street 4.063–5.781 and city 5.900–7.087 inches. The page-header captions use the same Left
    ''' and Width values, so changing one column means changing both.
    ''' </summary>
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTELEFON As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sits at Top 0.394, below the "Kontakty:" caption at 0.196, and is indented 0.116 in to match
    ''' it. Its Report stays Nothing until ReportStart runs.
    ''' </summary>
    Private WithEvents rptKontakty As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	''' <summary>
	''' The footer is split into three equal 2.362 in cells at Left 0, 2.362 and 4.724. Together
	''' they span 3 × 2.362 ≈ 7.087 in, the full print width.
	''' </summary>
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo


    ''' <summary>
    ''' Adds nothing of its own; the base report does all the disposal.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamKlientuKontakty))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtTELEFON = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.rptKontakty = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtOSCIS, Me.txtTELEFON, Me.rptKontakty, Me.Label12, Me.Line3, Me.TextBox1, Me.TextBox2})
		Me.Detail.Height = 0.7395833!
		Me.Detail.Name = "Detail"
		'
		'txtPRIJMENI
		'
		Me.txtPRIJMENI.DataField = "PRAJM"
		Me.txtPRIJMENI.Height = 0.1965278!
		Me.txtPRIJMENI.Left = 0!
		Me.txtPRIJMENI.Name = "txtPRIJMENI"
		Me.txtPRIJMENI.Style = "font-weight: bold"
		Me.txtPRIJMENI.Text = "PRAJM"
		Me.txtPRIJMENI.Top = 0!
		Me.txtPRIJMENI.Width = 2.218111!
		'
		'txtOSCIS
		'
		Me.txtOSCIS.DataField = "OSCIS"
		Me.txtOSCIS.Height = 0.1965278!
		Me.txtOSCIS.Left = 2.218111!
		Me.txtOSCIS.Name = "txtOSCIS"
		Me.txtOSCIS.Style = "text-align: right"
		Me.txtOSCIS.Text = "OSCIS"
		Me.txtOSCIS.Top = 0!
		Me.txtOSCIS.Width = 0.5902778!
		'
		'txtTELEFON
		'
		Me.txtTELEFON.DataField = "TELEFON"
		Me.txtTELEFON.Height = 0.1965278!
		Me.txtTELEFON.Left = 2.900787!
		Me.txtTELEFON.Name = "txtTELEFON"
		Me.txtTELEFON.Style = "text-align: left"
		Me.txtTELEFON.Text = "TELEFON"
		Me.txtTELEFON.Top = 0!
		Me.txtTELEFON.Width = 1.082639!
		'
		'rptKontakty
		'
		Me.rptKontakty.CloseBorder = False
		Me.rptKontakty.Height = 0.2074803!
		Me.rptKontakty.Left = 0.1157481!
		Me.rptKontakty.Name = "rptKontakty"
		Me.rptKontakty.Report = Nothing
		Me.rptKontakty.ReportName = "rptKontakty"
		Me.rptKontakty.Top = 0.3937007!
		Me.rptKontakty.Width = 6.971167!
		'
		'Label12
		'
		Me.Label12.Height = 0.1972222!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 0.1157481!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "text-align: left; ddo-char-set: 238"
		Me.Label12.Tag = "C"
		Me.Label12.Text = "Kontakty:"
		Me.Label12.Top = 0.1964567!
		Me.Label12.Width = 0.7875!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0.0007874013!
		Me.Line3.LineWeight = 1!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0.7086611!
		Me.Line3.Width = 7.086803!
		Me.Line3.X1 = 0.0007874013!
		Me.Line3.X2 = 7.08759!
		Me.Line3.Y1 = 0.7086611!
		Me.Line3.Y2 = 0.7086611!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "ULICE"
		Me.TextBox1.Height = 0.1965278!
		Me.TextBox1.Left = 4.062599!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "text-align: left"
		Me.TextBox1.Text = "ULICE"
		Me.TextBox1.Top = 0!
		Me.TextBox1.Width = 1.71811!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "MESTO"
		Me.TextBox2.Height = 0.1965278!
		Me.TextBox2.Left = 5.900394!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "text-align: left"
		Me.TextBox2.Text = "MESTO"
		Me.TextBox2.Top = 0!
		Me.TextBox2.Width = 1.187008!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0!
		Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.Label4, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label13})
		Me.PageHeader.Height = 0.7326389!
		Me.PageHeader.Name = "PageHeader"
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.1965278!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Příjmení a jméno"
		Me.Label1.Top = 0.39375!
		Me.Label1.Width = 1.520079!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 2!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.2951389!
		Me.Line1.Width = 7.086805!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.086805!
		Me.Line1.Y1 = 0.2951389!
		Me.Line1.Y2 = 0.2951389!
		'
		'Label2
		'
		Me.Label2.ClassName = "Heading1"
		Me.Label2.Height = 0.2951389!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = ""
		Me.Label2.Text = "Seznam klientů"
		Me.Label2.Top = 0!
		Me.Label2.Width = 2.559028!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.6888889!
		Me.Line2.Width = 7.086805!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.086805!
		Me.Line2.Y1 = 0.6888889!
		Me.Line2.Y2 = 0.6888889!
		'
		'Label4
		'
		Me.Label4.ClassName = "Heading2"
		Me.Label4.Height = 0.1965278!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 2.218111!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
		Me.Label4.Tag = "C"
		Me.Label4.Text = "Os. č."
		Me.Label4.Top = 0.3937007!
		Me.Label4.Width = 0.5902778!
		'
		'Label5
		'
		Me.Label5.ClassName = "Heading2"
		Me.Label5.Height = 0.1965278!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 2.900787!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
		Me.Label5.Tag = "C"
		Me.Label5.Text = "Telefon"
		Me.Label5.Top = 0.3937007!
		Me.Label5.Width = 1.082639!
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
		'Label13
		'
		Me.Label13.ClassName = "Heading2"
		Me.Label13.Height = 0.1965278!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 4.062599!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
		Me.Label13.Tag = "C"
		Me.Label13.Text = "Adresa"
		Me.Label13.Top = 0.3937007!
		Me.Label13.Width = 3.024016!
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
        'rptSeznamKlientuKontakty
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
        Me.PrintWidth = 7.08759!
        Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
            "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" & _
            "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
            "et: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
            "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
            "et: 238", "Heading3", "Normal"))
		CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTELEFON, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub


    Public Sub New()
        ' The layout must exist before the flag below is set, so InitializeComponent runs first.
        MyBase.New()
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.muzuBarvitRadkyZprincipu = False
    End Sub


    ''' <summary>
    ''' Wired by Handles MyBase.ReportStart, so the method name does not have to match the class.
    ''' </summary>
    Private Sub rptSeznamKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' The designer leaves the subreport empty, so it is filled here once per run.
        ' Detail_Format reads rptKontakty.Report and needs this to have run first.
        Me.rptKontakty.Report = New rptKontakty
        ' The subreport gets its own data source on the main report's connection; its SQL is set
        ' per client row in Detail_Format.
        Me.rptKontakty.Report.DataSource = GetEmptyDataSource()

    End Sub

    ''' <summary>
    ''' The cast to SqlDBDataSource throws if ReportStart assigned any other source type. The ID is
    ''' appended as text: a DBNull ID leaves the parameter empty, and a Nothing value throws.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Runs before each client row is laid out, so the contacts query is rebuilt from that
        ' row's ID. The main query must return an ID column.
        CType(Me.rptKontakty.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = "execute spKontakt @KlientID=" & Me.Fields("ID").Value.ToString()

    End Sub
End Class
