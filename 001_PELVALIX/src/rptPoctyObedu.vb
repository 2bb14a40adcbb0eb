''' <summary>
''' Sets up the header of a report of collected lunches: the district passed to the constructor
''' drives the filter label written at ReportStart, and Clone rebuilds the report from that district
''' alone.
''' </summary>
Public Class rptPoctyObedu
    Implements ICloneable

    Private okrsek As String

    Public Sub New(okrsek As String)
        ' This call is required by the designer.
        InitializeComponent()
        Me.okrsek = okrsek
        Me.muzuBarvitRadkyZprincipu = False
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub rptPoctyObedu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        lblNadpis.Text = String.Format("Odebrané obědy od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
        Dim filtr As String = ""
        ' A null or empty district leaves the filter label blank.
        If Not String.IsNullOrEmpty(okrsek) Then
            filtr = "Okrsek - " & okrsek
        End If
        lblFiltr.Text = filtr
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptPoctyObedu(okrsek)
    End Function
End Class
