''' <summary>
''' Season report that sets the inherited muzuBarvitRadkyZprincipu flag to False after building its
''' components, and on ReportStart fills lblFiltr with the DatumOd–DatumDo period.
''' </summary>
Public Class rptStatROZHODNUTI
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Public Sub New()
        Me.InitializeComponent()
        Me.muzuBarvitRadkyZprincipu = False
    End Sub
    Private Sub rptStatROZHODNUTI_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The "d" format writes each date in the current culture's short date pattern, without a
        ' time part.
        Me.lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Clone goes through the constructor again, so this instance's field values are not
        ' copied.
        Return New rptStatROZHODNUTI
    End Function
End Class
