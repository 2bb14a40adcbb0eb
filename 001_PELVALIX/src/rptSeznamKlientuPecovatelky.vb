''' <summary>
''' Shades report detail rows alternately white and Gainsboro, with one flag that the detail format
''' event flips and that report start and each group header reset, so every group begins with a
''' white row.
''' </summary>
Public Class rptSeznamKlientuPecovatelky

#Region "Deklarace"
    Dim sudaLicha As Boolean
#End Region


#Region "Udalosti"
    Private Sub rptSeznamKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' The flag flips after the colour is set, so rows 1, 2 and 3 of a group come out White,
        ' Gainsboro, White.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub

#End Region




End Class
