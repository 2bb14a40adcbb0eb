<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJineCisObeda
    Inherits PELVALIX.clsWelberioMonthlyReport
    Implements System.ICloneable

    ''' <summary>
    ''' Row-shading flag: True makes the next detail row grey, False makes it white. It flips once
    ''' per formatted row.
    ''' </summary>
    Dim sudaLicha As Boolean

    ''' <summary>
    ''' Lays out an A4 portrait section report that prints, for each record, the DATUM, PRAJM,
    ''' NAZEV, KARTASLOVY and PECESLOVY fields in five columns. The page header holds a title, a
    ''' period line and column captions, and the footer holds run time and page count. The OleDB
    ''' source starts here with an empty connection string and SQL. At ReportStart the period line
    ''' is filled from DatumOd and DatumDo and the shading flag is reset, after which every
    ''' Detail.Format call alternates the row background. Dispose adds nothing to the base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource5 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptJineCisObeda))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtUkon = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtKarta = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPece = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPece, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtUkon, Me.TextBox1, Me.txtKarta, Me.txtPece})
        Me.Detail.Height = 0.1980315!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "DATUM"
        Me.txtPRAJM.Height = 0.1968504!
        Me.txtPRAJM.Left = 0.0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.OutputFormat = resources.GetString("txtPRAJM.OutputFormat")
        Me.txtPRAJM.Style = "font-size: 9pt"
        Me.txtPRAJM.Text = "DATUM"
        Me.txtPRAJM.Top = 0.0!
        Me.txtPRAJM.Width = 0.6299213!
        '
        'txtUkon
        '
        Me.txtUkon.DataField = "NAZEV"
        Me.txtUkon.Height = 0.1968504!
        Me.txtUkon.Left = 2.538583!
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.OutputFormat = resources.GetString("txtUkon.OutputFormat")
        Me.txtUkon.Style = "text-align: left"
        Me.txtUkon.Text = "CELKEM"
        Me.txtUkon.Top = 0.001181103!
        Me.txtUkon.Width = 2.131103!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "PRAJM"
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.6692915!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "text-align: left"
        Me.TextBox1.Text = "KLIENT"
        Me.TextBox1.Top = 0.001181103!
        Me.TextBox1.Width = 1.784252!
        '
        'txtKarta
        '
        Me.txtKarta.DataField = "KARTASLOVY"
        Me.txtKarta.Height = 0.1968504!
        Me.txtKarta.Left = 4.791733!
        Me.txtKarta.Name = "txtKarta"
        Me.txtKarta.OutputFormat = resources.GetString("txtKarta.OutputFormat")
        Me.txtKarta.Style = "text-align: left"
        Me.txtKarta.Text = "CELKEM"
        Me.txtKarta.Top = 0.0!
        Me.txtKarta.Width = 1.026772!
        '
        'txtPece
        '
        Me.txtPece.DataField = "PECESLOVY"
        Me.txtPece.Height = 0.1968504!
        Me.txtPece.Left = 6.059843!
        Me.txtPece.Name = "txtPece"
        Me.txtPece.OutputFormat = resources.GetString("txtPece.OutputFormat")
        Me.txtPece.Style = "text-align: left"
        Me.txtPece.Text = "CELKEM"
        Me.txtPece.Top = 0.0!
        Me.txtPece.Width = 1.026772!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.lblFiltr, Me.Label12, Me.Label3, Me.Label4, Me.Label1, Me.Label2})
        Me.PageHeader.Height = 0.8944445!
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
        Me.lblNadpis.Text = "Obědy odlišného typu karta vs. péče"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 5.610417!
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
        Me.Label12.Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.538583!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = ""
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Úkon"
        Me.Label12.Top = 0.5909449!
        Me.Label12.Width = 2.131103!
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: right"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Datum"
        Me.Label3.Top = 0.5905511!
        Me.Label3.Width = 0.4916668!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.6692914!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Klient"
        Me.Label4.Top = 0.5909449!
        Me.Label4.Width = 1.784252!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.791733!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Karta"
        Me.Label1.Top = 0.5905511!
        Me.Label1.Width = 1.026772!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.059843!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Péče"
        Me.Label2.Top = 0.5909449!
        Me.Label2.Width = 1.026772!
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
        'rptJineCisObeda
        '
        Me.MasterReport = False
        OleDBDataSource5.ConnectionString = ""
        OleDBDataSource5.SQL = ""
        Me.DataSource = OleDBDataSource5
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.086611!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" & _
                    ": 238", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPece, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' These fields are declared WithEvents so handlers can bind with a Handles clause, as
    ''' Detail_Format does. They are assigned only in InitializeComponent.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtUkon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKarta As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPece As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    ''' <summary>
    ''' Resets the shading so every run, including a re-run of the same instance, starts with a
    ''' white row. The dates use the current culture's short date format.
    ''' </summary>
    Private Sub rptChybejiciCisObeda_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
        ' Because the label is set at ReportStart, before any page header is formatted, every page
        ' repeats the same period text.
        lblFiltr.Text = String.Format("Vybraní klienti za období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    ''' <summary>
    ''' The Detail section is one object reused for every row, so both colours must be set each
    ''' time, or grey would stay on every later row. Rows go white, grey, white, and so on.
    ''' </summary>
    Private Sub Detail_Format(sender As System.Object, e As System.EventArgs) Handles Detail.Format
        ' The section is looked up by the name "Detail" set in InitializeComponent, so renaming
        ' that section breaks this lookup.
        If sudaLicha Then
            Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' The colour is chosen before the flag flips, and that order makes the first row white.
        ' Flipping first would start the run with grey.
        sudaLicha = Not sudaLicha
    End Sub

    ''' <summary>
    ''' Returns a new instance instead of copying this report's current state.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Values set on this instance, such as DatumOd, DatumDo or the data source, do not carry
        ' over and must be set again on the returned report.
        Return New rptJineCisObeda()
    End Function

End Class
