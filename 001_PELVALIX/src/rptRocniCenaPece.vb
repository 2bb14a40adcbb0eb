Public Class rptRocniCenaPece
    Inherits clsWelberioReport
    Public Sub New(ByVal rok As Integer)
        MyBase.New()
        'This call is required by the designer.
        InitializeComponent()

        ' Must follow InitializeComponent, which would overwrite the designer heading text.
        Me.lblNadpis.Text = String.Format("Roční cena péče dle klienta a měsíce za rok {0}", rok)

    End Sub

End Class
