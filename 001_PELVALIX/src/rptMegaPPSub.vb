''' <summary>
''' Each new instance runs InitializeComponent to set up its components before use.
''' </summary>
Public Class rptMegaPPSub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
