Imports System.ComponentModel
Imports DevExpress
Imports System.Data

''' <summary>
''' Builds a section report that lists recipients grouped by route name: the grpTrasa header breaks
''' on NAZEV, and each detail row shows CILNAZEV, PRAJM and CISOBEDA under the matching page-header
''' labels. The data comes from an OleDB source whose SQL text is read from the class resources. At
''' run time, ReportStart resets the shading flag and writes DatumOd into lblFiltr. Each group
''' header then resets the flag again, and each detail row reads and flips it, which gives
''' alternating white and Gainsboro rows within every route.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptDenniTrasaKartove
    Inherits clsWelberioDailyReport
    Implements ICloneable

    'Poznámka: Následující postup je vyžadován aplikací Návrhář sestav
    'Může být upraven pomocí Návrháře sestav. Nepokoušejte se je upravit
    'Editorem kódu.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Bound to CILNAZEV and placed under the "Na trasu" label (Label3 has the same Left). Moving a
    ''' field without moving its heading misaligns the column.
    ''' </summary>
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to CISOBEDA and placed under "Typ oběda" (Label4, Left 5.669).
    ''' </summary>
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to PRAJM and placed under "Klient" (Label5, Left 3.149).
    ''' </summary>
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Its designer text is empty. ReportStart fills it with the date line.
    ''' </summary>
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Starts a new group whenever NAZEV differs from the previous row. Rows with the same NAZEV
    ''' that are not adjacent therefore form separate groups, each with its own header and shading
    ''' reset.
    ''' </summary>
    Private WithEvents grpTrasa As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Repeats the group key NAZEV as the group's visible title.
    ''' </summary>
    Private WithEvents txtUkony As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' True means the next detail row gets the grey background.
    ''' </summary>
    Private sudaLicha As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'UPOZORNĚNÍ: Následující procedura je vyžadována aplikací Návrhář sestav
    'Může daná být upravena v aplikaci návrháře výkazů.
    'Neměňte ji v editoru Code Editoru. 

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDenniTrasaKartove))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.grpTrasa = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.txtUkony = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field2, Me.Field4})
        Me.Detail.Height = 0.2361111!
        Me.Detail.Name = "Detail"
        '
        'Field1
        '
        Me.Field1.DataField = "CILNAZEV"
        Me.Field1.Height = 0.2362205!
        Me.Field1.Left = 0.1574803!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "vertical-align: middle"
        Me.Field1.Text = "CILNAZEV"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 2.854167!
        '
        'Field2
        '
        Me.Field2.DataField = "CISOBEDA"
        Me.Field2.Height = 0.2362205!
        Me.Field2.Left = 5.669291!
        Me.Field2.Name = "Field2"
        Me.Field2.OutputFormat = resources.GetString("Field2.OutputFormat")
        Me.Field2.Style = "vertical-align: middle"
        Me.Field2.Text = "CISOBEDA"
        Me.Field2.Top = 0.0!
        Me.Field2.Width = 1.338583!
        '
        'Field4
        '
        Me.Field4.DataField = "PRAJM"
        Me.Field4.Height = 0.2362205!
        Me.Field4.Left = 3.149606!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "vertical-align: middle"
        Me.Field4.Text = "PRAJM"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 2.362205!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.lblNadpis, Me.lblFiltr})
        Me.PageHeader.Height = 0.8854167!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.8661417!
        Me.Line1.Width = 7.086611!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086611!
        Me.Line1.Y1 = 0.8661417!
        Me.Line1.Y2 = 0.8661417!
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.1574803!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Na trasu"
        Me.Label3.Top = 0.5511812!
        Me.Label3.Width = 2.834646!
        '
        'Label4
        '
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.669291!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Typ oběda"
        Me.Label4.Top = 0.5511812!
        Me.Label4.Width = 1.338583!
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.149606!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Klient"
        Me.Label5.Top = 0.5511812!
        Me.Label5.Width = 2.362205!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Přehled strávníků podle domovské trasy"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086805!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2362205!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "text-align: left; vertical-align: middle"
        Me.lblFiltr.Text = ""
        Me.lblFiltr.Top = 0.3149606!
        Me.lblFiltr.Width = 7.007875!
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
        'grpTrasa
        '
        Me.grpTrasa.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtUkony})
        Me.grpTrasa.DataField = "NAZEV"
        Me.grpTrasa.Height = 0.21875!
        Me.grpTrasa.KeepTogether = True
        Me.grpTrasa.Name = "grpTrasa"
        '
        'txtUkony
        '
        Me.txtUkony.DataField = "NAZEV"
        Me.txtUkony.Height = 0.1965278!
        Me.txtUkony.Left = 0.0!
        Me.txtUkony.Name = "txtUkony"
        Me.txtUkony.OutputFormat = resources.GetString("txtUkony.OutputFormat")
        Me.txtUkony.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.txtUkony.Text = "NAZEV"
        Me.txtUkony.Top = 0.0!
        Me.txtUkony.Width = 1.96875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.2902778!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'rptDenniTrasaKartove
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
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
        Me.Sections.Add(Me.grpTrasa)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading3", "Normal"))
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


    Private Sub rptDenniTrasaKartove_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Reset here so a rerun of the same instance starts with a white row again.
        sudaLicha = False
        ' Shows DatumOd as the day name followed by the short date, both in the current culture.
        Me.lblFiltr.Text = String.Format("{0:dddd} {0:d}", DatumOd)
    End Sub


    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            ' The lookup is by the section Name "Detail" that InitializeComponent assigns.
            ' Renaming that section breaks this line.
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Toggle only after the colour is set. The first row after a reset stays white, the second
        ' is Gainsboro, and so on.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub grpTrasa_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpTrasa.Format
        ' Each route starts its shading afresh, so its first recipient row is always white. This
        ' relies on the group header formatting before its detail rows.
        sudaLicha = False
    End Sub

    Public Function Clone() As System.Object Implements System.ICloneable.Clone
        ' Returns a new default report, so no state of this instance is carried over, including
        ' the filter text.
        Return New rptDenniTrasaKartove()
    End Function

End Class
