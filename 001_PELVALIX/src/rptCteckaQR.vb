' Fills in a section report of QR reader usage: the report header shows the DatumOd–DatumDo
' period, and each detail row shows its position and a yes/no processed flag.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptCteckaQR
    Implements ICloneable
    Private Sub rptCteckaQR_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        lblFiltr.Text = $"Použití QR čtečky v období {DatumOd:d} - {DatumDo:d}"
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Try
            txtPoloha.Text = $"{Fields("LAT").Value}N {Fields("LNG").Value}E"
            txtZpracovano.Text = If(CBool(Fields("ZPRACOVANO").Value), "Ano", "Ne")
        Catch ex As Exception
            ' If reading a field or converting ZPRACOVANO to Boolean fails, the processed cell is
            ' left blank rather than stopping the report.
            txtZpracovano.Text = String.Empty
        End Try

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Builds a new instance instead of copying this one's state.
        Return New rptCteckaQR()
    End Function
End Class
