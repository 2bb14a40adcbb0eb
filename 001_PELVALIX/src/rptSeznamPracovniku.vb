' Report that shows the given filter text in a label and shades alternating detail rows, using a
' flag reset at report start and flipped after each detail format.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptSeznamPracovniku


	Private sudaLicha As Boolean
	
	
	' Konstuktor reportu
	Public Sub New(ByVal filtr As String)
		
		' Nutné volání pro metodu Windows Form Designeru.
		Me.InitializeComponent()
		
		Me.lblFiltr.Text = filtr

	End Sub

	Private Sub rptSeznamPracovniku_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
		
		' Reset so that each run starts with a white first row.
		sudaLicha = False
	End Sub
	
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
		
		If sudaLicha Then
			Me.Sections("Detail").BackColor = Color.Gainsboro
		Else
			Me.Sections("Detail").BackColor = Color.White
		End If
		sudaLicha = Not sudaLicha
	End Sub
	
End Class
