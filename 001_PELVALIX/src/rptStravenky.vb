Partial Public Class rptStravenky
    Inherits PELVALIX.clsWelberioSeasonReport
    Implements ICloneable


    Public Sub New()
        MyBase.New()

        'Volání této procedury je požadováno programem Návrhář formulářů spojových sestav (Windows Form) ActiveReports.
        'Procedura InitializeComponent se nemění v editoru kódů, pro úpravy použijte program 
        'Návrhář formulářů spojových sestav (Windows Form) ActiveReports.
        InitializeComponent()

        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptStravenky_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Set once per run, so every client's group header repeats this same period.
        lblPrajm.Text = String.Format("Období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Builds a fresh report rather than copying this one, so values set on this instance after
        ' construction are not carried over.
        Return New rptStravenky()
    End Function
End Class
