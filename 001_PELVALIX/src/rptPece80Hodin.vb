' Builds a monthly report of hours per row: ReportStart zeroes a running total, each detail row
' adds its HODIN value and prints it as hours:minutes, and the footer prints the total in the same
' format.
Imports GrapeCity.ActiveReports
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class rptPece80Hodin

    Private soucetHodin As Double

    Private Sub rptPece80Hodin_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        lblFiltr.Text = String.Format("Období: {0:MMMM} {0:yyyy}", DatumOd)
        ' Reset here so each run of the report starts its total from zero.
        soucetHodin = 0

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        If Me.Fields("HODIN")?.Value IsNot Nothing Then
            Dim hodiny As Double = Me.Fields("HODIN").Value
            soucetHodin += hodiny
            Dim casHracu As TimeSpan = TimeSpan.FromHours(hodiny)
            ' Hours are floored from TotalHours, so values of 24 or more stay whole, and the
            ' minutes come from the TimeSpan. For example, 26.25 prints 26:15.
            txtCas.Text = String.Format("{0}:{1:mm}", Math.Floor(casHracu.TotalHours), casHracu)
        End If

        If Me.Fields("MAX_CENA")?.Value IsNot Nothing Then
            Dim maxCena As Decimal = Me.Fields("MAX_CENA").Value

            ' Anything above 135 turns red, while exactly 135 stays green.
            If maxCena > 135 Then
                txtMaxCena.ForeColor = System.Drawing.Color.Red
            Else
                txtMaxCena.ForeColor = System.Drawing.Color.LimeGreen
            End If
        End If

    End Sub

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format

        Dim casHracu As TimeSpan = TimeSpan.FromHours(soucetHodin)
        txtCasCelkem.Text = String.Format("{0}:{1:mm}", Math.Floor(casHracu.TotalHours), casHracu)

    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone

        ' Returns a new, unfilled report and does not carry over this instance's running total.
        Return New rptPece80Hodin()

    End Function

End Class
