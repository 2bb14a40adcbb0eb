Partial Public Class rptKlientiUkonyNepouzite
    Private Sub rptKlientiUkonyNepouzite_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Runs when the report starts, so DatumOd and DatumDo must already be set; the format
        ' shows each as a short date.
        lblFiltr.Text = String.Format("Za období: {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy comes from the parameterless constructor, and DatumOd and DatumDo are not
        ' passed to it.
        Return New rptKlientiUkonyNepouzite
    End Function
End Class
