' Node operations that the tree list runs on each node it visits: one records the Ids of expanded
' nodes, and the other expands nodes whose DetailuPouzito value is above zero.
Option Strict On
Option Explicit On

Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList.Nodes

Public Class TreeListExpandedOperation
	Inherits TreeListOperation

    Dim _nodes As New List(Of Integer)

    Public ReadOnly Property GetNodes() As Integer()
        Get
            ' ToArray returns a copy, so callers cannot change the collected Ids.
            Return _nodes.ToArray
        End Get
    End Property

    Public Overrides Sub Execute(ByVal node As TreeListNode)

        If node.Expanded Then
            _nodes.Add(node.Id)
        End If

    End Sub
End Class

Public Class TreeListExpandPouziteOperation
    Inherits TreeListOperation


    Public Overrides Sub Execute(ByVal node As TreeListNode)
        If CType(node.GetValue("DetailuPouzito"), Integer) > 0 Then
            node.Expanded = True
        End If
    End Sub

End Class
