Imports GrapeCity.ActiveReports

''' <summary>
''' Detail text boxes bind by field name, so the data source must supply the columns Agenda, Jméno,
''' Popis, Velikost (kB) and Datum vložení exactly as spelled.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptDokumentyObdobi
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    ''' <summary>
    ''' Builds every section and control through InitializeComponent, so lblNadpis exists before the
    ''' ReportStart handler overwrites its text; skipping that call would leave the handler writing
    ''' to Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds no resources of its own and only forwards to the base report, which owns the sections
    ''' and controls.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptDokumentyObdobi))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox14, Me.TextBox15, Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.Detail.Height = 0.2000002!
        Me.Detail.Name = "Detail"
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "Agenda"
        Me.TextBox14.Height = 0.2!
        Me.TextBox14.Left = 0.0!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox14.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox14.Text = Nothing
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 0.9657479!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "Jméno"
        Me.TextBox15.Height = 0.2000002!
        Me.TextBox15.Left = 0.9657479!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox15.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox15.Text = Nothing
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 1.500394!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Popis"
        Me.TextBox1.Height = 0.2000002!
        Me.TextBox1.Left = 2.466142!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.785826!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Datum vložení"
        Me.TextBox2.Height = 0.2000002!
        Me.TextBox2.Left = 6.134646!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 238"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.9519687!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "Velikost (kB)"
        Me.TextBox3.Height = 0.2000002!
        Me.TextBox3.Left = 5.251969!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; ddo-char-set: 238"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.8826778!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.3090551!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.3090551!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Seznam dokumentů v období"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086618!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5})
        Me.PageHeader.Height = 0.2!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Agenda"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.9657479!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.9657479!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Jméno"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.500394!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.466142!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Popis"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 2.785826!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.134646!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-size: 9.75pt; font-weight: bold; text-align: right; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Vloženo"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.9519674!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.251969!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Velikost (kB)"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.8826771!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptDokumentyObdobi
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: n" & _
                    "ormal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#Region "ActiveReports Designer generated fields."
    ''' <summary>
    ''' Detail is a single row 0.2 inch high, so each bound text box prints on one line per record.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox2 (insertion date) sits in the rightmost column at Left 6.134646, with TextBox3
    ''' (size) to its left.
    ''' </summary>
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' Styled by the Heading1 rule, 16pt bold over Normal; its width 7.086618 equals PrintWidth, so
    ''' it spans the whole printable line.
    ''' </summary>
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Each header label shares its Left and Width with one detail text box, so a column change
    ''' needs both edited; for example, Popis starts at 0.9657479 + 1.500394 = 2.466142 and ends
    ''' near 5.251969, where Velikost begins.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
#End Region

    ''' <summary>
    ''' Runs before any section is rendered, so the heading is final before the first page is built.
    ''' </summary>
    Private Sub rptDokumentyObdobi_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart

        ' Overwrites the designer heading text; {0:d} prints the short date pattern of the current
        ' culture.
        Me.lblNadpis.Text = String.Format("Seznam dokumentů v období, {0:d} - {1:d}", Me.DatumOd, Me.DatumDo)

    End Sub

    ''' <summary>
    ''' Returns a freshly initialized report; the period dates and other values of this instance are
    ''' not carried over.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' New runs InitializeComponent again, so the copy gets its own sections and controls
        ' rather than sharing this instance's.
        Dim rptCopy As New rptDokumentyObdobi
        Return rptCopy
    End Function
End Class
