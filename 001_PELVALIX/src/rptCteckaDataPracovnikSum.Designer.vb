<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCteckaDataPracovnikSum
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Modifying it using the code editor is not recommended.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCteckaDataPracovnikSum))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPoznamka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.txtNazev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNazev, Me.txtCelkem, Me.txtPoznamka})
        Me.Detail.Height = 0.1968504!
        Me.Detail.Name = "Detail"
        '
        'txtNazev
        '
        Me.txtNazev.DataField = "NAZEV"
        Me.txtNazev.Height = 0.1968504!
        Me.txtNazev.Left = 0!
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.OutputFormat = resources.GetString("txtNazev.OutputFormat")
        Me.txtNazev.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.txtNazev.Text = "NAZEV"
        Me.txtNazev.Top = 0!
        Me.txtNazev.Width = 5.724803!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEM"
        Me.txtCelkem.Height = 0.1968504!
        Me.txtCelkem.Left = 5.724803!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtCelkem.Text = "CELKEM"
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 0.6417323!
        '
        'txtPoznamka
        '
        Me.txtPoznamka.DataField = "JEDNOTKA"
        Me.txtPoznamka.Height = 0.1968504!
        Me.txtPoznamka.Left = 6.366536!
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.OutputFormat = resources.GetString("txtPoznamka.OutputFormat")
        Me.txtPoznamka.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtPoznamka.Text = "JEDNOTKA"
        Me.txtPoznamka.Top = 0!
        Me.txtPoznamka.Width = 0.7188986!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label15, Me.Label17, Me.Label18, Me.lblFiltr, Me.Line1, Me.Line5})
        Me.PageHeader.Height = 1.030566!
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
        Me.lblNadpis.Text = "Souhrn vybraných nasnímaných kódů pro pečovatelku a období"
        Me.lblNadpis.Top = 0!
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
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: left; verti" & _
            "cal-align: middle; ddo-char-set: 238"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Úkon / Činnost"
        Me.Label15.Top = 0.7874014!
        Me.Label15.Width = 5.724803!
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.2362205!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.724803!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & _
            "ical-align: middle; ddo-char-set: 238"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Počet"
        Me.Label17.Top = 0.7874014!
        Me.Label17.Width = 0.6401573!
        '
        'Label18
        '
        Me.Label18.ClassName = "Heading2"
        Me.Label18.Height = 0.2362205!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.366536!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; vert" & _
            "ical-align: middle; ddo-char-set: 238"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Jednotka"
        Me.Label18.Top = 0.7874014!
        Me.Label18.Width = 0.7200791!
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
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.023622!
        Me.Line1.Width = 7.086618!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086618!
        Me.Line1.Y1 = 1.023622!
        Me.Line1.Y2 = 1.023622!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.7874014!
        Me.Line5.Width = 7.086618!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 7.086618!
        Me.Line5.Y1 = 0.7874014!
        Me.Line5.Y2 = 0.7874014!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader
        '
        Me.GroupHeader.Height = 0!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.ColumnLayout = False
        Me.GroupFooter1.Height = 0.04168314!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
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
        'rptCteckaDataPracovnikSum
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
        Me.PrintWidth = 7.086618!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-" & _
                    "size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading3", "Normal"))
        CType(Me.txtNazev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPoznamka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
