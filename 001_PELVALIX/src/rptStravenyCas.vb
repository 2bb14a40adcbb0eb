''' <summary>
''' Time spent by each worker in the period, basic and optional tasks (SpCas: PRACOVNIK, ZAKLADNI,
''' FAKULTATIVNI, CELKEM).
''' </summary>
Public Class rptStravenyCas
    Implements ICloneable

    Private Sub rptStravenyCas_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Me.lblNadpis.Text = String.Format("Strávený čas, {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptStravenyCas
    End Function
End Class
