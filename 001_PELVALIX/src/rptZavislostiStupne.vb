''' <summary>
''' Report that, as it starts, fills the filter label with the period DatumOd–DatumDo; Clone returns
''' a new empty instance.
''' </summary>
Public Class rptZavislostiStupne
    Implements ICloneable

    Private Sub rptZavislostObdobi_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The "d" format gives each date in the current culture's short date pattern.
        lblFiltr.Text = String.Format("Období: {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Clone = New rptZavislostiStupne
    End Function
End Class
