' Report on the season report base that writes the DatumOd–DatumDo period into lblFiltr at report
' start and sets muzuBarvitRadkyZprincipu to False when constructed.
Partial Public Class rptStatCELKSTAV_DONATOR
    Inherits clsWelberioSeasonReport
    Implements ICloneable


    Private Sub rptStatCELKSTAV_DONATOR_ReportStart(sender As Object, e As EventArgs) _
    Handles Me.ReportStart
        lblFiltr.Text = $"Platí pro období od {DatumOd:d} do {DatumDo:d}"
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a fresh report rather than copying this one, so DatumOd and DatumDo are not
        ' carried over.
        Return New rptStatCELKSTAV_DONATOR()
    End Function

    Public Sub New()
        MyBase.New()

        'This call is required by the Active Reports Designer
        InitializeComponent()

        muzuBarvitRadkyZprincipu = False
    End Sub

End Class
