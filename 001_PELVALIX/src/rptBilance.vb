''' <summary>
''' Report that, on start, writes a filter label with the date range and district; cloning builds a
''' fresh report for the same district.
''' </summary>
Public Class rptBilance
    Inherits clsWelberioBimonthlyReport
    Implements ICloneable

    Private okrsek As KeyValuePair(Of Integer, String)
    Sub New(ByVal okrsek As KeyValuePair(Of Integer, String))
        InitializeComponent()
        Me.okrsek = okrsek
    End Sub

    Private Sub rptBilance_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' An empty district name reads as all districts; the dates print in short date format.
        lblFiltr.Text = String.Format("Platí pro záznamy od {0:d} do {1:d} {2}", DatumOd, DatumDo, IIf(okrsek.Value = "", "; všechny okrsky", "; okrsek " & okrsek.Value))
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only the district passes to the clone; the constructor reruns component initialisation.
        Return New rptBilance(okrsek)
    End Function

End Class
