' Report of clients not using the service in detail, headed with a month-and-year range at start;
' cloning just constructs a new instance.
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptNevyuzivajiDetaily
	Inherits clsWelberioBimonthlyReport
	Implements ICloneable

	Private Sub rptNevyuzivaji_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		' Runs on ReportStart, so DatumOd and DatumDo must be set before the report runs.
		lblNadpis.Text = String.Format("Klienti nevyužívající službu (podrobně) {0:MMMM yyyy} - {1:MMMM yyyy}", DatumOd, DatumDo)
	End Sub

	''' <summary>
	''' Shadows hides the inherited Clone; the copy takes no values from this instance.
	''' </summary>
	Public Shadows Function Clone() As Object Implements System.ICloneable.Clone
		Dim tmp As New rptNevyuzivajiDetaily

		Return tmp
	End Function

End Class
