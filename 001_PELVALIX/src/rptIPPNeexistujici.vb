' Report that shows the DatumOd date in the filter label when it starts, and clones itself as a
' fresh instance.
Imports GrapeCity.ActiveReports.Document
Imports PELVALIX.Sestava
Public Class rptIPPNeexistujici
    Inherits clsWelberioDailyReport
    Implements ICloneable


    Private Sub rptZavislost_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' Otherwise lblFiltr keeps its existing text.
        If DatumOd <> Nothing Then
            lblFiltr.Text = String.Format("Ke dni: {0:d}", DatumOd)
        End If
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone

        ' DatumOd and other settings are not carried over to the copy.
        Return New rptIPPNeexistujici

    End Function


End Class
