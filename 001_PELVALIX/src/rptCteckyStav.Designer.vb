<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptCteckyStav
    Inherits clsWelberioSeasonReport

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Required method for designer support - do not change
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCteckyStav))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPopisek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeaderCtecka = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooterCtecka = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopisek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.TextBox3, Me.txtPopisek})
        Me.Detail.Height = 0.2!
        Me.Detail.Name = "Detail"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "KRITERIUM"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0!
        Me.TextBox2.Width = 2.259!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "HODNOTA"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 2.259!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 2.259!
        '
        'txtPopisek
        '
        Me.txtPopisek.DataField = "POPISEK"
        Me.txtPopisek.Height = 0.2!
        Me.txtPopisek.Left = 4.518!
        Me.txtPopisek.Name = "txtPopisek"
        Me.txtPopisek.Style = "font-size: 9.75pt; font-weight: bold"
        Me.txtPopisek.Text = Nothing
        Me.txtPopisek.Top = 0!
        Me.txtPopisek.Width = 2.569!
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "DeviceID"
        Me.txtDatum.Height = 0.2!
        Me.txtDatum.Left = 0.687!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9.75pt; vertical-align: middle; ddo-char-set: 1"
        Me.txtDatum.Text = "DeviceID"
        Me.txtDatum.Top = 0!
        Me.txtDatum.Width = 1.073!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr})
        Me.PageHeader.Height = 0.6736111!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 12.75pt"
        Me.lblNadpis.Text = "Stav používaných čteček"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 6.004168!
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
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1965278!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.09861111!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = ""
        Me.lblFiltr.Top = 0.39375!
        Me.lblFiltr.Width = 6.889583!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "ID čtečky:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.729!
        '
        'Label18
        '
        Me.Label18.ClassName = "Heading2"
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.259!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Pracovník:"
        Me.Label18.Top = 0.0!
        Me.Label18.Width = 0.832!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeaderCtecka
        '
        Me.GroupHeaderCtecka.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupHeaderCtecka.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label18, Me.Label10, Me.txtDatum, Me.TextBox1, Me.txtStatus, Me.Label2, Me.Label3, Me.Label4})
        Me.GroupHeaderCtecka.DataField = "DeviceID"
        Me.GroupHeaderCtecka.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeaderCtecka.Height = 0.528!
        Me.GroupHeaderCtecka.KeepTogether = True
        Me.GroupHeaderCtecka.Name = "GroupHeaderCtecka"
        '
        'Label10
        '
        Me.Label10.ClassName = "Heading2"
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.518!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkový stav:"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.9370003!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "PRACOVNIK"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 2.987!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9.75pt; vertical-align: middle; ddo-char-set: 1"
        Me.TextBox1.Text = "PRACOVNIK"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.187!
        '
        'txtStatus
        '
        Me.txtStatus.Height = 0.2!
        Me.txtStatus.Left = 5.455!
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.OutputFormat = resources.GetString("txtStatus.OutputFormat")
        Me.txtStatus.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; vertical-align: middle; d" &
    "do-char-set: 1"
        Me.txtStatus.Text = Nothing
        Me.txtStatus.Top = 0!
        Me.txtStatus.Width = 1.474!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label2.ClassName = "Heading2"
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Kritérium"
        Me.Label2.Top = 0.328!
        Me.Label2.Width = 2.259!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label3.ClassName = "Heading2"
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.259!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Hodnota"
        Me.Label3.Top = 0.328!
        Me.Label3.Width = 2.259!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = CType(7, GrapeCity.ActiveReports.BorderLineStyle)
        Me.Label4.ClassName = "Heading2"
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.518!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; vert" &
    "ical-align: middle; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Stav"
        Me.Label4.Top = 0.328!
        Me.Label4.Width = 2.569!
        '
        'GroupFooterCtecka
        '
        Me.GroupFooterCtecka.Height = 0.1354167!
        Me.GroupFooterCtecka.Name = "GroupFooterCtecka"
        '
        'rptCteckyStav
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = ""
        oleDBDataSource1.SQL = ""
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.087!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeaderCtecka)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooterCtecka)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
            "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" &
            "8", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
            "38", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
            "38", "Heading3", "Normal"))
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopisek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeaderCtecka As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooterCtecka As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPopisek As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
