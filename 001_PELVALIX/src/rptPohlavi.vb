''' <summary>
''' Report that shows the DatumOd to DatumDo period in its filter label and clones itself as a fresh
''' report.
''' </summary>
Public Class rptPohlavi

    'Pohlavi kategorie

    Private Sub rptPohlavi_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The d format writes both bounds as short dates in the current culture.
        lblFiltr.Text = String.Format("Pro klienty, kterým byly provedeny úkony během období od {0:d} do {1:d}", DatumOd, DatumDo)

    End Sub

    Function Clone() As Object Implements System.ICloneable.Clone
        ' No state is copied, so the clone starts blank.
        Dim rpt_clone As New rptPohlavi
        Return rpt_clone
    End Function
End Class
