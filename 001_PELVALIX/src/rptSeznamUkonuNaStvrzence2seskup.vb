''' <summary>
''' Prints a list of receipt items on A4 with a detail row of name, count, unit, price and line
''' total, grouped by "typ" with a bold per-type subtotal. A report-wide footer then shows a grand
''' total of CELKEM. The constructor builds the layout and loads configuration into myConfig once.
''' Detail_Format reads that configuration for every row to decide whether the count is shown as
''' hours.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptSeznamUkonuNaStvrzence2seskup
    Inherits clsWelberioReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPOCETX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCENAX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCELKEM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKrat As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' Sits under the outer GroupHeader, which has no DataField and zero height, so this footer
    ''' follows every per-type footer and carries the grand total.
    ''' </summary>
    Private WithEvents gftStvrzenkaCelkem As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPoZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A new group starts each time "typ" changes, so rows must arrive ordered by typ or one type
    ''' prints twice with split subtotals.
    ''' </summary>
    Private WithEvents grpUkonyObedyStravaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents grpUkonyObedyStravaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    ''' <summary>
    ''' SubTotal of CELKEM that resets at each new "typ". For example, rows of 100 and 50 for one
    ''' type print 150 here.
    ''' </summary>
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Set once in New and read by every Detail_Format call.
    ''' </summary>
    Private myConfig As clsKonfigurace

    ''' <summary>
    ''' Adds no cleanup of its own; disposal of sections and controls is left to the base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Active Reports Designer
    'It can be modified using the Active Reports Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamUkonuNaStvrzence2seskup))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.gftStvrzenkaCelkem = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.grpUkonyObedyStravaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.grpUkonyObedyStravaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPOCETX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCENAX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCELKEM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblKrat = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPoZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.txtPOCETX, Me.txtCENAX, Me.txtCELKEM, Me.lblKrat, Me.Label1, Me.Field3})
        Me.Detail.Height = 0.1569444!
        Me.Detail.Name = "Detail"
        '
        'GroupHeader
        '
        Me.GroupHeader.Height = 0.0!
        Me.GroupHeader.Name = "GroupHeader"
        '
        'gftStvrzenkaCelkem
        '
        Me.gftStvrzenkaCelkem.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Field6, Me.txtCelkemSum, Me.Field7, Me.txtZaokrouhleni, Me.txtPoZaokrouhleni, Me.Field8})
        Me.gftStvrzenkaCelkem.Height = 0.3145833!
        Me.gftStvrzenkaCelkem.Name = "gftStvrzenkaCelkem"
        '
        'grpUkonyObedyStravaHeader
        '
        Me.grpUkonyObedyStravaHeader.DataField = "typ"
        Me.grpUkonyObedyStravaHeader.Height = 0.0!
        Me.grpUkonyObedyStravaHeader.Name = "grpUkonyObedyStravaHeader"
        '
        'grpUkonyObedyStravaFooter
        '
        Me.grpUkonyObedyStravaFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field4, Me.Label2, Me.Field5})
        Me.grpUkonyObedyStravaFooter.Height = 0.1569444!
        Me.grpUkonyObedyStravaFooter.Name = "grpUkonyObedyStravaFooter"
        '
        'txtNAZEV
        '
        Me.txtNAZEV.DataField = "NAZEV"
        Me.txtNAZEV.Height = 0.1574803!
        Me.txtNAZEV.Left = 0.07874014!
        Me.txtNAZEV.Name = "txtNAZEV"
        Me.txtNAZEV.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtNAZEV.Text = "NAZEV"
        Me.txtNAZEV.Top = 0.0!
        Me.txtNAZEV.Width = 3.743701!
        '
        'txtPOCETX
        '
        Me.txtPOCETX.CanGrow = False
        Me.txtPOCETX.DataField = "POCETX"
        Me.txtPOCETX.Height = 0.1574803!
        Me.txtPOCETX.Left = 3.822441!
        Me.txtPOCETX.Name = "txtPOCETX"
        Me.txtPOCETX.OutputFormat = resources.GetString("txtPOCETX.OutputFormat")
        Me.txtPOCETX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtPOCETX.Text = Nothing
        Me.txtPOCETX.Top = 0.0!
        Me.txtPOCETX.Width = 0.5080642!
        '
        'txtCENAX
        '
        Me.txtCENAX.CanGrow = False
        Me.txtCENAX.DataField = "CENAX"
        Me.txtCENAX.Height = 0.1574803!
        Me.txtCENAX.Left = 5.315278!
        Me.txtCENAX.Name = "txtCENAX"
        Me.txtCENAX.OutputFormat = resources.GetString("txtCENAX.OutputFormat")
        Me.txtCENAX.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtCENAX.Text = "CENAX"
        Me.txtCENAX.Top = 0.0!
        Me.txtCENAX.Width = 0.6889763!
        '
        'txtCELKEM
        '
        Me.txtCELKEM.CanGrow = False
        Me.txtCELKEM.DataField = "CELKEM"
        Me.txtCELKEM.Height = 0.1574803!
        Me.txtCELKEM.Left = 6.200695!
        Me.txtCELKEM.Name = "txtCELKEM"
        Me.txtCELKEM.OutputFormat = resources.GetString("txtCELKEM.OutputFormat")
        Me.txtCELKEM.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtCELKEM.Text = "CELKEM"
        Me.txtCELKEM.Top = 0.0!
        Me.txtCELKEM.Width = 0.8858271!
        '
        'lblKrat
        '
        Me.lblKrat.Height = 0.1574803!
        Me.lblKrat.HyperLink = Nothing
        Me.lblKrat.Left = 5.118055!
        Me.lblKrat.Name = "lblKrat"
        Me.lblKrat.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.lblKrat.Text = "x"
        Me.lblKrat.Top = 0.0!
        Me.lblKrat.Width = 0.1968504!
        '
        'Label1
        '
        Me.Label1.Height = 0.1574803!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.004168!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.Label1.Text = "="
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.1968504!
        '
        'Field3
        '
        Me.Field3.CanGrow = False
        Me.Field3.DataField = "JEDNOTKA_NA_STVRZENCE"
        Me.Field3.Height = 0.1574803!
        Me.Field3.Left = 4.330555!
        Me.Field3.Name = "Field3"
        Me.Field3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field3.Text = Nothing
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 0.7874014!
        '
        'Field4
        '
        Me.Field4.CanGrow = False
        Me.Field4.DataField = "CELKEM"
        Me.Field4.Height = 0.1574803!
        Me.Field4.Left = 6.200695!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-size: 9pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Field4.SummaryGroup = "grpUkonyObedyStravaHeader"
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.Field4.Text = "CELKEM"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.8858271!
        '
        'Label2
        '
        Me.Label2.Height = 0.1574803!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold; vertical-align: middle"
        Me.Label2.Text = "Celkem"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.5511812!
        '
        'Field5
        '
        Me.Field5.DataField = "TYP"
        Me.Field5.Height = 0.1574803!
        Me.Field5.Left = 0.5511812!
        Me.Field5.Name = "Field5"
        Me.Field5.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.Field5.Text = Nothing
        Me.Field5.Top = 0.0!
        Me.Field5.Width = 4.566929!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.03937007!
        Me.Line1.Width = 7.086611!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086611!
        Me.Line1.Y1 = 0.03937007!
        Me.Line1.Y2 = 0.03937007!
        '
        'Field6
        '
        Me.Field6.Height = 0.1972222!
        Me.Field6.Left = 0.0!
        Me.Field6.Name = "Field6"
        Me.Field6.Style = "font-size: 10pt"
        Me.Field6.Text = "Celkem:"
        Me.Field6.Top = 0.1181103!
        Me.Field6.Width = 0.6888889!
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.CanGrow = False
        Me.txtCelkemSum.DataField = "CELKEM"
        Me.txtCelkemSum.Height = 0.1972222!
        Me.txtCelkemSum.Left = 0.7086611!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = resources.GetString("txtCelkemSum.OutputFormat")
        Me.txtCelkemSum.Style = "font-size: 10pt; text-align: left"
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtCelkemSum.Text = "CELKEM"
        Me.txtCelkemSum.Top = 0.1181103!
        Me.txtCelkemSum.Width = 1.18125!
        '
        'Field7
        '
        Me.Field7.Height = 0.1972222!
        Me.Field7.Left = 1.968504!
        Me.Field7.Name = "Field7"
        Me.Field7.Style = "font-size: 10pt"
        Me.Field7.Text = "Zaokrouhlení:"
        Me.Field7.Top = 0.1181103!
        Me.Field7.Width = 0.9840278!
        '
        'txtZaokrouhleni
        '
        Me.txtZaokrouhleni.CanGrow = False
        Me.txtZaokrouhleni.Height = 0.1972222!
        Me.txtZaokrouhleni.Left = 2.952756!
        Me.txtZaokrouhleni.Name = "txtZaokrouhleni"
        Me.txtZaokrouhleni.OutputFormat = resources.GetString("txtZaokrouhleni.OutputFormat")
        Me.txtZaokrouhleni.Style = "font-size: 10pt; text-align: left"
        Me.txtZaokrouhleni.Text = Nothing
        Me.txtZaokrouhleni.Top = 0.1181103!
        Me.txtZaokrouhleni.Width = 1.18125!
        '
        'txtPoZaokrouhleni
        '
        Me.txtPoZaokrouhleni.CanGrow = False
        Me.txtPoZaokrouhleni.Height = 0.1972222!
        Me.txtPoZaokrouhleni.Left = 5.905513!
        Me.txtPoZaokrouhleni.Name = "txtPoZaokrouhleni"
        Me.txtPoZaokrouhleni.OutputFormat = resources.GetString("txtPoZaokrouhleni.OutputFormat")
        Me.txtPoZaokrouhleni.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtPoZaokrouhleni.Text = Nothing
        Me.txtPoZaokrouhleni.Top = 0.1181103!
        Me.txtPoZaokrouhleni.Width = 1.18125!
        '
        'Field8
        '
        Me.Field8.Height = 0.1972222!
        Me.Field8.Left = 4.330709!
        Me.Field8.Name = "Field8"
        Me.Field8.Style = "font-size: 12pt; font-weight: bold"
        Me.Field8.Text = "Po zaokrouhlení:"
        Me.Field8.Top = 0.1181103!
        Me.Field8.Width = 1.575!
        '
        'rptSeznamUkonuNaStvrzence2seskup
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
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.269444!
        Me.PrintWidth = 7.104167!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader)
        Me.Sections.Add(Me.grpUkonyObedyStravaHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.grpUkonyObedyStravaFooter)
        Me.Sections.Add(Me.gftStvrzenkaCelkem)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; " & _
                    "font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set:" & _
                    " 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" & _
                    "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-se" & _
                    "t: 238", "Heading3", "Normal"))
        CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOCETX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCENAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCELKEM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKrat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Fires once per detail row before it is rendered, so it sees that row's Fields values.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            ' AndAlso order matters: Nothing and DBNull are checked before Contains is called
            ' late-bound on the value. Any exception is swallowed, so the row keeps POCETX in its
            ' OutputFormat.
            If Me.Fields("JEDNOTKA_NA_STVRZENCE") IsNot Nothing AndAlso Not IsDBNull(Me.Fields("JEDNOTKA_NA_STVRZENCE").Value) AndAlso Me.Fields("JEDNOTKA_NA_STVRZENCE").Value.contains("hod") AndAlso myConfig.NovyFormatHodinStvrzenka Then
                ' Only this row's displayed text changes; the CELKEM subtotal and grand total
                ' still sum the raw fields.
                txtPOCETX.Text = FormatujHodinyJakoCas(CDec(Me.Fields("POCETX").Value))
            End If
        Catch ex As Exception
        End Try



    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because the controls and sections it creates are what
    ''' the Format handler touches.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        muzuBarvitRadkyZprincipu = False

        ' Detail_Format reads this for every row; if it is Nothing, the exception is swallowed and
        ' hour formatting never applies.
        myConfig = LoadDBConfig(GetContext(False))

    End Sub

End Class
