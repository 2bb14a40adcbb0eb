' Report that colours detail rows alternately white and gainsboro, restarting with white at the
' report start and at each group header, and titles itself with the DatumOd–DatumDo period.
Partial Public Class rptSeznamPeceSeskupenyPracovniciObdobi
    Implements ICloneable

    Private sudaLicha As Boolean


    Private Sub rptSeznamPeceSeskupenyPracovniciObdobi_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
        ' Dates use the d.M.yyyy format, so day and month have no leading zeros.
        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)

    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flipping after colouring makes rows go white, gainsboro, white within each group.
        sudaLicha = Not sudaLicha

    End Sub


    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        ' The reset makes the first row of each group white.
        sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a new instance rather than copying this report's fields.
        Return New rptSeznamPeceSeskupenyPracovniciObdobi
    End Function

End Class
