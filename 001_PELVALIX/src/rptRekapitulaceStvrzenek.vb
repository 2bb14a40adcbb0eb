Imports GrapeCity.ActiveReports.Document

''' <summary>
''' Recap report grouped by ID, with one row per service, a footer per group holding the rounded
''' total, and a grand total of CELKEMX in the report footer.
''' </summary>
Public Class rptRekapitulaceStvrzenek
    Inherits clsWelberioReport

    ''' <summary>
    ''' The constructor stores these three values. Of them, only datumOd reaches the printed output,
    ''' through the heading set after InitializeComponent.
    ''' </summary>
    Private DatumOd, DatumDo As Date
    Private SkupinaUkonu As Integer
    Private myConfig As clsKonfigurace
    ''' <summary>
    ''' This is obtained once in the constructor and passed to LoadDBConfig. It stays referenced for
    ''' the report's lifetime.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    ''' <summary>
    ''' The heading shows the month name and year of datumOd, formatted by "MMMM yyyy" under the
    ''' current culture. The day and datumDo do not appear in it.
    ''' </summary>
    Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date, ByVal skupinaUkonu As Integer)
        Me.DatumOd = datumOd
        Me.DatumDo = datumDo
        Me.SkupinaUkonu = skupinaUkonu
        ' The config is loaded here because GroupFooter_BeforePrint reads its rounding mode.
        myContext = mod9.GetContext(False)
        ' This runs before InitializeComponent, so myConfig is set before any section event can
        ' fire. If it yields Nothing, reading ZpusobZaokrouhlovani in the footer throws, and the
        ' footer's Catch absorbs it.
        myConfig = modul.LoadDBConfig(myContext)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.lblNadpis.Text = "Vyúčtování za období " & datumOd.ToString("MMMM yyyy")
    End Sub

    ''' <summary>
    ''' Holds the PRAJM of the previous detail row. It is cleared at group breaks, so a run
    ''' does not carry across groups.
    ''' </summary>
    Private s As String = ""

    ''' <summary>
    ''' ActiveReports calls this once per detail row, in data order. The shared field s carries the
    ''' previous row's name between calls, and ghdVyuctovani_Format resets it. For example, PRAJM
    ''' values A, A, B print as A, hidden, B.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A repeated PRAJM gets zero height so the name prints only on the first row of a run. A
        ' new name restores the designer height.
        Dim str As String = Me.Fields("PRAJM").Value.ToString
        ' An empty PRAJM leaves s empty, so the next row is treated as the first one and shows its
        ' name.
        If s = "" Then
            s = str
            Me.txtPrajm.CanGrow = True
            ' This is the same height the designer gives txtPrajm and the other detail boxes, so a
            ' shown name lines up with NAZEV and the numbers.
            Me.txtPrajm.Height = 0.1965278!
        Else
            If s = str Then
                ' Turning CanGrow off keeps the zero-height box from expanding again to fit its
                ' text.
                Me.txtPrajm.CanGrow = False
                Me.txtPrajm.Height = 0
            Else
                s = str
                Me.txtPrajm.CanGrow = True
                Me.txtPrajm.Height = 0.1965278!
            End If
        End If

    End Sub

    ''' <summary>
    ''' A group header formats before its group's first detail row. Clearing s here makes the first
    ''' row of each ID group print its name, even when it equals the last name of the previous
    ''' group.
    ''' </summary>
    Private Sub ghdVyuctovani_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ghdVyuctovani.Format
        s = ""
    End Sub

    ''' <summary>
    ''' BeforePrint is used so that txtCelkemSum already holds the group subtotal. For example, if
    ''' Zaokrouhlit turns 1234.40 into 1234, the footer shows 1234 and a difference of -0.40.
    ''' </summary>
    Private Sub GroupFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter.BeforePrint
        ' Any parse or rounding failure is swallowed, and both boxes keep their previous text.
        Try
            Dim suma As Decimal
            Dim Zaokrouhleno As Decimal
            ' The subtotal is read back from the box's text, not from the data. The text must
            ' therefore convert to Decimal under the current culture; otherwise the Catch leaves
            ' both result boxes unchanged.
            suma = CType(Me.txtCelkemSum.Text, Decimal)
            ' The rounding mode comes from the database config loaded in the constructor, so the
            ' same subtotal can round differently on another installation.
            Zaokrouhleno = Zaokrouhlit(suma, myConfig.ZpusobZaokrouhlovani)
            Me.txtPoZaokrouhleni.Text = Format(Zaokrouhleno, "c")
            ' The difference is rounded minus original, so it is positive when rounding goes up.
            ' For example, 1234.60 rounded to 1235 shows 0.40.
            Me.txtZaokrouhleni.Text = Format(Zaokrouhleno - suma, "c")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This only delegates to the base class. myContext and myConfig are not released here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptRekapitulaceStvrzenek))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPrajm = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ghdVyuctovani = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPocet = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtCelkemSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtPoZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtZaokrouhleni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lblPoznamka = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPocet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPoznamka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.txtPrajm})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'Field9
        '
        Me.Field9.DataField = "NAZEV"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 2.066667!
        Me.Field9.Name = "Field9"
        Me.Field9.Style = "font-size: 9pt; text-align: left"
        Me.Field9.Text = "NAZEV"
        Me.Field9.Top = 0.0!
        Me.Field9.Width = 2.75625!
        '
        'Field10
        '
        Me.Field10.DataField = "POCETX"
        Me.Field10.Height = 0.1965278!
        Me.Field10.Left = 4.822917!
        Me.Field10.Name = "Field10"
        Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
        Me.Field10.Style = "font-size: 9pt; text-align: right"
        Me.Field10.Text = "POCETX"
        Me.Field10.Top = 0.0!
        Me.Field10.Width = 0.4923611!
        '
        'Field11
        '
        Me.Field11.DataField = "CENAX"
        Me.Field11.Height = 0.1965278!
        Me.Field11.Left = 5.315278!
        Me.Field11.Name = "Field11"
        Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
        Me.Field11.Style = "font-size: 9pt; text-align: right"
        Me.Field11.Text = "CENAX"
        Me.Field11.Top = 0.0!
        Me.Field11.Width = 0.7868056!
        '
        'Field12
        '
        Me.Field12.DataField = "CELKEMX"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 6.102083!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Style = "font-size: 9pt; text-align: right"
        Me.Field12.Text = "CELKEMX"
        Me.Field12.Top = 0.0!
        Me.Field12.Width = 0.9847222!
        '
        'txtPrajm
        '
        Me.txtPrajm.DataField = "PRAJM"
        Me.txtPrajm.Height = 0.1965278!
        Me.txtPrajm.Left = 0.0!
        Me.txtPrajm.Name = "txtPrajm"
        Me.txtPrajm.Style = "font-size: 9pt; font-weight: bold"
        Me.txtPrajm.Text = "PRAJM"
        Me.txtPrajm.Top = 0.0!
        Me.txtPrajm.Width = 1.96875!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Line1, Me.Label1})
        Me.ReportFooter.Height = 0.3229167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "CELKEMX"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 6.098425!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; text-align: right"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox1.Text = "CELKEMX"
        Me.TextBox1.Top = 0.07283465!
        Me.TextBox1.Width = 0.9847222!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Label1
        '
        Me.Label1.ClassName = "Heading2"
        Me.Label1.Height = 0.1965278!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "vertical-align: middle; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Celkem za všechny zobrazené:"
        Me.Label1.Top = 0.07283465!
        Me.Label1.Width = 3.108268!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9})
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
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
        Me.ReportInfo2.Width = 2.359056!
        '
        'ghdVyuctovani
        '
        Me.ghdVyuctovani.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblPocet, Me.Label26, Me.Label27, Me.lblPoznamka})
        Me.ghdVyuctovani.DataField = "ID"
        Me.ghdVyuctovani.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ghdVyuctovani.Height = 0.3958333!
        Me.ghdVyuctovani.Name = "ghdVyuctovani"
        '
        'lblNadpis
        '
        Me.lblNadpis.Height = 0.2362205!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-weight: bold"
        Me.lblNadpis.Text = Nothing
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 3.932678!
        '
        'lblPocet
        '
        Me.lblPocet.Height = 0.1972222!
        Me.lblPocet.HyperLink = Nothing
        Me.lblPocet.Left = 4.724306!
        Me.lblPocet.Name = "lblPocet"
        Me.lblPocet.Style = "text-align: right"
        Me.lblPocet.Tag = "C"
        Me.lblPocet.Text = "Počet"
        Me.lblPocet.Top = 0.1965278!
        Me.lblPocet.Width = 0.5909723!
        '
        'Label26
        '
        Me.Label26.Height = 0.1972222!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.315278!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-align: right"
        Me.Label26.Tag = "C"
        Me.Label26.Text = "Cena"
        Me.Label26.Top = 0.1965278!
        Me.Label26.Width = 0.7868056!
        '
        'Label27
        '
        Me.Label27.Height = 0.1972222!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.102083!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "text-align: right"
        Me.Label27.Tag = "C"
        Me.Label27.Text = "Celkem"
        Me.Label27.Top = 0.1965278!
        Me.Label27.Width = 0.9847222!
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label21, Me.txtCelkemSum, Me.txtPoZaokrouhleni, Me.txtZaokrouhleni, Me.Label24, Me.Label25})
        Me.GroupFooter.Height = 0.4895833!
        Me.GroupFooter.Name = "GroupFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.39375!
        Me.Line3.Width = 7.086805!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.086805!
        Me.Line3.Y1 = 0.39375!
        Me.Line3.Y2 = 0.39375!
        '
        'Label21
        '
        Me.Label21.ClassName = "Heading2"
        Me.Label21.Height = 0.1965278!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.0!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "vertical-align: middle; ddo-char-set: 238"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "Celkem:"
        Me.Label21.Top = 0.09861111!
        Me.Label21.Width = 0.5902778!
        '
        'txtCelkemSum
        '
        Me.txtCelkemSum.DataField = "CELKEMX"
        Me.txtCelkemSum.Height = 0.1965278!
        Me.txtCelkemSum.Left = 0.5902778!
        Me.txtCelkemSum.Name = "txtCelkemSum"
        Me.txtCelkemSum.OutputFormat = resources.GetString("txtCelkemSum.OutputFormat")
        Me.txtCelkemSum.Style = "font-size: 9pt; text-align: left; vertical-align: middle"
        Me.txtCelkemSum.SummaryGroup = "ghdVyuctovani"
        Me.txtCelkemSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCelkemSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCelkemSum.Text = "CELKEMX"
        Me.txtCelkemSum.Top = 0.09861111!
        Me.txtCelkemSum.Width = 0.9847222!
        '
        'txtPoZaokrouhleni
        '
        Me.txtPoZaokrouhleni.Height = 0.1965278!
        Me.txtPoZaokrouhleni.Left = 6.200695!
        Me.txtPoZaokrouhleni.Name = "txtPoZaokrouhleni"
        Me.txtPoZaokrouhleni.OutputFormat = resources.GetString("txtPoZaokrouhleni.OutputFormat")
        Me.txtPoZaokrouhleni.Style = "font-weight: bold; text-align: right; vertical-align: middle"
        Me.txtPoZaokrouhleni.Text = Nothing
        Me.txtPoZaokrouhleni.Top = 0.09861111!
        Me.txtPoZaokrouhleni.Width = 0.8861111!
        '
        'txtZaokrouhleni
        '
        Me.txtZaokrouhleni.Height = 0.1965278!
        Me.txtZaokrouhleni.Left = 3.838889!
        Me.txtZaokrouhleni.Name = "txtZaokrouhleni"
        Me.txtZaokrouhleni.OutputFormat = resources.GetString("txtZaokrouhleni.OutputFormat")
        Me.txtZaokrouhleni.Style = "font-size: 9pt; vertical-align: middle"
        Me.txtZaokrouhleni.Text = Nothing
        Me.txtZaokrouhleni.Top = 0.09861111!
        Me.txtZaokrouhleni.Width = 0.8854167!
        '
        'Label24
        '
        Me.Label24.ClassName = "Heading2"
        Me.Label24.Height = 0.1965278!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.75625!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label24.Tag = "C"
        Me.Label24.Text = "Zaokrouhlení:"
        Me.Label24.Top = 0.09861111!
        Me.Label24.Width = 1.082639!
        '
        'Label25
        '
        Me.Label25.ClassName = "Heading2"
        Me.Label25.Height = 0.1965278!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 4.822917!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-weight: bold; text-align: right; vertical-align: middle; ddo-char-set: 238"
        Me.Label25.Tag = "C"
        Me.Label25.Text = "Po zaokrouhlení:"
        Me.Label25.Top = 0.09861111!
        Me.Label25.Width = 1.377778!
        '
        'lblPoznamka
        '
        Me.lblPoznamka.Height = 0.1964567!
        Me.lblPoznamka.HyperLink = Nothing
        Me.lblPoznamka.Left = 3.932678!
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.Style = "font-weight: normal; ddo-char-set: 1"
        Me.lblPoznamka.Tag = "C"
        Me.lblPoznamka.Text = "[poznámka]"
        Me.lblPoznamka.Top = 0.0!
        Me.lblPoznamka.Width = 3.153938!
        '
        'rptRekapitulaceStvrzenek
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
        Me.PrintWidth = 7.086616!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ghdVyuctovani)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fo" & _
                    "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
                    "38", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                    "238", "Heading3", "Normal"))
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrajm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPocet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkemSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPoZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaokrouhleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPoznamka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' These fields are declared WithEvents so the Handles clauses on Detail, ghdVyuctovani and
    ''' GroupFooter attach the event methods above.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Detail_Format toggles this box's height and CanGrow to hide repeated names.
    ''' </summary>
    Private WithEvents txtPrajm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ghdVyuctovani As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPocet As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This box is a SubTotal of CELKEMX that restarts for each ghdVyuctovani group. Its displayed
    ''' text is the input that GroupFooter_BeforePrint rounds.
    ''' </summary>
    Private WithEvents txtCelkemSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPoZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' GroupFooter_BeforePrint fills this and txtPoZaokrouhleni; they have no DataField of their
    ''' own.
    ''' </summary>
    Private WithEvents txtZaokrouhleni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblPoznamka As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
