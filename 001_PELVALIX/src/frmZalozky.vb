' Shows a list of Zalozka items as checkable rows in a DevExpress TreeList, lets the user reorder
' them, and reads the result back. The constructor keeps the list, and Load builds the tree from
' it and runs SetCheckedNodesZalozkyOperation to check the rows whose item is Visible. GetZalozky
' runs GetNodesZalozkyOperation over the rows to write each item's Poradi and Visible, and returns
' the items in the order shown. Rows whose Index is 0 or that lack MamPravoNaZalozku cannot be
' checked and are drawn in italics on a distinct background.
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports System.Collections.Generic
Imports System.Windows.Forms

Public Class frmZalozky

    Private zalozky As List(Of Zalozka)
    Public ReadOnly Property GetZalozky() As List(Of Zalozka)
        Get
            ' A new operation is built on each read, so its list starts empty and Poradi is
            ' renumbered from 0 every time.
            Dim zalozkyTree As New GetNodesZalozkyOperation
            Me.TreeList.NodesIterator.DoOperation(zalozkyTree)
            Return zalozkyTree.GetZalozky
        End Get
    End Property
    Public Sub New(ByVal zalozky As List(Of Zalozka))
        Me.zalozky = zalozky

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private isLoading As Boolean = True
    Private Sub frmZalozky_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call NactiTreeList()

        Dim kfg As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton
        ' Each colour takes its alpha and base colour from the per-user configuration singleton.
        Me.TreeList.Appearance.SelectedRow.BackColor = Color.FromArgb(kfg.AlphaOznacenyRadekTab, kfg.BarvaOznacenyRadekTab)
        Me.TreeList.Appearance.FocusedRow.BackColor = Color.FromArgb(kfg.AlphaAktivniRadekTab, kfg.BarvaAktivniRadekTab)
        Me.TreeList.Appearance.HideSelectionRow.BackColor = Color.FromArgb(kfg.AlphaOznacenyRadekTab, kfg.BarvaOznacenyRadekTab)
        Me.isLoading = False
    End Sub

    Private Sub NactiTreeList()
        Me.TreeList.DataSource = Me.InitTreeData()
        Me.TreeList.BestFitColumns()

        ' ForceInitialize creates the nodes right after DataSource is set, so the expand/collapse
        ' and the check operation below have nodes to work on; the tree is left collapsed.
        Me.TreeList.ForceInitialize()
        Me.TreeList.ExpandAll()
        Me.TreeList.CollapseAll()

        Dim zalozkyTree As New SetCheckedNodesZalozkyOperation
        Me.TreeList.NodesIterator.DoOperation(zalozkyTree)
    End Sub

    Private Function InitTreeData() As ZalozkyTreeData
        Dim root As New ZalozkyTreeData(Nothing, Nothing)
        ' Each row holds the label plus the item itself, so handlers can read the item back
        ' through the ZALOZKA field.
        For Each zalozka As Zalozka In Me.zalozky
            Dim uzelZalozky As New ZalozkyTreeData(root, New Object() {zalozka.Label, zalozka})
        Next
        Return root
    End Function

    ''' <summary>
    ''' Either condition alone blocks the check; otherwise CanCheck keeps its default.
    ''' </summary>
    Private Sub TreeList_BeforeCheckNode(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.CheckNodeEventArgs) Handles TreeList.BeforeCheckNode
        Dim zalozka As Zalozka = CType(e.Node.GetValue("ZALOZKA"), Zalozka)
        If Not zalozka Is Nothing Then
            'Jestli se jedná o zmeny
            If zalozka.Index = 0 Then
                e.CanCheck = False
            End If

            'Jestli mam pravo na zmenu z=od
            If Not zalozka.MamPravoNaZalozku Then
                e.CanCheck = False
            End If
        End If
    End Sub

    Private Sub TreeList_NodeCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs) Handles TreeList.NodeCellStyle
        Dim zalozka As Zalozka = CType(e.Node.GetValue("ZALOZKA"), Zalozka)
        If Not zalozka Is Nothing Then
            'Jestli se jedná o zmeny
            If zalozka.Index = 0 Then
                e.Appearance.BackColor = Color.Silver
                e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Italic)
            End If

            'Jestli mam pravo na zmenu z=od
            If Not zalozka.MamPravoNaZalozku Then
                e.Appearance.BackColor = Color.LightPink
                e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Italic)
            End If

        End If
    End Sub

    Private Sub TreeList_GetStateImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetStateImageEventArgs) Handles TreeList.GetStateImage
        e.NodeImageIndex = 0
    End Sub

    Private Sub btnNahoru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNahoru.Click
        ' Reordering works only with exactly one selected row; the index is its position among its
        ' siblings.
        If Me.TreeList.Selection.Count = 1 Then
            Dim selectedIndex As Integer = Me.TreeList.GetNodeIndex(Me.TreeList.Selection.Item(0))
            Dim pocetPrvku As Integer = Me.TreeList.Nodes.Count

            ' The first row (index 0) cannot move up; a row at index 3 moves to 2.
            If selectedIndex > 0 Then
                Me.TreeList.SetNodeIndex(Me.TreeList.Selection.Item(0), selectedIndex - 1)
            End If
        End If
    End Sub

    Private Sub btnDolu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDolu.Click
        If Me.TreeList.Selection.Count = 1 Then
            Dim selectedIndex As Integer = Me.TreeList.GetNodeIndex(Me.TreeList.Selection.Item(0))
            Dim pocetPrvku As Integer = Me.TreeList.Nodes.Count

            ' With 5 rows the last has index 4, so it cannot move down; index 2 moves to 3.
            If selectedIndex < pocetPrvku - 1 Then
                Me.TreeList.SetNodeIndex(Me.TreeList.Selection.Item(0), selectedIndex + 1)
            End If
        End If
    End Sub

    Private Sub lnkVychozi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVychozi.LinkClicked

        'ziskam základní pole
        Dim seznam As SortedList(Of Integer, TreeListNode) = New SortedList(Of Integer, TreeListNode)
        Dim zalozka As Zalozka
        For Each radek As TreeListNode In Me.TreeList.Nodes
            If Not radek.GetValue("ZALOZKA") Is Nothing Then
                zalozka = CType(radek.GetValue("ZALOZKA"), Zalozka)
                seznam.Add(zalozka.Index, radek)
            End If
        Next

        'prochazim seznam s poradim a setruji podle poradi
        For Each radek As KeyValuePair(Of Integer, TreeListNode) In seznam
            If Not radek.Value.GetValue("ZALOZKA") Is Nothing Then

                zalozka = CType(radek.Value.GetValue("ZALOZKA"), Zalozka)
                Me.TreeList.SetNodeIndex(radek.Value, radek.Key)

                'Nastavuji default
                If zalozka.MamPravoNaZalozku Then
                    radek.Value.Checked = True
                End If
            End If
        Next
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Call Napoveda("Zalozky")
    End Sub
End Class

''' <summary>
''' Checks the row of every item marked Visible; it never unchecks a row.
''' </summary>
Class SetCheckedNodesZalozkyOperation
    Inherits TreeListOperation

    Public Overrides Sub Execute(ByVal node As TreeListNode)
        If Not node.GetValue("ZALOZKA") Is Nothing Then
            Dim zalozka As Zalozka = CType(node.GetValue("ZALOZKA"), Zalozka)
            If zalozka.Visible Then
                node.CheckState = System.Windows.Forms.CheckState.Checked
            End If
        End If
    End Sub
End Class

Class GetNodesZalozkyOperation
    Inherits TreeListOperation

    Private zalozky As List(Of Zalozka)
    Public ReadOnly Property GetZalozky() As List(Of Zalozka)
        Get
            Return Me.zalozky
        End Get
    End Property

    Public Sub New()
        Me.zalozky = New List(Of Zalozka)
    End Sub

    ''' <summary>
    ''' Rows with no item are skipped and use no number. Poradi is the list count before Add, so the
    ''' first item gets 0 and the next gets 1, in iterator order. Visible comes from the row's check
    ''' box.
    ''' </summary>
    Public Overrides Sub Execute(ByVal node As TreeListNode)
        Dim zalozka As Zalozka = CType(node.GetValue("ZALOZKA"), Zalozka)
        If Not zalozka Is Nothing Then
            zalozka.Poradi = Me.zalozky.Count
            zalozka.Visible = node.Checked
            Me.zalozky.Add(zalozka)
        End If
    End Sub
End Class
