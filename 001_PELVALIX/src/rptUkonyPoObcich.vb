''' <summary>
''' Report that, on start, shows the DatumOd–DatumDo period in lblFiltr; Clone supplies a freshly
''' constructed instance.
''' </summary>
Public Class rptUkonyPoObcich
    Implements ICloneable

    Private Sub rptUkonyPoObcich_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The "d" specifier prints short dates in the current culture.
        lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)

    End Sub
    Public Function Clone() As System.Object Implements System.ICloneable.Clone
        ' Nothing is copied from this instance.
        Dim retVal As New rptUkonyPoObcich
        Return retVal
    End Function

End Class
