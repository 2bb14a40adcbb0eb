''' <summary>
''' Clients with care in the period by their dependency level at the period end (rows stupen, pocet).
''' </summary>
Public Class rptGrafPoctyPodleZavislosti
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub rptGrafPoctyPodleZavislosti_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The period is known only once the data source is set, so the heading is built here.
        Me.lblNadpis.Text = String.Format("Počty klientů dle stupně závislosti, {0:d} - {1:d}", DatumOd, DatumDo)
        Me.graf.DataSource = Me.DataSource
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptGrafPoctyPodleZavislosti()
    End Function
End Class
