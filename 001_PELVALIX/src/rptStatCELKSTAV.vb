Public Class rptStatCELKSTAV
    Inherits clsWelberioSeasonReport
    Implements ICloneable
    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveReports Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptStatCELKSTAV_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' lblFiltr is blank in the designer and gets the reporting period here, at run start.
        Me.lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", Me.DatumOd, Me.DatumDo)
    End Sub


#Region " ActiveReports Designer generated code"
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a new report from scratch; nothing set on this instance carries over.
        Return New rptStatCELKSTAV
    End Function
#End Region

End Class
