' Section report that shows the passed-in message in txtHlaska, optionally drawn in a chosen
' colour.
Imports ESS.DB.SQL
Imports ESS.Localisation
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Extensibility

Partial Public Class rptMegaBlankSub
	Inherits SectionReport

	Sub New(ByVal hlaska As String)
		InitializeComponent()
		txtHlaska.Text = hlaska
	End Sub


	Sub New(ByVal hlaska As String, barva As System.Drawing.Color)
		InitializeComponent()
		txtHlaska.Text = hlaska
		' Set after InitializeComponent, so it overrides whatever colour that call gave txtHlaska.
		txtHlaska.ForeColor = barva
	End Sub
End Class
