''' <summary>
''' On report start, sets the heading to the DatumOd–DatumDo range formatted as d.M.yyyy; Clone
''' returns a new, blank report without copying these dates.
''' </summary>
Public Class rptUkonyBezPecovatelky
    Implements ICloneable


    Private Sub rptUkonyBezPecovatelky_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.lblNadpis.Text = String.Format("Úkony bez pečovatelky od {0:d.M.yyyy} do {1:d.M.yyyy}", Me.DatumOd, Me.DatumDo)
    End Sub
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptUkonyBezPecovatelky

    End Function
End Class
