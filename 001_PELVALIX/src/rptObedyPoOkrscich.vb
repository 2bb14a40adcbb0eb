Public Class rptObedyPoOkrscich
    Implements System.ICloneable

    Public Sub New()
        MyBase.New()

        'Toto volání vyžaduje návrhář.
        InitializeComponent()

        'Je-li nutné udělat co v InitializeComponent(), udělejte to v následujícím řádku.
        Me.muzuBarvitRadkyZprincipu = False
    End Sub
    Private Sub rptObedyPoOkrscich_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' DatumOd and DatumDo must be set before the report runs.
        Me.lblFiltr.Text = String.Format("Datum mezi {0:d} a {1:d}", Me.DatumOd, Me.DatumDo)
    End Sub
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Returns a fresh instance; the date range is not copied.
        Return New rptObedyPoOkrscich()
    End Function

End Class
