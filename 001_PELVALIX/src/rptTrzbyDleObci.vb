' Report that puts the date range in its filter label and, for totals only, hides the detail and
' group header sections; detail rows alternate gray and white, restarting at each group header.
Partial Public Class rptTrzbyDleObci

    Public Sub New(ByVal datumOd As DateTime, ByVal datumDo As DateTime, ByVal jenSoucty As Boolean)
        InitializeComponent()
        lblFiltr.Text = String.Format("Období od {0} do {1}", datumOd.ToShortDateString, datumDo.ToShortDateString)
        If (jenSoucty) Then
            Detail.Visible = False
            GroupHeader1.Visible = False
        End If
    End Sub

#Region " Záhlaví a zápatí "
    Private sudaLicha As Boolean

    Private Sub Detail_Format(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles Detail.Format
        If (sudaLicha) Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after each row gives the next row the other color; since the header resets this
        ' to False, each group's first row is white.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal eArgs As System.EventArgs) Handles GroupHeader1.Format
        sudaLicha = False
    End Sub
#End Region

End Class
