Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptMegaBlankSub
	Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

	'Required by the ActiveReports Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptMegaBlankSub))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.txtHlaska = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		CType(Me.txtHlaska,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Height = 0!
		Me.Detail.Name = "Detail"
		'
		'ReportHeader
		'
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHlaska})
		Me.ReportHeader.Height = 0.2!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'txtHlaska
		'
		Me.txtHlaska.Height = 0.2!
		Me.txtHlaska.Left = 0!
		Me.txtHlaska.Name = "txtHlaska"
		Me.txtHlaska.Style = "color: LightCoral; font-size: 9.75pt; font-weight: bold; ddo-char-set: 1"
		Me.txtHlaska.Text = "[text]"
		Me.txtHlaska.Top = 0!
		Me.txtHlaska.Width = 7.086615!
		'
		'ReportFooter
		'
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'rptMegaBlankSub
		'
		Me.MasterReport = false
		Me.PageSettings.Margins.Bottom = 0!
		Me.PageSettings.Margins.Left = 0!
		Me.PageSettings.Margins.Right = 0!
		Me.PageSettings.Margins.Top = 0!
		Me.PageSettings.PaperHeight = 11!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.086618!
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor"& _ 
            "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
            "lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtHlaska,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

	End Sub

#End Region

    Private WithEvents Detail As Detail
    Private WithEvents ReportHeader As ReportHeader
    Private WithEvents ReportFooter As ReportFooter
    Private WithEvents txtHlaska As TextBox
End Class
