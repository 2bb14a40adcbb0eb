''' <summary>
''' Keeps the vsechny flag and okrsek from the constructor, then at report start writes the DatumOd
''' to DatumDo period into the heading and the okrsek filter into lblFiltr.
''' </summary>
Public Class rptRozporPece2
    Private vsechny As Boolean
    Private okrsek As String

    Public Sub New(ByVal vsechny As Boolean, ByVal okrsek As String)
        MyBase.new()
        InitializeComponent()

        Me.vsechny = vsechny
        Me.okrsek = okrsek
    End Sub

    Private Sub rptRozporPece2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)

        Dim podm As String = ""
        ' The filter label stays empty when vsechny is True; otherwise an okrsek of "5" shows
        ' "Okrsek - 5".
        If vsechny = False Then podm = "Okrsek - " & okrsek
        lblFiltr.Text = podm

    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a new instance from the same two constructor arguments.
        Return New rptRozporPece2(vsechny, okrsek)
    End Function
End Class
