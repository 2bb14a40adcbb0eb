<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPlatbaNalezatoSIPOobedy
    Inherits clsPlatbaNalezatoBase


    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim rptPlatbaNalezatoSIPOobedy_OleDBDataSource As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPlatbaNalezatoSIPOobedy))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCislo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExtended = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtNEOBEDY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBUDEPLATIT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMAPLATIT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOBEDY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblZaznamu = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblVS = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtended, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNEOBEDY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBUDEPLATIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMAPLATIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOBEDY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZaznamu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCislo, Me.txtPRAJM, Me.txtExtended, Me.txtNEOBEDY, Me.txtBUDEPLATIT, Me.txtMAPLATIT, Me.txtOBEDY, Me.Field6, Me.Field8, Me.Field9, Me.Field12, Me.Field14})
        Me.Detail.Height = 0.1979167!
        Me.Detail.Name = "Detail"
        '
        'txtCislo
        '
        Me.txtCislo.DataField = "OSCIS"
        Me.txtCislo.Height = 0.1574803!
        Me.txtCislo.Left = 0!
        Me.txtCislo.Name = "txtCislo"
        Me.txtCislo.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.txtCislo.Text = Nothing
        Me.txtCislo.Top = 0!
        Me.txtCislo.Width = 0.7086611!
        '
        'txtPRAJM
        '
        Me.txtPRAJM.DataField = "PRAJM"
        Me.txtPRAJM.Height = 0.1965278!
        Me.txtPRAJM.Left = 1.279861!
        Me.txtPRAJM.Name = "txtPRAJM"
        Me.txtPRAJM.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.txtPRAJM.Text = "PRAJM"
        Me.txtPRAJM.Top = 0!
        Me.txtPRAJM.Width = 1.279167!
        '
        'txtExtended
        '
        Me.txtExtended.DataField = "=ULICE+"" ""+PSC+"" ""+MESTO"
        Me.txtExtended.Height = 0.1965278!
        Me.txtExtended.Left = 2.559028!
        Me.txtExtended.Name = "txtExtended"
        Me.txtExtended.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.txtExtended.Text = "ULICE"
        Me.txtExtended.Top = 0!
        Me.txtExtended.Width = 2.165278!
        '
        'txtNEOBEDY
        '
        Me.txtNEOBEDY.DataField = "NEOBEDY"
        Me.txtNEOBEDY.Height = 0.1965278!
        Me.txtNEOBEDY.Left = 4.724306!
        Me.txtNEOBEDY.Name = "txtNEOBEDY"
        Me.txtNEOBEDY.OutputFormat = resources.GetString("txtNEOBEDY.OutputFormat")
        Me.txtNEOBEDY.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtNEOBEDY.Text = "NEOBEDY"
        Me.txtNEOBEDY.Top = 0!
        Me.txtNEOBEDY.Width = 0.6888889!
        '
        'txtBUDEPLATIT
        '
        Me.txtBUDEPLATIT.DataField = "BUDEPLATIT"
        Me.txtBUDEPLATIT.Height = 0.1965278!
        Me.txtBUDEPLATIT.Left = 8.661111!
        Me.txtBUDEPLATIT.Name = "txtBUDEPLATIT"
        Me.txtBUDEPLATIT.OutputFormat = resources.GetString("txtBUDEPLATIT.OutputFormat")
        Me.txtBUDEPLATIT.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtBUDEPLATIT.Text = "BUDEPLATIT"
        Me.txtBUDEPLATIT.Top = 0!
        Me.txtBUDEPLATIT.Width = 0.6895834!
        '
        'txtMAPLATIT
        '
        Me.txtMAPLATIT.DataField = "CELKEM"
        Me.txtMAPLATIT.Height = 0.1965278!
        Me.txtMAPLATIT.Left = 7.283333!
        Me.txtMAPLATIT.Name = "txtMAPLATIT"
        Me.txtMAPLATIT.OutputFormat = resources.GetString("txtMAPLATIT.OutputFormat")
        Me.txtMAPLATIT.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtMAPLATIT.Text = "CELKEM"
        Me.txtMAPLATIT.Top = 0!
        Me.txtMAPLATIT.Width = 0.6888889!
        '
        'txtOBEDY
        '
        Me.txtOBEDY.DataField = "OBEDY"
        Me.txtOBEDY.Height = 0.1965278!
        Me.txtOBEDY.Left = 5.413195!
        Me.txtOBEDY.Name = "txtOBEDY"
        Me.txtOBEDY.OutputFormat = resources.GetString("txtOBEDY.OutputFormat")
        Me.txtOBEDY.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.txtOBEDY.Text = "OBEDY"
        Me.txtOBEDY.Top = 0!
        Me.txtOBEDY.Width = 0.6888889!
        '
        'Field6
        '
        Me.Field6.DataField = "NEBUDEPLATIT"
        Me.Field6.Height = 0.1965278!
        Me.Field6.Left = 9.350695!
        Me.Field6.Name = "Field6"
        Me.Field6.OutputFormat = resources.GetString("Field6.OutputFormat")
        Me.Field6.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.Field6.Text = "NEBUDEPLATIT"
        Me.Field6.Top = 0!
        Me.Field6.Width = 0.6888889!
        '
        'Field8
        '
        Me.Field8.DataField = "MUZEPLATIT"
        Me.Field8.Height = 0.1965278!
        Me.Field8.Left = 7.972222!
        Me.Field8.Name = "Field8"
        Me.Field8.OutputFormat = resources.GetString("Field8.OutputFormat")
        Me.Field8.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.Field8.Text = "MUZEPLATIT"
        Me.Field8.Top = 0!
        Me.Field8.Width = 0.6888889!
        '
        'Field9
        '
        Me.Field9.DataField = "STRAVA"
        Me.Field9.Height = 0.1965278!
        Me.Field9.Left = 6.693056!
        Me.Field9.Name = "Field9"
        Me.Field9.OutputFormat = resources.GetString("Field9.OutputFormat")
        Me.Field9.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.Field9.Text = "STRAVA"
        Me.Field9.Top = 0!
        Me.Field9.Width = 0.5902778!
        '
        'Field12
        '
        Me.Field12.DataField = "FAKULTATIVNI"
        Me.Field12.Height = 0.1965278!
        Me.Field12.Left = 6.102083!
        Me.Field12.Name = "Field12"
        Me.Field12.OutputFormat = resources.GetString("Field12.OutputFormat")
        Me.Field12.Style = "font-family: Arial Narrow; font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.Field12.Text = "FAKULTATIVNI"
        Me.Field12.Top = 0!
        Me.Field12.Width = 0.5909723!
        '
        'Field14
        '
        Me.Field14.DataField = "SIPO"
        Me.Field14.Height = 0.1574803!
        Me.Field14.Left = 0.7086611!
        Me.Field14.Name = "Field14"
        Me.Field14.Style = "font-family: Arial Narrow; font-size: 9pt; ddo-char-set: 1"
        Me.Field14.Text = "SIPO"
        Me.Field14.Top = 0!
        Me.Field14.Width = 0.5511812!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Field3, Me.Field4, Me.Field5, Me.Label13, Me.Line4, Me.Label15, Me.lblZaznamu, Me.Field7, Me.Field10, Me.Field11, Me.Field13})
        Me.ReportFooter.Height = 1.3125!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.09861111!
        Me.Line3.Width = 10.1375!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.1375!
        Me.Line3.Y1 = 0.09861111!
        Me.Line3.Y2 = 0.09861111!
        '
        'Field3
        '
        Me.Field3.DataField = "NEOBEDY"
        Me.Field3.Height = 0.1972222!
        Me.Field3.Left = 4.724306!
        Me.Field3.Name = "Field3"
        Me.Field3.OutputFormat = resources.GetString("Field3.OutputFormat")
        Me.Field3.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field3.Text = "NEOBEDY"
        Me.Field3.Top = 0.1965278!
        Me.Field3.Width = 0.6888889!
        '
        'Field4
        '
        Me.Field4.DataField = "OBEDY"
        Me.Field4.Height = 0.1972222!
        Me.Field4.Left = 5.413195!
        Me.Field4.Name = "Field4"
        Me.Field4.OutputFormat = resources.GetString("Field4.OutputFormat")
        Me.Field4.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field4.Text = "OBEDY"
        Me.Field4.Top = 0.1965278!
        Me.Field4.Width = 0.6888889!
        '
        'Field5
        '
        Me.Field5.DataField = "CELKEM"
        Me.Field5.Height = 0.1972222!
        Me.Field5.Left = 7.283333!
        Me.Field5.Name = "Field5"
        Me.Field5.OutputFormat = resources.GetString("Field5.OutputFormat")
        Me.Field5.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field5.Text = "CELKEM"
        Me.Field5.Top = 0.1965278!
        Me.Field5.Width = 0.6888889!
        '
        'Label13
        '
        Me.Label13.ClassName = "Heading2"
        Me.Label13.Height = 0.1972222!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.952778!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 9pt; text-align: right"
        Me.Label13.Tag = "C"
        Me.Label13.Text = "Součty:"
        Me.Label13.Top = 0.1965278!
        Me.Label13.Width = 0.8861111!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 7.184722!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.082639!
        Me.Line4.Width = 2.559028!
        Me.Line4.X1 = 7.184722!
        Me.Line4.X2 = 9.74375!
        Me.Line4.Y1 = 1.082639!
        Me.Line4.Y2 = 1.082639!
        '
        'Label15
        '
        Me.Label15.Height = 0.1972222!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.184722!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: center"
        Me.Label15.Tag = "C"
        Me.Label15.Text = "Vypracoval:"
        Me.Label15.Top = 1.082639!
        Me.Label15.Width = 2.559028!
        '
        'lblZaznamu
        '
        Me.lblZaznamu.Height = 0.1972222!
        Me.lblZaznamu.HyperLink = Nothing
        Me.lblZaznamu.Left = 0!
        Me.lblZaznamu.Name = "lblZaznamu"
        Me.lblZaznamu.Style = ""
        Me.lblZaznamu.Text = Nothing
        Me.lblZaznamu.Top = 1.082639!
        Me.lblZaznamu.Width = 3.543056!
        '
        'Field7
        '
        Me.Field7.DataField = "STRAVA"
        Me.Field7.Height = 0.1972222!
        Me.Field7.Left = 6.693056!
        Me.Field7.Name = "Field7"
        Me.Field7.OutputFormat = resources.GetString("Field7.OutputFormat")
        Me.Field7.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field7.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field7.Text = "STRAVA"
        Me.Field7.Top = 0.1965278!
        Me.Field7.Width = 0.5902778!
        '
        'Field10
        '
        Me.Field10.DataField = "BUDEPLATIT"
        Me.Field10.Height = 0.1972222!
        Me.Field10.Left = 8.661111!
        Me.Field10.Name = "Field10"
        Me.Field10.OutputFormat = resources.GetString("Field10.OutputFormat")
        Me.Field10.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field10.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field10.Text = "BUDE"
        Me.Field10.Top = 0.1965278!
        Me.Field10.Width = 0.6895834!
        '
        'Field11
        '
        Me.Field11.DataField = "NEBUDEPLATIT"
        Me.Field11.Height = 0.1972222!
        Me.Field11.Left = 9.350695!
        Me.Field11.Name = "Field11"
        Me.Field11.OutputFormat = resources.GetString("Field11.OutputFormat")
        Me.Field11.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field11.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field11.Text = "NEBUDE"
        Me.Field11.Top = 0.1965278!
        Me.Field11.Width = 0.6888889!
        '
        'Field13
        '
        Me.Field13.DataField = "FAKULTATIVNI"
        Me.Field13.Height = 0.1972222!
        Me.Field13.Left = 6.102083!
        Me.Field13.Name = "Field13"
        Me.Field13.OutputFormat = resources.GetString("Field13.OutputFormat")
        Me.Field13.Style = "font-size: 9pt; font-weight: bold; text-align: right"
        Me.Field13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Field13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Field13.Text = "FAKULTATIVNI"
        Me.Field13.Top = 0.1965278!
        Me.Field13.Width = 0.5909723!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVS, Me.lblNadpis, Me.Line1, Me.Line2, Me.lblFiltr, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20})
        Me.PageHeader.Height = 0.8854167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblVS
        '
        Me.lblVS.ClassName = "Heading2"
        Me.lblVS.Height = 0.1574803!
        Me.lblVS.HyperLink = Nothing
        Me.lblVS.Left = 0!
        Me.lblVS.Name = "lblVS"
        Me.lblVS.Style = "font-weight: bold"
        Me.lblVS.Tag = "C"
        Me.lblVS.Text = "Os. č."
        Me.lblVS.Top = 0.6299213!
        Me.lblVS.Width = 0.7086611!
        '
        'lblNadpis
        '
        Me.lblNadpis.ClassName = "Heading1"
        Me.lblNadpis.Height = 0.2951389!
        Me.lblNadpis.HyperLink = Nothing
        Me.lblNadpis.Left = 0!
        Me.lblNadpis.Name = "lblNadpis"
        Me.lblNadpis.Style = ""
        Me.lblNadpis.Text = "Seznam úhrad"
        Me.lblNadpis.Top = 0!
        Me.lblNadpis.Width = 7.874306!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4923611!
        Me.Line1.Width = 10.1375!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.1375!
        Me.Line1.Y1 = 0.4923611!
        Me.Line1.Y2 = 0.4923611!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.7875!
        Me.Line2.Width = 10.1375!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.1375!
        Me.Line2.Y1 = 0.7875!
        Me.Line2.Y2 = 0.7875!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.2951389!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = "font-style: italic"
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.874306!
        '
        'Label7
        '
        Me.Label7.ClassName = "Heading2"
        Me.Label7.Height = 0.1972222!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.279861!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-weight: bold"
        Me.Label7.Tag = "C"
        Me.Label7.Text = "Příjmení a jméno"
        Me.Label7.Top = 0.5902778!
        Me.Label7.Width = 1.279167!
        '
        'Label8
        '
        Me.Label8.ClassName = "Heading2"
        Me.Label8.Height = 0.1972222!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.559028!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-weight: bold"
        Me.Label8.Tag = "C"
        Me.Label8.Text = "Adresa"
        Me.Label8.Top = 0.5902778!
        Me.Label8.Width = 2.165278!
        '
        'Label9
        '
        Me.Label9.ClassName = "Heading2"
        Me.Label9.Height = 0.1972222!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 8.661111!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label9.Tag = "C"
        Me.Label9.Text = "Zaplatí"
        Me.Label9.Top = 0.5902778!
        Me.Label9.Width = 0.6895834!
        '
        'Label10
        '
        Me.Label10.ClassName = "Heading2"
        Me.Label10.Height = 0.1972222!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.283333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem"
        Me.Label10.Top = 0.5902778!
        Me.Label10.Width = 0.6888889!
        '
        'Label11
        '
        Me.Label11.ClassName = "Heading2"
        Me.Label11.Height = 0.1972222!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.724306!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Péče"
        Me.Label11.Top = 0.5902778!
        Me.Label11.Width = 0.6888889!
        '
        'Label12
        '
        Me.Label12.ClassName = "Heading2"
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.413195!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Dovoz ob."
        Me.Label12.Top = 0.5902778!
        Me.Label12.Width = 0.6888889!
        '
        'Label16
        '
        Me.Label16.ClassName = "Heading2"
        Me.Label16.Height = 0.1972222!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.693056!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label16.Tag = "C"
        Me.Label16.Text = "Strava"
        Me.Label16.Top = 0.5902778!
        Me.Label16.Width = 0.5902778!
        '
        'Label17
        '
        Me.Label17.ClassName = "Heading2"
        Me.Label17.Height = 0.1972222!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 7.972222!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label17.Tag = "C"
        Me.Label17.Text = "Může platit"
        Me.Label17.Top = 0.5902778!
        Me.Label17.Width = 0.6888889!
        '
        'Label18
        '
        Me.Label18.ClassName = "Heading2"
        Me.Label18.Height = 0.1972222!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 9.350695!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label18.Tag = "C"
        Me.Label18.Text = "Nezaplatí"
        Me.Label18.Top = 0.5902778!
        Me.Label18.Width = 0.6888889!
        '
        'Label19
        '
        Me.Label19.ClassName = "Heading2"
        Me.Label19.Height = 0.1972222!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.102083!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 8pt; font-weight: bold; text-align: right; vertical-align: middle"
        Me.Label19.Tag = "C"
        Me.Label19.Text = "Fakult."
        Me.Label19.Top = 0.5902778!
        Me.Label19.Width = 0.5909723!
        '
        'Label20
        '
        Me.Label20.ClassName = "Heading2"
        Me.Label20.Height = 0.1574803!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.7086611!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-weight: bold"
        Me.Label20.Tag = "C"
        Me.Label20.Text = "SIPO"
        Me.Label20.Top = 0.6299213!
        Me.Label20.Width = 0.5511812!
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
        Me.ReportInfo1.Left = 7.811028!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-size: 8.25pt; text-align: right"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.22874!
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
        Me.lblZapati.Width = 2.56378!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.FormatString = "Dne: {RunDateTime:d.M.yyyy H:mm}"
        Me.ReportInfo2.Height = 0.1574803!
        Me.ReportInfo2.Left = 2.165354!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "font-size: 8.25pt; text-align: center"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 5.51181!
        '
        'rptPlatbaNalezatoSIPOobedy
        '
        Me.MasterReport = False
        rptPlatbaNalezatoSIPOobedy_OleDBDataSource.ConnectionString = ""
        rptPlatbaNalezatoSIPOobedy_OleDBDataSource.SQL = ""
        Me.DataSource = rptPlatbaNalezatoSIPOobedy_OleDBDataSource
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.7875!
        Me.PageSettings.Margins.Right = 0.7875!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.263889!
        Me.PrintWidth = 10.04167!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-" & _
                    "set: 238", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
                    "et: 238", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-s" & _
                    "et: 238", "Heading3", "Normal"))
        CType(Me.txtCislo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtended, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNEOBEDY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBUDEPLATIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMAPLATIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOBEDY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZaznamu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtCislo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtExtended As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtNEOBEDY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtBUDEPLATIT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtMAPLATIT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOBEDY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblZaznamu As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents lblVS As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
