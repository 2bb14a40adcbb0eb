''' <summary>
''' Time spent by each worker in the period, basic and optional tasks (SpCas: PRACOVNIK, ZAKLADNI,
''' FAKULTATIVNI, CELKEM), landscape.
''' </summary>
Public Class rptStravenyCasNalezato
    Implements ICloneable

    Private Sub rptStravenyCasNalezato_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Me.lblNadpis.Text = String.Format("Strávený čas, {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptStravenyCasNalezato
    End Function
End Class
