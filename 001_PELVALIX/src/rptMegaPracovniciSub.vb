Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Summary description for rptMegaPracovniciSub.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptMegaPracovniciSub
	Inherits SectionReport
    ''' <summary>
    ''' Detail prints one row per record, with PRACOVNIK on the left and POCET right-aligned, each
    ''' 0.2362205 tall with a teal top border that separates consecutive rows.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' txtPohlavi shows PRACOVNIK and TextBox6 shows POCET; their left and width values must match
    ''' Label5 and Label7 to keep columns aligned.
    ''' </summary>
    Private WithEvents txtPohlavi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox6 starts at 1.712599, where txtPohlavi ends, and is 2.145276 wide, so both columns
    ''' together span 3.857875 of the 7.086618 print width.
    ''' </summary>
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' ReportHeader prints the two bold column captions once, before the first date group.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' ReportFooter has zero height and no controls, so it adds nothing to the output.
    ''' </summary>
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' GroupHeaderDatum starts a new group whenever DATUM changes, so rows must come sorted by date
    ''' or the same date repeats as separate groups.
    ''' </summary>
    Private WithEvents GroupHeaderDatum As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Line1 is the only content of the zero-height date header, drawn at full print width as the
    ''' separator.
    ''' </summary>
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' GroupFooterDatum is likewise empty and zero height, closing each date group without printing
    ''' anything.
    ''' </summary>
    Private WithEvents GroupFooterDatum As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	''' <summary>
	''' Builds every section and control through InitializeComponent, which also sets MasterReport
	''' to False and all page margins to zero.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	
	#Region "Component Designer generated code"
	''' <summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaPracovniciSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPohlavi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeaderDatum = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooterDatum = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.Empty
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPohlavi, Me.TextBox6})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPohlavi
        '
        Me.txtPohlavi.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.txtPohlavi.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPohlavi.DataField = "PRACOVNIK"
        Me.txtPohlavi.Height = 0.2362205!
        Me.txtPohlavi.Left = 0!
        Me.txtPohlavi.Name = "txtPohlavi"
        Me.txtPohlavi.OutputFormat = resources.GetString("txtPohlavi.OutputFormat")
        Me.txtPohlavi.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPohlavi.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle; ddo-char-set: 238"
        Me.txtPohlavi.Tag = ""
        Me.txtPohlavi.Text = "PRACOVNIK"
        Me.txtPohlavi.Top = 0!
        Me.txtPohlavi.Width = 1.712599!
        '
        'TextBox6
        '
        Me.TextBox6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "POCET"
        Me.TextBox6.Height = 0.2362205!
        Me.TextBox6.Left = 1.712599!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox6.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; vertical-align: middle;" & _
            " ddo-char-set: 238"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "POCET"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 2.145276!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label7})
        Me.ReportHeader.Height = 0.2362205!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; vertical-align: middle; dd" & _
            "o-char-set: 238"
        Me.Label5.Text = "Pracovník (pečovatelka)"
        Me.Label5.Top = 7.450583E-09!
        Me.Label5.Width = 1.712599!
        '
        'Label7
        '
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.712599!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label7.Style = "color: CadetBlue; font-size: 9.75pt; font-weight: bold; text-align: right; vertica" & _
            "l-align: middle; ddo-char-set: 238"
        Me.Label7.Text = "Počet provedení úkonu"
        Me.Label7.Top = 0!
        Me.Label7.Width = 2.145276!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeaderDatum
        '
        Me.GroupHeaderDatum.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
        Me.GroupHeaderDatum.DataField = "DATUM"
        Me.GroupHeaderDatum.Height = 0!
        Me.GroupHeaderDatum.Name = "GroupHeaderDatum"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Line1.LineWeight = 3.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 7.086618!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086618!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'GroupFooterDatum
        '
        Me.GroupFooterDatum.Height = 0!
        Me.GroupFooterDatum.Name = "GroupFooterDatum"
        '
        'rptMegaPracovniciSub
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.086618!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeaderDatum)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterDatum)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtPohlavi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
	
	#End Region

    ''' <summary>
    ''' The handler is empty, so the header prints exactly as laid out in InitializeComponent.
    ''' </summary>
    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format

    End Sub
End Class
