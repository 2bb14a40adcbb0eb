''' <summary>
''' Report that sets its heading when it starts and supplies new instances of itself through
''' ICloneable.
''' </summary>
Public Class rptSeznamPodleOkrsku
    Implements ICloneable

    Private Sub rptSeznamPodleOkrsku_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' {0:d} formats the date returned by mod9.Posledniho in the current culture's short date
        ' pattern.
        Me.lblNadpis.Text = String.Format("Klienti podle okrsku ke dni {0:d}", mod9.Posledniho(DatumOd))

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Nothing from this instance is passed to the new one.
        Return New rptSeznamPodleOkrsku
    End Function
End Class
