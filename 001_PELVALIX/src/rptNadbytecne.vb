' Shows the given filter text on the report and shades detail rows alternately white and
' gainsboro, with the alternation restarting at report start and at each group header.
Option Explicit On

Imports GrapeCity.ActiveReports
Public Class rptNadbytecne
    Private sudaLicha As Boolean

    Sub New(ByVal filtr As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblFiltr.Text = filtr
    End Sub


    Private Sub rptCteckaDataPracovnik_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after each row makes the first row of a group white and the second gray.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        ' Resetting here means every group's first detail row is white.
        sudaLicha = False
    End Sub
End Class
