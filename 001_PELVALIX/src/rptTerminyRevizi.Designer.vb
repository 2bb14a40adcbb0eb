<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptTerminyRevizi
    Inherits PELVALIX.clsWelberioReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
        
    End Sub
	
	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer. 
	'Do not modify it using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents txtNAZEV As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtCETNOST As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtKlicovy As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents lblFiltr As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblZapati As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
	Private WithEvents lblPrerusen As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtPrerusen As GrapeCity.ActiveReports.SectionReportModel.TextBox
	'---------------------------------------------------------------------------------------------------------------------------------------
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim GrapeCity_ActiveReports_Data_OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTerminyRevizi))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.txtNAZEV = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtCETNOST = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.txtKlicovy = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.lblFiltr = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblZapati = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
		Me.lblPrerusen = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.txtPrerusen = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCETNOST, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKlicovy, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblPrerusen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPrerusen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNAZEV, Me.txtCETNOST, Me.TextBox1, Me.TextBox2, Me.txtKlicovy, Me.txtPrerusen})
		Me.Detail.Height = 0.2362205!
		Me.Detail.Name = "Detail"
		'
		'txtNAZEV
		'
		Me.txtNAZEV.DataField = "PRAJM"
		Me.txtNAZEV.Height = 0.2362205!
		Me.txtNAZEV.Left = 0!
		Me.txtNAZEV.Name = "txtNAZEV"
		Me.txtNAZEV.Style = "font-size: 9pt"
		Me.txtNAZEV.Text = "PRAJM"
		Me.txtNAZEV.Top = 0!
		Me.txtNAZEV.Width = 1.601969!
		'
		'txtCETNOST
		'
		Me.txtCETNOST.DataField = "DATUM"
		Me.txtCETNOST.Height = 0.2362205!
		Me.txtCETNOST.Left = 3.623228!
		Me.txtCETNOST.Name = "txtCETNOST"
		Me.txtCETNOST.OutputFormat = resources.GetString("txtCETNOST.OutputFormat")
		Me.txtCETNOST.Style = "font-size: 9pt; text-align: right"
		Me.txtCETNOST.Text = "DATUM"
		Me.txtCETNOST.Top = 0!
		Me.txtCETNOST.Width = 0.944882!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "DNU"
		Me.TextBox1.Height = 0.2362205!
		Me.TextBox1.Left = 4.453544!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Style = "font-size: 9pt; text-align: right"
		Me.TextBox1.Text = "DNU"
		Me.TextBox1.Top = 0!
		Me.TextBox1.Width = 0.8303153!
		'
		'TextBox2
		'
		Me.TextBox2.DataField = "DSESTAVENI"
		Me.TextBox2.Height = 0.2362205!
		Me.TextBox2.Left = 2.442126!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
		Me.TextBox2.Style = "font-size: 9pt; text-align: right"
		Me.TextBox2.Text = "DSESTAVENI"
		Me.TextBox2.Top = 0!
		Me.TextBox2.Width = 1.181103!
		'
		'txtKlicovy
		'
		Me.txtKlicovy.DataField = "KLICOVY"
		Me.txtKlicovy.Height = 0.2362205!
		Me.txtKlicovy.Left = 5.375197!
		Me.txtKlicovy.Name = "txtKlicovy"
		Me.txtKlicovy.OutputFormat = resources.GetString("txtKlicovy.OutputFormat")
		Me.txtKlicovy.Style = "font-size: 9pt; text-align: left"
		Me.txtKlicovy.Text = "KLICOVY"
		Me.txtKlicovy.Top = 0!
		Me.txtKlicovy.Width = 1.317717!
		'
		'ReportHeader
		'
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.lblFiltr})
		Me.ReportHeader.Height = 0.5826388!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'Label1
		'
		Me.Label1.ClassName = "Heading1"
		Me.Label1.Height = 0.2951389!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = ""
		Me.Label1.Text = "Termíny revizí individuálních plánů"
		Me.Label1.Top = 0!
		Me.Label1.Width = 4.724306!
		'
		'lblFiltr
		'
		Me.lblFiltr.Height = 0.2362205!
		Me.lblFiltr.HyperLink = Nothing
		Me.lblFiltr.Left = 0!
		Me.lblFiltr.Name = "lblFiltr"
		Me.lblFiltr.Style = ""
		Me.lblFiltr.Text = ""
		Me.lblFiltr.Top = 0.3149606!
		Me.lblFiltr.Width = 6.692914!
		'
		'ReportFooter
		'
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Line2, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.lblPrerusen})
		Me.PageHeader.Height = 0.6131945!
		Me.PageHeader.Name = "PageHeader"
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 1!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.09861111!
		Me.Line1.Width = 6.693056!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 6.693056!
		Me.Line1.Y1 = 0.09861111!
		Me.Line1.Y2 = 0.09861111!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0!
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 0.4923611!
		Me.Line2.Width = 6.693056!
		Me.Line2.X1 = 0!
		Me.Line2.X2 = 6.693056!
		Me.Line2.Y1 = 0.4923611!
		Me.Line2.Y2 = 0.4923611!
		'
		'Label2
		'
		Me.Label2.Height = 0.2362205!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = ""
		Me.Label2.Tag = "C"
		Me.Label2.Text = "Klient"
		Me.Label2.Top = 0.1574803!
		Me.Label2.Width = 1.601969!
		'
		'Label3
		'
		Me.Label3.Height = 0.2362205!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 3.623228!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "text-align: right"
		Me.Label3.Tag = "C"
		Me.Label3.Text = "Datum revize"
		Me.Label3.Top = 0.1574803!
		Me.Label3.Width = 0.944882!
		'
		'Label4
		'
		Me.Label4.Height = 0.2362205!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 4.56811!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "text-align: right"
		Me.Label4.Tag = "C"
		Me.Label4.Text = "Zbývá dnů"
		Me.Label4.Top = 0.1574803!
		Me.Label4.Width = 0.7157493!
		'
		'Label5
		'
		Me.Label5.Height = 0.2362205!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 2.442126!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "text-align: right"
		Me.Label5.Tag = "C"
		Me.Label5.Text = "Datum sestavení"
		Me.Label5.Top = 0.1574803!
		Me.Label5.Width = 1.181102!
		'
		'Label6
		'
		Me.Label6.Height = 0.2362205!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 5.375197!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "text-align: left"
		Me.Label6.Tag = "C"
		Me.Label6.Text = "Klíčový pracovník"
		Me.Label6.Top = 0.1574803!
		Me.Label6.Width = 1.317717!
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
		Me.ReportInfo1.Left = 4.346063!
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
		'lblPrerusen
		'
		Me.lblPrerusen.Height = 0.2362205!
		Me.lblPrerusen.HyperLink = Nothing
		Me.lblPrerusen.Left = 1.601969!
		Me.lblPrerusen.Name = "lblPrerusen"
		Me.lblPrerusen.Style = "text-align: right"
		Me.lblPrerusen.Tag = "C"
		Me.lblPrerusen.Text = "Přerušen?"
		Me.lblPrerusen.Top = 0.1574803!
		Me.lblPrerusen.Width = 0.8401575!
		'
		'txtPrerusen
		'
		Me.txtPrerusen.DataField = "PRERUSEN"
		Me.txtPrerusen.Height = 0.2362205!
		Me.txtPrerusen.Left = 1.601969!
		Me.txtPrerusen.Name = "txtPrerusen"
		Me.txtPrerusen.Style = "font-size: 9pt; text-align: right"
		Me.txtPrerusen.Text = "PRERUSEN"
		Me.txtPrerusen.Top = 0!
		Me.txtPrerusen.Width = 0.8401575!
		'
		'rptTerminyRevizi
		'
		Me.MasterReport = False
		GrapeCity_ActiveReports_Data_OleDBDataSource1.ConnectionString = ""
		GrapeCity_ActiveReports_Data_OleDBDataSource1.SQL = resources.GetString("OleDBDataSource1.SQL")
		Me.DataSource = GrapeCity_ActiveReports_Data_OleDBDataSource1
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.5902778!
		Me.PageSettings.Margins.Left = 0.5902778!
		Me.PageSettings.Margins.Right = 0.5902778!
		Me.PageSettings.Margins.Top = 0.5902778!
		Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.269444!
		Me.PrintWidth = 6.708333!
		Me.ScriptLanguage = "VB.NET"
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-" & _
					"size-adjust: inherit; font-stretch: inherit; font-family: ""Arial""; ddo-char-se" & _
					"t: 238", "Heading1", "Normal"))
		CType(Me.txtNAZEV, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCETNOST, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKlicovy, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFiltr, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblZapati, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblPrerusen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPrerusen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class
