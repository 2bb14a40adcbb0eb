Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
  Partial Public Class rptCteckyStazeni
      Inherits clsWelberioReport

      'NOTE: The following procedure is required by the ActiveReports Designer
      'It can be modified using the ActiveReports Designer... 
      'Do not modify it using the code editor.
      Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
          Dim DataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptCteckyStazeni))
          Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
          Me.txtPRIJMENI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
          Me.txtOSCIS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
          Me.Field9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
          Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
          Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
          Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
          Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
          Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
          Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
          Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
          Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
          Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
          Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
          Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
          Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
          Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
          Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label()
          Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
          CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.Field9, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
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
          CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
          CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
          '
          'Detail
          '
          Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPRIJMENI, Me.txtOSCIS, Me.Field9})
          Me.Detail.Height = 0.2362205!
          Me.Detail.Name = "Detail"
          '
          'txtPRIJMENI
          '
          Me.txtPRIJMENI.DataField = "DeviceID"
          Me.txtPRIJMENI.Height = 0.2362205!
          Me.txtPRIJMENI.Left = 0!
          Me.txtPRIJMENI.Name = "txtPRIJMENI"
          Me.txtPRIJMENI.Style = "font-size: 9pt; ddo-char-set: 1"
          Me.txtPRIJMENI.Text = "DeviceID"
          Me.txtPRIJMENI.Top = 0!
          Me.txtPRIJMENI.Width = 2.501575!
          '
          'txtOSCIS
          '
          Me.txtOSCIS.DataField = "DATUM"
          Me.txtOSCIS.Height = 0.2362205!
          Me.txtOSCIS.Left = 2.622441!
          Me.txtOSCIS.Name = "txtOSCIS"
          Me.txtOSCIS.OutputFormat = resources.GetString("txtOSCIS.OutputFormat")
          Me.txtOSCIS.Style = "font-size: 9pt; text-align: right; ddo-char-set: 1"
          Me.txtOSCIS.Text = "DATUM"
          Me.txtOSCIS.Top = 0!
          Me.txtOSCIS.Width = 1.308268!
          '
          'Field9
          '
          Me.Field9.DataField = "PRACOVNIK"
          Me.Field9.Height = 0.2362205!
          Me.Field9.Left = 4.027559!
          Me.Field9.Name = "Field9"
          Me.Field9.Style = "font-size: 9pt; ddo-char-set: 1"
          Me.Field9.Text = "PRACOVNIK"
          Me.Field9.Top = 0!
          Me.Field9.Width = 3.059054!
          '
          'ReportHeader
          '
          Me.ReportHeader.Height = 0!
          Me.ReportHeader.Name = "ReportHeader"
          '
          'ReportFooter
          '
          Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label3, Me.TextBox1})
          Me.ReportFooter.Height = 0.3015752!
          Me.ReportFooter.Name = "ReportFooter"
          '
          'Line3
          '
          Me.Line3.Height = 0!
          Me.Line3.Left = 0!
          Me.Line3.LineWeight = 1.0!
          Me.Line3.Name = "Line3"
          Me.Line3.Top = 0!
          Me.Line3.Width = 7.086805!
          Me.Line3.X1 = 0!
          Me.Line3.X2 = 7.086805!
          Me.Line3.Y1 = 0!
          Me.Line3.Y2 = 0!
          '
          'Label3
          '
          Me.Label3.Height = 0.1972445!
          Me.Label3.HyperLink = Nothing
          Me.Label3.Left = 0!
          Me.Label3.Name = "Label3"
          Me.Label3.Style = "font-weight: bold; ddo-char-set: 238"
          Me.Label3.Tag = "C"
          Me.Label3.Text = "Celkem čteček:"
          Me.Label3.Top = 0.1043307!
          Me.Label3.Width = 1.470472!
          '
          'TextBox1
          '
          Me.TextBox1.DataField = "DeviceID"
          Me.TextBox1.Height = 0.1972441!
          Me.TextBox1.Left = 1.559842!
          Me.TextBox1.Name = "TextBox1"
          Me.TextBox1.Style = "font-size: 9pt; ddo-char-set: 1"
          Me.TextBox1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
          Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
          Me.TextBox1.Text = "DeviceID"
          Me.TextBox1.Top = 0.1043307!
          Me.TextBox1.Width = 1.470472!
          '
          'PageHeader
          '
          Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Line2, Me.Label4, Me.Field3, Me.Field4, Me.Label6, Me.Label7, Me.Field5, Me.Field6, Me.Label8, Me.Label9, Me.Label12, Me.lblFiltr})
          Me.PageHeader.Height = 1.072222!
          Me.PageHeader.Name = "PageHeader"
          '
          'Label1
          '
          Me.Label1.Height = 0.1972445!
          Me.Label1.HyperLink = Nothing
          Me.Label1.Left = 0!
          Me.Label1.Name = "Label1"
          Me.Label1.Style = "font-weight: bold; ddo-char-set: 238"
          Me.Label1.Tag = "C"
          Me.Label1.Text = "Číslo čtečky"
          Me.Label1.Top = 0.7086611!
          Me.Label1.Width = 2.501575!
          '
          'Line1
          '
          Me.Line1.Height = 0!
          Me.Line1.Left = 0!
          Me.Line1.LineWeight = 2.0!
          Me.Line1.Name = "Line1"
          Me.Line1.Top = 0.5902778!
          Me.Line1.Width = 7.086805!
          Me.Line1.X1 = 0!
          Me.Line1.X2 = 7.086805!
          Me.Line1.Y1 = 0.5902778!
          Me.Line1.Y2 = 0.5902778!
          '
          'Label2
          '
          Me.Label2.ClassName = "Heading1"
          Me.Label2.Height = 0.2951389!
          Me.Label2.HyperLink = Nothing
          Me.Label2.Left = 0!
          Me.Label2.Name = "Label2"
          Me.Label2.Style = ""
          Me.Label2.Text = "Seznam čteček podle stažení dat"
          Me.Label2.Top = 0!
          Me.Label2.Width = 4.923623!
          '
          'Line2
          '
          Me.Line2.Height = 0!
          Me.Line2.Left = 0!
          Me.Line2.LineWeight = 1.0!
          Me.Line2.Name = "Line2"
          Me.Line2.Top = 0.9840278!
          Me.Line2.Width = 7.086805!
          Me.Line2.X1 = 0!
          Me.Line2.X2 = 7.086805!
          Me.Line2.Y1 = 0.9840278!
          Me.Line2.Y2 = 0.9840278!
          '
          'Label4
          '
          Me.Label4.Height = 0.1972445!
          Me.Label4.HyperLink = Nothing
          Me.Label4.Left = 2.622441!
          Me.Label4.Name = "Label4"
          Me.Label4.Style = "font-weight: bold; text-align: right; ddo-char-set: 238"
          Me.Label4.Tag = "C"
          Me.Label4.Text = "Posl. kód v PC"
          Me.Label4.Top = 0.7086618!
          Me.Label4.Width = 1.308268!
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
          Me.Label12.Left = 4.027559!
          Me.Label12.Name = "Label12"
          Me.Label12.Style = "font-weight: bold; text-align: left; ddo-char-set: 238"
          Me.Label12.Tag = "C"
          Me.Label12.Text = "Pracovník"
          Me.Label12.Top = 0.7086618!
          Me.Label12.Width = 3.059056!
          '
          'lblFiltr
          '
          Me.lblFiltr.Height = 0.1972222!
          Me.lblFiltr.HyperLink = Nothing
          Me.lblFiltr.Left = 0!
          Me.lblFiltr.Name = "lblFiltr"
          Me.lblFiltr.Style = ""
          Me.lblFiltr.Text = Nothing
          Me.lblFiltr.Top = 0.2951389!
          Me.lblFiltr.Width = 7.086805!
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
          Me.ReportInfo2.Width = 2.359055!
          '
          'rptCteckyStazeni
          '
          Me.MasterReport = False
          DataSource1.ConnectionString = ""
          DataSource1.SQL = ""
          Me.DataSource = DataSource1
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
          Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-s" &
          "ize-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-set:" &
          " 238", "Heading1", "Normal"))
          CType(Me.txtPRIJMENI, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.txtOSCIS, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.Field9, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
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
          CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
          CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  ''' <summary>
  ''' Declared WithEvents so the other partial file can handle its Format event. The shading code
  ''' also looks this section up by its Name "Detail", so keep both in step when renaming.
  ''' </summary>
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  ''' <summary>
  ''' Bound to DeviceID. TextBox1 in the report footer counts the same field as a grand total.
  ''' </summary>
  Private WithEvents txtPRIJMENI As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents txtOSCIS As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Field3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Field5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Field6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Left empty here. The constructor fills it with the filter text, so the filter prints under
  ''' the title on every page.
  ''' </summary>
  Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  ''' <summary>
  ''' Prints when the report was run, not a data date, as day.month.year hours:minutes.
  ''' </summary>
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
