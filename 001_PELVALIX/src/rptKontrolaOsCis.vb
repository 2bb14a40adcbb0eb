''' <summary>
''' Report that shades detail rows alternately white and grey and shows the optional filter text in
''' a label.
''' </summary>
Public Class rptKontrolaOsCis
    Private sudaLicha As Boolean
    Public Sub New(Optional ByVal filtr As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.lblFiltr.Text = filtr

    End Sub

#Region " ReportStart "

    Private Sub rptKontrolaOsCis_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Starting false makes each run's first row white.
        sudaLicha = False
    End Sub


#End Region


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If

        ' Toggled after colouring, so rows go white, grey, white.
        sudaLicha = Not sudaLicha
    End Sub

End Class
