''' <summary>
''' Sets its filter caption to the DatumOd–DatumDo range when the report starts; Clone returns a new
''' instance with neither value copied.
''' </summary>
Public Class rptZavislostObdobi
    Inherits clsWelberioSeasonReport
    Implements ICloneable


    Private Sub rptZavislostObdobi_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The "d" specifier prints each date in the current culture's short date pattern.
        lblFiltr.Text = String.Format("Období: {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptZavislostObdobi
    End Function
End Class
