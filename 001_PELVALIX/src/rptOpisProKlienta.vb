''' <summary>
''' Report showing a caller-supplied heading and filter, with detail rows shaded alternately white
''' and grey, the pattern restarting at report start and at every group header.
''' </summary>
Public Class rptOpisProKlienta

    Inherits clsWelberioReport

    Public Sub New(ByVal nadpis As String, ByVal filtr As String)
        MyBase.New()

        InitializeComponent()
        Me.lblNadpis.Text = nadpis
        Me.lblFiltr.Text = filtr
    End Sub
    Dim sudaLicha As Boolean
    Private Sub rptOpisProKlienta_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
    End Sub

	Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
		If (sudaLicha) Then
			Me.Sections.Item("Detail").BackColor = System.Drawing.Color.Gainsboro
		Else
			Me.Sections.Item("Detail").BackColor = System.Drawing.Color.White
		End If
		' Flipped after each row, so rows go white, grey, white, grey within a group.
		sudaLicha = Not sudaLicha
	End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        sudaLicha = False
    End Sub

End Class
