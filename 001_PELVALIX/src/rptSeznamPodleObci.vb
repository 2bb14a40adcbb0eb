' An ActiveReports monthly report whose heading is filled in at report start from the date that
' mod9.Posledniho returns for DatumOd.
Imports GrapeCity.ActiveReports

Partial Public Class rptSeznamPodleObci
    Inherits clsWelberioMonthlyReport
    Implements ICloneable


    Dim sudaLicha As Boolean

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub


    Private Sub rptSeznamPodleObci_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The date is shown in the short-date format "d" of the current culture.
        Me.lblNadpis.Text = $"Klienti podle obcí ke dni {mod9.Posledniho(Me.DatumOd):d}"
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Returns a fresh instance built by the constructor; nothing from this report, such as
        ' DatumOd, is copied over.
        Return New rptSeznamPodleObci
    End Function

End Class
