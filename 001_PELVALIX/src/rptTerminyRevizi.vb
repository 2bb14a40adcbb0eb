' Shows the filter text given to the constructor in a label and shades detail rows alternately
' white and gainsboro; ReportStart resets the shared flag so every run starts on white.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Public Class rptTerminyRevizi
    Public Sub New(ByVal filtr As String)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.lblFiltr.Text = filtr
    End Sub

	Private sudaLicha As Boolean
	Private Sub rptTerminyRevizi_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
		sudaLicha = False
	End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        ' Flipping after each row gives white, gainsboro, white, and so on.
        sudaLicha = Not sudaLicha
    End Sub
End Class
