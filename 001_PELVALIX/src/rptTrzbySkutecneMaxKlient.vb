' Section report that, once reporting starts, writes the chosen date period into its filter label;
' Clone supplies a fresh instance.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Public Class rptTrzbySkutecneMaxKlient
    Implements ICloneable


    Private Sub rptTrzbySkutecneMax_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        ' The "d" format prints each date in the current culture's short date pattern, with no
        ' time part.
        lblFiltr.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub


    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' A newly constructed report is returned, so no state of this instance carries over.
        Return New rptTrzbySkutecneMaxKlient
    End Function
End Class
