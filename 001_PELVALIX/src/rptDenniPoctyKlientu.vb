''' <summary>
''' Report whose heading, set at report start, names daily client counts for the DatumOd to DatumDo
''' range.
''' </summary>
Public Class rptDenniPoctyKlientu
    Implements ICloneable

    Private Sub rptDenniPoctyKlientu_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The d format writes each date in the current culture's short date pattern.
        lblNadpis.Text = $"Denní počty klientů, {DatumOd:d} - {DatumDo:d}"
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptDenniPoctyKlientu
    End Function
End Class
