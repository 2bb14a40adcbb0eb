''' <summary>
''' Report that shows the given filter text in a label and shades detail rows alternately white and
''' gainsboro, using a flag reset at report start.
''' </summary>
Public Class rptOsobniCile

    Dim sudaLicha As Boolean

    Sub New(ByVal filtr As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblFiltr.Text = filtr
    End Sub

    Private Sub rptOsobniCile_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Resetting on each run makes the first detail row white, even when the report runs again.
        sudaLicha = False


    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections.Item("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections.Item("Detail").BackColor = Color.White
        End If

        sudaLicha = Not sudaLicha

    End Sub

End Class
