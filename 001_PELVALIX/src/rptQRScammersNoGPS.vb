Imports System.ComponentModel
Imports GrapeCity.ActiveReports

''' <summary>
''' The data must supply P_ID, P_PRAJM, CAS, K_PRAJM, K_ULICE and U_NAZEV. The connection string and
''' SQL start empty, so the caller supplies the data before running.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptQRScammersNoGPS
	Inherits clsWelberioReport

    ''' <summary>
    ''' Builds an A4 portrait report titled "QR kódy bez pozice GPS" that lists records grouped by
    ''' worker. The constructor only calls InitializeComponent. That method creates the sections and
    ''' controls, binds the text boxes to columns, and adds the sections in print order: report
    ''' header, worker group header, detail, worker group footer, report footer. Each worker group
    ''' prints the name, two rules and column captions, then one detail row per record.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes disposing straight to the base report class without doing anything else.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptQRScammersNoGPS))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCAS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeaderPracovnik = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPracovnik = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooterPracovnik = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtCAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPracovnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCAS, Me.Field9, Me.TextBox1, Me.TextBox2})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtCAS
        '
        Me.txtCAS.DataField = "CAS"
        Me.txtCAS.Height = 0.2362205!
        Me.txtCAS.Left = 0!
        Me.txtCAS.Name = "txtCAS"
        Me.txtCAS.OutputFormat = resources.GetString("txtCAS.OutputFormat")
        Me.txtCAS.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.txtCAS.Text = "CAS"
        Me.txtCAS.Top = 0!
        Me.txtCAS.Width = 1.058!
        '
        'Field9
        '
        Me.Field9.DataField = "K_ULICE"
        Me.Field9.Height = 0.2362205!
        Me.Field9.Left = 2.545!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Field9.Text = "K_ULICE"
        Me.Field9.Top = 2.980232E-08!
        Me.Field9.Width = 1.861!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "K_PRAJM"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 1.108!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "K_PRAJM"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.385!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "U_NAZEV"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 4.457!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.TextBox2.Text = "U_NAZEV"
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 2.63!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2})
        Me.ReportHeader.Height = 0.34375!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label2
        '
        Me.Label2.Height = 0.241!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(5, 0, 1, 0)
        Me.Label2.Style = "color: Brown; font-size: 12pt; font-weight: bold; vertical-align: middle; ddo-ch" & _
            "ar-set: 238; ddo-font-vertical: none"
        Me.Label2.Text = "QR kódy bez pozice GPS"
        Me.Label2.Top = 0!
        Me.Label2.Width = 7.086!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeaderPracovnik
        '
        Me.GroupHeaderPracovnik.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtPracovnik, Me.Line2, Me.Line1, Me.Label4, Me.Label12, Me.Label3, Me.Label10})
        Me.GroupHeaderPracovnik.DataField = "P_ID"
        Me.GroupHeaderPracovnik.Height = 0.5292445!
        Me.GroupHeaderPracovnik.Name = "GroupHeaderPracovnik"
        '
        'Label1
        '
        Me.Label1.Height = 0.1972445!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Pracovník:"
        Me.Label1.Top = 0.042!
        Me.Label1.Width = 0.783!
        '
        'txtPracovnik
        '
        Me.txtPracovnik.DataField = "P_PRAJM"
        Me.txtPracovnik.Height = 0.197!
        Me.txtPracovnik.Left = 0.783!
        Me.txtPracovnik.Name = "txtPracovnik"
        Me.txtPracovnik.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.txtPracovnik.Text = "P_PRAJM"
        Me.txtPracovnik.Top = 0.042!
        Me.txtPracovnik.Width = 1.470472!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.286!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.286!
        Me.Line2.Y2 = 0.286!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972445!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Datum a čas"
        Me.Label4.Top = 0.332!
        Me.Label4.Width = 1.058!
        '
        'Label12
        '
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.545!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Adresa"
        Me.Label12.Top = 0.332!
        Me.Label12.Width = 1.861!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.108!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Klient"
        Me.Label3.Top = 0.332!
        Me.Label3.Width = 1.385!
        '
        'Label10
        '
        Me.Label10.Height = 0.1972222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.457!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Úkon"
        Me.Label10.Top = 0.332!
        Me.Label10.Width = 2.63!
        '
        'GroupFooterPracovnik
        '
        Me.GroupFooterPracovnik.Height = 0.1458333!
        Me.GroupFooterPracovnik.Name = "GroupFooterPracovnik"
        '
        'rptQRScammersNoGPS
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
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeaderPracovnik)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterPracovnik)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-a" & _
                    "djust: inherit; font-stretch: inherit; font-family: ""Calibri""; ddo-char-set: 23" & _
                    "8", "Heading1", "Normal"))

        CType(Me.txtCAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPracovnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The detail band is exactly as tall as its text boxes (0.2362205 in), so the rows print back
    ''' to back.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Each detail box shares Left and Width with its column label in the group header, so move
    ''' both together.
    ''' </summary>
    Private WithEvents txtCAS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' A new group starts whenever P_ID changes, so rows must arrive sorted by P_ID or a worker's
    ''' header repeats.
    ''' </summary>
    Private WithEvents GroupHeaderPracovnik As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPracovnik As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line1 at Y 0 and Line2 at Y 0.286 frame the worker name row, and each spans 7.086805 in.
    ''' That fits inside the print width: 8.268056 in paper minus two 0.5902778 in margins gives
    ''' 7.0875 in.
    ''' </summary>
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The group footer has no controls, so its 0.1458333 in height only adds blank space after
    ''' each worker.
    ''' </summary>
    Private WithEvents GroupFooterPracovnik As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
