Public Class rptSeznamKlientuSmlouva
    Inherits clsWelberioReport

    Private sudaLicha As Boolean

    Public Sub New(ByVal filtr As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.lblFiltr.Text = filtr
    End Sub

    Private Sub rptSeznamKlientu_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        ' Reset on each run so the first detail row always prints white, even when the report is
        ' generated again.
        Me.sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If Me.sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If

        ' Flipped after colouring, so rows go white, grey, white.
        Me.sudaLicha = Not Me.sudaLicha
    End Sub
End Class
