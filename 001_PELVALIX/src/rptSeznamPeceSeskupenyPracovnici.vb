' An ActiveReports report that titles itself with the DatumOd–DatumDo period and shades detail
' rows alternately white and gray, restarting the pattern at every group header.
Imports GrapeCity.ActiveReports

Public Class rptSeznamPeceSeskupenyPracovnici
    Implements ICloneable

    ''' <summary>
    ''' Row-parity flag: when True the current detail row is painted Gainsboro; it flips after each
    ''' row.
    ''' </summary>
    Private sudaLicha As Boolean

    Private Sub rptSeznamPeceSeskupenyPracovnici_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
        ' The d.M.yyyy pattern prints day and month without leading zeros.
        lblNadpis.Text = String.Format("Přehled poskytnuté péče od {0:d.M.yyyy} do {1:d.M.yyyy}", DatumOd, DatumDo)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader.Format
        ' Resetting here makes the first row of each group white, whatever parity the previous
        ' group ended on.
        sudaLicha = False
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Creates a fresh report and passes nothing from this instance to it.
        Return New rptSeznamPeceSeskupenyPracovnici()
    End Function
End Class
