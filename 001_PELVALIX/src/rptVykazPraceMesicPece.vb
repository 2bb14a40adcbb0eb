''' <summary>
''' Monthly report whose header label shows the month and year of DatumOd, and which clones by
''' building a fresh instance.
''' </summary>
Public Class rptVykazPraceMesicPece
    Implements ICloneable


    Dim sudaLicha As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub


    Private Sub rptVykazPrace_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The "MMMM yyyy" format writes the full month name and four-digit year in the current
        ' culture.
        lblFiltr.Text = String.Format("Datum {0:MMMM yyyy}", DatumOd)
    End Sub


    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' No field values are carried over, so DatumOd must be set again on the clone.
        Return New rptVykazPraceMesicPece
    End Function

End Class
