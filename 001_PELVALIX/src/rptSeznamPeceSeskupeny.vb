Option Strict Off
Option Explicit On

Imports System.Collections.Generic

''' <summary>
''' Care report grouped by client ID, with a subtotal per client in GroupFooter2 and a grand total
''' in ReportFooter.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSeznamPeceSeskupeny
    Inherits clsWelberioMonthlyReport
    Implements ICloneable

    Private okrsek As String
    ''' <summary>
    ''' True means the next detail row is drawn in Gainsboro.
    ''' </summary>
    Private sudaLicha As Boolean

    ''' <summary>
    ''' The district is used only for the filter caption, so pass Nothing or an empty string when
    ''' there is no district filter.
    ''' </summary>
    Public Sub New(ByVal okrsek As String)
        ' MyBase.New runs before InitializeComponent, so the base class is set up before the
        ' designer builds the sections; okrsek is stored last, but it is only read later, in
        ' ReportStart and Clone.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        Me.okrsek = okrsek
    End Sub

    ''' <summary>
    ''' ReportStart runs once per run, before any section is formatted, so both captions are set
    ''' before the first page header prints.
    ''' </summary>
    Private Sub rptSeznamPeceSeskupeny_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resets the shade flag so a rerun of the same instance also starts on white.
        sudaLicha = False
        ' DatumOd and DatumDo come from the base class, printed as day.month.year without leading
        ' zeros.
        Me.lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
        ' ft starts as an empty string, so with no district the label gets an empty string rather
        ' than Nothing; okrsek "Sever" gives "Okrsek - Sever".
        Dim ft As String = ""
        ' A null or empty district leaves the filter line blank.
        If Not String.IsNullOrEmpty(Me.okrsek) Then ft = "Okrsek - " & Me.okrsek
        Me.lblFiltr.Text = ft
    End Sub

    ''' <summary>
    ''' Shades the row by the flag, then flips it, so rows in a client group go white, grey, white,
    ''' and so on.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' For a client with three rows the flag goes False, True, False, giving White, Gainsboro,
        ' White, and ends True. GroupHeader2_Format sets it back to False, so the next client
        ' still starts white even after an odd count.
        If sudaLicha Then
            ' The section is looked up by the name "Detail" set in InitializeComponent, so
            ' renaming the section in the designer would break this lookup.
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' The flag is flipped after the colour is set, so it decides the next row, not this one.
        sudaLicha = Not sudaLicha
    End Sub

    ''' <summary>
    ''' GroupHeader2 breaks whenever the ID field changes, so each client's first row starts white.
    ''' Rows must arrive sorted by ID, or one client splits into several groups, each with its own
    ''' subtotal.
    ''' </summary>
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format
        ' GroupHeader2 is formatted before its group's first Detail row, so this reset reaches
        ' that row's Detail_Format.
        sudaLicha = False
    End Sub

#Region "Implementace ICloneable"
    ''' <summary>
    ''' The copy is built from the district alone through the public constructor.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The shading flag need not be copied, since ReportStart resets it on every run.
        Clone = New rptSeznamPeceSeskupeny(Me.okrsek)
    End Function
#End Region

  'IMPORTANT:  The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    ' Only defers to the base class; this member belongs to the designer.
    MyBase.Dispose(disposing)
  End Sub
  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamPeceSeskupeny))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.txtNAZEV, Me.Field15})
    Me.Detail.Height = 0.1979167!
    Me.Detail.Name = "Detail"
    '
    'Field9
    '
    Me.Field9.DataField = "NAZEV"
    Me.Field9.Height = 0.1965278!
    Me.Field9.Left = 1.575!
    Me.Field9.Name = "Field9"
    Me.Field9.Text = "NAZEV"
    Me.Field9.Top = 0.0!
    Me.Field9.Width = 3.444444!
    '
    'Field10
    '
    Me.Field10.DataField = "PRUMCENA"
    Me.Field10.Height = 0.1965278!
    Me.Field10.Left = 5.019444!
    Me.Field10.Name = "Field10"
    Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
    Me.Field10.Style = "text-align: right"
    Me.Field10.Text = "PRUMCENA"
    Me.Field10.Top = 0.0!
    Me.Field10.Width = 0.6888889!
    '
    'Field11
    '
    Me.Field11.DataField = "POCETUKONU"
    Me.Field11.Height = 0.1965278!
    Me.Field11.Left = 5.708333!
    Me.Field11.Name = "Field11"
    Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
    Me.Field11.Style = "text-align: right"
    Me.Field11.Text = "POCETUKONU"
    Me.Field11.Top = 0.0!
    Me.Field11.Width = 0.4923611!
    '
    'Field12
    '
    Me.Field12.DataField = "CELKOVACENA"
    Me.Field12.Height = 0.1965278!
    Me.Field12.Left = 6.299305!
    Me.Field12.Name = "Field12"
    Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
    Me.Field12.Style = "text-align: right"
    Me.Field12.Text = "CELKOVACENA"
    Me.Field12.Top = 0.0!
    Me.Field12.Width = 0.7875!
    '
    'txtNAZEV
    '
    Me.txtNAZEV.DataField = "PRAJM"
    Me.txtNAZEV.Height = 0.1965278!
    Me.txtNAZEV.Left = 0.0!
    Me.txtNAZEV.Name = "txtNAZEV"
    Me.txtNAZEV.Text = "PRAJM"
    Me.txtNAZEV.Top = 0.0!
    Me.txtNAZEV.Width = 1.575!
    '
    'Field15
    '
    Me.Field15.DataField = "ID"
    Me.Field15.Height = 0.1965278!
    Me.Field15.Left = 2.657639!
    Me.Field15.Name = "Field15"
    Me.Field15.Text = "ID"
    Me.Field15.Top = 0.0!
    Me.Field15.Visible = False
    Me.Field15.Width = 0.2951389!
    '
    'ReportHeader
    '
    Me.ReportHeader.Height = 0.0!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field14, Me.Label18})
    Me.ReportFooter.Height = 0.1965278!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'Field14
    '
    Me.Field14.DataField = "CELKOVACENA"
    Me.Field14.Height = 0.1965278!
    Me.Field14.Left = 5.905556!
    Me.Field14.Name = "Field14"
    Me.Field14.OutputFormat = resources.GetString("Field14.OutputFormat")
    Me.Field14.Style = "font-weight: bold; text-align: right"
    Me.Field14.SummaryGroup = ""
    Me.Field14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.None
    Me.Field14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.Field14.Text = "CELKOVACENA"
    Me.Field14.Top = 0.0!
    Me.Field14.Width = 1.18125!
    '
    'Label18
    '
    Me.Label18.ClassName = "Heading2"
    Me.Label18.Height = 0.1965278!
    Me.Label18.HyperLink = Nothing
    Me.Label18.Left = 4.330555!
    Me.Label18.Name = "Label18"
    Me.Label18.Style = "text-align: right"
    Me.Label18.Tag = "C"
    Me.Label18.Text = "Za všechny:"
    Me.Label18.Top = 0.0!
    Me.Label18.Width = 1.575!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16})
    Me.PageHeader.Height = 0.90625!
    Me.PageHeader.Name = "PageHeader"
    '
    'Line1
    '
    Me.Line1.Height = 0.0!
    Me.Line1.Left = 0.0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.4923611!
    Me.Line1.Width = 7.086805!
    Me.Line1.X1 = 0.0!
    Me.Line1.X2 = 7.086805!
    Me.Line1.Y1 = 0.4923611!
    Me.Line1.Y2 = 0.4923611!
    '
    'lblNadpis
    '
    Me.lblNadpis.ClassName = "Heading1"
    Me.lblNadpis.Height = 0.2951389!
    Me.lblNadpis.HyperLink = Nothing
    Me.lblNadpis.Left = 0.0!
    Me.lblNadpis.Name = "lblNadpis"
    Me.lblNadpis.Style = ""
    Me.lblNadpis.Text = "Seznam provedené péče"
    Me.lblNadpis.Top = 0.0!
    Me.lblNadpis.Width = 7.083465!
    '
    'Line2
    '
    Me.Line2.Height = 0.0!
    Me.Line2.Left = 0.0!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.8861111!
    Me.Line2.Width = 7.086805!
    Me.Line2.X1 = 0.0!
    Me.Line2.X2 = 7.086805!
    Me.Line2.Y1 = 0.8861111!
    Me.Line2.Y2 = 0.8861111!
    '
    'Field3
    '
    Me.Field3.Height = 0.1965278!
    Me.Field3.Left = 10.23611!
    Me.Field3.Name = "Field3"
    Me.Field3.Style = "text-align: right"
    Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
    Me.Field3.Text = "999"
    Me.Field3.Top = 0.0!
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
    Me.Field4.Top = 0.0!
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
    Me.Label6.Top = 0.0!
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
    Me.Label7.Top = 0.0!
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
    Me.Field5.Top = 0.0!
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
    Me.Field6.Top = 0.0!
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
    Me.Label8.Top = 0.0!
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
    Me.Label9.Top = 0.0!
    Me.Label9.Width = 0.5902778!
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
    'Label12
    '
    Me.Label12.ClassName = "Heading2"
    Me.Label12.Height = 0.1972222!
    Me.Label12.HyperLink = Nothing
    Me.Label12.Left = 0.0!
    Me.Label12.Name = "Label12"
    Me.Label12.Style = ""
    Me.Label12.Tag = "C"
    Me.Label12.Text = "Klient"
    Me.Label12.Top = 0.5902778!
    Me.Label12.Width = 1.575!
    '
    'Label13
    '
    Me.Label13.ClassName = "Heading2"
    Me.Label13.Height = 0.1972222!
    Me.Label13.HyperLink = Nothing
    Me.Label13.Left = 1.575!
    Me.Label13.Name = "Label13"
    Me.Label13.Style = "text-align: left"
    Me.Label13.Tag = "C"
    Me.Label13.Text = "Úkon"
    Me.Label13.Top = 0.5902778!
    Me.Label13.Width = 0.9840278!
    '
    'Label14
    '
    Me.Label14.ClassName = "Heading2"
    Me.Label14.Height = 0.1972222!
    Me.Label14.HyperLink = Nothing
    Me.Label14.Left = 5.019444!
    Me.Label14.Name = "Label14"
    Me.Label14.Style = "text-align: right"
    Me.Label14.Tag = "C"
    Me.Label14.Text = "Cena"
    Me.Label14.Top = 0.5902778!
    Me.Label14.Width = 0.6888889!
    '
    'Label15
    '
    Me.Label15.ClassName = "Heading2"
    Me.Label15.Height = 0.1972222!
    Me.Label15.HyperLink = Nothing
    Me.Label15.Left = 5.708333!
    Me.Label15.Name = "Label15"
    Me.Label15.Style = "text-align: right"
    Me.Label15.Tag = "C"
    Me.Label15.Text = "Počet"
    Me.Label15.Top = 0.5902778!
    Me.Label15.Width = 0.4923611!
    '
    'Label16
    '
    Me.Label16.ClassName = "Heading2"
    Me.Label16.Height = 0.1972222!
    Me.Label16.HyperLink = Nothing
    Me.Label16.Left = 6.299305!
    Me.Label16.Name = "Label16"
    Me.Label16.Style = "text-align: right"
    Me.Label16.Tag = "C"
    Me.Label16.Text = "Celkem"
    Me.Label16.Top = 0.5902778!
    Me.Label16.Width = 0.7875!
    '
    'PageFooter
    '
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
    Me.PageFooter.Height = 0.1574803!
    Me.PageFooter.Name = "PageFooter"
    '
    'GroupHeader2
    '
    Me.GroupHeader2.DataField = "ID"
    Me.GroupHeader2.Height = 0.01041667!
    Me.GroupHeader2.Name = "GroupHeader2"
    '
    'GroupFooter2
    '
    Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field13, Me.Label17})
    Me.GroupFooter2.Height = 0.21875!
    Me.GroupFooter2.Name = "GroupFooter2"
    '
    'Field13
    '
    Me.Field13.DataField = "CELKOVACENA"
    Me.Field13.Height = 0.1965278!
    Me.Field13.Left = 5.905556!
    Me.Field13.Name = "Field13"
    Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
    Me.Field13.Style = "font-weight: bold; text-align: right"
    Me.Field13.SummaryGroup = "GroupHeader2"
    Me.Field13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
    Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
    Me.Field13.Text = "CELKOVACENA"
    Me.Field13.Top = 0.0!
    Me.Field13.Width = 1.18125!
    '
    'Label17
    '
    Me.Label17.ClassName = "Heading2"
    Me.Label17.Height = 0.1965278!
    Me.Label17.HyperLink = Nothing
    Me.Label17.Left = 4.330555!
    Me.Label17.Name = "Label17"
    Me.Label17.Style = "text-align: right"
    Me.Label17.Tag = "C"
    Me.Label17.Text = "Celkem"
    Me.Label17.Top = 0.0!
    Me.Label17.Width = 1.575!
    '
    'ReportInfo1
    '
    Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
    Me.ReportInfo1.Height = 0.1574803!
    Me.ReportInfo1.Left = 4.72126!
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
    Me.ReportInfo2.Width = 2.359055!
    '
    'rptSeznamPeceSeskupeny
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
    Me.PrintWidth = 7.083333!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.GroupHeader2)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooter2)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " &
            "238", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-" &
            "size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " &
            "238", "Heading3", "Normal"))
    CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
  ''' <summary>
  ''' This hidden box is bound to ID, the same field GroupHeader2 breaks on.
  ''' </summary>
  Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  ''' <summary>
  ''' The grand total of CELKOVACENA over every row, printed once in ReportFooter.
  ''' </summary>
  Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  ''' <summary>
  ''' The designer text is always replaced in ReportStart by the dated heading.
  ''' </summary>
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
  ''' <summary>
  ''' Starts as Nothing and gets its text in ReportStart from the district.
  ''' </summary>
  Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  ''' <summary>
  ''' WithEvents lets GroupHeader2_Format bind to this section through Handles. The ID break field
  ''' is set in InitializeComponent.
  ''' </summary>
  Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  ''' <summary>
  ''' Sums CELKOVACENA within one client group and restarts at each GroupHeader2 break; it shows the
  ''' client's subtotal in GroupFooter2.
  ''' </summary>
  Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
