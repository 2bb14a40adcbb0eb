<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rptAktualniUkony
   Inherits clsWelberioReport

   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      MyBase.Dispose(disposing)
   End Sub

   'NOTE: The following procedure is required by the ActiveReports Designer
   'It can be modified using the ActiveReports Designer.
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptAktualniUkony))
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtCETNOST = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtCENA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtJEDNOTKA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtStrava = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
      Me.lblNadpis = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
      Me.txtCelkem = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Field1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtCETNOST, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtCENA, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtJEDNOTKA, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Field1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.ColumnSpacing = 0!
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.txtCETNOST, Me.txtCENA, Me.txtJEDNOTKA, Me.txtStrava})
      Me.Detail.Height = 0.1965278!
      Me.Detail.Name = "Detail"
      '
      'txtNAZEV
      '
      Me.txtNAZEV.DataField = "NAZEV"
      Me.txtNAZEV.Height = 0.1965278!
      Me.txtNAZEV.Left = 0.06141733!
      Me.txtNAZEV.Name = "txtNAZEV"
      Me.txtNAZEV.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 1, 0, 0)
      Me.txtNAZEV.Style = "font-size: 9pt; vertical-align: middle"
      Me.txtNAZEV.Text = "NAZEV"
      Me.txtNAZEV.Top = 0!
      Me.txtNAZEV.Width = 3.987796!
      '
      'txtCETNOST
      '
      Me.txtCETNOST.DataField = "CETNOST"
      Me.txtCETNOST.Height = 0.1965278!
      Me.txtCETNOST.Left = 4.049213!
      Me.txtCETNOST.Name = "txtCETNOST"
      Me.txtCETNOST.Style = "font-size: 9pt; vertical-align: middle"
      Me.txtCETNOST.Text = "CETNOST"
      Me.txtCETNOST.Top = 0!
      Me.txtCETNOST.Width = 1.355665!
      '
      'txtCENA
      '
      Me.txtCENA.DataField = "CENA"
      Me.txtCENA.Height = 0.1965278!
      Me.txtCENA.Left = 5.404725!
		Me.txtCENA.Name = "txtCENA"
		Me.txtCENA.OutputFormat = resources.GetString("txtCENA.OutputFormat")
      Me.txtCENA.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
      Me.txtCENA.Text = "CENA"
      Me.txtCENA.Top = 0!
      Me.txtCENA.Width = 0.5944886!
      '
      'txtJEDNOTKA
      '
      Me.txtJEDNOTKA.DataField = "JEDNOTKA"
      Me.txtJEDNOTKA.Height = 0.1965278!
      Me.txtJEDNOTKA.Left = 6.040946!
      Me.txtJEDNOTKA.Name = "txtJEDNOTKA"
      Me.txtJEDNOTKA.Style = "font-size: 9pt; vertical-align: middle"
      Me.txtJEDNOTKA.Text = "JEDNOTKA"
      Me.txtJEDNOTKA.Top = 0!
      Me.txtJEDNOTKA.Width = 0.4094487!
      '
      'txtStrava
      '
      Me.txtStrava.DataField = "CENAOBEDA"
      Me.txtStrava.Height = 0.1965278!
      Me.txtStrava.Left = 6.450394!
		Me.txtStrava.Name = "txtStrava"
		Me.txtStrava.OutputFormat = resources.GetString("txtStrava.OutputFormat")
      Me.txtStrava.Style = "font-size: 9pt; text-align: right; vertical-align: middle"
      Me.txtStrava.Text = "CENA"
      Me.txtStrava.Top = 0!
      Me.txtStrava.Width = 0.6361108!
      '
      'ReportHeader
      '
      Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblNadpis, Me.lblFiltr})
      Me.ReportHeader.Height = 0.4952756!
      Me.ReportHeader.Name = "ReportHeader"
      '
      'lblNadpis
      '
      Me.lblNadpis.ClassName = "Heading1"
      Me.lblNadpis.Height = 0.2951389!
      Me.lblNadpis.HyperLink = Nothing
      Me.lblNadpis.Left = 0!
      Me.lblNadpis.Name = "lblNadpis"
      Me.lblNadpis.Style = ""
      Me.lblNadpis.Text = "Seznam klientů s úkony"
      Me.lblNadpis.Top = 0!
      Me.lblNadpis.Width = 7.086615!
      '
      'lblFiltr
      '
      Me.lblFiltr.Height = 0.2!
      Me.lblFiltr.HyperLink = Nothing
      Me.lblFiltr.Left = 0!
      Me.lblFiltr.Name = "lblFiltr"
      Me.lblFiltr.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
      Me.lblFiltr.Style = "font-size: 9.75pt; font-style: italic"
      Me.lblFiltr.Text = ""
      Me.lblFiltr.Top = 0.2952756!
      Me.lblFiltr.Width = 7.086615!
      '
      'ReportFooter
      '
      Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCelkem, Me.Line1})
      Me.ReportFooter.Height = 0.2815672!
      Me.ReportFooter.Name = "ReportFooter"
      '
      'txtCelkem
      '
      Me.txtCelkem.DataField = "NAZEV"
      Me.txtCelkem.Height = 0.1965278!
      Me.txtCelkem.Left = 0!
      Me.txtCelkem.Name = "txtCelkem"
		Me.txtCelkem.OutputFormat = resources.GetString("txtCelkem.OutputFormat")
      Me.txtCelkem.Style = "font-size: 9pt"
      Me.txtCelkem.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
      Me.txtCelkem.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
      Me.txtCelkem.Text = Nothing
      Me.txtCelkem.Top = 0.08503938!
      Me.txtCelkem.Width = 4.184647!
      '
      'Line1
      '
      Me.Line1.Height = 0!
      Me.Line1.Left = 0!
      Me.Line1.LineWeight = 1.0!
      Me.Line1.Name = "Line1"
      Me.Line1.Top = 0!
      Me.Line1.Width = 7.086614!
      Me.Line1.X1 = 0!
      Me.Line1.X2 = 7.086614!
      Me.Line1.Y1 = 0!
      Me.Line1.Y2 = 0!
      '
      'PageHeader
      '
      Me.PageHeader.Height = 0!
      Me.PageHeader.Name = "PageHeader"
      '
      'PageFooter
      '
      Me.PageFooter.Height = 0!
      Me.PageFooter.Name = "PageFooter"
      '
      'GroupHeader
      '
      Me.GroupHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Field1})
      Me.GroupHeader.DataField = "ID"
      Me.GroupHeader.Height = 0.1875!
      Me.GroupHeader.Name = "GroupHeader"
      Me.GroupHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
      '
      'Field1
      '
      Me.Field1.CanShrink = True
      Me.Field1.DataField = "PRAJM"
      Me.Field1.Height = 0.1965278!
      Me.Field1.Left = 0!
      Me.Field1.Name = "Field1"
      Me.Field1.Style = "font-weight: bold"
      Me.Field1.Text = "PRAJM"
      Me.Field1.Top = 0!
      Me.Field1.Width = 7.086615!
      '
      'GroupFooter
      '
      Me.GroupFooter.Height = 0.09305556!
      Me.GroupFooter.Name = "GroupFooter"
      '
      'rptAktualniUkony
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
      Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
      Me.PageSettings.PaperHeight = 11.69291!
      Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
      Me.PageSettings.PaperWidth = 8.269444!
      Me.PrintWidth = 7.086757!
      Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.GroupHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" &
					 "; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
					 ": 238", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: normal; font-variant: inherit; font-weight: bold" &
					 "; font-size: 10pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
					 ": 238", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold" &
					 "; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit; ddo-char-set" &
					 ": 238", "Heading3", "Normal"))
      CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtCETNOST, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtCENA, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtJEDNOTKA, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtStrava, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblNadpis, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtCelkem, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Field1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCETNOST As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCENA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJEDNOTKA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents lblNadpis As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
Private WithEvents GroupHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
Private WithEvents Field1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
Private WithEvents GroupFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
Private WithEvents txtCelkem As GrapeCity.ActiveReports.SectionReportModel.TextBox
Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents txtStrava As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
