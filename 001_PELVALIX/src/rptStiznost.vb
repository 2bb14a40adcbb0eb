''' <summary>
''' Units are inches. A4 is 8.27 in wide; minus two 0.5905512 in (15 mm) margins that leaves 7.0866
''' in, the width the full-row lines and text boxes use.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rptStiznost
    Inherits clsWelberioReport

    ''' <summary>
    ''' The data source must supply STEZOVATEL, DATUMSTIZNOSTI, PRIJAL, VYRIZUJE, DATUMVYRIZENI,
    ''' ZPUSOBOBEZNAMENISTEZOVATELE, TYP, POPISSTIZNOSTI, POPISVYRIZENI and OPATRENI, the fields the
    ''' detail boxes bind to.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first; InitializeComponent then builds the controls and adds
        ' the report header, page header, detail, page footer and report footer sections in that
        ' order.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards disposing to the base class and adds no cleanup of its own.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail has KeepTogether set, so a complaint that fits on one page is not split across two.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' The footer is 0.1575 in high: lblZapati spans 0 to 4.724 in and ReportInfo1 spans 4.724 to
    ''' 7.0866 in, so together they fill the print width, with Line1 at Top 0 drawing a rule above
    ''' them.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter


    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptStiznost))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblPozice = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtNazev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStiznostPrijal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStiznostVyrizuje = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPopisStiznosti = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPopisVyrizeni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrijataOpatreni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.txtNadpis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFiltr = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblPozice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNazev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStiznostPrijal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStiznostVyrizuje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopisStiznosti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopisVyrizeni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrijataOpatreni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.472441!
        Me.Line3.Width = 7.086615!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.086615!
        Me.Line3.Y1 = 0.472441!
        Me.Line3.Y2 = 0.472441!
        '
        'lblPozice
        '
        Me.lblPozice.ClassName = "Heading3"
        Me.lblPozice.Height = 0.2362205!
        Me.lblPozice.HyperLink = Nothing
        Me.lblPozice.Left = 0.0!
        Me.lblPozice.Name = "lblPozice"
        Me.lblPozice.Style = ""
        Me.lblPozice.Text = "Stížnost podává:"
        Me.lblPozice.Top = 0.0!
        Me.lblPozice.Width = 1.393307!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNazev, Me.lblPozice, Me.Label1, Me.TextBox1, Me.Label2, Me.txtStiznostPrijal, Me.Label4, Me.txtStiznostVyrizuje, Me.Label5, Me.TextBox2, Me.Label6, Me.TextBox3, Me.Label7, Me.txtPopisStiznosti, Me.Label8, Me.txtPopisVyrizeni, Me.Label9, Me.txtPrijataOpatreni, Me.Label3, Me.TextBox4})
        Me.Detail.Height = 2.493307!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtNazev
        '
        Me.txtNazev.DataField = "STEZOVATEL"
        Me.txtNazev.Height = 0.2362205!
        Me.txtNazev.Left = 1.393307!
        Me.txtNazev.Name = "txtNazev"
        Me.txtNazev.Text = Nothing
        Me.txtNazev.Top = 0.0!
        Me.txtNazev.Width = 1.988976!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading3"
        Me.Label1.Height = 0.2362205!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.624803!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "Datum stížnosti:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.393307!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "DATUMSTIZNOSTI"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 5.018898!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.988976!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading3"
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Text = "Stížnost přijal:"
        Me.Label2.Top = 0.3125984!
        Me.Label2.Width = 1.393307!
        '
        'txtStiznostPrijal
        '
        Me.txtStiznostPrijal.DataField = "PRIJAL"
        Me.txtStiznostPrijal.Height = 0.2362205!
        Me.txtStiznostPrijal.Left = 1.393307!
        Me.txtStiznostPrijal.Name = "txtStiznostPrijal"
        Me.txtStiznostPrijal.Text = Nothing
        Me.txtStiznostPrijal.Top = 0.3125984!
        Me.txtStiznostPrijal.Width = 1.988976!
        '
        'Label4
        '
        Me.Label4.ClassName = "Heading3"
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.624803!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = ""
        Me.Label4.Text = "Stížnost vyřizuje:"
        Me.Label4.Top = 0.3125984!
        Me.Label4.Width = 1.393307!
        '
        'txtStiznostVyrizuje
        '
        Me.txtStiznostVyrizuje.DataField = "VYRIZUJE"
        Me.txtStiznostVyrizuje.Height = 0.2362205!
        Me.txtStiznostVyrizuje.Left = 5.018898!
        Me.txtStiznostVyrizuje.Name = "txtStiznostVyrizuje"
        Me.txtStiznostVyrizuje.Text = Nothing
        Me.txtStiznostVyrizuje.Top = 0.3125984!
        Me.txtStiznostVyrizuje.Width = 1.988976!
        '
        'Label5
        '
        Me.Label5.ClassName = "Heading3"
        Me.Label5.Height = 0.2362205!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = ""
        Me.Label5.Text = "Datum vyřízení:"
        Me.Label5.Top = 0.6086615!
        Me.Label5.Width = 1.393307!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "DATUMVYRIZENI"
        Me.TextBox2.Height = 0.2362205!
        Me.TextBox2.Left = 1.393307!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.6086615!
        Me.TextBox2.Width = 1.988976!
        '
        'Label6
        '
        Me.Label6.ClassName = "Heading3"
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.625591!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = ""
        Me.Label6.Text = "Stěžovatel obeznámen:"
        Me.Label6.Top = 0.6086615!
        Me.Label6.Width = 1.841338!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ZPUSOBOBEZNAMENISTEZOVATELE"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 5.539764!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.6086615!
        Me.TextBox3.Width = 1.468109!
        '
        'Label7
        '
        Me.Label7.ClassName = "Heading3"
        Me.Label7.Height = 0.2362205!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = ""
        Me.Label7.Text = "Popis stížnosti:"
        Me.Label7.Top = 0.9582678!
        Me.Label7.Width = 1.393307!
        '
        'txtPopisStiznosti
        '
        Me.txtPopisStiznosti.DataField = "POPISSTIZNOSTI"
        Me.txtPopisStiznosti.Height = 0.2362205!
        Me.txtPopisStiznosti.Left = 0.0!
        Me.txtPopisStiznosti.Name = "txtPopisStiznosti"
        Me.txtPopisStiznosti.Text = Nothing
        Me.txtPopisStiznosti.Top = 1.194488!
        Me.txtPopisStiznosti.Width = 7.007874!
        '
        'Label8
        '
        Me.Label8.ClassName = "Heading3"
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "Popis vyřízení:"
        Me.Label8.Top = 1.489764!
        Me.Label8.Width = 1.393307!
        '
        'txtPopisVyrizeni
        '
        Me.txtPopisVyrizeni.DataField = "POPISVYRIZENI"
        Me.txtPopisVyrizeni.Height = 0.2362205!
        Me.txtPopisVyrizeni.Left = 0.0!
        Me.txtPopisVyrizeni.Name = "txtPopisVyrizeni"
        Me.txtPopisVyrizeni.Text = Nothing
        Me.txtPopisVyrizeni.Top = 1.725984!
        Me.txtPopisVyrizeni.Width = 7.007875!
        '
        'Label9
        '
        Me.Label9.ClassName = "Heading3"
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = ""
        Me.Label9.Text = "Přijatá opatření:"
        Me.Label9.Top = 2.020866!
        Me.Label9.Width = 1.393307!
        '
        'txtPrijataOpatreni
        '
        Me.txtPrijataOpatreni.DataField = "OPATRENI"
        Me.txtPrijataOpatreni.Height = 0.2362205!
        Me.txtPrijataOpatreni.Left = 0.0!
        Me.txtPrijataOpatreni.Name = "txtPrijataOpatreni"
        Me.txtPrijataOpatreni.Text = Nothing
        Me.txtPrijataOpatreni.Top = 2.257087!
        Me.txtPrijataOpatreni.Width = 7.007875!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.Line1})
        Me.PageFooter.Height = 0.1574803!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Strana {PageNumber} z {PageCount}"
        Me.ReportInfo1.Height = 0.1574803!
        Me.ReportInfo1.Left = 4.72441!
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
        Me.lblZapati.Width = 4.72441!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.086615!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086615!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNadpis, Me.txtFiltr})
        Me.ReportHeader.Height = 0.6299213!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtNadpis
        '
        Me.txtNadpis.ClassName = "Heading1"
        Me.txtNadpis.Height = 0.3149606!
        Me.txtNadpis.Left = 0.0!
        Me.txtNadpis.Name = "txtNadpis"
        Me.txtNadpis.Style = "vertical-align: middle"
        Me.txtNadpis.Text = "Seznam stížností"
        Me.txtNadpis.Top = 0.0!
        Me.txtNadpis.Width = 7.086615!
        '
        'txtFiltr
        '
        Me.txtFiltr.Height = 0.1574803!
        Me.txtFiltr.Left = 0.07874016!
        Me.txtFiltr.Name = "txtFiltr"
        Me.txtFiltr.Text = Nothing
        Me.txtFiltr.Top = 0.3937008!
        Me.txtFiltr.Width = 6.929134!
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label3
        '
        Me.Label3.ClassName = "Heading3"
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.624015!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = ""
        Me.Label3.Text = "Typ:"
        Me.Label3.Top = 0.9031497!
        Me.Label3.Width = 1.394882!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "TYP"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 5.018111!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.9031497!
        Me.TextBox4.Width = 1.988976!
        '
        'rptStiznost
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5905512!
        Me.PageSettings.Margins.Left = 0.5905512!
        Me.PageSettings.Margins.Right = 0.5905512!
        Me.PageSettings.Margins.Top = 0.5905512!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086615!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" &
            "mily: ""Tahoma""; vertical-align: middle; font-size: 9pt; ddo-char-set: 238", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-weight: bold; font-family: ""Tahoma""; font-size: 12pt; ddo-char-set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-weight: bold; font-style: italic; font-family: ""Tahoma""; font-size: 11pt; ddo-char-set" &
            ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-weight: bold; font-family: ""Tahoma""; font-size: 10pt; ddo-char-set: 238", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 8pt; ddo-char-set: 238", "Footer", "Normal"))
        CType(Me.lblPozice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNazev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStiznostPrijal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStiznostVyrizuje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopisStiznosti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopisVyrizeni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrijataOpatreni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The report header is 0.63 in high, with the 0.315 in title at the top and txtFiltr starting
    ''' at 0.394 in.
    ''' </summary>
    Friend WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents txtNadpis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Bound to STEZOVATEL and placed right of lblPozice, at 1.393 to 3.382 in; the second column
    ''' of label and box pairs starts near 3.625 in.
    ''' </summary>
    Friend WithEvents txtNazev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblPozice As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Friend, unlike the bound boxes, so other code in the assembly can set its text; the designer
    ''' leaves it empty.
    ''' </summary>
    Friend WithEvents txtFiltr As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Right-hand pair: the label spans 3.625 to 5.018 in and TextBox1 spans 5.019 to 7.008 in.
    ''' TextBox1's OutputFormat is read from the resource file.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStiznostPrijal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtStiznostVyrizuje As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label6 is 1.841 in wide for its longer caption, so TextBox3 starts at 5.540 in and is 1.468
    ''' in wide, still ending at 7.008 in.
    ''' </summary>
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The three description boxes span 7.008 in, each placed directly below its own heading label.
    ''' </summary>
    Private WithEvents txtPopisStiznosti As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPopisVyrizeni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPrijataOpatreni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Fills Strana {PageNumber} z {PageCount}; the second of five pages prints "Strana 2 z 5".
    ''' </summary>
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Label3 and TextBox4 (TYP) sit at 0.903 in in the right column, level with the left-hand
    ''' "Popis stížnosti:" label at 0.958 in.
    ''' </summary>
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
