' Report that writes its date range into a filter label when it starts, and clones itself as a new
' instance.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class rptUkonySouhrnne
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private Sub rptUkonySouhrnne_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The d format prints short dates in the current culture.
        lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone

        ' No state is copied, so the clone's dates stay unset until given.
        Return New rptUkonySouhrnne
    End Function
End Class
