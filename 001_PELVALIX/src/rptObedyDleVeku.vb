' ActiveReports section report that shades detail rows alternately gray and white, restarting on
' white each run, and labels the filter with the month of DatumOd.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptObedyDleVeku
    Inherits clsWelberioMonthlyReport
    Implements System.ICloneable
    Private sudaLicha As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' Flipping after each Detail format makes the next row take the other color.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub rptObedyDleVeku_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
        lblFiltr.Text = DatumOd.ToString("MMMM yyyy")
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Returns a new, freshly initialized report rather than copying this instance's state.
        Return New rptObedyDleVeku
    End Function
End Class
