'''<summary>
'''Summary description for rptKSSBezUkonu.
'''</summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptKSSBezUkonu
    Inherits clsWelberioSeasonReport
	Implements System.ICloneable

	''' <summary>
	''' InitializeComponent builds every section and control and adds them in printing order. Clone
	''' also goes through this constructor, so any setup added here reaches its copies as well.
	''' </summary>
	Public Sub New()
        MyBase.New()

		'This call is required by the ActiveReports Designer.
		InitializeComponent()
        ' Set after MyBase.New and InitializeComponent, so it overrides whatever value those
        ' assigned.
        muzuBarvitRadkyZprincipu = False

    End Sub
    ''' <summary>
    ''' Set only by GroupHeader_Format in this class, and it starts as False like any Boolean field.
    ''' </summary>
    Private sudaLicha As Boolean
	
	#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Only the base Dispose runs, because this class holds no resources of its own beyond the
    ''' designer sections.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' PageHeader and PageFooter have height 0, so nothing repeats on each page. The title sits in
    ''' ReportHeader and prints once.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
         Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptKSSBezUkonu))
         Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
         Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
         Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
         Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
         Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
         Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
         Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
         Me.GroupHeaderKarta = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
         Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
         Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
         Me.CrossSectionBox1 = New GrapeCity.ActiveReports.SectionReportModel.CrossSectionBox
         Me.GroupFooterKarta = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
         Me.GroupHeaderOblast = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
         Me.GroupFooterOblast = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
         Me.GroupHeaderTema = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
         Me.GroupFooterTema = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
         Me.GroupHeaderPotreba = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
         Me.GroupFooterPotreba = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
         CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
         CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
         '
         'PageHeader
         '
         Me.PageHeader.Height = 0!
         Me.PageHeader.Name = "PageHeader"
         '
         'Detail
         '
         Me.Detail.ColumnSpacing = 0!
         Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox5})
         Me.Detail.Height = 0.2!
         Me.Detail.Name = "Detail"
         '
         'TextBox5
         '
         Me.TextBox5.DataField = "DETAIL"
         Me.TextBox5.Height = 0.2!
         Me.TextBox5.Left = 0.6425197!
         Me.TextBox5.Name = "TextBox5"
         Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox5.Style = "font-size: 9.75pt; font-weight: normal; ddo-char-set: 238"
         Me.TextBox5.Text = Nothing
         Me.TextBox5.Top = 0!
         Me.TextBox5.Width = 6.444095!
         '
         'TextBox2
         '
         Me.TextBox2.DataField = "OBLAST"
         Me.TextBox2.Height = 0.2311024!
         Me.TextBox2.Left = 0.05196851!
         Me.TextBox2.Name = "TextBox2"
         Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox2.Style = "font-size: 11.25pt; font-weight: bold; ddo-char-set: 238"
         Me.TextBox2.Text = Nothing
         Me.TextBox2.Top = 0!
         Me.TextBox2.Width = 6.654725!
         '
         'TextBox3
         '
         Me.TextBox3.DataField = "TEMA"
         Me.TextBox3.Height = 0.2311024!
         Me.TextBox3.Left = 0.2488189!
         Me.TextBox3.Name = "TextBox3"
         Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox3.Style = "font-size: 11.25pt; font-style: italic; font-weight: normal; ddo-char-set: 238"
         Me.TextBox3.Text = Nothing
         Me.TextBox3.Top = 0!
         Me.TextBox3.Width = 6.457874!
         '
         'TextBox4
         '
         Me.TextBox4.DataField = "POTREBA"
         Me.TextBox4.Height = 0.2311024!
         Me.TextBox4.Left = 0.4456693!
         Me.TextBox4.Name = "TextBox4"
         Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox4.Style = "font-size: 11.25pt; font-weight: bold; ddo-char-set: 238"
         Me.TextBox4.Text = Nothing
         Me.TextBox4.Top = 0!
         Me.TextBox4.Width = 6.261024!
         '
         'TextBox14
         '
         Me.TextBox14.DataField = "PRAJM"
         Me.TextBox14.Height = 0.2311024!
         Me.TextBox14.Left = 0.7271654!
         Me.TextBox14.Name = "TextBox14"
         Me.TextBox14.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox14.Style = "font-size: 11.25pt; font-weight: normal; ddo-char-set: 238"
         Me.TextBox14.Text = Nothing
         Me.TextBox14.Top = 0.05826772!
         Me.TextBox14.Width = 2.58189!
         '
         'TextBox1
         '
         Me.TextBox1.DataField = "DATUM"
         Me.TextBox1.Height = 0.2311024!
         Me.TextBox1.Left = 4.077953!
         Me.TextBox1.Name = "TextBox1"
         Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
         Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.TextBox1.Style = "font-size: 11.25pt; font-weight: normal; ddo-char-set: 238"
         Me.TextBox1.Text = Nothing
         Me.TextBox1.Top = 0.05826772!
         Me.TextBox1.Width = 1.003937!
         '
         'PageFooter
         '
         Me.PageFooter.Height = 0!
         Me.PageFooter.Name = "PageFooter"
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
         Me.lblNadpis.Left = 0!
         Me.lblNadpis.Name = "lblNadpis"
         Me.lblNadpis.Style = ""
         Me.lblNadpis.Text = "Karty bez přiřazeného úkonu"
         Me.lblNadpis.Top = 0!
         Me.lblNadpis.Width = 10.51181!
         '
         'ReportFooter
         '
         Me.ReportFooter.Height = 0!
         Me.ReportFooter.Name = "ReportFooter"
         '
         'GroupHeaderKarta
         '
         Me.GroupHeaderKarta.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label6, Me.TextBox14, Me.TextBox1, Me.CrossSectionBox1})
         Me.GroupHeaderKarta.DataField = "ID"
         Me.GroupHeaderKarta.Height = 0.3541667!
         Me.GroupHeaderKarta.KeepTogether = True
         Me.GroupHeaderKarta.Name = "GroupHeaderKarta"
         '
         'Label4
         '
         Me.Label4.Height = 0.2311024!
         Me.Label4.HyperLink = Nothing
         Me.Label4.Left = 0.05196851!
         Me.Label4.Name = "Label4"
         Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.Label4.Style = "font-size: 11.25pt; font-weight: bold; text-align: left; ddo-char-set: 238"
         Me.Label4.Tag = "C"
         Me.Label4.Text = "Klient:"
         Me.Label4.Top = 0.05826772!
         Me.Label4.Width = 0.6751969!
         '
         'Label6
         '
         Me.Label6.Height = 0.2311024!
         Me.Label6.HyperLink = Nothing
         Me.Label6.Left = 3.365748!
         Me.Label6.Name = "Label6"
         Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
         Me.Label6.Style = "font-size: 11.25pt; font-weight: bold; text-align: left; ddo-char-set: 238"
         Me.Label6.Tag = "C"
         Me.Label6.Text = "Datum:"
         Me.Label6.Top = 0.05826772!
         Me.Label6.Width = 0.7122048!
         '
         'CrossSectionBox1
         '
         Me.CrossSectionBox1.Bottom = 0!
         Me.CrossSectionBox1.Left = 0!
         Me.CrossSectionBox1.LineWeight = 1.0!
         Me.CrossSectionBox1.Name = "CrossSectionBox1"
         Me.CrossSectionBox1.Right = 7.086614!
         Me.CrossSectionBox1.Top = 0!
         '
         'GroupFooterKarta
         '
         Me.GroupFooterKarta.Height = 0.07291666!
         Me.GroupFooterKarta.Name = "GroupFooterKarta"
         '
         'GroupHeaderOblast
         '
         Me.GroupHeaderOblast.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2})
         Me.GroupHeaderOblast.DataField = "OBLAST"
         Me.GroupHeaderOblast.Height = 0.2311024!
         Me.GroupHeaderOblast.Name = "GroupHeaderOblast"
         '
         'GroupFooterOblast
         '
         Me.GroupFooterOblast.Height = 0!
         Me.GroupFooterOblast.Name = "GroupFooterOblast"
         '
         'GroupHeaderTema
         '
         Me.GroupHeaderTema.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox3})
         Me.GroupHeaderTema.DataField = "TEMA"
         Me.GroupHeaderTema.Height = 0.2311024!
         Me.GroupHeaderTema.Name = "GroupHeaderTema"
         '
         'GroupFooterTema
         '
         Me.GroupFooterTema.Height = 0!
         Me.GroupFooterTema.Name = "GroupFooterTema"
         '
         'GroupHeaderPotreba
         '
         Me.GroupHeaderPotreba.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4})
         Me.GroupHeaderPotreba.DataField = "POTREBA"
         Me.GroupHeaderPotreba.Height = 0.2311024!
         Me.GroupHeaderPotreba.Name = "GroupHeaderPotreba"
         '
         'GroupFooterPotreba
         '
         Me.GroupFooterPotreba.Height = 0!
         Me.GroupFooterPotreba.Name = "GroupFooterPotreba"
         '
         'rptKSSBezUkonu
         '
         Me.MasterReport = False
         Me.PageSettings.DefaultPaperSize = False
         Me.PageSettings.Margins.Bottom = 0.5905512!
         Me.PageSettings.Margins.Left = 0.5905512!
         Me.PageSettings.Margins.Right = 0.5905512!
         Me.PageSettings.Margins.Top = 0.5905512!
         Me.PageSettings.PaperHeight = 11.69291!
         Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
         Me.PageSettings.PaperWidth = 8.267716!
         Me.PrintWidth = 7.086614!
         Me.Sections.Add(Me.ReportHeader)
         Me.Sections.Add(Me.PageHeader)
         Me.Sections.Add(Me.GroupHeaderKarta)
         Me.Sections.Add(Me.GroupHeaderOblast)
         Me.Sections.Add(Me.GroupHeaderTema)
         Me.Sections.Add(Me.GroupHeaderPotreba)
         Me.Sections.Add(Me.Detail)
         Me.Sections.Add(Me.GroupFooterPotreba)
         Me.Sections.Add(Me.GroupFooterTema)
         Me.Sections.Add(Me.GroupFooterOblast)
         Me.Sections.Add(Me.GroupFooterKarta)
         Me.Sections.Add(Me.PageFooter)
         Me.Sections.Add(Me.ReportFooter)
         Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" & _
                     "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
         Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
         Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                     "lic", "Heading2", "Normal"))
         Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
         CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
         CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region
    ''' <summary>
    ''' Each group header's text box is indented about 0.2 in more than the one above it and
    ''' narrowed by the same amount, so the OBLAST, TEMA and POTREBA boxes all end near 6.71 in. For
    ''' example, 0.052 + 6.655 and 0.249 + 6.458 both give 6.707. TextBox5 in Detail starts at 0.643
    ''' and reaches 7.087, which is the PrintWidth.
    ''' </summary>
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its display format is read from the resources under TextBox1.OutputFormat, so changing it
    ''' means editing the resource file, not this class.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Sections are added with GroupHeaderKarta (grouped on ID) first, so each card is the
    ''' outermost group and the OBLAST, TEMA and POTREBA headers repeat inside every card. Rows must
    ''' arrive sorted by ID, then by those fields, or the groups split.
    ''' </summary>
    Private WithEvents GroupHeaderKarta As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooterKarta As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' Spans the full PrintWidth of 7.087 in, from GroupHeaderKarta down to GroupFooterKarta, so it
    ''' frames each card. The 0.073 in footer leaves a small gap before the next card.
    ''' </summary>
    Private WithEvents CrossSectionBox1 As GrapeCity.ActiveReports.SectionReportModel.CrossSectionBox
    Private WithEvents GroupHeaderOblast As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterOblast As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeaderTema As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterTema As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeaderPotreba As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterPotreba As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    Private Sub rptKSSBezUkonu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' This replaces the designer title on every run, so DatumOd and DatumDo must be set before
        ' the report starts. {0:d} prints a short date in the current culture.
        lblNadpis.Text = String.Format("Karty bez přiřazeného úkonu, {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    End Sub
    ''' <summary>
    ''' This one handler covers the card and need headers and the theme and area footers. Each of
    ''' them resets sudaLicha to False.
    ''' </summary>
    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeaderKarta.Format, GroupFooterOblast.Format, GroupHeaderPotreba.Format, GroupFooterTema.Format
        sudaLicha = False
    End Sub

#Region "ICloneable Members"


    ''' <summary>
    ''' Returns a new report from the constructor. No dates or other state set on this instance are
    ''' copied.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim ret As New rptKSSBezUkonu
        Return ret
    End Function


#End Region

End Class
