''' <summary>
''' Report that shows the caller's filter text and shades detail rows alternately white and gray,
''' restarting the pattern at report start and at each group.
''' </summary>
Public Class rptCteckaDataPracovnikSum
    Sub New(ByVal filtr As String)
        InitializeComponent()

        lblFiltr.Text = filtr
    End Sub

    Private sudaLicha As Boolean

    Private Sub rptCteckaDataPracovnik_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            ' Nastavení barvy pozadí každé druhé řádky
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        ' Resetting here makes each group's first row white, whatever colour the previous group
        ' ended on.
        sudaLicha = False
    End Sub

End Class
