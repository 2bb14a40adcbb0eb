''' <summary>
''' Subreport with a single Detail section that prints one row per record, binding NAZEV and the
''' numeric columns POCETX, CENAX and CELKEMX, and that clears the inherited
''' muzuBarvitRadkyZprincipu flag when the run starts.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptRekapitulaceStvrzenekSub
    Inherits clsWelberioReport

    Public Sub New()
        ' The base constructor runs first so the inherited report exists before
        ' InitializeComponent adds sections and style rules.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#Region "ActiveReport Designer generated code"

    ''' <summary>
    ''' Only section added to Sections, so every record produces one 0.1965278-inch row.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptRekapitulaceStvrzenekSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field9, Me.Field10, Me.Field11, Me.Field12})
        Me.Detail.Height = 0.1965278!
        Me.Detail.Name = "Detail"
        '
        'Field9
        '
        Me.Field9.DataField = "NAZEV"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 0!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "font-size: 9pt; text-align: left"
        Me.Field9.Text = "NAZEV"
        Me.Field9.Top = 0!
        Me.Field9.Width = 2.75625!
        '
        'Field10
        '
        Me.Field10.DataField = "POCETX"
        Me.Field10.Height = 0.1965278!
        Me.Field10.Left = 2.75625!
        Me.Field10.Name = "Field10"
        Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
        Me.Field10.Style = "font-size: 9pt; text-align: right"
        Me.Field10.Text = "POCETX"
        Me.Field10.Top = 0!
        Me.Field10.Width = 0.4923611!
        '
        'Field11
        '
        Me.Field11.DataField = "CENAX"
        Me.Field11.Height = 0.1965278!
        Me.Field11.Left = 3.248611!
        Me.Field11.Name = "Field11"
        Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
        Me.Field11.Style = "font-size: 9pt; text-align: right"
        Me.Field11.Text = "CENAX"
        Me.Field11.Top = 0!
        Me.Field11.Width = 0.7868056!
        '
        'Field12
        '
        Me.Field12.DataField = "CELKEMX"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 4.035417!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Style = "font-size: 9pt; text-align: right"
        Me.Field12.Text = "CELKEMX"
        Me.Field12.Top = 0!
        Me.Field12.Width = 0.9847222!
        '
        'rptRekapitulaceStvrzenekSub
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 5.020139!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Columns abut: each Left is the previous Left plus Width, e.g. 2.75625 + 0.4923611 =
    ''' 3.248611; the last ends at PrintWidth 5.020139.
    ''' </summary>
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The three numeric boxes take their OutputFormat from the resource file, keyed by control
    ''' name.
    ''' </summary>
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#End Region

    Private Sub rptRekapitulaceStvrzenekSub_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Cleared in ReportStart, before any Detail row is formatted.
        muzuBarvitRadkyZprincipu = False
    End Sub
End Class
