<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptKartaZbozi
    Inherits clsWelberioReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Vyžadováno Návrhářem sestav
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    'POZNÁMKA: níže uvedená procedura je vyžadována Návrhářem sestav
    'Při úpravách můžete použít Návrháře sestav.
    'V editoru kódu ji neupravujte.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptKartaZbozi))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.Field15, Me.Field16, Me.Field17, Me.Field18, Me.Field19, Me.Field21, Me.Field22})
        Me.Detail.Height = 0.2361111!
        Me.Detail.Name = "Detail"
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "DATUM"
        Me.txtPRAJM.Height = 0.2362205!
        Me.txtPRAJM.Left = 0!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.OutputFormat = resources.GetString("txtPRAJM.OutputFormat")
        Me.txtPRAJM.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.txtPRAJM.Text = "DATUM"
        Me.txtPRAJM.Top = 0!
        Me.txtPRAJM.Width = 0.7874014!
        '
        'Field15
        '
        Me.Field15.DataField = "Doklad"
        Me.Field15.Height = 0.2362205!
        Me.Field15.Left = 0.7875!
        Me.Field15.Name = "Field15"
        Me.Field15.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Field15.Text = "Doklad"
        Me.Field15.Top = 0!
        Me.Field15.Width = 0.6889763!
        '
        'Field16
        '
        Me.Field16.DataField = "OPERACE"
        Me.Field16.Height = 0.2362205!
        Me.Field16.Left = 1.575!
        Me.Field16.Name = "Field16"
        Me.Field16.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Field16.Text = "OPERACE"
        Me.Field16.Top = 0!
        Me.Field16.Width = 0.7874014!
        '
        'Field17
        '
        Me.Field17.DataField = "POCET"
        Me.Field17.Height = 0.2362205!
        Me.Field17.Left = 4.094488!
        Me.Field17.Name = "Field17"
        Me.Field17.OutputFormat = resources.GetString("Field17.OutputFormat")
        Me.Field17.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Field17.Text = "POCET"
        Me.Field17.Top = 0!
        Me.Field17.Width = 0.472441!
        '
        'Field18
        '
        Me.Field18.DataField = "JEDNOTKA"
        Me.Field18.Height = 0.2362205!
        Me.Field18.Left = 4.625694!
        Me.Field18.Name = "Field18"
        Me.Field18.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Field18.Text = "JEDNOTKA"
        Me.Field18.Top = 0!
        Me.Field18.Width = 0.492126!
        '
        'Field19
        '
        Me.Field19.DataField = "PROTISTRANA"
        Me.Field19.Height = 0.2362205!
        Me.Field19.Left = 5.669291!
        Me.Field19.Name = "Field19"
        Me.Field19.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Field19.Text = "PROTISTRANA"
        Me.Field19.Top = 0!
        Me.Field19.Width = 1.377953!
        '
        'Field21
        '
        Me.Field21.DataField = "POPIS"
        Me.Field21.Height = 0.2362205!
        Me.Field21.Left = 2.440945!
        Me.Field21.Name = "Field21"
        Me.Field21.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Field21.Text = "POPIS"
        Me.Field21.Top = 0!
        Me.Field21.Width = 1.653543!
        '
        'Field22
        '
        Me.Field22.DataField = "POCET"
        Me.Field22.Height = 0.2362205!
        Me.Field22.Left = 5.216667!
        Me.Field22.Name = "Field22"
        Me.Field22.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Field22.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field22.Text = "POCET"
        Me.Field22.Top = 0!
        Me.Field22.Width = 0.3937007!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
        Me.ReportFooter.Height = 0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0!
        Me.Line3.Width = 7.086805!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.086805!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label20, Me.Label21})
        Me.PageHeader.Height = 0.9263889!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Karta zboží"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 4.566929!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8861111!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.8861111!
        Me.Line2.Y2 = 0.8861111!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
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
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: 'Arial'; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Datum"
        Me.Label12.Top = 0.5511812!
        Me.Label12.Width = 0.7874014!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.2362205!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.7874014!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: 'Arial'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Doklad"
        Me.Label13.Top = 0.5511812!
        Me.Label13.Width = 0.7086618!
        '
        'Label14
        '
        Me.Label14.ClassName = "Heading2"
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.574803!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: 'Arial'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label14.Tag = "C"
        Me.Label14.Text = "Operace"
        Me.Label14.Top = 0.5511812!
        Me.Label14.Width = 0.7874014!
        '
        'Label15
        '
        Me.Label15.ClassName = "Heading2"
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.094488!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: 'Arial'; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Počet"
        Me.Label15.Top = 0.5511812!
        Me.Label15.Width = 0.4724407!
        '
        'Label16
        '
        Me.Label16.ClassName = "Heading2"
        Me.Label16.Height = 0.2362205!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.645669!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: 'Arial'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Jedn."
        Me.Label16.Top = 0.5511812!
        Me.Label16.Width = 0.472441!
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.2362205!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 5.669291!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'Arial'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Protistrana"
        Me.Label17.Top = 0.5511812!
        Me.Label17.Width = 1.338583!
        '
        'Label20
        '
        Me.Label20.ClassName = "Heading2"
        Me.Label20.Height = 0.2362205!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.440945!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'Arial'; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "Popis"
        Me.Label20.Top = 0.5511812!
        Me.Label20.Width = 0.7874014!
        '
        'Label21
        '
        Me.Label21.ClassName = "Heading2"
        Me.Label21.Height = 0.2362205!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.118111!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'Arial'; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "Stav"
        Me.Label21.Top = 0.5511812!
        Me.Label21.Width = 0.472441!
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
        'rptKartaZbozi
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-" & _
            "size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-si" & _
            "ze: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-si" & _
            "ze: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
