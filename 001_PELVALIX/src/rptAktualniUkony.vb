''' <summary>
''' Report that puts the passed text into its filter label and shades detail rows alternately grey
''' and white, restarting the pattern at report start and at each group header.
''' </summary>
Public Class rptAktualniUkony
	Inherits clsWelberioReport

	Private sudaLicha As Boolean

	Public Sub New(ByVal ukony As String)
		MyBase.New()
		InitializeComponent()
		Me.lblFiltr.Text = ukony
	End Sub

	Private Sub rptSeznamKlientu_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
		sudaLicha = False
	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		If sudaLicha Then
			Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
		Else
			Sections("Detail").BackColor = System.Drawing.Color.White
		End If
		sudaLicha = Not sudaLicha
	End Sub

	''' <summary>
	''' Resetting here makes the first row under every group header white, whatever the previous
	''' group ended on.
	''' </summary>
	Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
		sudaLicha = False
	End Sub
End Class
