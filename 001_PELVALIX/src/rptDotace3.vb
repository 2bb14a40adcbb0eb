''' <summary>
''' At report start, fills the filter label with the DatumOd–DatumDo period; Clone returns a freshly
''' constructed report instead of copying this one.
''' </summary>
Public Class rptDotace3
    Private Sub rptDotace_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' ToShortDateString follows the current culture's short date format, so the label's date
        ' layout varies by locale.
        lblFiltr.Text = "Období od " & Me.DatumOd.ToShortDateString & " do " & Me.DatumDo.ToShortDateString
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptDotace3()
    End Function

End Class
