''' <summary>
''' Report whose heading shows the chosen month range; cloning produces a new report instance.
''' </summary>
Public Class rptNevyuzivaji

    Private Sub rptNevyuzivaji_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' MMMM yyyy renders each date as full month name and year in the current culture, so the
        ' days are dropped.
        Me.lblNadpis.Text = String.Format("Klienti nevyužívající službu {0:MMMM yyyy} - {1:MMMM yyyy}", Me.DatumOd, Me.DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' A fresh instance is built, so this report's DatumOd and DatumDo are not carried over.
        Return New rptNevyuzivaji
    End Function

End Class
