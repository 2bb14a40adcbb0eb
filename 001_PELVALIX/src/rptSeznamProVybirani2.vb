''' <summary>
''' A report that shows a given title and filter text, can leave the amount box unbound, and shades
''' detail rows alternately grey and white, restarting the pattern at every group header.
''' </summary>
Public Class rptSeznamProVybirani2
    Dim sudaLicha As Boolean

    Public Sub New(nadpis As String, filtr As String, bezCastky As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        lblNadpis.Text = nadpis
        lblFiltr.Text = filtr
        If bezCastky Then
            ' Clearing the data field leaves the amount box without a bound value.
            txtBudePlatit.DataField = ""
        End If
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
        ' Resetting here makes each group's first detail row white.
        sudaLicha = False
    End Sub

End Class
