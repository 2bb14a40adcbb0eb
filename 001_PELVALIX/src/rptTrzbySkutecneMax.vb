' ActiveReports report that writes its DatumOd–DatumDo period into lblFiltr when it starts, and
' clones as a new report object.
Imports GrapeCity.ActiveReports

Public Class rptTrzbySkutecneMax
    Inherits clsWelberioSeasonReport
	Implements ICloneable

    Private Sub rptTrzbySkutecneMax_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The d format prints each date as a short date in the current culture.
        lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

	Public Function Clone() As Object Implements ICloneable.Clone
		' Nothing from this instance is passed on.
		Return New rptTrzbySkutecneMax
	End Function
End Class
