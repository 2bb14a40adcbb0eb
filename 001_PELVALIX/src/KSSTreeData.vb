''' <summary>
''' Uzel stromu karty sociální služby (oblast, téma, potřeba) pro virtuální TreeList v frmKSS.
''' Buňky jsou sloupce stromu v pořadí AbsoluteIndex: text, ID, TypKSS, použito, celkem.
''' Kořen nemá rodiče ani buňky; zobrazují se jen jeho děti. Každý uzel se při vzniku přidá
''' k dětem svého rodiče, takže pořadí vytváření je pořadí zobrazení.
''' </summary>
Public Class KSSTreeData
    Inherits VirtualTreeData

    Public Sub New(ByVal parent As KSSTreeData, ByVal ParamArray cells As Object())
        MyBase.New(parent, cells)
    End Sub
End Class
