''' <summary>
''' Report whose header label shows the filter period as the full month name and year of DatumOd,
''' set when the report starts.
''' </summary>
Public Class rptCteckaPracovnikPocetKodu
    Implements ICloneable

    Private Sub rptCteckaPracovnikPocetKodu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Both placeholders read DatumOd, so a value in March 2024 gives "Období: March 2024",
        ' with the month name in the current culture.
        Me.lblFiltr.Text = String.Format("Období: {0:MMMM} {0:yyyy}", DatumOd)
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Clone returns a new, default report; it copies no field values from this instance,
        ' DatumOd included.
        Dim R As New rptCteckaPracovnikPocetKodu()
        Return R
    End Function

End Class
