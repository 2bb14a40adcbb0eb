''' <summary>
''' Constructs the object by running base construction first, then its InitializeComponent setup.
''' </summary>
Public Class rptMegaPeceSub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
