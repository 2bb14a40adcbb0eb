''' <summary>
''' Shows the given filter text in a label and shades detail rows alternately white and Gainsboro,
''' using a flag reset at report start.
''' </summary>
Public Class rptCteckaReport
    Inherits clsWelberioReport

    Public Sub New(ByVal filtr As String)

        InitializeComponent()
        lblFiltr.Text = filtr
    End Sub

    Private sudaLicha As Boolean

    Private Sub rptCteckaDataPracovnik_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting here makes each run start with a white first row.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after coloring gives white, Gainsboro, white, and so on.
        sudaLicha = Not sudaLicha
    End Sub

End Class
