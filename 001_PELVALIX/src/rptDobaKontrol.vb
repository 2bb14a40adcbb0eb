' Labels the report with its date range and shades detail rows alternately white and gray.
Imports GrapeCity.ActiveReports


Public Class rptDobaKontrol
	Implements ICloneable
	Dim sudaLicha As Boolean

	Private Sub rptDobaKontrol_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
		' Reset on each run so the first detail row is always white.
		sudaLicha = False
		Me.lblFiltr.Text = String.Format("V období od {0:d} do {1:d}", DatumOd, DatumDo)
	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
		If sudaLicha Then
			Me.Sections("Detail").BackColor = Color.Gainsboro
		Else
			Me.Sections("Detail").BackColor = Color.White
		End If
		sudaLicha = Not sudaLicha
	End Sub

	Function Clone() As Object Implements System.ICloneable.Clone
		' Returns a new report instead of copying this one's state.
		Return New rptDobaKontrol
	End Function
End Class
