''' <summary>
''' Business base that, when constructed, keeps the DDataContext returned by GetAnotherContext in
''' MyContext.
''' </summary>
Public MustInherit Class BaseBusinessWithContext
    Inherits BaseBusiness

    Public Property MyContext As DDataContext

    Public Sub New()
        Me.MyContext = GetAnotherContext()
    End Sub
End Class
