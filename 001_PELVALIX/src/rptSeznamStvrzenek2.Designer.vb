<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSeznamStvrzenek2
  Inherits clsSeznamStvrzenekBase

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim SelectCommand1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamStvrzenek2))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtAdresa = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCisloUctu = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCislo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtSS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtEmail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblAdresa = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblVS = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.lblSS = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
    Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAdresa, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCisloUctu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtSS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblAdresa, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblVS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.Field13, Me.txtAdresa, Me.txtCisloUctu, Me.txtCislo, Me.txtSS, Me.txtEmail})
    Me.Detail.Height = 0.2362207!
    Me.Detail.Name = "Detail"
    '
    'txtPRIJMENI
    '
    Me.txtPRIJMENI.DataField = "PRAJM"
    Me.txtPRIJMENI.Height = 0.2362205!
    Me.txtPRIJMENI.Left = 0!
    Me.txtPRIJMENI.Name = "txtPRIJMENI"
    Me.txtPRIJMENI.Style = "font-size: 9pt; vertical-align: middle"
    Me.txtPRIJMENI.Text = "PRAJM"
    Me.txtPRIJMENI.Top = 0!
    Me.txtPRIJMENI.Width = 1.417323!
    '
    'Field13
    '
    Me.Field13.DataField = "POZAOKR"
    Me.Field13.Height = 0.2362205!
    Me.Field13.Left = 4.021654!
    Me.Field13.Name = "Field13"
    Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
    Me.Field13.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.Field13.Text = "POZAOKR"
    Me.Field13.Top = 0!
    Me.Field13.Width = 1.102362!
    '
    'txtAdresa
    '
    Me.txtAdresa.DataField = "ADRESA"
    Me.txtAdresa.Height = 0.2362205!
    Me.txtAdresa.Left = 1.5!
    Me.txtAdresa.Name = "txtAdresa"
    Me.txtAdresa.Style = "font-size: 9pt; vertical-align: middle"
    Me.txtAdresa.Text = "ADRESA"
    Me.txtAdresa.Top = 0!
    Me.txtAdresa.Width = 2.521653!
    '
    'txtCisloUctu
    '
    Me.txtCisloUctu.DataField = "CISLOUCTU"
    Me.txtCisloUctu.Height = 0.2362205!
    Me.txtCisloUctu.Left = 5.25!
    Me.txtCisloUctu.Name = "txtCisloUctu"
    Me.txtCisloUctu.Style = "font-size: 9pt; vertical-align: middle"
    Me.txtCisloUctu.Text = "CISLOUCTU"
    Me.txtCisloUctu.Top = 0!
    Me.txtCisloUctu.Width = 1.730315!
    '
    'txtCislo
    '
    Me.txtCislo.Height = 0.2362205!
    Me.txtCislo.Left = 8.749607!
    Me.txtCislo.Name = "txtCislo"
    Me.txtCislo.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.txtCislo.Text = Nothing
    Me.txtCislo.Top = 0!
    Me.txtCislo.Width = 0.841732!
    '
    'txtSS
    '
    Me.txtSS.Height = 0.2362205!
    Me.txtSS.Left = 9.591339!
    Me.txtSS.Name = "txtSS"
    Me.txtSS.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.txtSS.Text = Nothing
    Me.txtSS.Top = 0!
    Me.txtSS.Width = 0.841732!
    '
    'txtEmail
    '
    Me.txtEmail.DataField = "EMAIL"
    Me.txtEmail.Height = 0.2362205!
    Me.txtEmail.Left = 6.980316!
    Me.txtEmail.Name = "txtEmail"
    Me.txtEmail.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
    Me.txtEmail.Text = Nothing
    Me.txtEmail.Top = 0!
    Me.txtEmail.Width = 1.769291!
    '
    'ReportHeader
    '
    Me.ReportHeader.Height = 0!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
    Me.ReportFooter.Height = 0.2917323!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "PRAJM"
    Me.TextBox1.Height = 0.2362205!
    Me.TextBox1.Left = 0!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
    Me.TextBox1.Style = "font-size: 9pt; vertical-align: middle"
    Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
    Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox1.Text = "PRIJMENI"
    Me.TextBox1.Top = 0.05551181!
    Me.TextBox1.Width = 1.417323!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.lblNadpis, Me.Line2, Me.Label20, Me.lblFiltr, Me.lblAdresa, Me.Label2, Me.lblVS, Me.lblSS, Me.Label3})
    Me.PageHeader.Height = 1.134722!
    Me.PageHeader.Name = "PageHeader"
    '
    'Label1
    '
    Me.Label1.ClassName = "Heading2"
    Me.Label1.Height = 0.2362205!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
    Me.Label1.Tag = "C"
    Me.Label1.Text = "Klient"
    Me.Label1.Top = 0.7874014!
    Me.Label1.Width = 1.417323!
    '
    'Line1
    '
    Me.Line1.Height = 0!
    Me.Line1.Left = 0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.6888889!
    Me.Line1.Width = 10.43307!
    Me.Line1.X1 = 0!
    Me.Line1.X2 = 10.43307!
    Me.Line1.Y1 = 0.6888889!
    Me.Line1.Y2 = 0.6888889!
    '
    'lblNadpis
    '
    Me.lblNadpis.ClassName = "Heading1"
    Me.lblNadpis.Height = 0.2951389!
    Me.lblNadpis.HyperLink = Nothing
    Me.lblNadpis.Left = 0!
    Me.lblNadpis.Name = "lblNadpis"
    Me.lblNadpis.Style = "font-family: Arial; font-size: 12.75pt; vertical-align: middle"
    Me.lblNadpis.Text = "Seznam dokladů s číslem účtu"
    Me.lblNadpis.Top = 0!
    Me.lblNadpis.Width = 6.004167!
    '
    'Line2
    '
    Me.Line2.Height = 0!
    Me.Line2.Left = 0!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 1.082639!
    Me.Line2.Width = 10.43307!
    Me.Line2.X1 = 0!
    Me.Line2.X2 = 10.43307!
    Me.Line2.Y1 = 1.082639!
    Me.Line2.Y2 = 1.082639!
    '
    'Label20
    '
    Me.Label20.ClassName = "Heading2"
    Me.Label20.Height = 0.2362205!
    Me.Label20.HyperLink = Nothing
    Me.Label20.Left = 4.021654!
    Me.Label20.Name = "Label20"
    Me.Label20.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 238"
    Me.Label20.Tag = "C"
    Me.Label20.Text = "Částka"
    Me.Label20.Top = 0.7874014!
    Me.Label20.Width = 1.102362!
    '
    'lblFiltr
    '
    Me.lblFiltr.Height = 0.1965278!
    Me.lblFiltr.HyperLink = Nothing
    Me.lblFiltr.Left = 0!
    Me.lblFiltr.Name = "lblFiltr"
    Me.lblFiltr.Style = ""
    Me.lblFiltr.Text = ""
    Me.lblFiltr.Top = 0.3937007!
    Me.lblFiltr.Width = 10.13761!
    '
    'lblAdresa
    '
    Me.lblAdresa.ClassName = "Heading2"
    Me.lblAdresa.Height = 0.2362205!
    Me.lblAdresa.HyperLink = Nothing
    Me.lblAdresa.Left = 1.5!
    Me.lblAdresa.Name = "lblAdresa"
    Me.lblAdresa.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
    Me.lblAdresa.Tag = "C"
    Me.lblAdresa.Text = "Adresa"
    Me.lblAdresa.Top = 0.7874014!
    Me.lblAdresa.Width = 2.521653!
    '
    'Label2
    '
    Me.Label2.ClassName = "Heading2"
    Me.Label2.Height = 0.2362205!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 5.25!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
    Me.Label2.Tag = "C"
    Me.Label2.Text = "Číslo účtu"
    Me.Label2.Top = 0.7874014!
    Me.Label2.Width = 1.730315!
    '
    'lblVS
    '
    Me.lblVS.ClassName = "Heading2"
    Me.lblVS.Height = 0.2362205!
    Me.lblVS.HyperLink = Nothing
    Me.lblVS.Left = 8.749607!
    Me.lblVS.Name = "lblVS"
    Me.lblVS.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 238"
    Me.lblVS.Tag = "C"
    Me.lblVS.Text = "VS"
    Me.lblVS.Top = 0.7874016!
    Me.lblVS.Width = 0.841732!
    '
    'lblSS
    '
    Me.lblSS.ClassName = "Heading2"
    Me.lblSS.Height = 0.2362205!
    Me.lblSS.HyperLink = Nothing
    Me.lblSS.Left = 9.591339!
    Me.lblSS.Name = "lblSS"
    Me.lblSS.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 238"
    Me.lblSS.Tag = "C"
    Me.lblSS.Text = "SS"
    Me.lblSS.Top = 0.7874016!
    Me.lblSS.Width = 0.841733!
    '
    'Label3
    '
    Me.Label3.ClassName = "Heading2"
    Me.Label3.Height = 0.2362205!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 6.980316!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
    Me.Label3.Tag = "C"
    Me.Label3.Text = "E-mail"
    Me.Label3.Top = 0.7874016!
    Me.Label3.Width = 1.560629!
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
    Me.ReportInfo1.Left = 7.811028!
    Me.ReportInfo1.Name = "ReportInfo1"
    Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
    Me.ReportInfo1.Top = 0!
    Me.ReportInfo1.Width = 2.22874!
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
    Me.lblZapati.Width = 2.56378!
    '
    'ReportInfo2
    '
    Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
    Me.ReportInfo2.Height = 0.1574803!
    Me.ReportInfo2.Left = 2.165354!
    Me.ReportInfo2.Name = "ReportInfo2"
    Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
    Me.ReportInfo2.Top = 0!
    Me.ReportInfo2.Width = 5.51181!
    '
    'GroupHeader
    '
    Me.GroupHeader.Height = 0!
    Me.GroupHeader.Name = "GroupHeader"
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field18, Me.Line3, Me.Label21})
    Me.GroupFooter1.Height = 0.4375!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'Field18
    '
    Me.Field18.DataField = "POZAOKR"
    Me.Field18.Height = 0.2362205!
    Me.Field18.Left = 4.021654!
    Me.Field18.Name = "Field18"
    Me.Field18.OutputFormat = resources.GetString("Field18.OutputFormat")
    Me.Field18.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
    Me.Field18.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
    Me.Field18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.Field18.Text = "POZAOKR"
    Me.Field18.Top = 0.07874014!
    Me.Field18.Width = 1.102362!
    '
    'Line3
    '
    Me.Line3.Height = 0!
    Me.Line3.Left = 0!
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 1.788139E-07!
    Me.Line3.Width = 10.43307!
    Me.Line3.X1 = 0!
    Me.Line3.X2 = 10.43307!
    Me.Line3.Y1 = 1.788139E-07!
    Me.Line3.Y2 = 1.788139E-07!
    '
    'Label21
    '
    Me.Label21.ClassName = "Heading2"
    Me.Label21.Height = 0.2362205!
    Me.Label21.HyperLink = Nothing
    Me.Label21.Left = 0!
    Me.Label21.Name = "Label21"
    Me.Label21.Style = "font-family: Arial; font-size: 9.75pt; font-weight: bold; vertical-align: middle;" &
    " ddo-char-set: 238"
    Me.Label21.Tag = "C"
    Me.Label21.Text = "Celkem"
    Me.Label21.Top = 0.07874014!
    Me.Label21.Width = 1.417323!
    '
    'rptSeznamStvrzenek2
    '
    Me.MasterReport = False
    SelectCommand1.ConnectionString = ""
    SelectCommand1.SQL = ""
    Me.DataSource = SelectCommand1
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Margins.Bottom = 0.5902778!
    Me.PageSettings.Margins.Left = 0.5902778!
    Me.PageSettings.Margins.Right = 0.5902778!
    Me.PageSettings.Margins.Top = 0.5902778!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
    Me.PageSettings.PaperHeight = 11.69291!
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PageSettings.PaperWidth = 8.268056!
    Me.PrintWidth = 10.43307!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.GroupHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooter1)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" &
            "et: 238", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; " &
            "font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " &
            "238", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " &
            "font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" &
            " 238", "Heading3", "Normal"))
    CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAdresa, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCisloUctu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtSS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblAdresa, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblVS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblSS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtAdresa As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCisloUctu As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCislo As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtSS As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblAdresa As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblVS As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblSS As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents txtEmail As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
