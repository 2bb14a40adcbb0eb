' Report that prints the given filter text in a label and shades detail rows alternately white and
' Gainsboro, using a flag that ReportStart resets and each Detail.Format reads and flips.
Partial Public Class rptProhlidky
    Inherits clsWelberioReport
    Private sudaLicha As Boolean

    Public Sub New(ByVal filtr As String)
        MyBase.New()
        Me.InitializeComponent()
        Me.lblFiltr.Text = filtr
    End Sub

    Private Sub rptVykazPrace_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Resetting here makes every run start with a white first row.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after colouring gives white, Gainsboro, white for rows one to three.
        sudaLicha = Not sudaLicha
    End Sub

End Class
