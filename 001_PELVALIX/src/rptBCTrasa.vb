''' <summary>
''' Its constructor calls InitializeComponent, then sets muzuBarvitRadkyZprincipu to False.
''' </summary>
Public Class rptBCTrasa
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.muzuBarvitRadkyZprincipu = False
    End Sub
End Class
