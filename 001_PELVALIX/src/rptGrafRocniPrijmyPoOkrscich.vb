''' <summary>
''' Pie of care income by district over the chosen months (rows okrsek, celkem).
''' </summary>
Public Class rptGrafRocniPrijmyPoOkrscich
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub rptGrafRocniPrijmyPoOkrscich_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The period is known only once the data source is set, so the heading is built here.
        Me.lblNadpis.Text = String.Format("Příjmy po okrscích, {0:d} - {1:d}", DatumOd, DatumDo)
        Me.graf.DataSource = Me.DataSource
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptGrafRocniPrijmyPoOkrscich()
    End Function
End Class
