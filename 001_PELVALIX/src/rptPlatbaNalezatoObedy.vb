''' <summary>
''' Report that shows the given heading and shades its detail rows alternately, then calls the
''' inherited VSaSSFormat for each row.
''' </summary>
Public Class rptPlatbaNalezatoObedy
    Inherits clsPlatbaNalezatoBase

    Public Sub New(nadpis As String)
        MyBase.New()

        Me.InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub

    ''' <summary>
    ''' Starts False, so the first detail row is white; it flips on every Format event.
    ''' </summary>
    Dim sudaLicha As Boolean
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha

        VSaSSFormat()
    End Sub
End Class
