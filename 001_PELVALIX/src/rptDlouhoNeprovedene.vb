''' <summary>
''' A report whose detail rows alternate white and Gainsboro, starting with white because
''' ReportStart clears the sudaLicha flag that each Detail_Format call reads and then flips.
''' </summary>
Public Class rptDlouhoNeprovedene
    Inherits PELVALIX.clsWelberioReport
    Private sudaLicha As Boolean

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Public Sub New(ByVal filtr As String)
        MyBase.New()

        InitializeComponent()

        ' The filter text passed to this constructor goes into lblFiltr.
        lblFiltr.Text = filtr
    End Sub

    Private Sub rptDlouhoNeprovedene_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha = True Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after each row makes rows 1, 2, 3 come out white, Gainsboro, white.
        sudaLicha = Not sudaLicha
    End Sub
End Class
