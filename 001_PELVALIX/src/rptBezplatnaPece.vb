' Sets the report heading to the DatumOd–DatumDo range and shades detail rows alternately white
' and gray, restarting the pattern at each group header so every group opens on white.
Partial Public Class rptBezplatnaPece
    Private sudaLicha As Boolean

    Private Sub rptBezplatnaPece_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
        lblNadpis.Text = String.Format("Přehled bezplatné péče od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flip after colouring, so the next detail row gets the other shade.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptBezplatnaPece()
    End Function
End Class
