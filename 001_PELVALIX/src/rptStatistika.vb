' Report that shows the DatumOd to DatumDo period in its filter label at start and clones itself
' as a new instance.
Imports GrapeCity.ActiveReports.Document.Section
Imports DDCssLib


Partial Public Class rptStatistika
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private Sub rptStatistika_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' The {0:d} format prints each date in the current culture's short date pattern.
        lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", Me.DatumOd, Me.DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' This code copies neither date, so a caller must set them on the clone.
        Return New rptStatistika
    End Function
End Class
