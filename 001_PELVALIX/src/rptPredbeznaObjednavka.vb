''' <summary>
''' Prints a report that shows the filter text it was given and stripes detail rows white and gray,
''' restarting with white at report start and at each group header.
''' </summary>
Public Class rptPredbeznaObjednavka
	Inherits clsWelberioReport

	''' <summary>
	''' When True, the next detail row is painted gray.
	''' </summary>
	Private sudaLicha As Boolean

	Public Sub New(ByVal filtr As String)
		MyBase.New()

		InitializeComponent()
		Me.lblFiltr.Text = filtr

	End Sub

	Private Sub rptPredbeznaObjednavka_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		sudaLicha = False
	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		If sudaLicha Then
			Me.Sections("Detail").BackColor = Color.Gainsboro
		Else
			Me.Sections("Detail").BackColor = Color.White
		End If
		' Flipped after each row so the rows alternate.
		sudaLicha = Not sudaLicha
	End Sub

	Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
		' Each group's first row is white.
		sudaLicha = False
	End Sub

End Class
