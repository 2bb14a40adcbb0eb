Partial Public Class rptPlatbaNalezato
    Inherits clsPlatbaNalezatoBase

    Private sudaLicha As Boolean

    Public Sub New(ByVal nadpis As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Must come after InitializeComponent, which sets the default title and would overwrite
        ' this one.
        lblNadpis.Text = nadpis

    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        'pri kazdem radku se kontroluje
        'simulace zebrovani radkuu
        If sudaLicha Then
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If
        ' Flipped after colouring, so the first row is white and every second row is grey.
        sudaLicha = Not sudaLicha

        VSaSSFormat()
    End Sub

    Private Sub rptPlatbaNalezato_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

    End Sub
End Class
