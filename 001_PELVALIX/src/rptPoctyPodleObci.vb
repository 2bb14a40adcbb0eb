' ActiveReports report that, when it starts, writes a heading with a date into its title label;
' Clone returns a new instance rather than copying this one.
Imports GrapeCity.ActiveReports
Public Class rptPoctyPodleObci
    Implements System.ICloneable


    Public Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

    Private Sub rptPoctyPodleObci_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The {0:d} specifier formats the date from mod9.Posledniho in the current culture's short
        ' date pattern.
        lblNadpis.Text = String.Format("Klienti podle obcí ke dni {0:d}", mod9.Posledniho(DatumOd))
    End Sub

    Public Overloads Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptPoctyPodleObci
    End Function


End Class
