Public Class rptUkonyPoKlientech
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private okrsek As String
    Public Sub New(okrsek As String)

        ' This call is required by the ActiveReports Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.okrsek = okrsek

    End Sub

    Private Sub rptUkonyPoKlientech_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' DatumOd and DatumDo must be set before the report runs; the filter text is fixed at
        ' ReportStart.
        lblFiltr.Text = String.Format("Pro okrsek {0}, období od {1:d} do {2:d}", Me.okrsek, Me.DatumOd, Me.DatumDo)

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only okrsek is passed to the copy.
        Return New rptUkonyPoKlientech(okrsek)
    End Function
End Class
