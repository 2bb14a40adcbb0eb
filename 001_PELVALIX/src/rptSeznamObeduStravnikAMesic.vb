''' <summary>
''' Shades detail rows alternately grey and white, restarting the pattern at report start and at
''' each group header, and shows the client and date range in a filter label.
''' </summary>
Public Class rptSeznamObeduStravnikAMesic
    Implements ICloneable

    Private klient As String
    Private sudaLicha As Boolean

    Public Sub New(ByVal klient As String)
        InitializeComponent()
        Me.klient = klient
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after every row gives the next row the other colour, so the first row after a
        ' reset is white.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptSeznamObeduStravnikAMesic_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
        ' The client fills placeholder {2}, so it appears before the short-date range.
        lblFiltr.Text = String.Format("Klient: {2}, období od {0:d} do {1:d}", DatumOd, DatumDo, klient)
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub


    Public Overloads Function Clone() As Object Implements ICloneable.Clone
        Return New rptSeznamObeduStravnikAMesic(klient)
    End Function

End Class
