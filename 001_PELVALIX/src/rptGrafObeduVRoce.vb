''' <summary>
''' Bar chart of meals provided per month of a year (spPoctyObeduPoMesicich: MESIC, CELKEM).
''' </summary>
Public Class rptGrafObeduVRoce

    Public Sub New(ByVal nadpis As String)
        MyBase.New()
        InitializeComponent()
        ' Set after InitializeComponent, which would otherwise replace the caller's heading.
        Me.lblNadpis.Text = nadpis
    End Sub

    Private Sub rptGrafObeduVRoce_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The chart reads the same rows as the detail band, so the caller must assign DataSource
        ' before the report runs.
        Me.graf.DataSource = Me.DataSource
    End Sub
End Class
