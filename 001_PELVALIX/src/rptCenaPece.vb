''' <summary>
''' Price of the care provided in one district per month (spCenaPeceOkrsek: MESIC, CELKEM).
''' </summary>
Public Class rptCenaPece
    Implements ICloneable

    Private ReadOnly okrsek As KeyValuePair(Of Integer, String)

    Public Sub New(ByVal okrsek As KeyValuePair(Of Integer, String))
        MyBase.New()
        InitializeComponent()
        Me.okrsek = okrsek
    End Sub

    Private Sub rptCenaPece_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The period is known only once the data source is set, so the heading is built here.
        Me.lblNadpis.Text = String.Format("Příjmy v okrsku {2}, {0:d} - {1:d}", DatumOd, DatumDo, okrsek.Value)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptCenaPece(okrsek)
    End Function
End Class
