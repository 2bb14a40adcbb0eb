Imports System.Collections.Generic
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports PELVALIX.clsFiltrReportu
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Section report listing receipts, one shaded row per record, with grand totals in the group
''' footer and a row count in the report footer. Its designer OleDB source has an empty connection
''' string and SQL, so it carries no query of its own.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSeznamStvrzenek
	Inherits clsSeznamStvrzenekBase
	Implements ICloneable

	''' <summary>
	''' Shading flag for the next detail row: False gives white, True gives grey.
	''' </summary>
	Dim sudaLicha As Boolean

	''' <summary>
	''' The base constructor runs first and keeps ComboboxData and okrsek, which ReportStart reads
	''' for the header.
	''' </summary>
	Public Sub New(ByVal ComboboxData As KeyValuePair(Of Integer, String), ByVal okrsek As String)
		' The base constructor call must be the first statement, so ComboboxData and okrsek are in
		' place before InitializeComponent builds the sections; nothing in InitializeComponent
		' reads them, and they are used only later in ReportStart.
		MyBase.New(ComboboxData, okrsek)

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

	End Sub

	''' <summary>
	''' ReportStart runs once per run, before any section is formatted, so lblFiltr already holds
	''' its final text when the first page header prints; its designer text is only a placeholder.
	''' </summary>
	Private Sub rptSeznamStvrzenek_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		' Reset on every run so the first row is always white, even when the same instance is run
		' again.
		sudaLicha = False

		' With no filter name the format skips {0}. The value is still passed but ignored, so the
		' header starts with the period.
		If String.IsNullOrEmpty(Me.ComboboxData.Value) Then
			' IsNullOrEmpty also takes this branch when Value is Nothing, as in a default
			' KeyValuePair, so an unset filter gives the same header as an empty name: "období od
			' <DatumOd> do <DatumDo>, <okrsek>".
			Me.lblFiltr.Text = String.Format("období od {1:d} do {2:d}, {3}", _
				Me.ComboboxData.Value, Me.DatumOd, Me.DatumDo, Me.okrsek)
		Else
			' {1:d} and {2:d} use the current culture's short date pattern.
			Me.lblFiltr.Text = String.Format("{0}, období od {1:d} do {2:d}, {3}", _
				Me.ComboboxData.Value, Me.DatumOd, Me.DatumDo, Me.okrsek)
		End If
	End Sub

	''' <summary>
	''' Handles one detail record at a time. Since sudaLicha is reset only in ReportStart and not
	''' per page, the alternation carries over page breaks instead of restarting with white on each
	''' page.
	''' </summary>
	Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
		' The colour is set before the flag flips, so rows go white, grey, white, and so on.
		If sudaLicha = True Then
			' The section is looked up by the name "Detail" given in InitializeComponent, so
			' renaming it there would break this lookup.
			Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
		Else
			' White must be set explicitly because BackColor stays on the one section object
			' between records; without this branch every row after the first grey one would stay
			' grey.
			Me.Sections("Detail").BackColor = System.Drawing.Color.White
		End If
		sudaLicha = Not (sudaLicha)
	End Sub

	''' <summary>
	''' The constructor receives only ComboboxData and okrsek. The clone's shading starts fresh
	''' because ReportStart resets it.
	''' </summary>
	Function Clone() As Object Implements System.ICloneable.Clone
		' The clone gets a fresh layout from its own InitializeComponent call, so control changes
		' made on this instance at runtime are not carried over.
		Return New rptSeznamStvrzenek(Me.ComboboxData, Me.okrsek)
	End Function

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamStvrzenek))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtCislo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
		Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtOSCIS, Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.Field13, Me.txtCislo})
		Me.Detail.Height = 0.2361111!
		Me.Detail.Name = "Detail"
		'
		'txtPRIJMENI
		'
		Me.txtPRIJMENI.DataField = "PRAJM"
		Me.txtPRIJMENI.Height = 0.2362205!
		Me.txtPRIJMENI.Left = 0!
		Me.txtPRIJMENI.Name = "txtPRIJMENI"
		Me.txtPRIJMENI.Style = "font-size: 9pt; vertical-align: middle"
		Me.txtPRIJMENI.Text = "PRIJMENI"
		Me.txtPRIJMENI.Top = 0!
		Me.txtPRIJMENI.Width = 1.417323!
		'
		'txtOSCIS
		'
		Me.txtOSCIS.DataField = "OSCIS"
		Me.txtOSCIS.Height = 0.2362205!
		Me.txtOSCIS.Left = 1.968504!
		Me.txtOSCIS.Name = "txtOSCIS"
		Me.txtOSCIS.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.txtOSCIS.Text = "OSCIS"
		Me.txtOSCIS.Top = 0!
		Me.txtOSCIS.Width = 0.7086611!
		'
		'Field9
		'
		Me.Field9.DataField = "STRAVNE"
		Me.Field9.Height = 0.2362205!
		Me.Field9.Left = 2.677165!
		Me.Field9.Name = "Field9"
		Me.Field9.OutputFormat = resources.GetString("Field9.OutputFormat")
		Me.Field9.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.Field9.Text = "STRAVNE"
		Me.Field9.Top = 0!
		Me.Field9.Width = 0.7874014!
		'
		'Field10
		'
		Me.Field10.DataField = "UKONY"
		Me.Field10.Height = 0.2362205!
		Me.Field10.Left = 3.464567!
		Me.Field10.Name = "Field10"
		Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
		Me.Field10.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.Field10.Text = "UKONY"
		Me.Field10.Top = 0!
		Me.Field10.Width = 0.8661417!
		'
		'Field11
		'
		Me.Field11.DataField = "CELKEM"
		Me.Field11.Height = 0.2362205!
		Me.Field11.Left = 4.330709!
		Me.Field11.Name = "Field11"
		Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
		Me.Field11.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.Field11.Text = "CELKEM"
		Me.Field11.Top = 0!
		Me.Field11.Width = 0.8661417!
		'
		'Field12
		'
		Me.Field12.DataField = "ZAOKR"
		Me.Field12.Height = 0.2362205!
		Me.Field12.Left = 5.19685!
		Me.Field12.Name = "Field12"
		Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
		Me.Field12.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.Field12.Text = "ZAOKR"
		Me.Field12.Top = 0!
		Me.Field12.Width = 0.7874014!
		'
		'Field13
		'
		Me.Field13.DataField = "POZAOKR"
		Me.Field13.Height = 0.2362205!
		Me.Field13.Left = 5.984252!
		Me.Field13.Name = "Field13"
		Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
		Me.Field13.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
		Me.Field13.Text = "POZAOKR"
		Me.Field13.Top = 0!
		Me.Field13.Width = 1.102362!
		'
		'txtCislo
		'
		Me.txtCislo.Height = 0.2362205!
		Me.txtCislo.Left = 1.417323!
		Me.txtCislo.Name = "txtCislo"
		Me.txtCislo.Style = "font-size: 9pt; vertical-align: middle"
		Me.txtCislo.Text = Nothing
		Me.txtCislo.Top = 0!
		Me.txtCislo.Width = 0.5511812!
		'
		'ReportHeader
		'
		Me.ReportHeader.Height = 0.0!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'ReportFooter
		'
		Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
		Me.ReportFooter.Height = 0.2917323!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "PRAJM"
		Me.TextBox1.Height = 0.2362205!
		Me.TextBox1.Left = 0!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle"
		Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
		Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.TextBox1.Text = "PRIJMENI"
		Me.TextBox1.Top = 0.05551181!
		Me.TextBox1.Width = 1.417323!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.lblFiltr})
		Me.PageHeader.Height = 1.134722!
		Me.PageHeader.Name = "PageHeader"
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading2"
		Me.Label1.Height = 0.2362205!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" & " ddo-char-set: 238"
		Me.Label1.Tag = "C"
		Me.Label1.Text = "Klient"
		Me.Label1.Top = 0.7874014!
		Me.Label1.Width = 1.181102!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 2.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.6888889!
		Me.Line1.Width = 7.086805!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.086805!
		Me.Line1.Y1 = 0.6888889!
		Me.Line1.Y2 = 0.6888889!
		'
		'lblNadpis
		'
		Me.lblNadpis.ClassName = "Heading1"
		Me.lblNadpis.Height = 0.2951389!
		Me.lblNadpis.HyperLink = Nothing
		Me.lblNadpis.Left = 0!
		Me.lblNadpis.Name = "lblNadpis"
		Me.lblNadpis.Style = "font-family: Arial; font-size: 12.75pt"
		Me.lblNadpis.Text = "Seznam dokladů"
		Me.lblNadpis.Top = 0!
		Me.lblNadpis.Width = 6.004167!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1.0!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 1.082639!
		Me.Line2.Width = 7.086805!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 7.086805!
		Me.Line2.Y1 = 1.082639!
		Me.Line2.Y2 = 1.082639!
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
		'Label15
		'
		Me.Label15.ClassName = "Heading2"
		Me.Label15.Height = 0.2362205!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 2.047244!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label15.Tag = "C"
		Me.Label15.Text = "Os. číslo"
		Me.Label15.Top = 0.7874014!
		Me.Label15.Width = 0.6299213!
		'
		'Label16
		'
		Me.Label16.ClassName = "Heading2"
		Me.Label16.Height = 0.2362205!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 2.677165!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label16.Tag = "C"
		Me.Label16.Text = "Stravné"
		Me.Label16.Top = 0.7874014!
		Me.Label16.Width = 0.7874014!
		'
		'Label17
		'
		Me.Label17.ClassName = "Heading2"
		Me.Label17.Height = 0.2362205!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 3.464567!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label17.Tag = "C"
		Me.Label17.Text = "Úkony"
		Me.Label17.Top = 0.7874014!
		Me.Label17.Width = 0.8661417!
		'
		'Label18
		'
		Me.Label18.ClassName = "Heading2"
		Me.Label18.Height = 0.2362205!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 4.330709!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label18.Tag = "C"
		Me.Label18.Text = "Celkem"
		Me.Label18.Top = 0.7874014!
		Me.Label18.Width = 0.8661417!
		'
		'Label19
		'
		Me.Label19.ClassName = "Heading2"
		Me.Label19.Height = 0.2362205!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 5.19685!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label19.Tag = "C"
		Me.Label19.Text = "Zaokr."
		Me.Label19.Top = 0.7874014!
		Me.Label19.Width = 0.7874014!
		'
		'Label20
		'
		Me.Label20.ClassName = "Heading2"
		Me.Label20.Height = 0.2362205!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 5.984252!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & "ical-align: middle; ddo-char-set: 238"
		Me.Label20.Tag = "C"
		Me.Label20.Text = "Vč. zaokr."
		Me.Label20.Top = 0.7874014!
		Me.Label20.Width = 1.102362!
		'
		'lblFiltr
		'
		Me.lblFiltr.Height = 0.1965278!
		Me.lblFiltr.HyperLink = Nothing
		Me.lblFiltr.Left = 0!
		Me.lblFiltr.Name = "lblFiltr"
		Me.lblFiltr.Style = ""
		Me.lblFiltr.Text = "Label21"
		Me.lblFiltr.Top = 0.39375!
		Me.lblFiltr.Width = 6.988194!
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
		Me.PageFooter.Height = 0.1574803!
		Me.PageFooter.Name = "PageFooter"
		'
		'ReportInfo1
		'
		Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
		Me.ReportInfo1.Height = 0.1574803!
		Me.ReportInfo1.Left = 4.72126!
		Me.ReportInfo1.Name = "ReportInfo1"
		Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
		Me.ReportInfo1.Top = 0!
		Me.ReportInfo1.Width = 2.362205!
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
		'ReportInfo2
		'
		Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
		Me.ReportInfo2.Height = 0.1574803!
		Me.ReportInfo2.Left = 2.362205!
		Me.ReportInfo2.Name = "ReportInfo2"
		Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
		Me.ReportInfo2.Top = 0!
		Me.ReportInfo2.Width = 2.359055!
		'
		'GroupHeader
		'
		Me.GroupHeader.Height = 0.0!
		Me.GroupHeader.Name = "GroupHeader"
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field14, Me.Field15, Me.Field16, Me.Field17, Me.Field18, Me.Line3, Me.Label21})
		Me.GroupFooter1.Height = 0.4375!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Field14
		'
		Me.Field14.DataField = "STRAVNE"
		Me.Field14.Height = 0.2362205!
		Me.Field14.Left = 2.677165!
		Me.Field14.Name = "Field14"
		Me.Field14.OutputFormat = resources.GetString("Field14.OutputFormat")
		Me.Field14.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
		Me.Field14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field14.Text = "STRAVNE"
		Me.Field14.Top = 0.07874014!
		Me.Field14.Width = 0.7874014!
		'
		'Field15
		'
		Me.Field15.DataField = "UKONY"
		Me.Field15.Height = 0.2362205!
		Me.Field15.Left = 3.464567!
		Me.Field15.Name = "Field15"
		Me.Field15.OutputFormat = resources.GetString("Field15.OutputFormat")
		Me.Field15.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
		Me.Field15.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field15.Text = "UKONY"
		Me.Field15.Top = 0.07874014!
		Me.Field15.Width = 0.8661417!
		'
		'Field16
		'
		Me.Field16.DataField = "CELKEM"
		Me.Field16.Height = 0.2362205!
		Me.Field16.Left = 4.330709!
		Me.Field16.Name = "Field16"
		Me.Field16.OutputFormat = resources.GetString("Field16.OutputFormat")
		Me.Field16.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
		Me.Field16.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field16.Text = "CELKEM"
		Me.Field16.Top = 0.07874014!
		Me.Field16.Width = 0.8661417!
		'
		'Field17
		'
		Me.Field17.DataField = "ZAOKR"
		Me.Field17.Height = 0.2362205!
		Me.Field17.Left = 5.19685!
		Me.Field17.Name = "Field17"
		Me.Field17.OutputFormat = resources.GetString("Field17.OutputFormat")
		Me.Field17.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
		Me.Field17.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field17.Text = "ZAOKR"
		Me.Field17.Top = 0.07874014!
		Me.Field17.Width = 0.7874014!
		'
		'Field18
		'
		Me.Field18.DataField = "POZAOKR"
		Me.Field18.Height = 0.2362205!
		Me.Field18.Left = 5.984252!
		Me.Field18.Name = "Field18"
		Me.Field18.OutputFormat = resources.GetString("Field18.OutputFormat")
		Me.Field18.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
		Me.Field18.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Field18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
		Me.Field18.Text = "POZAOKR"
		Me.Field18.Top = 0.07874014!
		Me.Field18.Width = 1.102362!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0!
		Me.Line3.Width = 7.086805!
		Me.Line3.X1 = 0!
		Me.Line3.X2 = 7.086805!
		Me.Line3.Y1 = 0!
		Me.Line3.Y2 = 0!
		'
		'Label21
		'
		Me.Label21.ClassName = "Heading2"
		Me.Label21.Height = 0.2362205!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 0!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" & " ddo-char-set: 238"
		Me.Label21.Tag = "C"
		Me.Label21.Text = "Celkem"
		Me.Label21.Top = 0.07874014!
		Me.Label21.Width = 1.181102!
		'
		'rptSeznamStvrzenek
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
		Me.PrintWidth = 7.083465!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & "t-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fon" & "t-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & "t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
		CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

	''' <summary>
	''' WithEvents on Detail is what lets the Handles Detail.Format clause bind Detail_Format.
	''' </summary>
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtCislo As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	''' <summary>
	''' Counts PRAJM as a grand total over the whole report, so the report footer shows how many
	''' records were listed.
	''' </summary>
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' ReportStart sets this on every run, overwriting the designer text.
	''' </summary>
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	''' <summary>
	''' Field14 to Field18 sum STRAVNE, UKONY, CELKEM, ZAOKR and POZAOKR as grand totals, sharing
	''' Left and Width with Field9 to Field13 so each total sits under its column.
	''' </summary>
	Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	''' <summary>
	''' ReportInfo2 uses the fixed pattern d.M.yyyy H:mm, so the run time prints the same in every
	''' culture, unlike the culture-dependent {1:d} dates in lblFiltr.
	''' </summary>
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
