<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSeznamUkonuNaStvrzence
    Inherits clsWelberioReport

    'Form je analýzou ActiveReport přepsán.
    'Následující postup je vyžadován k modifikaci.
    'Metoda může být modifikována pomocí analyzátoru ActiveReport
    'Nepokoušejte se modifikovat tento kód v editoru kódu.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Požadováno pro Designer ActiveReport 
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
    Dim SQLDBDataSource1 As GrapeCity.ActiveReports.Data.SqlDBDataSource = New GrapeCity.ActiveReports.Data.SqlDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamUkonuNaStvrzence))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCENAX = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtCELKEM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.lblKrat = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.txtPocetX = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.gftStvrzenkaCelkem = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.txtPoZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPocetX, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.txtCENAX, Me.txtCELKEM, Me.lblKrat, Me.Label1, Me.txtPocetX, Me.TextBox4})
    Me.Detail.Height = 0.1569444!
    Me.Detail.Name = "Detail"
    '
    'txtNAZEV
    '
    Me.txtNAZEV.DataField = "NAZEV"
    Me.txtNAZEV.Height = 0.1574803!
    Me.txtNAZEV.Left = 0!
    Me.txtNAZEV.Name = "txtNAZEV"
    Me.txtNAZEV.Style = "font-size: 9pt; vertical-align: middle"
    Me.txtNAZEV.Text = "NAZEV"
    Me.txtNAZEV.Top = 0!
    Me.txtNAZEV.Width = 3.779528!
    '
    'txtCENAX
    '
    Me.txtCENAX.CanGrow = False
    Me.txtCENAX.DataField = "CENAX"
    Me.txtCENAX.Height = 0.1574803!
    Me.txtCENAX.Left = 5.27559!
    Me.txtCENAX.Name = "txtCENAX"
    Me.txtCENAX.OutputFormat = resources.GetString("txtCENAX.OutputFormat")
    Me.txtCENAX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.txtCENAX.Text = "CENAX"
    Me.txtCENAX.Top = 0!
    Me.txtCENAX.Width = 0.7086618!
    '
    'txtCELKEM
    '
    Me.txtCELKEM.CanGrow = False
    Me.txtCELKEM.DataField = "CELKEM"
    Me.txtCELKEM.Height = 0.1574803!
    Me.txtCELKEM.Left = 6.141732!
    Me.txtCELKEM.Name = "txtCELKEM"
    Me.txtCELKEM.OutputFormat = resources.GetString("txtCELKEM.OutputFormat")
    Me.txtCELKEM.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.txtCELKEM.Text = "CELKEM"
    Me.txtCELKEM.Top = 0!
    Me.txtCELKEM.Width = 0.944882!
    '
    'lblKrat
    '
    Me.lblKrat.Height = 0.1574803!
    Me.lblKrat.HyperLink = Nothing
    Me.lblKrat.Left = 5.118111!
    Me.lblKrat.Name = "lblKrat"
    Me.lblKrat.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
    Me.lblKrat.Text = "x"
    Me.lblKrat.Top = 0!
    Me.lblKrat.Width = 0.1574803!
    '
    'Label1
    '
    Me.Label1.Height = 0.1574803!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 5.984252!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
    Me.Label1.Text = "="
    Me.Label1.Top = 0!
    Me.Label1.Width = 0.1574801!
    '
    'txtPocetX
    '
    Me.txtPocetX.CanGrow = False
    Me.txtPocetX.DataField = "POCETX"
    Me.txtPocetX.Height = 0.1574803!
    Me.txtPocetX.Left = 3.779528!
    Me.txtPocetX.Name = "txtPocetX"
    Me.txtPocetX.OutputFormat = resources.GetString("txtPocetX.OutputFormat")
    Me.txtPocetX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.txtPocetX.Text = "POCETX"
    Me.txtPocetX.Top = 0!
    Me.txtPocetX.Width = 0.6299213!
    '
    'TextBox4
    '
    Me.TextBox4.CanGrow = False
    Me.TextBox4.DataField = "JEDNOTKA_NA_STVRZENCE"
    Me.TextBox4.Height = 0.1574803!
    Me.TextBox4.Left = 4.409449!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
    Me.TextBox4.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
    Me.TextBox4.Text = Nothing
    Me.TextBox4.Top = 0!
    Me.TextBox4.Width = 0.6460629!
    '
    'GroupHeader
    '
    Me.GroupHeader.Height = 0!
    Me.GroupHeader.Name = "GroupHeader"
    '
    'gftStvrzenkaCelkem
    '
    Me.gftStvrzenkaCelkem.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCelkemSum, Me.Line1, Me.Field2, Me.txtZaokrouhleni, Me.txtPoZaokrouhleni, Me.TextBox2, Me.TextBox3})
    Me.gftStvrzenkaCelkem.Height = 0.40625!
    Me.gftStvrzenkaCelkem.Name = "gftStvrzenkaCelkem"
    '
    'txtCelkemSum
    '
    Me.txtCelkemSum.CanGrow = False
    Me.txtCelkemSum.DataField = "CELKEM"
    Me.txtCelkemSum.Height = 0.2362205!
    Me.txtCelkemSum.Left = 0.944882!
    Me.txtCelkemSum.Name = "txtCelkemSum"
    Me.txtCelkemSum.OutputFormat = resources.GetString("txtCelkemSum.OutputFormat")
    Me.txtCelkemSum.Style = "font-size: 10pt; font-weight: normal; text-align: right; vertical-align: middle;" &
    " ddo-char-set: 1"
    Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.txtCelkemSum.Text = "CELKEM"
    Me.txtCelkemSum.Top = 0.1574803!
    Me.txtCelkemSum.Width = 1.181102!
    '
    'Line1
    '
    Me.Line1.Height = 0!
    Me.Line1.Left = 0!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.09861111!
    Me.Line1.Width = 7.086805!
    Me.Line1.X1 = 0!
    Me.Line1.X2 = 7.086805!
    Me.Line1.Y1 = 0.09861111!
    Me.Line1.Y2 = 0.09861111!
    '
    'Field2
    '
    Me.Field2.Height = 0.2362205!
    Me.Field2.Left = 0!
    Me.Field2.Name = "Field2"
    Me.Field2.Style = "font-size: 10pt; font-weight: normal; text-align: right; vertical-align: middle;" &
    " ddo-char-set: 1"
    Me.Field2.Text = "Celkem:"
    Me.Field2.Top = 0.1574803!
    Me.Field2.Width = 0.944882!
    '
    'txtZaokrouhleni
    '
    Me.txtZaokrouhleni.CanGrow = False
    Me.txtZaokrouhleni.Height = 0.2362205!
    Me.txtZaokrouhleni.Left = 3.228346!
    Me.txtZaokrouhleni.Name = "txtZaokrouhleni"
    Me.txtZaokrouhleni.OutputFormat = resources.GetString("txtZaokrouhleni.OutputFormat")
    Me.txtZaokrouhleni.Style = "font-size: 10pt; font-weight: normal; text-align: right; vertical-align: middle;" &
    " ddo-char-set: 1"
    Me.txtZaokrouhleni.Text = Nothing
    Me.txtZaokrouhleni.Top = 0.1574803!
    Me.txtZaokrouhleni.Width = 1.181102!
    '
    'txtPoZaokrouhleni
    '
    Me.txtPoZaokrouhleni.CanGrow = False
    Me.txtPoZaokrouhleni.Height = 0.2362205!
    Me.txtPoZaokrouhleni.Left = 5.905513!
    Me.txtPoZaokrouhleni.Name = "txtPoZaokrouhleni"
    Me.txtPoZaokrouhleni.OutputFormat = resources.GetString("txtPoZaokrouhleni.OutputFormat")
    Me.txtPoZaokrouhleni.Style = "font-size: 11pt; font-weight: bold; text-align: right; vertical-align: middle; d" &
    "do-char-set: 1"
    Me.txtPoZaokrouhleni.Text = Nothing
    Me.txtPoZaokrouhleni.Top = 0.1574803!
    Me.txtPoZaokrouhleni.Width = 1.181102!
    '
    'TextBox2
    '
    Me.TextBox2.Height = 0.2362205!
    Me.TextBox2.Left = 2.283465!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "font-size: 10pt; font-weight: normal; text-align: right; vertical-align: middle;" &
    " ddo-char-set: 1"
    Me.TextBox2.Text = "Zaokrouhlení:"
    Me.TextBox2.Top = 0.1574803!
    Me.TextBox2.Width = 0.944882!
    '
    'TextBox3
    '
    Me.TextBox3.Height = 0.2362205!
    Me.TextBox3.Left = 4.48819!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Style = "font-size: 11pt; font-weight: bold; text-align: right; vertical-align: middle; d" &
    "do-char-set: 1"
    Me.TextBox3.Text = "Po zaokrouhlení:"
    Me.TextBox3.Top = 0.1574803!
    Me.TextBox3.Width = 1.417323!
    '
    'rptSeznamUkonuNaStvrzence
    '
    Me.MasterReport = False
    SQLDBDataSource1.ConnectionString = ""
    SQLDBDataSource1.SQL = "Select 1"
    Me.DataSource = SQLDBDataSource1
    Me.PageSettings.DefaultPaperSize = False
    Me.PageSettings.Margins.Bottom = 0.5902778!
    Me.PageSettings.Margins.Left = 0.5902778!
    Me.PageSettings.Margins.Right = 0.5902778!
    Me.PageSettings.Margins.Top = 0.5902778!
    Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
    Me.PageSettings.PaperHeight = 11.69291!
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PageSettings.PaperWidth = 8.269444!
    Me.PrintWidth = 7.086764!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.GroupHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.gftStvrzenkaCelkem)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weigh" &
            "t: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-c" &
            "har-set: 238", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight" &
            ": bold; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-ch" &
            "ar-set: 238", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weigh" &
            "t: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-c" &
            "har-set: 238", "Heading3", "Normal"))
    CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPocetX, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCENAX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCELKEM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKrat As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPocetX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents gftStvrzenkaCelkem As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPoZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
