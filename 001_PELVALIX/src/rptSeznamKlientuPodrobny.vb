' Shades alternate detail rows grey and white, using a flag that is reset at report start and
' flipped each time the detail section formats.
Imports GrapeCity.ActiveReports.SectionReportModel


Public Class rptSeznamKlientuPodrobny

    Dim sudaLicha As Boolean
    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    Private Sub rptSeznamKlientu_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Resetting here makes every run's first detail row white.
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If sudaLicha = True Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

End Class
