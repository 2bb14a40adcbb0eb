' Report built on the shared season-report base that shows its date range in a filter label and
' clones as a new, unconfigured instance.
Option Strict Off
Option Explicit On

Partial Public Class rptStatKEKONCI
    Inherits clsWelberioSeasonReport
    Implements System.ICloneable
    Public Sub New()
        MyBase.New()

        'This call is required by the Active Reports Designer
        InitializeComponent()

        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptStatKEKONCI_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The "d" format prints both dates in short-date form.
        lblFiltr.Text = String.Format("Platí pro období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' No properties are copied, so DatumOd and DatumDo must be set again on the clone.
        Return New rptStatKEKONCI()
    End Function

End Class
