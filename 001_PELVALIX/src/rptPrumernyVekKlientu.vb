' Shows the given filter text in a label and shades detail rows alternately white and Gainsboro,
' restarting the pattern at each report start.
Imports GrapeCity.ActiveReports

Public Class rptPrumernyVekKlientu
    Inherits clsWelberioReport

    Private sudaLicha As Boolean
    Public Sub New(ByVal filtr As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblFiltr.Text = filtr
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Sections("Detail").BackColor = Color.Gainsboro
        Else
            Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after each row makes rows 1, 3, 5 white and rows 2, 4 Gainsboro.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptPrumernyVekKlientu_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Resetting here starts every run with a white first row.
        sudaLicha = False
    End Sub

End Class
