' Finds a tree-list node whose ID and TYP values match those passed to the constructor; after the
' traversal, GetNode holds that node.
Option Strict On
Option Explicit On

Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList.Nodes

Public Class TreeListFindNodeOperation
    Inherits TreeListOperation

    Dim ID As Integer
    Dim typ As TypKSS

    Dim _node As TreeListNode

    Public ReadOnly Property GetNode() As TreeListNode
        Get
            Return _node
        End Get
    End Property

    Public Sub New(ByVal ID As Integer, ByVal typ As TypKSS)
        MyBase.New()
        Me.ID = ID
        Me.typ = typ
    End Sub

    Public Overrides Sub Execute(ByVal node As TreeListNode)
        If CType(node.GetValue("ID"), Integer) = ID And DirectCast(node.GetValue("TYP"), TypKSS) = typ Then
            ' A later match overwrites an earlier one, so the last match visited wins, and GetNode
            ' stays Nothing if no node matches.
            _node = node
        End If

    End Sub


End Class
