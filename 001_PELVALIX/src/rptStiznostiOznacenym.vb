''' <summary>
''' Report that sets its heading label when it starts and clones itself as a new default instance.
''' </summary>
Public Class rptStiznostiOznacenym

    Private Sub rptStiznosti_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.lblNadpis.Text = "Seznam stížností"
    End Sub

    ''' <summary>
    ''' Nothing from this instance's state is copied into the returned report.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptStiznostiOznacenym
    End Function

End Class
