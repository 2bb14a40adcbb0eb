<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptNevyuzivajiDleObciDetaily

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptNevyuzivajiDleObciDetaily))
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.txtPRAJM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtPOCET = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRAJM, Me.txtPOCET, Me.TextBox1, Me.TextBox3, Me.TextBox4})
    Me.Detail.Height = 0.1968504!
    Me.Detail.Name = "Detail"
    '
    'txtPRAJM
    '
    Me.txtPRAJM.DataField = "PRAJM"
    Me.txtPRAJM.Height = 0.1968504!
    Me.txtPRAJM.Left = 0.0!
    Me.txtPRAJM.Name = "txtPRAJM"
    Me.txtPRAJM.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.txtPRAJM.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle; ddo-cha" & _
        "r-set: 1"
    Me.txtPRAJM.Text = "PRAJM"
    Me.txtPRAJM.Top = 0.0!
    Me.txtPRAJM.Width = 1.885433!
    '
    'txtPOCET
    '
    Me.txtPOCET.DataField = "NAZEVOBCE"
    Me.txtPOCET.Height = 0.1968504!
    Me.txtPOCET.Left = 1.885827!
    Me.txtPOCET.Name = "txtPOCET"
    Me.txtPOCET.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.txtPOCET.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle; ddo-cha" & _
        "r-set: 1"
    Me.txtPOCET.Text = "NAZEVOKRSKU"
    Me.txtPOCET.Top = 0.0!
    Me.txtPOCET.Width = 1.893701!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "DATUMSMLOUVY"
    Me.TextBox1.Height = 0.1968504!
    Me.TextBox1.Left = 3.779528!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
    Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.TextBox1.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle; ddo-cha" & _
        "r-set: 1"
    Me.TextBox1.Text = "DATUMSMLOUVY"
    Me.TextBox1.Top = 0.0!
    Me.TextBox1.Width = 1.102362!
    '
    'ReportHeader
    '
    Me.ReportHeader.Height = 0.0!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'ReportFooter
    '
    Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label2, Me.TextBox2})
    Me.ReportFooter.Height = 0.3196851!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'Line3
    '
    Me.Line3.Height = 0.0!
    Me.Line3.Left = 0.0!
    Me.Line3.LineWeight = 2.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 0.0!
    Me.Line3.Width = 7.086611!
    Me.Line3.X1 = 0.0!
    Me.Line3.X2 = 7.086611!
    Me.Line3.Y1 = 0.0!
    Me.Line3.Y2 = 0.0!
    '
    'Label2
    '
    Me.Label2.ClassName = "Heading2"
    Me.Label2.Height = 0.2362205!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 0.0!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label2.Tag = "C"
    Me.Label2.Text = "Celkem"
    Me.Label2.Top = 0.08346459!
    Me.Label2.Width = 2.440945!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "PRAJM"
    Me.TextBox2.Height = 0.1968504!
    Me.TextBox2.Left = 5.984252!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "color: Black; font-size: 9pt; text-align: right; vertical-align: middle; ddo-ch" & _
        "ar-set: 1"
    Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
    Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
    Me.TextBox2.Text = "PRAJM"
    Me.TextBox2.Top = 0.08346457!
    Me.TextBox2.Width = 1.102362!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.lblNadpis, Me.Line2, Me.Label12, Me.Label13, Me.Label1, Me.Label3, Me.Label4})
    Me.PageHeader.Height = 0.8097006!
    Me.PageHeader.Name = "PageHeader"
    '
    'Line1
    '
    Me.Line1.Height = 0.0!
    Me.Line1.Left = 0.0!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.3937007!
    Me.Line1.Width = 7.086611!
    Me.Line1.X1 = 0.0!
    Me.Line1.X2 = 7.086611!
    Me.Line1.Y1 = 0.3937007!
    Me.Line1.Y2 = 0.3937007!
    '
    'lblNadpis
    '
    Me.lblNadpis.ClassName = "Heading1"
    Me.lblNadpis.Height = 0.2951389!
    Me.lblNadpis.HyperLink = Nothing
    Me.lblNadpis.Left = 0.0!
    Me.lblNadpis.Name = "lblNadpis"
    Me.lblNadpis.Style = "color: Black; font-size: 12pt"
    Me.lblNadpis.Text = ""
    Me.lblNadpis.Top = 0.0!
    Me.lblNadpis.Width = 7.086615!
    '
    'Line2
    '
    Me.Line2.Height = 0.0!
    Me.Line2.Left = 0.0!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.8027562!
    Me.Line2.Width = 7.086805!
    Me.Line2.X1 = 0.0!
    Me.Line2.X2 = 7.086805!
    Me.Line2.Y1 = 0.8027562!
    Me.Line2.Y2 = 0.8027562!
    '
    'Label12
    '
    Me.Label12.ClassName = "Heading2"
    Me.Label12.Height = 0.2362205!
    Me.Label12.HyperLink = Nothing
    Me.Label12.Left = 0.0!
    Me.Label12.Name = "Label12"
    Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.Label12.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label12.Tag = "C"
    Me.Label12.Text = "Klient"
    Me.Label12.Top = 0.472441!
    Me.Label12.Width = 1.885433!
    '
    'Label13
    '
    Me.Label13.ClassName = "Heading2"
    Me.Label13.Height = 0.2362205!
    Me.Label13.HyperLink = Nothing
    Me.Label13.Left = 1.885433!
    Me.Label13.Name = "Label13"
    Me.Label13.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.Label13.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label13.Tag = "C"
    Me.Label13.Text = "Obecní úřad"
    Me.Label13.Top = 0.472441!
    Me.Label13.Width = 1.894095!
    '
    'Label1
    '
    Me.Label1.ClassName = "Heading2"
    Me.Label1.Height = 0.2362205!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 3.779528!
    Me.Label1.Name = "Label1"
    Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.Label1.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label1.Tag = "C"
    Me.Label1.Text = "Datum smlouvy"
    Me.Label1.Top = 0.472441!
    Me.Label1.Width = 1.102363!
    '
    'PageFooter
    '
    Me.PageFooter.Height = 0.0!
    Me.PageFooter.Name = "PageFooter"
    '
    'Label3
    '
    Me.Label3.ClassName = "Heading2"
    Me.Label3.Height = 0.2362205!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 4.881889!
    Me.Label3.Name = "Label3"
    Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.Label3.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label3.Tag = "C"
    Me.Label3.Text = "Stav ke konci"
    Me.Label3.Top = 0.472441!
    Me.Label3.Width = 1.102363!
    '
    'Label4
    '
    Me.Label4.ClassName = "Heading2"
    Me.Label4.Height = 0.2362205!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 5.984252!
    Me.Label4.Name = "Label4"
    Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.Label4.Style = "color: Black; text-align: left; vertical-align: middle"
    Me.Label4.Tag = "C"
    Me.Label4.Text = "Stav k tisku"
    Me.Label4.Top = 0.472441!
    Me.Label4.Width = 1.102363!
    '
    'TextBox3
    '
    Me.TextBox3.DataField = "StavKeKonciObdobi"
    Me.TextBox3.Height = 0.1968504!
    Me.TextBox3.Left = 4.881889!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.TextBox3.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle; ddo-cha" & _
        "r-set: 1"
    Me.TextBox3.Text = "DATUMSMLOUVY"
    Me.TextBox3.Top = 0.0!
    Me.TextBox3.Width = 1.102362!
    '
    'TextBox4
    '
    Me.TextBox4.DataField = "StavKeDniTisku"
    Me.TextBox4.Height = 0.1968504!
    Me.TextBox4.Left = 5.984252!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
    Me.TextBox4.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle; ddo-cha" & _
        "r-set: 1"
    Me.TextBox4.Text = "DATUMSMLOUVY"
    Me.TextBox4.Top = 0.0!
    Me.TextBox4.Width = 1.102362!
    '
    'rptNevyuzivajiDleObciDetaily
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
    Me.PrintWidth = 7.086805!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
            "nt-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 2" & _
            "38", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; fo" & _
            "nt-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
            "8", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fo" & _
            "nt-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
            "8", "Heading3", "Normal"))
    CType(Me.txtPRAJM, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPOCET, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents txtPRAJM As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtPOCET As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
