'''<summary>
'''Summary description for rptDotace3.
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDotace3
	Inherits clsWelberioSeasonReport
    Implements ICloneable

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ''Add any initialization after the InitializeComponent() call.

    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptDotace3))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtJednotka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.grpDonator = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.grpKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJednotka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field3, Me.Field11, Me.TextBox1, Me.TextBox2, Me.txtJednotka})
        Me.Detail.Height = 0.1965278!
        Me.Detail.Name = "Detail"
        '
        'Field3
        '
        Me.Field3.DataField = "DOTACECELKEM"
        Me.Field3.Height = 0.1965278!
        Me.Field3.Left = 6.102083!
        Me.Field3.Name = "Field3"
        Me.Field3.OutputFormat = resources.GetString("Field3.OutputFormat")
        Me.Field3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field3.Text = "CELKEM"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.9847222!
        '
        'Field11
        '
        Me.Field11.DataField = "NAZEV"
        Me.Field11.Height = 0.1965278!
        Me.Field11.Left = 0.39375!
        Me.Field11.Name = "Field11"
        Me.Field11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field11.Style = "font-size: 9pt; vertical-align: middle"
        Me.Field11.Text = "NAZEV"
        Me.Field11.Top = 0.0!
        Me.Field11.Width = 3.826329!
        '
        'TextBox1
        '
        Me.TextBox1.CurrencyCulture = New System.Globalization.CultureInfo("cs-CZ")
        Me.TextBox1.DataField = "DOTACE"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 5.353544!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox1.Text = "DOTACE"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.7484245!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "POCET"
        Me.TextBox2.Height = 0.1965278!
        Me.TextBox2.Left = 4.220079!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox2.Text = "POCET"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.6133862!
        '
        'txtJednotka
        '
        Me.txtJednotka.DataField = "JEDNOTKA"
        Me.txtJednotka.Height = 0.1965278!
        Me.txtJednotka.Left = 4.885433!
        Me.txtJednotka.Name = "txtJednotka"
        Me.txtJednotka.OutputFormat = resources.GetString("txtJednotka.OutputFormat")
        Me.txtJednotka.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtJednotka.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtJednotka.Text = "JEDNOTKA"
        Me.txtJednotka.Top = 0.0!
        Me.txtJednotka.Width = 0.4681106!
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
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblFiltr})
        Me.PageHeader.Height = 0.6250004!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Vyúčtování dotací"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086805!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = "Label7"
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 5.905556!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'grpDonator
        '
        Me.grpDonator.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field6, Me.Label2})
        Me.grpDonator.DataField = "DONATOR"
        Me.grpDonator.Height = 0.2590278!
        Me.grpDonator.Name = "grpDonator"
        '
        'Field6
        '
        Me.Field6.DataField = "DONATOR"
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 1.070472!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.Field6.Text = "DONATOR"
        Me.Field6.Top = 0.0!
        Me.Field6.Width = 2.136614!
        '
        'Label2
        '
        Me.Label2.Height = 0.1965278!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0984252!
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label2.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Donátor:"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.9720473!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label7, Me.Field7})
        Me.GroupFooter2.Height = 0.1965278!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Label7
        '
        Me.Label7.Height = 0.1965278!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.09861111!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Celkem donátor:"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 4.922256!
        '
        'Field7
        '
        Me.Field7.DataField = "DOTACECELKEM"
        Me.Field7.Height = 0.1965278!
        Me.Field7.Left = 5.238977!
        Me.Field7.Name = "Field7"
        Me.Field7.OutputFormat = resources.GetString("Field7.OutputFormat")
        Me.Field7.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field7.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Field7.SummaryGroup = "grpDonator"
        Me.Field7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field7.Text = "CELKEM"
        Me.Field7.Top = 0.0!
        Me.Field7.Width = 1.847828!
        '
        'grpKlient
        '
        Me.grpKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field8, Me.Field9, Me.Field10, Me.Label1, Me.Label3, Me.Label4, Me.Label5})
        Me.grpKlient.DataField = "prajm"
        Me.grpKlient.Height = 0.4481026!
        Me.grpKlient.Name = "grpKlient"
        '
        'Field1
        '
        Me.Field1.DataField = "PRAJM"
        Me.Field1.Height = 0.1965278!
        Me.Field1.Left = 0.1965278!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.Field1.Text = "PRAJM"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 1.772222!
        '
        'Field8
        '
        Me.Field8.DataField = "ULICE"
        Me.Field8.Height = 0.1965278!
        Me.Field8.Left = 2.066667!
        Me.Field8.Name = "Field8"
        Me.Field8.Style = "font-size: 9pt; vertical-align: middle"
        Me.Field8.Text = "NAZEV"
        Me.Field8.Top = 0.0!
        Me.Field8.Width = 1.870139!
        '
        'Field9
        '
        Me.Field9.DataField = "PSC"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 4.035417!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field9.Text = "NAZEV"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 0.7571031!
        '
        'Field10
        '
        Me.Field10.DataField = "MESTO"
        Me.Field10.Height = 0.1965278!
        Me.Field10.Left = 5.020079!
        Me.Field10.Name = "Field10"
        Me.Field10.Style = "font-size: 9pt; vertical-align: middle"
        Me.Field10.Text = "NAZEV"
        Me.Field10.Top = 0.0!
        Me.Field10.Width = 1.279861!
        '
        'Label1
        '
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3937008!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-size: 9.75pt; font-weight: normal; vertical-align: middle"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Název úkonu"
        Me.Label1.Top = 0.2515748!
        Me.Label1.Width = 3.826378!
        '
        'Label3
        '
        Me.Label3.Height = 0.1965278!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.353544!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; vertical-align: middl" & _
            "e"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Cena"
        Me.Label3.Top = 0.2515748!
        Me.Label3.Width = 0.7484255!
        '
        'Label4
        '
        Me.Label4.Height = 0.1965278!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.220079!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; vertical-align: middl" & _
            "e"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Počet"
        Me.Label4.Top = 0.2515748!
        Me.Label4.Width = 0.6133857!
        '
        'Label5
        '
        Me.Label5.Height = 0.1965278!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.102756!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-size: 9.75pt; font-weight: normal; text-align: right; vertical-align: middl" & _
            "e"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Celkem"
        Me.Label5.Top = 0.2515748!
        Me.Label5.Width = 0.9854331!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field12, Me.Label8})
        Me.GroupFooter3.Height = 0.2486111!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Field12
        '
        Me.Field12.DataField = "DOTACECELKEM"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 5.238977!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field12.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Field12.SummaryGroup = "grpKlient"
        Me.Field12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field12.Text = "CELKEM"
        Me.Field12.Top = 0.0!
        Me.Field12.Width = 1.847828!
        '
        'Label8
        '
        Me.Label8.Height = 0.1965278!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.1965278!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "vertical-align: middle"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Klient celkem:"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 4.023551!
        '
        'rptDotace3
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
        Me.PrintWidth = 7.088189!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.grpDonator)
        Me.Sections.Add(Me.grpKlient)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-" & _
                    "size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJednotka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents grpDonator As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents grpKlient As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtJednotka As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
