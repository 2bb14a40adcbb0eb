<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptSoupisPeceObdobi2
    Inherits clsWelberioSeasonReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSoupisPeceObdobi2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNavstev = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblMesic = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo3 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.grpKlient = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtUkony = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblCelkem = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.grpZakladni = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNavstev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMesic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1, Me.Field2, Me.Field3, Me.Field4, Me.txtNavstev})
        Me.Detail.Height = 0.1574803!
        Me.Detail.Name = "Detail"
        '
        'Field1
        '
        Me.Field1.DataField = "NAZEV"
        Me.Field1.Height = 0.1574803!
        Me.Field1.Left = 1.496063!
        Me.Field1.Name = "Field1"
        Me.Field1.Style = "font-size: 9pt; vertical-align: middle"
        Me.Field1.Text = "NAZEV"
        Me.Field1.Top = 0.0!
        Me.Field1.Width = 5.45945!
        '
        'Field2
        '
        Me.Field2.DataField = "CENAUKONU"
        Me.Field2.Height = 0.1574803!
        Me.Field2.Left = 7.067323!
        Me.Field2.Name = "Field2"
        Me.Field2.OutputFormat = resources.GetString("Field2.OutputFormat")
        Me.Field2.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field2.Text = "CENAUKONU"
        Me.Field2.Top = 0.0!
        Me.Field2.Width = 0.7874014!
        '
        'Field3
        '
        Me.Field3.DataField = "CELKEM"
        Me.Field3.Height = 0.1574803!
        Me.Field3.Left = 8.524016!
        Me.Field3.Name = "Field3"
        Me.Field3.OutputFormat = resources.GetString("Field3.OutputFormat")
        Me.Field3.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field3.Text = "CELKEM"
        Me.Field3.Top = 0.0!
        Me.Field3.Width = 1.181103!
        '
        'Field4
        '
        Me.Field4.DataField = "POCET"
        Me.Field4.Height = 0.1574803!
        Me.Field4.Left = 7.933464!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.Field4.Text = "POCET"
        Me.Field4.Top = 0.0!
        Me.Field4.Width = 0.4724412!
        '
        'txtNavstev
        '
        Me.txtNavstev.DataField = "NAVSTEV"
        Me.txtNavstev.Height = 0.1574803!
        Me.txtNavstev.Left = 9.801576!
        Me.txtNavstev.Name = "txtNavstev"
        Me.txtNavstev.OutputFormat = resources.GetString("txtNavstev.OutputFormat")
        Me.txtNavstev.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.txtNavstev.Text = "CELKEM"
        Me.txtNavstev.Top = 0.0!
        Me.txtNavstev.Width = 0.670866!
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis})
        Me.ReportHeader.Height = 0.4515748!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.4515748!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0.0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = "font-family: Arial; font-size: 12pt; ddo-char-set: 1"
        Me.lblNadpis.Text = "Soupis péče v období"
        Me.lblNadpis.Top = 0.0!
        Me.lblNadpis.Width = 7.086805!
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line3, Me.TextBox4, Me.TextBox7})
        Me.ReportFooter.Height = 0.3145833!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label2
        '
        Me.Label2.Height = 0.2362205!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label2.Tag = "C"
        Me.Label2.Text = "Celkem za sledované období:"
        Me.Label2.Top = 0.03937007!
        Me.Label2.Width = 2.559055!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.47244!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.47244!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "CELKEM"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 8.523623!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox4.Text = "CELKEM"
        Me.TextBox4.Top = 0.03937008!
        Me.TextBox4.Width = 1.181103!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblMesic, Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7})
        Me.PageHeader.Height = 0.2236166!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblMesic
        '
        Me.lblMesic.Height = 0.1972222!
        Me.lblMesic.HyperLink = Nothing
        Me.lblMesic.Left = 0.0!
        Me.lblMesic.Name = "lblMesic"
        Me.lblMesic.Style = "vertical-align: middle"
        Me.lblMesic.Tag = "C"
        Me.lblMesic.Text = "Měsíc"
        Me.lblMesic.Top = 0.0!
        Me.lblMesic.Width = 1.18125!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2166721!
        Me.Line1.Width = 10.47244!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.47244!
        Me.Line1.Y1 = 0.2166721!
        Me.Line1.Y2 = 0.2166721!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972222!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.476389!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "vertical-align: middle"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Úkon"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 2.460417!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972222!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.047233!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: right; vertical-align: middle"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Cena"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.7875!
        '
        'Label5
        '
        Me.Label5.Height = 0.1972222!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.933344!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: right; vertical-align: middle"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Počet"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.4916668!
        '
        'Label6
        '
        Me.Label6.Height = 0.1972222!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.523623!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: right; vertical-align: middle"
        Me.Label6.Tag = "C"
        Me.Label6.Text = "Celkem"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 1.18125!
        '
        'Label7
        '
        Me.Label7.Height = 0.1972222!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.801576!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: right; vertical-align: middle"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Návštěv"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.6710129!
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
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 2.362205!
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
        'ReportInfo3
        '
        Me.ReportInfo3.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo3.Height = 0.1574803!
        Me.ReportInfo3.Left = 2.362205!
        Me.ReportInfo3.Name = "ReportInfo3"
        Me.ReportInfo3.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo3.Top = 0.0!
        Me.ReportInfo3.Width = 2.362204!
        '
        'grpKlient
        '
        Me.grpKlient.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtUkony})
        Me.grpKlient.DataField = "mesic"
        Me.grpKlient.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.grpKlient.Height = 0.21875!
        Me.grpKlient.KeepTogether = True
        Me.grpKlient.Name = "grpKlient"
        '
        'txtUkony
        '
        Me.txtUkony.DataField = "mesic"
        Me.txtUkony.Height = 0.1968504!
        Me.txtUkony.Left = 0.0!
        Me.txtUkony.Name = "txtUkony"
        Me.txtUkony.OutputFormat = resources.GetString("txtUkony.OutputFormat")
        Me.txtUkony.Style = "background-color: Gainsboro; font-size: 12pt; font-weight: bold; vertical-align:" &
    " middle"
        Me.txtUkony.Text = "PRAJM"
        Me.txtUkony.Top = 0.0!
        Me.txtUkony.Width = 10.47244!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field5, Me.lblCelkem, Me.Line2, Me.TextBox6})
        Me.GroupFooter1.Height = 0.45625!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Field5
        '
        Me.Field5.DataField = "CELKEM"
        Me.Field5.Height = 0.2362205!
        Me.Field5.Left = 8.524016!
        Me.Field5.Name = "Field5"
        Me.Field5.OutputFormat = resources.GetString("Field5.OutputFormat")
        Me.Field5.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Field5.SummaryGroup = "grpKlient"
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GroupTotal
        Me.Field5.Text = "CELKEM"
        Me.Field5.Top = 0.09133859!
        Me.Field5.Width = 1.181103!
        '
        'lblCelkem
        '
        Me.lblCelkem.Height = 0.2362205!
        Me.lblCelkem.HyperLink = Nothing
        Me.lblCelkem.Left = 0.0!
        Me.lblCelkem.Name = "lblCelkem"
        Me.lblCelkem.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.lblCelkem.Tag = "C"
        Me.lblCelkem.Text = "Celkem za měsíc:"
        Me.lblCelkem.Top = 0.09133859!
        Me.lblCelkem.Width = 1.417323!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.03937007!
        Me.Line2.Width = 10.47244!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.47244!
        Me.Line2.Y1 = 0.03937007!
        Me.Line2.Y2 = 0.03937007!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "NAVSTEV"
        Me.TextBox6.Height = 0.2362205!
        Me.TextBox6.Left = 9.801576!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox6.SummaryGroup = "grpKlient"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GroupTotal
        Me.TextBox6.Text = "CELKEM"
        Me.TextBox6.Top = 0.09133859!
        Me.TextBox6.Width = 0.670866!
        '
        'grpZakladni
        '
        Me.grpZakladni.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.grpZakladni.DataField = "FAKULTATIVNI"
        Me.grpZakladni.Height = 0.1979167!
        Me.grpZakladni.Name = "grpZakladni"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "FAKULTATIVNI"
        Me.TextBox1.Height = 0.1965278!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.TextBox1.Text = "FAKULTATIVNI"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.96875!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox2, Me.Label1, Me.TextBox3, Me.TextBox5})
        Me.GroupFooter2.Height = 0.2281004!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "CELKEM"
        Me.TextBox2.Height = 0.1968504!
        Me.TextBox2.Left = 8.838583!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox2.SummaryGroup = "grpZakladni"
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GroupTotal
        Me.TextBox2.Text = "CELKEM"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.8661417!
        '
        'Label1
        '
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.751969!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold; vertical-align: middle; ddo-char-set: 1"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Celkem za"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.7480313!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "FAKULTATIVNI"
        Me.TextBox3.Height = 0.1968504!
        Me.TextBox3.Left = 7.5!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; font-weight: bold; vertical-align: middle"
        Me.TextBox3.Text = "fakultativní činnosti"
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 1.299213!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "NAVSTEV"
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 9.801576!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
        Me.TextBox5.SummaryGroup = "grpZakladni"
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GroupTotal
        Me.TextBox5.Text = "NAVSTEV"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.6708661!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "NAVSTEV"
        Me.TextBox7.Height = 0.2362205!
        Me.TextBox7.Left = 9.801576!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "font-size: 10pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox7.Text = "NAVSTEV"
        Me.TextBox7.Top = 0.03937008!
        Me.TextBox7.Width = 0.670866!
        '
        'rptSoupisPeceObdobi2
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
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.47259!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.grpKlient)
        Me.Sections.Add(Me.grpZakladni)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold;" &
            " font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
            ": 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" &
            "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" &
            "set: 238", "Heading3", "Normal"))
        CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNavstev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMesic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkony, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCelkem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblMesic As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents grpKlient As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents txtUkony As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblCelkem As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents grpZakladni As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo3 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtNavstev As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
