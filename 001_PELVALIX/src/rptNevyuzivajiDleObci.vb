' A section report that, when it starts, titles itself with the month range from DatumOd to
' DatumDo and clones as a new instance.
Imports GrapeCity.ActiveReports.Controls
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Controls.Chart.ActiveReports
Imports GrapeCity.ActiveReports.Controls.Chart

Public Class rptNevyuzivajiDleObci
    Implements ICloneable

    Private Sub rptNevyuzivaji_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Month names follow the current culture, since no format provider is passed.
        lblNadpis.Text = String.Format("Klienti nevyužívající službu {0:MMMM yyyy} - {1:MMMM yyyy}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a new instance rather than copying this one's values.
        Return New rptNevyuzivajiDleObci
    End Function
End Class
