' Report that shows the filter text given to its constructor and shades detail rows alternately
' white and gray.
Imports System.Drawing.Color
Public Class rptSeznamKlientu
    Private sudaLicha As Boolean
    Public Sub New(ByVal filtr As String)
        InitializeComponent()
        Me.lblFiltr.Text = filtr

    End Sub

    Private Sub rptSeznamKlientu_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting at report start makes the first detail row of each run white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Gainsboro
        Else
            Me.Sections("Detail").BackColor = White
        End If
        ' Flipping after each row gives the pattern white, gray, white, and so on.
        sudaLicha = Not sudaLicha
    End Sub


End Class
