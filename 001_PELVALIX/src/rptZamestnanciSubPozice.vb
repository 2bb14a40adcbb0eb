''' <summary>
''' Formats each detail row by FORMA_ID: for forms 1, 3 or 4 the range field shows a dash, otherwise
''' the load shows a dash and ROZSAH appears as yearly hours.
''' </summary>
Public Class rptZamestnanciSubPozice
	Public Sub New()
		Me.InitializeComponent()
		Me.muzuBarvitRadkyZprincipu = False
	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		Dim forma As Integer = CInt(Me.Fields("FORMA_ID").Value)
		If {1, 3, 4}.Contains(forma) Then
			Me.txtRozsah.Text = "-"
		Else
			Me.txtUvazek.Text = "-"
			' For example, ROZSAH 120 gives "120 hod/rok".
			Me.txtRozsah.Text = $"{Me.Fields("ROZSAH").Value} hod/rok"
		End If
	End Sub

End Class
