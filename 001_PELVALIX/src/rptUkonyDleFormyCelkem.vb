''' <summary>
''' Report that writes its date period into the filter label when it starts, formatted as short
''' dates.
''' </summary>
Public Class rptUkonyDleFormyCelkem
    Implements ICloneable

    Private Sub rptUkonyDleFormyCelkem_ReportStart(ByVal sender As Object, e As EventArgs) Handles Me.ReportStart
        lblFiltr.Text = $"Období od {DatumOd:d} do {DatumDo:d}"
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' A clone is a fresh default instance that does not copy the current dates.
        Return New rptUkonyDleFormyCelkem
    End Function
End Class
