<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptBCPecovatelky

     'Required by the (Visual Studio) Active Reports Designer
     Inherits PELVALIX.clsWelberioReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the (Visual Studio) Active Reports Designer
    'It can be modified using the Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBCPecovatelky))
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
      Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode
      Me.txtPecovatelka = New GrapeCity.ActiveReports.SectionReportModel.TextBox
      Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
      Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
      Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
      Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
      Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
      CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.ColumnCount = 3
      Me.Detail.ColumnSpacing = 0!
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Barcode1, Me.txtPecovatelka})
      Me.Detail.Height = 1.040972!
      Me.Detail.KeepTogether = True
      Me.Detail.Name = "Detail"
      '
      'Barcode1
      '
      Me.Barcode1.DataField = "ID"
      Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
      Me.Barcode1.Height = 0.2362205!
      Me.Barcode1.Left = 0.1968504!
      Me.Barcode1.Name = "Barcode1"
      Me.Barcode1.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.Code_128auto
      Me.Barcode1.Top = 0.1968504!
      Me.Barcode1.Width = 1.968504!
      '
      'txtPecovatelka
      '
      Me.txtPecovatelka.DataField = "PRAJM"
      Me.txtPecovatelka.Height = 0.1968504!
      Me.txtPecovatelka.Left = 0.1968504!
      Me.txtPecovatelka.Name = "txtPecovatelka"
      Me.txtPecovatelka.Text = Nothing
      Me.txtPecovatelka.Top = 0.511811!
      Me.txtPecovatelka.Width = 1.958268!
      '
      'PageHeader1
      '
      Me.PageHeader1.Height = 0.0!
      Me.PageHeader1.Name = "PageHeader1"
      '
      'PageFooter1
      '
      Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.lblZapati, Me.ReportInfo2})
      Me.PageFooter1.Height = 0.1574803!
      Me.PageFooter1.Name = "PageFooter1"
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
      'rptBCPecovatelky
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
      Me.Sections.Add(Me.PageHeader1)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.PageFooter1)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & _
                  "t-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
                  "8", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold; font-s" & _
                  "ize: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 238", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; fon" & _
                  "t-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set: 23" & _
                  "8", "Heading3", "Normal"))
      CType(Me.txtPecovatelka, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Barcode1 As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtPecovatelka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
  Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
End Class
