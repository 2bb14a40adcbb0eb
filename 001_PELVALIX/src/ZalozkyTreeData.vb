''' <summary>
''' Uzel stromu záložek pro virtuální TreeList v frmZalozky; buňky jsou popis a záložka.
''' Kořen nemá rodiče ani buňky; zobrazují se jen jeho děti. Každý uzel se při vzniku přidá
''' k dětem svého rodiče, takže pořadí vytváření je pořadí zobrazení.
''' </summary>
Public Class ZalozkyTreeData
    Inherits VirtualTreeData

    Public Sub New(ByVal parent As ZalozkyTreeData, ByVal cells As Object())
        MyBase.New(parent, cells)
    End Sub
End Class
