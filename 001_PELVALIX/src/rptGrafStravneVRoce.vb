''' <summary>
''' Bar chart of meal charges per month (rows MESIC, CELKEM).
''' </summary>
Public Class rptGrafStravneVRoce

    Public Sub New(ByVal nadpis As String)
        MyBase.New()
        InitializeComponent()
        ' Set after InitializeComponent, which would otherwise replace the caller's heading.
        Me.lblNadpis.Text = nadpis
    End Sub

    Private Sub rptGrafStravneVRoce_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The chart reads the same rows as the detail band, so the caller must assign DataSource
        ' before the report runs.
        Me.graf.DataSource = Me.DataSource
    End Sub
End Class
