''' <summary>
''' Hours of care per month, basic and optional (SpprintGrafHodinyVObdobi), landscape.
''' </summary>
Public Class rptHodinyNalezato
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub rptHodinyNalezato_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The period is known only once the data source is set, so the heading is built here.
        Me.lblNadpis.Text = String.Format("Počty hodin po měsících, {0:d} - {1:d}", DatumOd, DatumDo)
        Me.graf.DataSource = Me.DataSource
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptHodinyNalezato()
    End Function
End Class
