''' <summary>
''' Uzel stromu pro virtuální TreeList (KSSTreeData v frmKSS, ZalozkyTreeData v frmZalozky).
''' Buňky jsou sloupce stromu v pořadí AbsoluteIndex.
''' Kořen nemá rodiče ani buňky; zobrazují se jen jeho děti. Každý uzel se při vzniku přidá
''' k dětem svého rodiče, takže pořadí vytváření je pořadí zobrazení.
''' </summary>
Public MustInherit Class VirtualTreeData
    Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData

    Protected parentCore As VirtualTreeData
    Protected childrenCore As ArrayList = New ArrayList()
    Protected cellsCore As Object()

    Protected Sub New(ByVal parent As VirtualTreeData, ByVal cells As Object())
        Me.parentCore = parent
        Me.cellsCore = cells
        If Me.parentCore IsNot Nothing Then Me.parentCore.childrenCore.Add(Me)
    End Sub

    Sub VirtualTreeGetChildNodes(ByVal info As DevExpress.XtraTreeList.VirtualTreeGetChildNodesInfo) _
    Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeGetChildNodes
        info.Children = childrenCore
    End Sub

    Sub VirtualTreeGetCellValue(ByVal info As DevExpress.XtraTreeList.VirtualTreeGetCellValueInfo) _
    Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeGetCellValue
        info.CellData = cellsCore(info.Column.AbsoluteIndex)
    End Sub

    Sub VirtualTreeSetCellValue(ByVal info As DevExpress.XtraTreeList.VirtualTreeSetCellValueInfo) _
    Implements DevExpress.XtraTreeList.TreeList.IVirtualTreeListData.VirtualTreeSetCellValue
        cellsCore(info.Column.AbsoluteIndex) = info.NewCellData
    End Sub
End Class
