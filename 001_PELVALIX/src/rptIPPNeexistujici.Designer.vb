<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptIPPNeexistujici
    Inherits clsWelberioDailyReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Active Reports Designer
    'Do not modify its contents with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptIPPNeexistujici))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Field5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Field6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtOSCIS, Me.Field9, Me.TextBox1, Me.TextBox3, Me.TextBox4})
        Me.Detail.Height = 0.2362205!
        Me.Detail.Name = "Detail"
        '
        'txtPRIJMENI
        '
        Me.txtPRIJMENI.DataField = "PRAJM"
        Me.txtPRIJMENI.Height = 0.2362205!
        Me.txtPRIJMENI.Left = 1.037!
        Me.txtPRIJMENI.Name = "txtPRIJMENI"
        Me.txtPRIJMENI.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtPRIJMENI.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.txtPRIJMENI.Text = "PRAJM"
        Me.txtPRIJMENI.Top = 0!
        Me.txtPRIJMENI.Width = 1.574!
        '
        'txtOSCIS
        '
        Me.txtOSCIS.DataField = "OKRSEK"
        Me.txtOSCIS.Height = 0.2362205!
        Me.txtOSCIS.Left = 0!
        Me.txtOSCIS.Name = "txtOSCIS"
        Me.txtOSCIS.OutputFormat = resources.GetString("txtOSCIS.OutputFormat")
        Me.txtOSCIS.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.txtOSCIS.Style = "font-size: 9pt; text-align: left; ddo-char-set: 1"
        Me.txtOSCIS.Text = "OKRSEK"
        Me.txtOSCIS.Top = 0!
        Me.txtOSCIS.Width = 1.037!
        '
        'Field9
        '
        Me.Field9.DataField = "ADRESA"
        Me.Field9.Height = 0.2362205!
        Me.Field9.Left = 3.083!
        Me.Field9.Name = "Field9"
        Me.Field9.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Field9.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.Field9.Text = "ADRESA"
        Me.Field9.Top = 0!
        Me.Field9.Width = 2.219!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "OSCIS"
        Me.TextBox1.Height = 0.2362205!
        Me.TextBox1.Left = 2.611!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox1.Text = "OSCIS"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.4724414!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label10, Me.TextBox2})
        Me.ReportFooter.Height = 0.3122445!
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
        'Label10
        '
        Me.Label10.Height = 0.1972445!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label10.Tag = "C"
        Me.Label10.Text = "Celkem klientů:"
        Me.Label10.Top = 0.115!
        Me.Label10.Width = 1.168!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "PRAJM"
        Me.TextBox2.Height = 0.1972441!
        Me.TextBox2.Left = 1.168!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox2.Style = "font-size: 9pt; ddo-char-set: 1"
        Me.TextBox2.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.115!
        Me.TextBox2.Width = 1.564472!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.Label4, Me.Label5, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label12, Me.lblFiltr, Me.Label3, Me.Label11})
        Me.PageHeader.Height = 1.072222!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1972445!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.037!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
        Me.Label1.Tag = "C"
        Me.Label1.Text = "Příjmení a jméno"
        Me.Label1.Top = 0.7090001!
        Me.Label1.Width = 1.574!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5902778!
        Me.Line1.Width = 7.086805!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.086805!
        Me.Line1.Y1 = 0.5902778!
        Me.Line1.Y2 = 0.5902778!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading1"
        Me.Label2.Height = 0.2951389!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Text = "Seznam chybějících IPP klientů"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 4.559!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9840278!
        Me.Line2.Width = 7.086805!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.086805!
        Me.Line2.Y1 = 0.9840278!
        Me.Line2.Y2 = 0.9840278!
        '
        'Label4
        '
        Me.Label4.Height = 0.1972445!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label4.Style = "font-weight: bold; text-align: left; vertical-align: middle; ddo-char-set: 238"
        Me.Label4.Tag = "C"
        Me.Label4.Text = "Okrsek"
        Me.Label4.Top = 0.7090001!
        Me.Label4.Width = 1.037!
        '
        'Label5
        '
        Me.Label5.Height = 0.1972445!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.194!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label5.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label5.Tag = "C"
        Me.Label5.Text = "Smlouva do"
        Me.Label5.Top = 0.7090001!
        Me.Label5.Width = 0.8920002!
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
        'Label12
        '
        Me.Label12.Height = 0.1972222!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.083!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label12.Tag = "C"
        Me.Label12.Text = "Adresa"
        Me.Label12.Top = 0.7090001!
        Me.Label12.Width = 2.219!
        '
        'lblFiltr
        '
        Me.lblFiltr.Height = 0.1972222!
        Me.lblFiltr.HyperLink = Nothing
        Me.lblFiltr.Left = 0.0!
        Me.lblFiltr.Name = "lblFiltr"
        Me.lblFiltr.Style = ""
        Me.lblFiltr.Text = Nothing
        Me.lblFiltr.Top = 0.2951389!
        Me.lblFiltr.Width = 7.086805!
        '
        'Label3
        '
        Me.Label3.Height = 0.1972445!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.611!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label3.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label3.Tag = "C"
        Me.Label3.Text = "Číslo"
        Me.Label3.Top = 0.7090001!
        Me.Label3.Width = 0.4724407!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DUKONCENI"
        Me.TextBox3.Height = 0.2362205!
        Me.TextBox3.Left = 6.194!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox3.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox3.Text = "DUKONCENI"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.8924017!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "DZAHAJENI"
        Me.TextBox4.Height = 0.2362205!
        Me.TextBox4.Left = 5.302!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.TextBox4.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
        Me.TextBox4.Text = "DZAHAJENI"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.8920004!
        '
        'Label11
        '
        Me.Label11.Height = 0.1972445!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.302!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
        Me.Label11.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
        Me.Label11.Tag = "C"
        Me.Label11.Text = "Smlouva od"
        Me.Label11.Top = 0.7090001!
        Me.Label11.Width = 0.8916144!
        '
        'rptIPPNeexistujici
        '
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = ""
        oleDBDataSource1.SQL = ""
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.5902778!
        Me.PageSettings.Margins.Left = 0.5902778!
        Me.PageSettings.Margins.Right = 0.5902778!
        Me.PageSettings.Margins.Top = 0.5902778!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0875!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-" & _
                    "size-adjust: inherit; font-stretch: inherit; font-family: ""Calibri""; ddo-char-" & _
                    "set: 238", "Heading1", "Normal"))
        CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Field6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
