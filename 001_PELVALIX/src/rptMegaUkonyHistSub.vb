''' <summary>
''' Class whose constructor sets up its components by calling InitializeComponent.
''' </summary>
Public Class rptMegaUkonyHistSub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
