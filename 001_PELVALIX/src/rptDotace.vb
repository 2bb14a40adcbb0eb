' Report whose ReportStart handler writes the DatumOd–DatumDo period into the filter label;
' construction clears muzuBarvitRadkyZprincipu.
Partial Public Class rptDotace
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptDotace_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Dates use the current culture's short format.
        Me.lblFiltr.Text = "Období od " & Me.DatumOd.ToShortDateString & " do " & Me.DatumDo.ToShortDateString
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a fresh instance through the constructor; nothing from this instance is passed to
        ' it.
        Return New rptDotace
    End Function

End Class
