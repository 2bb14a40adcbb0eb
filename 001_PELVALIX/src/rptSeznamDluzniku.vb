' Report that shows the passed filter text and stripes detail rows, alternating white and gray
' through a flag toggled per row.
Imports GrapeCity.ActiveReports

Public Class rptSeznamDluzniku

    Private sudaLicha As Boolean

    Sub New(filtr As String)


        InitializeComponent()

        lblFiltr.Text = filtr


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        sudaLicha = Not sudaLicha


    End Sub


    Private Sub GroupHeader_Format(sender As Object, e As EventArgs)

        ' Resetting makes the next detail row white.
        sudaLicha = False

    End Sub

End Class
