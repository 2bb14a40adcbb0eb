' Gathers the clsInfoPanel values of checked childless level-1 nodes, as a tree list operation
' visits each node, into a list exposed by GetCheckedInfoPanely.
Imports DevExpress.XtraTreeList

Class GetCheckedNodesOperation
    Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
    Private infoPanely As List(Of clsInfoPanel)
    Public ReadOnly Property GetCheckedInfoPanely() As List(Of clsInfoPanel)
        Get
            Return infoPanely
        End Get
    End Property
    Public Sub New()
        MyBase.New()
        ' Execute only appends and never clears, so reusing one instance for another traversal
        ' accumulates results.
        Me.infoPanely = New List(Of clsInfoPanel)
    End Sub
    Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
        ' Indeterminate check states also qualify, because only Unchecked is excluded.
        If node.Level = 1 AndAlso node.GetValue("INFOPANEL") IsNot Nothing AndAlso (node.CheckState <> CheckState.Unchecked And Not node.HasChildren) Then
            infoPanely.Add(DirectCast(node.GetValue("INFOPANEL"), clsInfoPanel))
        End If
    End Sub
End Class
