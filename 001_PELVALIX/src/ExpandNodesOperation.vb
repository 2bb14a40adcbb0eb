''' <summary>
''' Expands a root node and all its descendants when the node's INFOPANEL value equals the agenda
''' given at construction; the tree list calls Execute for each node it visits.
''' </summary>
Class ExpandNodesOperation
    Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation
    Private agenda As TypAgendy
    Public Sub New(ByVal agenda As TypAgendy)
        MyBase.New()
        Me.agenda = agenda
    End Sub
    Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
        ' A non-TypAgendy value throws InvalidCastException.
        If node.Level = 0 AndAlso node.GetValue("INFOPANEL") IsNot Nothing AndAlso DirectCast(node.GetValue("INFOPANEL"), TypAgendy) = agenda Then
            node.ExpandAll()
        End If
    End Sub
End Class
