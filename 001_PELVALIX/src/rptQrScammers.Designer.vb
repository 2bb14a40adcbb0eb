<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptQRScammers
 Inherits clsWelberioReport

  'NOTE: The following procedure is required by the ActiveReports Report Designer
  'It can be modified using the ActiveReports Report Designer.
  'Do not modify it using the code editor.
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  'NOTE: The following procedure is required by the ActiveReports Report Designer
  'It can be modified using the ActiveReports Report Designer.
  'Do not modify it using the code editor.
  <Global.System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptQRScammers))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.txtCAS = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtVzdalenost = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtPracovnik = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Me.rptAdresy = New GrapeCity.ActiveReports.SectionReportModel.SubReport
    Me.rptNoGPS = New GrapeCity.ActiveReports.SectionReportModel.SubReport
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Me.GroupHeaderPracovnik = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.GroupFooterPracovnik = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    CType(Me.txtCAS, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVzdalenost, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPracovnik, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCAS, Me.txtVzdalenost, Me.Field9, Me.TextBox1, Me.TextBox2})
    Me.Detail.Height = 0.2362205!
    Me.Detail.Name = "Detail"
    '
    'txtCAS
    '
    Me.txtCAS.DataField = "CAS"
    Me.txtCAS.Height = 0.2362205!
    Me.txtCAS.Left = 0!
    Me.txtCAS.Name = "txtCAS"
    Me.txtCAS.OutputFormat = resources.GetString("txtCAS.OutputFormat")
    Me.txtCAS.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
    Me.txtCAS.Text = "CAS"
    Me.txtCAS.Top = 0!
    Me.txtCAS.Width = 1.058!
    '
    'txtVzdalenost
    '
    Me.txtVzdalenost.Height = 0.2362205!
    Me.txtVzdalenost.Left = 6.146!
    Me.txtVzdalenost.Name = "txtVzdalenost"
    Me.txtVzdalenost.Style = "text-align: right"
    Me.txtVzdalenost.Text = "VZDALENOST"
    Me.txtVzdalenost.Top = 0!
    Me.txtVzdalenost.Width = 0.9401577!
    '
    'Field9
    '
    Me.Field9.DataField = "K_ULICE"
    Me.Field9.Height = 0.2362205!
    Me.Field9.Left = 2.295!
    Me.Field9.Name = "Field9"
    Me.Field9.Style = "font-size: 9pt; ddo-char-set: 1"
    Me.Field9.Text = "K_ULICE"
    Me.Field9.Top = 0!
    Me.Field9.Width = 1.861!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "K_PRAJM"
    Me.TextBox1.Height = 0.2362205!
    Me.TextBox1.Left = 1.108!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Text = "K_PRAJM"
    Me.TextBox1.Top = 0!
    Me.TextBox1.Width = 1.145!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "U_NAZEV"
    Me.TextBox2.Height = 0.2362205!
    Me.TextBox2.Left = 4.197!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "font-size: 9pt; ddo-char-set: 1"
    Me.TextBox2.Text = "U_NAZEV"
    Me.TextBox2.Top = 0!
    Me.TextBox2.Width = 1.903!
    '
    'txtPracovnik
    '
    Me.txtPracovnik.DataField = "P_PRAJM"
    Me.txtPracovnik.Height = 0.197!
    Me.txtPracovnik.Left = 0.7830001!
    Me.txtPracovnik.Name = "txtPracovnik"
    Me.txtPracovnik.Style = "font-size: 9pt; ddo-char-set: 1"
    Me.txtPracovnik.Text = "P_PRAJM"
    Me.txtPracovnik.Top = 0.042!
    Me.txtPracovnik.Width = 1.470472!
    '
    'ReportHeader
    '
    Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.lblFiltr})
    Me.ReportHeader.Height = 0.59375!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.rptAdresy, Me.rptNoGPS})
    Me.ReportFooter.Height = 0.5540788!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'rptAdresy
    '
    Me.rptAdresy.CloseBorder = False
    Me.rptAdresy.Height = 0.2200788!
    Me.rptAdresy.Left = 0!
    Me.rptAdresy.Name = "rptAdresy"
    Me.rptAdresy.Report = Nothing
    Me.rptAdresy.ReportName = "rptAdresy"
    Me.rptAdresy.Top = 0.334!
    Me.rptAdresy.Width = 7.086611!
    '
    'rptNoGPS
    '
    Me.rptNoGPS.CloseBorder = False
    Me.rptNoGPS.Height = 0.2200788!
    Me.rptNoGPS.Left = 0!
    Me.rptNoGPS.Name = "rptNoGPS"
    Me.rptNoGPS.Report = Nothing
    Me.rptNoGPS.ReportName = "rptNoGPS"
    Me.rptNoGPS.Top = 0!
    Me.rptNoGPS.Width = 7.086611!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9})
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Label2
    '
    Me.Label2.ClassName = "Heading1"
    Me.Label2.Height = 0.2951389!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 0!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = ""
    Me.Label2.Text = "Podezřelé kódy"
    Me.Label2.Top = 0!
    Me.Label2.Width = 4.986!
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
    Me.lblFiltr.Height = 0.1972222!
    Me.lblFiltr.HyperLink = Nothing
    Me.lblFiltr.Left = 0.001!
    Me.lblFiltr.Name = "lblFiltr"
    Me.lblFiltr.Style = ""
    Me.lblFiltr.Text = Nothing
    Me.lblFiltr.Top = 0.347!
    Me.lblFiltr.Width = 7.086805!
    '
    'Label4
    '
    Me.Label4.Height = 0.1972445!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 0!
    Me.Label4.Name = "Label4"
    Me.Label4.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
    Me.Label4.Tag = "C"
    Me.Label4.Text = "Datum a čas"
    Me.Label4.Top = 0.332!
    Me.Label4.Width = 1.058!
    '
    'Label5
    '
    Me.Label5.Height = 0.1972445!
    Me.Label5.HyperLink = Nothing
    Me.Label5.Left = 6.146!
    Me.Label5.Name = "Label5"
    Me.Label5.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
    Me.Label5.Tag = "C"
    Me.Label5.Text = "Vzdálenost"
    Me.Label5.Top = 0.332!
    Me.Label5.Width = 0.9401577!
    '
    'Label12
    '
    Me.Label12.Height = 0.1972222!
    Me.Label12.HyperLink = Nothing
    Me.Label12.Left = 2.295!
    Me.Label12.Name = "Label12"
    Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
    Me.Label12.Tag = "C"
    Me.Label12.Text = "Adresa"
    Me.Label12.Top = 0.332!
    Me.Label12.Width = 1.861!
    '
    'Label3
    '
    Me.Label3.Height = 0.1972445!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 1.108!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
    Me.Label3.Tag = "C"
    Me.Label3.Text = "Klient"
    Me.Label3.Top = 0.332!
    Me.Label3.Width = 1.145!
    '
    'Label1
    '
    Me.Label1.Height = 0.1972445!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
    Me.Label1.Tag = "C"
    Me.Label1.Text = "Pracovník:"
    Me.Label1.Top = 0.042!
    Me.Label1.Width = 0.7830001!
    '
    'Line2
    '
    Me.Line2.Height = 0!
    Me.Line2.Left = 0!
    Me.Line2.LineWeight = 2.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.286!
    Me.Line2.Width = 7.086805!
    Me.Line2.X1 = 0!
    Me.Line2.X2 = 7.086805!
    Me.Line2.Y1 = 0.286!
    Me.Line2.Y2 = 0.286!
    '
    'PageFooter
    '
    Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.lblZapati, Me.ReportInfo3})
    Me.PageFooter.Height = 0.1574803!
    Me.PageFooter.Name = "PageFooter"
    '
    'ReportInfo2
    '
    Me.ReportInfo2.FormatString = "Strana {PageNumber} z {PageCount}"
    Me.ReportInfo2.Height = 0.1574803!
    Me.ReportInfo2.Left = 4.72441!
    Me.ReportInfo2.Name = "ReportInfo2"
    Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: right"
    Me.ReportInfo2.Top = 0!
    Me.ReportInfo2.Width = 2.362205!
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
    'ReportInfo3
    '
    Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
    Me.ReportInfo3.Height = 0.1574803!
    Me.ReportInfo3.Left = 2.362205!
    Me.ReportInfo3.Name = "ReportInfo3"
    Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
    Me.ReportInfo3.Top = 0!
    Me.ReportInfo3.Width = 2.362204!
    '
    'GroupHeaderPracovnik
    '
    Me.GroupHeaderPracovnik.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.txtPracovnik, Me.Line2, Me.Line1, Me.Label4, Me.Label12, Me.Label3, Me.Label5, Me.Label10})
    Me.GroupHeaderPracovnik.DataField = "P_ID"
    Me.GroupHeaderPracovnik.Height = 0.5292445!
    Me.GroupHeaderPracovnik.Name = "GroupHeaderPracovnik"
    '
    'Line1
    '
    Me.Line1.Height = 0!
    Me.Line1.Left = 0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0!
    Me.Line1.Width = 7.086805!
    Me.Line1.X1 = 0!
    Me.Line1.X2 = 7.086805!
    Me.Line1.Y1 = 0!
    Me.Line1.Y2 = 0!
    '
    'Label10
    '
    Me.Label10.Height = 0.1972222!
    Me.Label10.HyperLink = Nothing
    Me.Label10.Left = 4.197!
    Me.Label10.Name = "Label10"
    Me.Label10.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
    Me.Label10.Tag = "C"
    Me.Label10.Text = "Úkon"
    Me.Label10.Top = 0.332!
    Me.Label10.Width = 1.903!
    '
    'GroupFooterPracovnik
    '
    Me.GroupFooterPracovnik.Height = 0.2083333!
    Me.GroupFooterPracovnik.Name = "GroupFooterPracovnik"
    '
    'rptQRScammers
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
    Me.PageSettings.PaperWidth = 8.268056!
    Me.PrintWidth = 7.087805!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.GroupHeaderPracovnik)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooterPracovnik)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; fo" & _
            "nt-size-adjust: inherit; font-stretch: inherit; font-family: ""Calibri""; ddo-cha" & _
            "r-set: 238", "Heading1", "Normal"))
    CType(Me.txtCAS, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVzdalenost, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPracovnik, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents txtPracovnik As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtCAS As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtVzdalenost As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents GroupHeaderPracovnik As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents GroupFooterPracovnik As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents rptAdresy As GrapeCity.ActiveReports.SectionReportModel.SubReport
  Private WithEvents rptNoGPS As GrapeCity.ActiveReports.SectionReportModel.SubReport
End Class
