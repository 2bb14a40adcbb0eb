<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptCarky
    Inherits clsWelberioReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()


        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCarky))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lin00d = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lin12d = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lin00f = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lin01f = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPodpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblVychoziPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblKlicovy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblMesic = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblClovek = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lin01h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lin00h = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPodpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVychoziPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKlicovy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClovek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.lin00d, Me.lin12d, Me.Line3, Me.Field7, Me.Line36})
        Me.Detail.Height = 0.2215278!
        Me.Detail.Name = "Detail"
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.CanGrow = False
        Me.txtPRIJMENI.DataField = "DATUM"
        Me.txtPRIJMENI.Height = 0.1965278!
        Me.txtPRIJMENI.Left = 0.0!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.OutputFormat = resources.GetString("txtPRIJMENI.OutputFormat")
        Me.txtPRIJMENI.Style = "font-size: 9pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.txtPRIJMENI.Text = "PRIJMENI"
        Me.txtPRIJMENI.Top = 0.0!
        Me.txtPRIJMENI.Width = 0.7875!
        '
        'lin00d
        '
        Me.lin00d.Height = 0.2291667!
        Me.lin00d.Left = 0.0!
        Me.lin00d.LineWeight = 1.0!
        Me.lin00d.Name = "lin00d"
        Me.lin00d.Top = 0.0!
        Me.lin00d.Width = 0.0!
        Me.lin00d.X1 = 0.0!
        Me.lin00d.X2 = 0.0!
        Me.lin00d.Y1 = 0.0!
        Me.lin00d.Y2 = 0.2291667!
        '
        'lin12d
        '
        Me.lin12d.Height = 0.2291667!
        Me.lin12d.Left = 1.082639!
        Me.lin12d.LineWeight = 1.0!
        Me.lin12d.Name = "lin12d"
        Me.lin12d.Top = 0.0!
        Me.lin12d.Width = 0.0!
        Me.lin12d.X1 = 1.082639!
        Me.lin12d.X2 = 1.082639!
        Me.lin12d.Y1 = 0.0!
        Me.lin12d.Y2 = 0.2291667!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2222222!
        Me.Line3.Width = 7.381945!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.381945!
        Me.Line3.Y1 = 0.2222222!
        Me.Line3.Y2 = 0.2222222!
        '
        'Field7
        '
        Me.Field7.DataField = "DENVTYDNU"
        Me.Field7.Height = 0.1965278!
        Me.Field7.Left = 0.7875!
        Me.Field7.Name = "Field7"
        Me.Field7.Style = "text-align: center; vertical-align: middle"
        Me.Field7.Text = "PRIJMENI"
        Me.Field7.Top = 0.0!
        Me.Field7.Width = 0.2951389!
        '
        'Line36
        '
        Me.Line36.Height = 0.2291667!
        Me.Line36.Left = 0.0!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 0.0!
        Me.Line36.Width = 0.0!
        Me.Line36.X1 = 0.0!
        Me.Line36.X2 = 0.0!
        Me.Line36.Y1 = 0.0!
        Me.Line36.Y2 = 0.2291667!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label13, Me.lin00f, Me.lin01f, Me.Line4, Me.lblPodpis, Me.lblVychoziPecovatelka, Me.lblKlicovy})
        Me.ReportFooter.Height = 0.9840278!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.2395833!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.09861111!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label13.Text = "Celkem"
        Me.Label13.Top = 0.0!
        Me.Label13.Width = 0.7875!
        '
        'lin00f
        '
        Me.lin00f.Height = 0.2395833!
        Me.lin00f.Left = 0.0!
        Me.lin00f.LineWeight = 1.0!
        Me.lin00f.Name = "lin00f"
        Me.lin00f.Top = 0.0!
        Me.lin00f.Width = 0.0!
        Me.lin00f.X1 = 0.0!
        Me.lin00f.X2 = 0.0!
        Me.lin00f.Y1 = 0.0!
        Me.lin00f.Y2 = 0.2395833!
        '
        'lin01f
        '
        Me.lin01f.Height = 0.2395833!
        Me.lin01f.Left = 1.082639!
        Me.lin01f.LineWeight = 1.0!
        Me.lin01f.Name = "lin01f"
        Me.lin01f.Top = 0.0!
        Me.lin01f.Width = 0.0!
        Me.lin01f.X1 = 1.082639!
        Me.lin01f.X2 = 1.082639!
        Me.lin01f.Y1 = 0.0!
        Me.lin01f.Y2 = 0.2395833!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.2395833!
        Me.Line4.Width = 7.381945!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 7.381945!
        Me.Line4.Y1 = 0.2395833!
        Me.Line4.Y2 = 0.2395833!
        '
        'lblPodpis
        '
        Me.lblPodpis.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPodpis.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblPodpis.Height = 0.1965278!
        Me.lblPodpis.HyperLink = Nothing
        Me.lblPodpis.Left = 5.413195!
        Me.lblPodpis.Name = "lblPodpis"
        Me.lblPodpis.Style = "text-align: center"
        Me.lblPodpis.Tag = "C"
        Me.lblPodpis.Text = "Podpis klienta"
        Me.lblPodpis.Top = 0.7875!
        Me.lblPodpis.Width = 1.96875!
        '
        'lblVychoziPecovatelka
        '
        Me.lblVychoziPecovatelka.Height = 0.1965278!
        Me.lblVychoziPecovatelka.HyperLink = Nothing
        Me.lblVychoziPecovatelka.Left = 0.09861111!
        Me.lblVychoziPecovatelka.Name = "lblVychoziPecovatelka"
        Me.lblVychoziPecovatelka.Style = ""
        Me.lblVychoziPecovatelka.Text = Nothing
        Me.lblVychoziPecovatelka.Top = 0.39375!
        Me.lblVychoziPecovatelka.Width = 3.444444!
        '
        'lblKlicovy
        '
        Me.lblKlicovy.Height = 0.1972222!
        Me.lblKlicovy.HyperLink = Nothing
        Me.lblKlicovy.Left = 0.09861111!
        Me.lblKlicovy.Name = "lblKlicovy"
        Me.lblKlicovy.Style = ""
        Me.lblKlicovy.Text = Nothing
        Me.lblKlicovy.Top = 0.5902778!
        Me.lblKlicovy.Width = 3.444444!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblMesic, Me.lblClovek, Me.lin01h, Me.lin00h})
        Me.PageHeader.Height = 2.063829!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 1.670079!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; text-align: center; vertical-align: bottom; ddo-char-set: 238"
        Me.Label1.Text = "Datum"
        Me.Label1.Top = 0.39375!
        Me.Label1.Width = 1.082677!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2951389!
        Me.Line1.Width = 7.381945!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.381945!
        Me.Line1.Y1 = 0.2951389!
        Me.Line1.Y2 = 0.2951389!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading1"
        Me.Label2.Height = 0.2951389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Text = "Výkaz úkonů"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.672917!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.06378!
        Me.Line2.Width = 7.381945!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.381945!
        Me.Line2.Y1 = 2.06378!
        Me.Line2.Y2 = 2.06378!
        '
        'Field3
        '
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 10.23611!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "text-align: right"
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.Field3.Text = "999"
        Me.Field3.Top = 0.0!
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
        Me.Field4.Top = 0.0!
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
        Me.Label6.Top = 0.0!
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
        Me.Label7.Top = 0.0!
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
        Me.Field5.Top = 0.0!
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
        Me.Field6.Top = 0.0!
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
        Me.Label8.Top = 0.0!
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
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.5902778!
        '
        'lblMesic
        '
        Me.lblMesic.Height = 0.2951389!
        Me.lblMesic.HyperLink = Nothing
        Me.lblMesic.Left = 6.200695!
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.Style = "text-align: right; vertical-align: middle"
        Me.lblMesic.Text = "Prosinec 2003"
        Me.lblMesic.Top = 0.0!
        Me.lblMesic.Width = 1.18125!
        '
        'lblClovek
        '
        Me.lblClovek.Height = 0.2951389!
        Me.lblClovek.HyperLink = Nothing
        Me.lblClovek.Left = 1.771528!
        Me.lblClovek.Name = "lblClovek"
        Me.lblClovek.Style = "font-weight: bold; text-align: center; vertical-align: middle"
        Me.lblClovek.Text = "Jan Novák"
        Me.lblClovek.Top = 0.0!
        Me.lblClovek.Width = 4.822917!
        '
        'lin01h
        '
        Me.lin01h.Height = 1.768641!
        Me.lin01h.Left = 1.082639!
        Me.lin01h.LineWeight = 1.0!
        Me.lin01h.Name = "lin01h"
        Me.lin01h.Top = 0.2951389!
        Me.lin01h.Width = 3.802776E-05!
        Me.lin01h.X1 = 1.082639!
        Me.lin01h.X2 = 1.082677!
        Me.lin01h.Y1 = 0.2951389!
        Me.lin01h.Y2 = 2.06378!
        '
        'lin00h
        '
        Me.lin00h.Height = 1.768641!
        Me.lin00h.Left = 0.0!
        Me.lin00h.LineWeight = 1.0!
        Me.lin00h.Name = "lin00h"
        Me.lin00h.Top = 0.2951389!
        Me.lin00h.Width = 0.0!
        Me.lin00h.X1 = 0.0!
        Me.lin00h.X2 = 0.0!
        Me.lin00h.Y1 = 0.2951389!
        Me.lin00h.Y2 = 2.06378!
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
        Me.ReportInfo1.Left = 5.085827!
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
        Me.ReportInfo2.Width = 2.723623!
        '
        'rptCarky
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.39375!
        Me.PageSettings.Margins.Right = 0.39375!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.448032!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
                    "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
                    "38", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-si" &
                    "ze: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" &
                    "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
                    "38", "Heading3", "Normal"))
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPodpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVychoziPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKlicovy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClovek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lin00d As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lin12d As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line36 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lin00f As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lin01f As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblPodpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblVychoziPecovatelka As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblKlicovy As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblMesic As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblClovek As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lin01h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lin00h As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
