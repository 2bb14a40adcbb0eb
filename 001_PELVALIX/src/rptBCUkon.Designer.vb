<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptBCUkon
    Inherits clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBCUkon))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.shaCtverec = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtUkon = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.grpOkrsek = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.grpUkon = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtKLIENT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKLIENT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnCount = 3
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.shaCtverec, Me.Barcode1, Me.txtUkon})
        Me.Detail.Height = 0.8125!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'shaCtverec
        '
        Me.shaCtverec.Height = 0.7086611!
        Me.shaCtverec.Left = 0.2755906!
        Me.shaCtverec.Name = "shaCtverec"
        Me.shaCtverec.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!))
        Me.shaCtverec.Top = 0.03937007!
        Me.shaCtverec.Width = 2.204724!
        '
        'Barcode1
        '
        Me.Barcode1.DataField = "BARCODE"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.2362205!
        Me.Barcode1.Left = 0.5732284!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Style = CType(11, GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle)
        Me.Barcode1.Top = 0.472441!
        Me.Barcode1.Width = 1.620079!
        '
        'txtUkon
        '
        Me.txtUkon.CanGrow = False
        Me.txtUkon.DataField = "PRAJM"
        Me.txtUkon.Height = 0.3559056!
        Me.txtUkon.Left = 0.3543307!
        Me.txtUkon.Name = "txtUkon"
        Me.txtUkon.Style = "font-size: 9pt"
        Me.txtUkon.Text = Nothing
        Me.txtUkon.Top = 0.07874014!
        Me.txtUkon.Width = 2.047245!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Height = 0.0!
        Me.ReportHeader1.Name = "ReportHeader1"
        Me.ReportHeader1.Visible = False
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        Me.ReportFooter1.Visible = False
        '
        'PageHeader1
        '
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 4.99685!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 2.362205!
        '
        'lblZapati
        '
        Me.lblZapati.Height = 0.1574803!
        Me.lblZapati.HyperLink = Nothing
        Me.lblZapati.Left = 0.2755906!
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
        Me.ReportInfo2.Left = 2.637796!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.359055!
        '
        'grpOkrsek
        '
        Me.grpOkrsek.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.grpOkrsek.DataField = "OKRSEK"
        Me.grpOkrsek.Height = 0.25!
        Me.grpOkrsek.Name = "grpOkrsek"
        Me.grpOkrsek.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OKRSEK"
        Me.TextBox1.Height = 0.2070866!
        Me.TextBox1.Left = 0.3937007!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-weight: bold; ddo-char-set: 1"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.968504!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0625!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'grpUkon
        '
        Me.grpUkon.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKLIENT})
        Me.grpUkon.DataField = "NAZEV"
        Me.grpUkon.Height = 0.2826389!
        Me.grpUkon.Name = "grpUkon"
        Me.grpUkon.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'txtKLIENT
        '
        Me.txtKLIENT.DataField = "NAZEV"
        Me.txtKLIENT.Height = 0.1968504!
        Me.txtKLIENT.Left = 0.3937007!
        Me.txtKLIENT.Name = "txtKLIENT"
        Me.txtKLIENT.Style = "font-weight: bold; ddo-char-set: 1"
        Me.txtKLIENT.Text = Nothing
        Me.txtKLIENT.Top = 0.0!
        Me.txtKLIENT.Width = 1.968504!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.02083333!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.After
        '
        'rptBCUkon
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = ""
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 8.267717!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.grpOkrsek)
        Me.Sections.Add(Me.grpUkon)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" &
            "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" &
            "t: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading3", "Normal"))
        CType(Me.txtUkon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKLIENT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Three label columns across the 8.27 in print width with zero side margins give about 2.76 in
    ''' per column. The 2.2 in frame at 0.28 in from the left must fit inside that.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents shaCtverec As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtUkon As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Both group headers repeat on every page their group spans, so continued labels keep their
    ''' district and client.
    ''' </summary>
    Private WithEvents grpOkrsek As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Starts a new page after each district (OKRSEK). Rows must arrive sorted by district, then
    ''' client, or groups split.
    ''' </summary>
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents grpUkon As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtKLIENT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each client's labels end their column, so the next client starts in a fresh column.
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
