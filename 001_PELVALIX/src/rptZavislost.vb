' Report that, when it starts, shows the inherited DatumOd date in the filter label and clones
' itself by building a new report.
Option Strict Off
Option Explicit On
Public Class rptZavislost
    Inherits clsWelberioDailyReport
    Implements ICloneable

	Public Sub New()
		MyBase.new()
		'This call is required by the ActiveReports Designer.
		InitializeComponent()
	End Sub


    Private Sub rptZavislost_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' When DatumOd holds its default value, the label keeps whatever text it already had.
        If DatumOd <> Nothing Then
            lblFiltr.Text = String.Format("Ke dni: {0:d}", DatumOd)
        End If
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptZavislost
    End Function
End Class
