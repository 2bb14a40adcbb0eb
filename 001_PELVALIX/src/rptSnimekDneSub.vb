''' <summary>
''' Alternates the detail section's background between white and Gainsboro each time a detail row is
''' formatted.
''' </summary>
Public Class rptSnimekDneSub

    Dim sudaLicha As Boolean

    Private Sub rptSnimekDneSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Each run starts with a white first row.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha = True Then
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If

        ' The flip comes after coloring, so rows go white, gray, white.
        sudaLicha = Not sudaLicha

    End Sub
End Class
