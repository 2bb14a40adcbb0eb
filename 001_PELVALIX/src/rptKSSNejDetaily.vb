' Report whose start event titles it with the DatumOd–DatumDo date range and whose detail rows
' alternate gray and white.
Imports System.ComponentModel
Imports GrapeCity.ActiveReports

Partial Public Class rptKSSNejDetaily
    Inherits clsWelberioSeasonReport
    Implements System.ICloneable

#Region " Code Automaticky generován ActiveReports Designer  "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

	''' <summary>
	''' Starts False, so the first detail row is white.
	''' </summary>
	Private sudaLicha As Boolean

    Private Sub rptKSSNejDetaily_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        lblNadpis.Text = String.Format("Nejpoužívanější detailní potřeby, {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after the colour is set gives white, gray, white, and so on.
        sudaLicha = Not sudaLicha
    End Sub

	Public Function Clone() As Object Implements System.ICloneable.Clone
		' Nothing from this instance is passed to the new report.
		Return New rptKSSNejDetaily
	End Function
End Class
