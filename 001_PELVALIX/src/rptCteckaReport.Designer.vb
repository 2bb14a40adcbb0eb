<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptCteckaReport
    Inherits clsWelberioReport
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    'Required by the Active report designer
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader

    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter

    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCteckaReport))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "KLIENT"
        Me.txtNAZEV.Height = 0.1574803!
        Me.txtNAZEV.Left = 0.0!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Style = "font-size: 9pt"
        Me.txtNAZEV.Text = "KLIENT"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 1.34252!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "UKON"
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 1.430709!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 9pt"
        Me.TextBox1.Text = "UKON"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 3.295275!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "DATUMOD"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 4.725985!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 9pt"
        Me.TextBox2.Text = "DATUMOD"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 1.023622!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DATUMDO"
        Me.TextBox3.Height = 0.1574803!
        Me.TextBox3.Left = 5.781103!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt"
        Me.TextBox3.Text = "DATUMDO"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.023228!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "POCETRAW"
        Me.TextBox4.Height = 0.1574803!
        Me.TextBox4.Left = 6.903937!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 9pt; text-align: right"
        Me.TextBox4.Text = "POCETRAW"
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.7003937!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "ROUNDING"
        Me.TextBox5.Height = 0.1574803!
        Me.TextBox5.Left = 7.729527!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: right"
        Me.TextBox5.Text = "ROUNDING"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.710632!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "POCET"
        Me.TextBox6.Height = 0.1574803!
        Me.TextBox6.Left = 8.541341!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 9pt; text-align: right"
        Me.TextBox6.Text = "POCET"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.8358263!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "DEVICEID"
        Me.TextBox7.Height = 0.1574803!
        Me.TextBox7.Left = 9.482285!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-size: 9pt"
        Me.TextBox7.Text = "DEVICEID"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.8358263!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblFiltr})
        Me.ReportHeader.Height = 0.582639!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading1"
        Me.Label1.Height = 0.2951389!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "Záznamy ze čtečky"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 4.724306!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2362205!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = ""
        Me.lblFiltr.Top = 0.3149606!
        Me.lblFiltr.Width = 6.692914!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Label10})
        Me.ReportFooter.Height = 0.3090551!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0002351403!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.31811!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.31811!
        Me.Line3.Y1 = 0.0002351403!
        Me.Line3.Y2 = 0.0!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "POCETRAW"
        Me.TextBox8.Height = 0.2362205!
        Me.TextBox8.Left = 6.903937!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "font-size: 9pt; text-align: right"
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox8.Text = "POCETRAW"
        Me.TextBox8.Top = 0.07283465!
        Me.TextBox8.Width = 0.7003937!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "ROUNDING"
        Me.TextBox9.Height = 0.2362205!
        Me.TextBox9.Left = 7.729527!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-size: 9pt; text-align: right"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox9.Text = "ROUNDING"
        Me.TextBox9.Top = 0.07283465!
        Me.TextBox9.Width = 0.710632!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "POCET"
        Me.TextBox10.Height = 0.2362205!
        Me.TextBox10.Left = 8.541341!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9pt; text-align: right"
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox10.Text = "POCET"
        Me.TextBox10.Top = 0.07283465!
        Me.TextBox10.Width = 0.8358263!
        '
        'Label10
        '
        Me.Label10.Height = 0.2362205!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = ""
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem"
        Me.Label10.Top = 0.07283465!
        Me.Label10.Width = 1.341339!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.Label2, Me.Label4, Me.Label5, Me.Label3, Me.Label6, Me.Label7, Me.Label8, Me.Label9})
        Me.PageHeader.Height = 0.5402778!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0.0001858994!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.09842521!
        Me.Line1.Width = 10.31811!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.31811!
        Me.Line1.Y1 = 0.09861111!
        Me.Line1.Y2 = 0.09842521!
        '
        'Line2
        '
        Me.Line2.Height = 0.0002351105!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.492126!
        Me.Line2.Width = 10.31811!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.31811!
        Me.Line2.Y1 = 0.4923611!
        Me.Line2.Y2 = 0.492126!
        '
        'Label2
        '
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Klient"
        Me.Label2.Top = 0.1574803!
        Me.Label2.Width = 1.341339!
        '
        'Label4
        '
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.725985!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: left"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Datum od"
        Me.Label4.Top = 0.1574803!
        Me.Label4.Width = 1.023622!
        '
        'Label5
        '
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.430709!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: left"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Úkon"
        Me.Label5.Top = 0.1574803!
        Me.Label5.Width = 3.293701!
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.781103!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: left"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Datum do"
        Me.Label3.Top = 0.1574803!
        Me.Label3.Width = 1.023229!
        '
        'Label6
        '
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.903937!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Počet"
        Me.Label6.Top = 0.1574803!
        Me.Label6.Width = 0.7003945!
        '
        'Label7
        '
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.729527!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Zaokr."
        Me.Label7.Top = 0.1574803!
        Me.Label7.Width = 0.7106326!
        '
        'Label8
        '
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.541341!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: right"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Po zaokr."
        Me.Label8.Top = 0.1574803!
        Me.Label8.Width = 0.8358271!
        '
        'Label9
        '
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 9.482285!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: left"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Čtečka"
        Me.Label9.Top = 0.1574803!
        Me.Label9.Width = 0.8358271!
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
        Me.ReportInfo1.Left = 8.070867!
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
        Me.ReportInfo2.Width = 5.708662!
        '
        'rptCteckaReport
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
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 10.43307!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-" & _
                    "size-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set" & _
                    ": 238", "Heading1", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
