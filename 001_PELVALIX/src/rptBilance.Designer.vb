<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptBilance
    Inherits clsWelberioBimonthlyReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBilance))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtSloupec = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDatum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPredpis = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtSloupec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPredpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSloupec, Me.txtDatum, Me.txtPredpis, Me.txtCelkem, Me.Field12, Me.Field17, Me.Field18, Me.Field19, Me.Field20})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'txtSloupec
        '
        Me.txtSloupec.DataField = "OBDRZENOO"
        Me.txtSloupec.Height = 0.1965278!
        Me.txtSloupec.Left = 1.96875!
        Me.txtSloupec.Name = "txtSloupec"
        Me.txtSloupec.OutputFormat = resources.GetString("txtSloupec.OutputFormat")
        Me.txtSloupec.Style = "font-size: 9pt; text-align: right"
        Me.txtSloupec.Text = "OKRSEK"
        Me.txtSloupec.Top = 0!
        Me.txtSloupec.Width = 0.7875!
        '
        'txtDatum
        '
        Me.txtDatum.DataField = "PRAJM"
        Me.txtDatum.Height = 0.1965278!
        Me.txtDatum.Left = 0!
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.OutputFormat = resources.GetString("txtDatum.OutputFormat")
        Me.txtDatum.Style = "font-size: 9pt; text-align: left"
        Me.txtDatum.Text = "OKRSEK"
        Me.txtDatum.Top = 0!
        Me.txtDatum.Width = 1.18125!
        '
        'txtPredpis
        '
        Me.txtPredpis.DataField = "POZADOVANOO"
        Me.txtPredpis.Height = 0.1965278!
        Me.txtPredpis.Left = 2.75625!
        Me.txtPredpis.Name = "txtPredpis"
        Me.txtPredpis.OutputFormat = resources.GetString("txtPredpis.OutputFormat")
        Me.txtPredpis.Style = "font-size: 9pt; text-align: right"
        Me.txtPredpis.Text = Nothing
        Me.txtPredpis.Top = 0!
        Me.txtPredpis.Width = 0.7868056!
        '
        'txtCelkem
        '
        Me.txtCelkem.DataField = "CELKEMO"
        Me.txtCelkem.Height = 0.1965278!
        Me.txtCelkem.Left = 3.543056!
        Me.txtCelkem.Name = "txtCelkem"
        Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
        Me.txtCelkem.Style = "font-size: 9pt; text-align: right"
        Me.txtCelkem.Text = Nothing
        Me.txtCelkem.Top = 0!
        Me.txtCelkem.Width = 0.7875!
        '
        'Field12
        '
        Me.Field12.DataField = "POCSTAVO"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 1.18125!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Style = "font-size: 9pt; text-align: right"
        Me.Field12.Text = "OKRSEK"
        Me.Field12.Top = 0!
        Me.Field12.Width = 0.7875!
        '
        'Field17
        '
        Me.Field17.DataField = "CELKEMU"
        Me.Field17.Height = 0.1965278!
        Me.Field17.Left = 6.693056!
        Me.Field17.Name = "Field17"
        Me.Field17.OutputFormat = resources.GetString("Field17.OutputFormat")
        Me.Field17.Style = "font-size: 9pt; text-align: right"
        Me.Field17.Text = Nothing
        Me.Field17.Top = 0!
        Me.Field17.Width = 0.7875!
        '
        'Field18
        '
        Me.Field18.DataField = "POCSTAVU"
        Me.Field18.Height = 0.1965278!
        Me.Field18.Left = 4.330555!
        Me.Field18.Name = "Field18"
        Me.Field18.OutputFormat = resources.GetString("Field18.OutputFormat")
        Me.Field18.Style = "font-size: 9pt; text-align: right"
        Me.Field18.Text = "OKRSEK"
        Me.Field18.Top = 0!
        Me.Field18.Width = 0.7875!
        '
        'Field19
        '
        Me.Field19.DataField = "OBDRZENOU"
        Me.Field19.Height = 0.1965278!
        Me.Field19.Left = 5.118055!
        Me.Field19.Name = "Field19"
        Me.Field19.OutputFormat = resources.GetString("Field19.OutputFormat")
        Me.Field19.Style = "font-size: 9pt; text-align: right"
        Me.Field19.Text = "OKRSEK"
        Me.Field19.Top = 0!
        Me.Field19.Width = 0.7875!
        '
        'Field20
        '
        Me.Field20.DataField = "POZADOVANOU"
        Me.Field20.Height = 0.1965278!
        Me.Field20.Left = 5.905556!
        Me.Field20.Name = "Field20"
        Me.Field20.OutputFormat = resources.GetString("Field20.OutputFormat")
        Me.Field20.Style = "font-size: 9pt; text-align: right"
        Me.Field20.Text = Nothing
        Me.Field20.Top = 0!
        Me.Field20.Width = 0.7875!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label20, Me.Field21, Me.Field22, Me.Field23, Me.Field24, Me.Field25, Me.Field26, Me.Field27, Me.Field28})
        Me.ReportFooter.Height = 0.39375!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.09861111!
        Me.Line3.Width = 7.480556!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.480556!
        Me.Line3.Y1 = 0.09861111!
        Me.Line3.Y2 = 0.09861111!
        '
        'Label20
        '
        Me.Label20.Height = 0.1972222!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-weight: bold"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "Celkem"
        Me.Label20.Top = 0.1965278!
        Me.Label20.Width = 0.8861111!
        '
        'Field21
        '
        Me.Field21.DataField = "OBDRZENOO"
        Me.Field21.Height = 0.1972222!
        Me.Field21.Left = 1.96875!
        Me.Field21.Name = "Field21"
        Me.Field21.OutputFormat = resources.GetString("Field21.OutputFormat")
        Me.Field21.Style = "text-align: right"
        Me.Field21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field21.Text = "OKRSEK"
        Me.Field21.Top = 0.1965278!
        Me.Field21.Width = 0.7875!
        '
        'Field22
        '
        Me.Field22.DataField = "POZADOVANOO"
        Me.Field22.Height = 0.1972222!
        Me.Field22.Left = 2.75625!
        Me.Field22.Name = "Field22"
        Me.Field22.OutputFormat = resources.GetString("Field22.OutputFormat")
        Me.Field22.Style = "text-align: right"
        Me.Field22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field22.Text = Nothing
        Me.Field22.Top = 0.1965278!
        Me.Field22.Width = 0.7868056!
        '
        'Field23
        '
        Me.Field23.DataField = "CELKEMO"
        Me.Field23.Height = 0.1972222!
        Me.Field23.Left = 3.543056!
        Me.Field23.Name = "Field23"
        Me.Field23.OutputFormat = resources.GetString("Field23.OutputFormat")
        Me.Field23.Style = "text-align: right"
        Me.Field23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field23.Text = Nothing
        Me.Field23.Top = 0.1965278!
        Me.Field23.Width = 0.7875!
        '
        'Field24
        '
        Me.Field24.DataField = "POCSTAVO"
        Me.Field24.Height = 0.1972222!
        Me.Field24.Left = 1.18125!
        Me.Field24.Name = "Field24"
        Me.Field24.OutputFormat = resources.GetString("Field24.OutputFormat")
        Me.Field24.Style = "text-align: right"
        Me.Field24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field24.Text = "OKRSEK"
        Me.Field24.Top = 0.1965278!
        Me.Field24.Width = 0.7875!
        '
        'Field25
        '
        Me.Field25.DataField = "CELKEMU"
        Me.Field25.Height = 0.1972222!
        Me.Field25.Left = 6.693056!
        Me.Field25.Name = "Field25"
        Me.Field25.OutputFormat = resources.GetString("Field25.OutputFormat")
        Me.Field25.Style = "text-align: right"
        Me.Field25.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field25.Text = Nothing
        Me.Field25.Top = 0.1965278!
        Me.Field25.Width = 0.7875!
        '
        'Field26
        '
        Me.Field26.DataField = "POCSTAVU"
        Me.Field26.Height = 0.1972222!
        Me.Field26.Left = 4.330555!
        Me.Field26.Name = "Field26"
        Me.Field26.OutputFormat = resources.GetString("Field26.OutputFormat")
        Me.Field26.Style = "text-align: right"
        Me.Field26.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field26.Text = "OKRSEK"
        Me.Field26.Top = 0.1965278!
        Me.Field26.Width = 0.7875!
        '
        'Field27
        '
        Me.Field27.DataField = "OBDRZENOU"
        Me.Field27.Height = 0.1972222!
        Me.Field27.Left = 5.118055!
        Me.Field27.Name = "Field27"
        Me.Field27.OutputFormat = resources.GetString("Field27.OutputFormat")
        Me.Field27.Style = "text-align: right"
        Me.Field27.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field27.Text = "OKRSEK"
        Me.Field27.Top = 0.1965278!
        Me.Field27.Width = 0.7875!
        '
        'Field28
        '
        Me.Field28.DataField = "POZADOVANOU"
        Me.Field28.Height = 0.1972222!
        Me.Field28.Left = 5.905556!
        Me.Field28.Name = "Field28"
        Me.Field28.OutputFormat = resources.GetString("Field28.OutputFormat")
        Me.Field28.Style = "text-align: right"
        Me.Field28.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field28.Text = Nothing
        Me.Field28.Top = 0.1965278!
        Me.Field28.Width = 0.7875!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label18, Me.Label19, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25})
        Me.PageHeader.Height = 1.197222!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 7.480556!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.480556!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Předpisy a úhrady"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 5.610417!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.082639!
        Me.Line2.Width = 7.480556!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.480556!
        Me.Line2.Y1 = 1.082639!
        Me.Line2.Y2 = 1.082639!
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
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.MultiLine = False
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.480556!
        '
        'Label12
        '
        Me.Label12.Height = 0.39375!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; font-weight: bold"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Klient"
        Me.Label12.Top = 0.5902778!
        Me.Label12.Width = 1.18125!
        '
        'Label13
        '
        Me.Label13.Height = 0.39375!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.96875!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Obdrženo obědy"
        Me.Label13.Top = 0.5902778!
        Me.Label13.Width = 0.7875!
        '
        'Label18
        '
        Me.Label18.Height = 0.39375!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.75625!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Požadováno obědy"
        Me.Label18.Top = 0.5902778!
        Me.Label18.Width = 0.7868056!
        '
        'Label19
        '
        Me.Label19.Height = 0.39375!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.543056!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "Celkem obědy"
        Me.Label19.Top = 0.5902778!
        Me.Label19.Width = 0.7875!
        '
        'Label21
        '
        Me.Label21.Height = 0.39375!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.18125!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label21.Tag = "C"
        Me.Label21.Text = "Poč. stav obědy"
        Me.Label21.Top = 0.5902778!
        Me.Label21.Width = 0.7875!
        '
        'Label22
        '
        Me.Label22.Height = 0.39375!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.330555!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label22.Tag = "C"
        Me.Label22.Text = "Poč. stav úkony"
        Me.Label22.Top = 0.5902778!
        Me.Label22.Width = 0.7875!
        '
        'Label23
        '
        Me.Label23.Height = 0.39375!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.118055!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label23.Tag = "C"
        Me.Label23.Text = "Obdrženo úkony"
        Me.Label23.Top = 0.5902778!
        Me.Label23.Width = 0.7875!
        '
        'Label24
        '
        Me.Label24.Height = 0.39375!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.905556!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label24.Tag = "C"
        Me.Label24.Text = "Požadováno úkony"
        Me.Label24.Top = 0.5902778!
        Me.Label24.Width = 0.7875!
        '
        'Label25
        '
        Me.Label25.Height = 0.39375!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.693056!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label25.Tag = "C"
        Me.Label25.Text = "Celkem úkony"
        Me.Label25.Top = 0.5902778!
        Me.Label25.Width = 0.7875!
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
        Me.ReportInfo1.Left = 5.118111!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.362205!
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
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.362205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 2.755906!
        '
        'rptBilance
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
        Me.PrintWidth = 7.48125!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
            "38", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-si" &
            "ze: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" &
            "ont-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" &
            "38", "Heading3", "Normal"))
        CType(Me.txtSloupec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPredpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtSloupec As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtDatum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPredpis As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
