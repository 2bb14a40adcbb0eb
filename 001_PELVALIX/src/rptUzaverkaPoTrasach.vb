''' <summary>
''' Report that shows its date range in the filter label on start and clones as a fresh instance.
''' </summary>
Public Class rptUzaverkaPoTrasach

    Private Sub rptUzaverkaPoTrasach_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    ''' <summary>
    ''' Clone copies none of this report's state.
    ''' </summary>
    Public Overloads Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptUzaverkaPoTrasach
    End Function

End Class
