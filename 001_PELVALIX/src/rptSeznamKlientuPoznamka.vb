''' <summary>
''' Shows the filter text given to the constructor in a label and shades detail rows alternately
''' white and gainsboro, using a flag reset when the report starts and flipped after each row.
''' </summary>
Public Class rptSeznamKlientuPoznamka
    Private sudaLicha As Boolean
    Public Sub New(ByVal filtr As String)

    ' This call is required by the Windows Form Designer.
    InitializeComponent()
    lblFiltr.Text = filtr

    End Sub

    Private Sub rptSeznamKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Reset here so each run's first detail row is white, even when the same instance runs
        ' again.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro

        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        sudaLicha = Not sudaLicha
    End Sub

End Class
