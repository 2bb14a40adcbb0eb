<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZamestnanciSubPozice
    Inherits clsWelberioDailyReport


    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZamestnanciSubPozice))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtKlient = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtUvazek = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtRozsah = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
		CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtUvazek, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRozsah, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtKlient, Me.TextBox1, Me.TextBox3, Me.txtUvazek, Me.TextBox5, Me.TextBox6})
		Me.Detail.Height = 0.1791339!
		Me.Detail.Name = "Detail"
		'
		'txtKlient
		'
		Me.txtKlient.DataField = "DATUMOD"
		Me.txtKlient.Height = 0.1791339!
		Me.txtKlient.Left = 0!
		Me.txtKlient.Name = "txtKlient"
		Me.txtKlient.OutputFormat = resources.GetString("txtKlient.OutputFormat")
		Me.txtKlient.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.txtKlient.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.txtKlient.Text = Nothing
		Me.txtKlient.Top = 0!
		Me.txtKlient.Width = 0.6944882!
		'
		'TextBox1
		'
		Me.TextBox1.DataField = "DATUMDO"
		Me.TextBox1.Height = 0.1791339!
		Me.TextBox1.Left = 0.6944878!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
		Me.TextBox1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.TextBox1.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.TextBox1.Text = Nothing
		Me.TextBox1.Top = 0!
		Me.TextBox1.Width = 0.6944882!
		'
		'TextBox3
		'
		Me.TextBox3.DataField = "POZICE"
		Me.TextBox3.Height = 0.1791339!
		Me.TextBox3.Left = 1.389!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.TextBox3.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.TextBox3.Text = Nothing
		Me.TextBox3.Top = 0!
		Me.TextBox3.Width = 3.339741!
		'
		'txtUvazek
		'
		Me.txtUvazek.DataField = "UVAZEK"
		Me.txtUvazek.Height = 0.1791339!
		Me.txtUvazek.Left = 6.725985!
		Me.txtUvazek.Name = "txtUvazek"
		Me.txtUvazek.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.txtUvazek.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.txtUvazek.Text = Nothing
		Me.txtUvazek.Top = 0!
		Me.txtUvazek.Width = 0.6110232!
		'
		'TextBox5
		'
		Me.TextBox5.DataField = "ROZSAH"
		Me.TextBox5.Height = 0.1791339!
		Me.TextBox5.Left = 7.337008!
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.TextBox5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.TextBox5.Text = Nothing
		Me.TextBox5.Top = 0!
		Me.TextBox5.Width = 0.7047241!
		'
		'TextBox6
		'
		Me.TextBox6.DataField = "FORMA"
		Me.TextBox6.Height = 0.1791339!
		Me.TextBox6.Left = 4.728741!
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.TextBox6.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; ddo-char-set: 1"
		Me.TextBox6.Text = Nothing
		Me.TextBox6.Top = 0!
		Me.TextBox6.Width = 1.997244!
		'
		'ReportHeader
		'
		Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label6, Me.Label1, Me.txtRozsah, Me.Label3, Me.Label4, Me.Label5})
		Me.ReportHeader.Height = 0.1838583!
		Me.ReportHeader.Name = "ReportHeader"
		'
		'Label6
		'
		Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label6.Height = 0.1838583!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 1.389!
		Me.Label6.Name = "Label6"
		Me.Label6.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.Label6.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.Label6.Text = "Pozice"
		Me.Label6.Top = 0!
		Me.Label6.Width = 3.339741!
		'
		'Label1
		'
		Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label1.Height = 0.1838583!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 6.725985!
		Me.Label1.Name = "Label1"
		Me.Label1.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.Label1.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.Label1.Text = "Úvazek"
		Me.Label1.Top = 0!
		Me.Label1.Width = 0.6110239!
		'
		'txtRozsah
		'
		Me.txtRozsah.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtRozsah.Height = 0.1838583!
		Me.txtRozsah.HyperLink = Nothing
		Me.txtRozsah.Left = 7.337008!
		Me.txtRozsah.Name = "txtRozsah"
		Me.txtRozsah.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.txtRozsah.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.txtRozsah.Text = "Rozsah"
		Me.txtRozsah.Top = 0!
		Me.txtRozsah.Width = 0.7047243!
		'
		'Label3
		'
		Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label3.Height = 0.1838583!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 0!
		Me.Label3.Name = "Label3"
		Me.Label3.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.Label3.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.Label3.Text = "Datum od"
		Me.Label3.Top = 0!
		Me.Label3.Width = 0.6944882!
		'
		'Label4
		'
		Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label4.Height = 0.1838583!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0.6944882!
		Me.Label4.Name = "Label4"
		Me.Label4.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.Label4.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.Label4.Text = "Datum do"
		Me.Label4.Top = 0!
		Me.Label4.Width = 0.6944882!
		'
		'Label5
		'
		Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label5.Height = 0.1838583!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 4.728741!
		Me.Label5.Name = "Label5"
		Me.Label5.Padding = New GrapeCity.ActiveReports.PaddingEx(1, 0, 1, 0)
		Me.Label5.Style = "font-family: Microsoft Sans Serif; font-size: 8.25pt; font-weight: normal; text-al" &
	"ign: left; text-justify: auto; ddo-char-set: 238"
		Me.Label5.Text = "Forma"
		Me.Label5.Top = 0!
		Me.Label5.Width = 1.997244!
		'
		'ReportFooter
		'
		Me.ReportFooter.Height = 0!
		Me.ReportFooter.Name = "ReportFooter"
		'
		'rptZamestnanci
		'
		Me.MasterReport = False
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 8.041733!
		Me.Sections.Add(Me.ReportHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.ReportFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
			"e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Headi" &
			"ng2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtKlient, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtUvazek, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRozsah, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtRozsah As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txtKlient As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtUvazek As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
