''' <summary>
''' Shows the filter text given to the constructor and bands detail rows white and Gainsboro,
''' resetting the band at report start and at each group header so each group's first row is white.
''' </summary>
Public Class rptKlicovy
    Private sudaLicha As Boolean

	Public Sub New(ByVal filtr As String)
        MyBase.New()

        InitializeComponent()

        Me.lblFiltr.Text = filtr

    End Sub

    Private Sub rptKlicovy_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
		Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
		End If

		' Flipped after coloring, so the next row takes the other shade.
		sudaLicha = Not sudaLicha
	End Sub

	Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader.Format
		sudaLicha = False
	End Sub
End Class
