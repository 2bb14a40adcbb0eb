<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptSeznamPujceneho
    Inherits clsWelberioReport

    'NOTE: The following procedure is required by the designer
    'It can be modified using the designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSeznamPujceneho))
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
      Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
      Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Field20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Field24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
      Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Field21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.Field23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field17, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field18, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field19, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field22, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field20, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field24, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field21, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field23, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.ColumnSpacing = 0.0!
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.Field15, Me.Field16, Me.Field17, Me.Field18, Me.Field19, Me.Field22})
      Me.Detail.Height = 0.1979167!
      Me.Detail.Name = "Detail"
      '
      'txtPRAJM
      '
      Me.txtPRAJM.DataField = "KOD"
      Me.txtPRAJM.Height = 0.1965278!
      Me.txtPRAJM.Left = 0.0!
      Me.txtPRAJM.Name = "txtPRAJM"
      Me.txtPRAJM.Style = "text-align: right"
      Me.txtPRAJM.Text = "KOD"
      Me.txtPRAJM.Top = 0.0!
      Me.txtPRAJM.Width = 0.39375!
      '
      'Field15
      '
      Me.Field15.DataField = "NAZEV"
      Me.Field15.Height = 0.1965278!
      Me.Field15.Left = 0.4923611!
      Me.Field15.Name = "Field15"
      Me.Field15.Style = "text-align: left"
      Me.Field15.Text = "NAZEV"
      Me.Field15.Top = 0.0!
      Me.Field15.Width = 1.254883!
      '
      'Field16
      '
      Me.Field16.DataField = "MNOZSTVI"
      Me.Field16.Height = 0.1965278!
      Me.Field16.Left = 1.918898!
      Me.Field16.Name = "Field16"
      Me.Field16.OutputFormat = resources.GetString("Field16.OutputFormat")
      Me.Field16.Style = "text-align: right"
      Me.Field16.Text = "MNOZSTVI"
      Me.Field16.Top = 0.0!
      Me.Field16.Width = 0.4963802!
      '
      'Field17
      '
      Me.Field17.DataField = "JEDNOTKA"
      Me.Field17.Height = 0.1965278!
      Me.Field17.Left = 2.586615!
      Me.Field17.Name = "Field17"
      Me.Field17.Style = "text-align: left"
      Me.Field17.Text = "JEDNOTKA"
      Me.Field17.Top = 0.0!
      Me.Field17.Width = 0.39375!
      '
      'Field18
      '
      Me.Field18.DataField = "PRUMCENA"
      Me.Field18.Height = 0.1965278!
      Me.Field18.Left = 3.1!
      Me.Field18.Name = "Field18"
      Me.Field18.OutputFormat = resources.GetString("Field18.OutputFormat")
      Me.Field18.Style = "text-align: right"
      Me.Field18.Text = "PRUMCENA"
      Me.Field18.Top = 0.0!
      Me.Field18.Width = 1.131944!
      '
      'Field19
      '
      Me.Field19.DataField = "CELKCENA"
      Me.Field19.Height = 0.1965278!
      Me.Field19.Left = 4.330555!
      Me.Field19.Name = "Field19"
      Me.Field19.OutputFormat = resources.GetString("Field19.OutputFormat")
      Me.Field19.Style = "text-align: right"
      Me.Field19.Text = "CELKCENA"
      Me.Field19.Top = 0.0!
      Me.Field19.Width = 1.279861!
      '
      'Field22
      '
      Me.Field22.DataField = "PUJCOVNE_CELKEM"
      Me.Field22.Height = 0.1965278!
      Me.Field22.Left = 5.806944!
      Me.Field22.Name = "Field22"
      Me.Field22.OutputFormat = resources.GetString("Field22.OutputFormat")
      Me.Field22.Style = "text-align: right"
      Me.Field22.Text = "CELKCENA"
      Me.Field22.Top = 0.0!
      Me.Field22.Width = 1.279861!
      '
      'ReportHeader
      '
      Me.ReportHeader.Height = 0.0!
      Me.ReportHeader.Name = "ReportHeader"
      '
      'ReportFooter
      '
      Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label19, Me.Field20, Me.Field24, Me.TextBox2})
      Me.ReportFooter.Height = 0.2951389!
      Me.ReportFooter.Name = "ReportFooter"
      '
      'Line3
      '
      Me.Line3.Height = 0.0!
      Me.Line3.Left = 0.0!
      Me.Line3.LineWeight = 1.0!
      Me.Line3.Name = "Line3"
      Me.Line3.Top = 0.0!
      Me.Line3.Width = 7.086805!
      Me.Line3.X1 = 0.0!
      Me.Line3.X2 = 7.086805!
      Me.Line3.Y1 = 0.0!
      Me.Line3.Y2 = 0.0!
      '
      'Label19
      '
      Me.Label19.ClassName = "Heading2"
      Me.Label19.Height = 0.1965278!
      Me.Label19.HyperLink = Nothing
      Me.Label19.Left = 0.0!
      Me.Label19.Name = "Label19"
      Me.Label19.Style = "font-weight: bold"
      Me.Label19.Tag = "C"
      Me.Label19.Text = "Celkem"
      Me.Label19.Top = 0.09861111!
      Me.Label19.Width = 1.574803!
      '
      'Field20
      '
      Me.Field20.DataField = "CELKCENA"
      Me.Field20.Height = 0.1965278!
      Me.Field20.Left = 4.330555!
      Me.Field20.Name = "Field20"
      Me.Field20.OutputFormat = resources.GetString("Field20.OutputFormat")
      Me.Field20.Style = "font-weight: bold; text-align: right"
      Me.Field20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
      Me.Field20.Text = "CELKCENA"
      Me.Field20.Top = 0.09861111!
      Me.Field20.Width = 1.279861!
      '
      'Field24
      '
      Me.Field24.DataField = "PUJCOVNE_CELKEM"
      Me.Field24.Height = 0.1965278!
      Me.Field24.Left = 5.806944!
      Me.Field24.Name = "Field24"
      Me.Field24.OutputFormat = resources.GetString("Field24.OutputFormat")
      Me.Field24.Style = "font-weight: bold; text-align: right"
      Me.Field24.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
      Me.Field24.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
      Me.Field24.Text = "CELKCENA"
      Me.Field24.Top = 0.09861111!
      Me.Field24.Width = 1.279861!
      '
      'TextBox2
      '
      Me.TextBox2.DataField = "MNOZSTVI"
      Me.TextBox2.Height = 0.1965278!
      Me.TextBox2.Left = 1.918504!
      Me.TextBox2.Name = "TextBox2"
      Me.TextBox2.Style = "text-align: right"
      Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
      Me.TextBox2.Text = "MNOZSTVI"
      Me.TextBox2.Top = 0.09842521!
      Me.TextBox2.Width = 0.4963802!
      '
      'PageHeader
      '
      Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.lblFiltr, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label20})
      Me.PageHeader.Height = 0.9270833!
      Me.PageHeader.Name = "PageHeader"
      '
      'Line1
      '
      Me.Line1.Height = 0.0!
      Me.Line1.Left = 0.0!
      Me.Line1.LineWeight = 2.0!
      Me.Line1.Name = "Line1"
      Me.Line1.Top = 0.4923611!
      Me.Line1.Width = 7.086805!
      Me.Line1.X1 = 0.0!
      Me.Line1.X2 = 7.086805!
      Me.Line1.Y1 = 0.4923611!
      Me.Line1.Y2 = 0.4923611!
      '
      'lblNadpis
      '
      Me.lblNadpis.ClassName = "Heading1"
      Me.lblNadpis.Height = 0.2951389!
      Me.lblNadpis.HyperLink = Nothing
      Me.lblNadpis.Left = 0.0!
      Me.lblNadpis.Name = "lblNadpis"
      Me.lblNadpis.Style = ""
      Me.lblNadpis.Text = "Seznam zapůjčených věcí"
      Me.lblNadpis.Top = 0.0!
      Me.lblNadpis.Width = 5.537402!
      '
      'Line2
      '
      Me.Line2.Height = 0.0!
      Me.Line2.Left = 0.0!
      Me.Line2.LineWeight = 1.0!
      Me.Line2.Name = "Line2"
      Me.Line2.Top = 0.8861111!
      Me.Line2.Width = 7.086805!
      Me.Line2.X1 = 0.0!
      Me.Line2.X2 = 7.086805!
      Me.Line2.Y1 = 0.8861111!
      Me.Line2.Y2 = 0.8861111!
      '
      'lblFiltr
      '
      Me.lblFiltr.Height = 0.1972222!
      Me.lblFiltr.HyperLink = Nothing
      Me.lblFiltr.Left = 0.0!
      Me.lblFiltr.MultiLine = False
      Me.lblFiltr.Name = "lblFiltr"
      Me.lblFiltr.Style = "font-size: 9pt; font-style: italic; vertical-align: middle"
      Me.lblFiltr.Text = Nothing
      Me.lblFiltr.Top = 0.2951389!
      Me.lblFiltr.Width = 7.086805!
      '
      'Label12
      '
      Me.Label12.ClassName = "Heading2"
      Me.Label12.Height = 0.1972222!
      Me.Label12.HyperLink = Nothing
      Me.Label12.Left = 0.0!
      Me.Label12.Name = "Label12"
      Me.Label12.Style = "font-family: 'Arial'; text-align: right; ddo-char-set: 1"
      Me.Label12.Tag = "C"
      Me.Label12.Text = "Kód"
      Me.Label12.Top = 0.5902778!
      Me.Label12.Width = 0.39375!
      '
      'Label13
      '
      Me.Label13.ClassName = "Heading2"
      Me.Label13.Height = 0.1972222!
      Me.Label13.HyperLink = Nothing
      Me.Label13.Left = 0.4923611!
      Me.Label13.Name = "Label13"
      Me.Label13.Style = "font-family: 'Arial'; text-align: left; ddo-char-set: 1"
      Me.Label13.Tag = "C"
      Me.Label13.Text = "Zboží"
      Me.Label13.Top = 0.5902778!
      Me.Label13.Width = 0.9840278!
      '
      'Label14
      '
      Me.Label14.ClassName = "Heading2"
      Me.Label14.Height = 0.1972222!
      Me.Label14.HyperLink = Nothing
      Me.Label14.Left = 1.824803!
      Me.Label14.Name = "Label14"
      Me.Label14.Style = "font-family: 'Arial'; text-align: right; ddo-char-set: 1"
      Me.Label14.Tag = "C"
      Me.Label14.Text = "Stav"
      Me.Label14.Top = 0.5901575!
      Me.Label14.Width = 0.5902778!
      '
      'Label15
      '
      Me.Label15.ClassName = "Heading2"
      Me.Label15.Height = 0.1972222!
      Me.Label15.HyperLink = Nothing
      Me.Label15.Left = 2.586615!
      Me.Label15.Name = "Label15"
      Me.Label15.Style = "font-family: 'Arial'; text-align: left; ddo-char-set: 1"
      Me.Label15.Tag = "C"
      Me.Label15.Text = "jedn."
      Me.Label15.Top = 0.5901575!
      Me.Label15.Width = 0.39375!
      '
      'Label16
      '
      Me.Label16.ClassName = "Heading2"
      Me.Label16.Height = 0.1972222!
      Me.Label16.HyperLink = Nothing
      Me.Label16.Left = 3.1!
      Me.Label16.Name = "Label16"
      Me.Label16.Style = "font-family: 'Arial'; text-align: right; ddo-char-set: 1"
      Me.Label16.Tag = "C"
      Me.Label16.Text = "Průměrná cena/jedn"
      Me.Label16.Top = 0.5902778!
      Me.Label16.Width = 1.131944!
      '
      'Label17
      '
      Me.Label17.ClassName = "Heading2"
      Me.Label17.Height = 0.1972222!
      Me.Label17.HyperLink = Nothing
      Me.Label17.Left = 4.330555!
      Me.Label17.Name = "Label17"
      Me.Label17.Style = "font-family: 'Arial'; text-align: right; ddo-char-set: 1"
      Me.Label17.Tag = "C"
      Me.Label17.Text = "Celková cena"
      Me.Label17.Top = 0.5902778!
      Me.Label17.Width = 1.279861!
      '
      'Label20
      '
      Me.Label20.ClassName = "Heading2"
      Me.Label20.Height = 0.1972222!
      Me.Label20.HyperLink = Nothing
      Me.Label20.Left = 5.806944!
      Me.Label20.Name = "Label20"
      Me.Label20.Style = "font-family: 'Arial'; text-align: right; ddo-char-set: 1"
      Me.Label20.Tag = "C"
      Me.Label20.Text = "Půjčovné"
      Me.Label20.Top = 0.5902778!
      Me.Label20.Width = 1.279861!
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
      Me.ReportInfo2.Width = 2.359055!
      '
      'GroupHeader
      '
      Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field21})
      Me.GroupHeader.DataField = "PRAJM"
      Me.GroupHeader.Height = 0.2083333!
      Me.GroupHeader.Name = "GroupHeader"
      '
      'Field21
      '
      Me.Field21.DataField = "PRAJM"
      Me.Field21.Height = 0.1965278!
      Me.Field21.Left = 0.0!
      Me.Field21.Name = "Field21"
      Me.Field21.Style = "font-weight: bold; text-align: left"
      Me.Field21.Text = "NAZEV"
      Me.Field21.Top = 0.0!
      Me.Field21.Width = 7.083465!
      '
      'GroupFooter1
      '
      Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field23, Me.Label21, Me.TextBox1})
      Me.GroupFooter1.Height = 0.2500711!
      Me.GroupFooter1.Name = "GroupFooter1"
      '
      'Field23
      '
      Me.Field23.DataField = "PUJCOVNE_CELKEM"
      Me.Field23.Height = 0.1965278!
      Me.Field23.Left = 5.806944!
      Me.Field23.Name = "Field23"
      Me.Field23.OutputFormat = resources.GetString("Field23.OutputFormat")
      Me.Field23.Style = "font-weight: bold; text-align: right"
      Me.Field23.SummaryGroup = "GroupHeader"
      Me.Field23.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
      Me.Field23.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
      Me.Field23.Text = "CELKCENA"
      Me.Field23.Top = 0.0!
      Me.Field23.Width = 1.279861!
      '
      'Label21
      '
      Me.Label21.ClassName = "Heading2"
      Me.Label21.Height = 0.1965278!
      Me.Label21.HyperLink = Nothing
      Me.Label21.Left = 0.0!
      Me.Label21.Name = "Label21"
      Me.Label21.Style = "font-family: 'Arial'; text-align: left; ddo-char-set: 1"
      Me.Label21.Tag = "C"
      Me.Label21.Text = "Celkem klient"
      Me.Label21.Top = 0.0!
      Me.Label21.Width = 1.476378!
      '
      'TextBox1
      '
      Me.TextBox1.DataField = "MNOZSTVI"
      Me.TextBox1.Height = 0.1965278!
      Me.TextBox1.Left = 1.918898!
      Me.TextBox1.Name = "TextBox1"
      Me.TextBox1.Style = "text-align: right"
      Me.TextBox1.SummaryGroup = "GroupHeader"
      Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
      Me.TextBox1.Text = "MNOZSTVI"
      Me.TextBox1.Top = 0.0!
      Me.TextBox1.Width = 0.4959866!
      '
      'rptSeznamPujceneho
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
      Me.PrintWidth = 7.083333!
      Me.ScriptLanguage = "VB.NET"
      Me.Sections.Add(Me.ReportHeader)
      Me.Sections.Add(Me.PageHeader)
      Me.Sections.Add(Me.GroupHeader)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.GroupFooter1)
      Me.Sections.Add(Me.PageFooter)
      Me.Sections.Add(Me.ReportFooter)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                  "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: " & _
                  "238", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-" & _
                  "size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font-" & _
                  "size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading3", "Normal"))
      CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field17, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field18, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field19, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field22, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field20, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field24, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field23, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Field21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Field23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
