Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptKontrolaPeceSub2
    ''' <summary>
    ''' Fills the footer's txtNarust2 from its current and previous totals: as growth (ratio minus
    ''' one) when the flag passed to the constructor is True, otherwise as the plain ratio.
    ''' </summary>
    Dim narust As Boolean
    Public Sub New(narust As Boolean)
        InitializeComponent()
        Me.narust = narust
    End Sub

    Private Sub ReportFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter1.Format
        If narust = True Then
            ' A zero last-month total leaves txtNarust2 blank instead of dividing by zero.
            If CDec(txtMinuly2.Value) <> 0 Then
                ' Growth as a fraction: 120 / 100 - 1 = 0.2.
                txtNarust2.Value = (CDec(txtSoucasny2.Value) / CDec(txtMinuly2.Value) - 1.0)
            End If
        Else
            If CDec(txtMinuly2.Value) <> 0 Then
                ' The plain ratio without subtracting one: 120 / 100 gives 1.2, and a zero
                ' previous total again leaves the box blank.
                txtNarust2.Value = CDec(txtSoucasny2.Value) / CDec(txtMinuly2.Value)
            End If
        End If
    End Sub

End Class
