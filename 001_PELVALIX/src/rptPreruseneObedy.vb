' Shows the filter text passed to the constructor in a label and shades detail rows alternately
' white and gainsboro by flipping a shared flag each time a row is formatted.
Option Strict Off
Option Explicit On

Partial Public Class rptPreruseneObedy
    Inherits clsWelberioReport


    Dim sudaLicha As Boolean

    Public Sub New(ByVal filtr As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        lblFiltr.Text = filtr

    End Sub


    Private Sub rptPreruseneObedy_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Reset on every report start so the first detail row is always white.
        sudaLicha = False
    End Sub

    'OBARVOVÁNÍ ŘÁDKŮ
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If
        ' Flipped after colouring so the next row gets the other colour.
        sudaLicha = Not sudaLicha
    End Sub


End Class
