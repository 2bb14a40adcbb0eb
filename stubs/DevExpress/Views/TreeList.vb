' Stand-in for DevExpress XtraTreeList: a plain replacement built on WinForms controls, with only the
' members the programs call. A TreeList shows its nodes in an owner-drawn TreeView, one text per
' visible column; nodes come from virtual data (TreeList.IVirtualTreeListData) or from a list with
' KeyFieldName/ParentFieldName. Checkboxes, state images, focus, selection and node operations work.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList.Columns

    ''' <summary>
    ''' Nothing in this stub reads these options. Its header cannot be clicked to sort, dragged or
    ''' resized, and cells cannot be edited, so setting them changes nothing. In XtraTreeList they
    ''' enable or block those actions per column.
    ''' </summary>
    Public Class TreeListOptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class TreeListColumn
        Inherits Component

        Private _visibleIndex As Integer = -1
        Friend Owner As TreeList

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property Tag As Object
        Public Property Format As New FormatInfo
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New TreeListOptionsColumn

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                _visibleIndex = If(value, If(Owner Is Nothing, 0, Owner.Columns.Where(Function(c) c.Visible).Count()), -1)
                If Owner IsNot Nothing Then Owner.RefreshView()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value)
                If Owner IsNot Nothing Then Owner.RefreshView()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Columns.IndexOf(Me))
            End Get
        End Property

        Public Function GetCaption() As String
            Return If(Caption <> "", Caption, FieldName)
        End Function

        Public Sub BestFit()
            If Owner IsNot Nothing Then Owner.BestFitColumn(Me)
        End Sub
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)

        Private ReadOnly _tree As TreeList

        Friend Sub New(tree As TreeList)
            _tree = tree
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As TreeListColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As TreeListColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As TreeListColumn
            For Each c In Me
                If c.Name = name Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Overloads Function Add() As TreeListColumn
            Dim c As New TreeListColumn()
            Add(c)
            Return c
        End Function

        Public Function AddField(fieldName As String) As TreeListColumn
            Dim c As New TreeListColumn() With {.FieldName = fieldName}
            Add(c)
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As TreeListColumn)
            MyBase.InsertItem(index, item)
            item.Owner = _tree
            _tree.RefreshView()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            _tree.RefreshView()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    Public Class TreeListNodes
        Implements IEnumerable(Of TreeListNode)

        Friend ReadOnly Items As New List(Of TreeListNode)
        Friend ReadOnly Owner As TreeList
        Friend ReadOnly ParentNode As TreeListNode

        Friend Sub New(owner As TreeList, parentNode As TreeListNode)
            Me.Owner = owner
            Me.ParentNode = parentNode
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TreeListNode
            Get
                Return Items(index)
            End Get
        End Property

        Public ReadOnly Property FirstNode As TreeListNode
            Get
                Return If(Items.Count = 0, Nothing, Items(0))
            End Get
        End Property

        Public ReadOnly Property LastNode As TreeListNode
            Get
                Return If(Items.Count = 0, Nothing, Items(Items.Count - 1))
            End Get
        End Property

        Public Function IndexOf(node As TreeListNode) As Integer
            Return Items.IndexOf(node)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of TreeListNode) Implements IEnumerable(Of TreeListNode).GetEnumerator
            Return Items.ToList().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class TreeListNode
        Friend ReadOnly View As TreeNode
        Private ReadOnly _values As New Dictionary(Of Integer, Object)
        Private _checkState As CheckState = CheckState.Unchecked

        Friend Sub New(tree As TreeList, parent As TreeListNode, id As Integer, data As Object)
            TreeList = tree
            ParentNode = parent
            Me.Id = id
            Me.Data = data
            Nodes = New TreeListNodes(tree, Me)
            View = New TreeNode() With {.Tag = Me}
        End Sub

        Public ReadOnly Property TreeList As TreeList
        Public ReadOnly Property ParentNode As TreeListNode
        Public ReadOnly Property Id As Integer
        Public ReadOnly Property Nodes As TreeListNodes
        Public Property Tag As Object
        Friend ReadOnly Property Data As Object

        Public ReadOnly Property Level As Integer
            Get
                Return If(ParentNode Is Nothing, 0, ParentNode.Level + 1)
            End Get
        End Property

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return Nodes.Count > 0
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return View.IsExpanded
            End Get
            Set(value As Boolean)
                If value Then View.Expand() Else View.Collapse(True)
            End Set
        End Property

        Public Sub ExpandAll()
            View.ExpandAll()
        End Sub

        Public Sub Collapse()
            View.Collapse()
        End Sub

        ''' <summary>
        ''' Only stored: loading and drawing never read it, so a node stays shown whatever this
        ''' holds, unlike XtraTreeList, which hides a node whose Visible is False.
        ''' </summary>
        Public Property Visible As Boolean = True

        Public Property Checked As Boolean
            Get
                Return _checkState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return _checkState
            End Get
            Set(value As CheckState)
                _checkState = value
                TreeList.SyncCheck(Me)
            End Set
        End Property

        Friend Sub SetCheckStateRaw(value As CheckState)
            _checkState = value
        End Sub

        ''' <summary>
        ''' Selection here is the same as focus. The getter is True only for the focused node, and
        ''' setting False does nothing. In XtraTreeList, selection is kept apart from focus, and
        ''' assigning False removes the node from the selection.
        ''' </summary>
        Public Property Selected As Boolean
            Get
                Return TreeList.FocusedNode Is Me
            End Get
            Set(value As Boolean)
                If value Then TreeList.FocusedNode = Me
            End Set
        End Property

        Public Property StateImageIndex As Integer = -1
        Public Property ImageIndex As Integer = -1
        Public Property SelectImageIndex As Integer = -1

        ''' <summary>The cell value of a column given by field name, column or column index.</summary>
        Public Function GetValue(column As Object) As Object
            Dim col = TreeList.ResolveColumn(column)
            If col Is Nothing Then Return Nothing
            Dim v As Object = Nothing
            If _values.TryGetValue(col.AbsoluteIndex, v) Then Return v
            Return TreeList.ReadCell(Me, col)
        End Function

        Public Sub SetValue(column As Object, value As Object)
            Dim col = TreeList.ResolveColumn(column)
            If col Is Nothing Then Return
            If Not TreeList.WriteCell(Me, col, value) Then _values(col.AbsoluteIndex) = value
            TreeList.RefreshNode(Me)
        End Sub

        Default Public Property Item(column As Object) As Object
            Get
                Return GetValue(column)
            End Get
            Set(value As Object)
                SetValue(column, value)
            End Set
        End Property

        Public Function GetDisplayText(column As Object) As String
            Dim col = TreeList.ResolveColumn(column)
            If col Is Nothing Then Return ""
            Return TreeList.DisplayText(Me, col)
        End Function

        Public ReadOnly Property PrevNode As TreeListNode
            Get
                Dim sib = If(ParentNode Is Nothing, TreeList.Nodes, ParentNode.Nodes)
                Dim i = sib.IndexOf(Me)
                Return If(i > 0, sib(i - 1), Nothing)
            End Get
        End Property

        Public ReadOnly Property NextNode As TreeListNode
            Get
                Dim sib = If(ParentNode Is Nothing, TreeList.Nodes, ParentNode.Nodes)
                Dim i = sib.IndexOf(Me)
                Return If(i >= 0 AndAlso i + 1 < sib.Count, sib(i + 1), Nothing)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes.Operations

    ''' <summary>Work done on each node the iterator visits.</summary>
    Public MustInherit Class TreeListOperation
        Protected Sub New()
        End Sub

        Public MustOverride Sub Execute(node As TreeListNode)

        Public Overridable Function NeedsVisitChildren(node As TreeListNode) As Boolean
            Return True
        End Function

        Public Overridable Function CanContinueIteration(node As TreeListNode) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' The iterator never reads this. It walks into children whenever NeedsVisitChildren
        ''' allows, whether or not the parent is expanded. In XtraTreeList, a False value limits the
        ''' walk to nodes whose parents are expanded.
        ''' </summary>
        Public Overridable ReadOnly Property NeedsFullIteration As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overridable Sub FinalizeOperation()
        End Sub
    End Class

    Public Class TreeListNodesIterator
        Private ReadOnly _tree As TreeList

        Friend Sub New(tree As TreeList)
            _tree = tree
        End Sub

        ''' <summary>Runs the operation on every node, depth first, parents before children.</summary>
        Public Sub DoOperation(operation As TreeListOperation)
            DoLocalOperation(operation, _tree.Nodes)
        End Sub

        Public Sub DoLocalOperation(operation As TreeListOperation, nodes As TreeListNodes)
            Visit(operation, nodes)
            operation.FinalizeOperation()
        End Sub

        Private Function Visit(operation As TreeListOperation, nodes As TreeListNodes) As Boolean
            For Each n In nodes
                If Not operation.CanContinueIteration(n) Then Return False
                operation.Execute(n)
                If n.HasChildren AndAlso operation.NeedsVisitChildren(n) Then
                    If Not Visit(operation, n.Nodes) Then Return False
                End If
            Next
            Return True
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.StyleFormatConditions

    Public Class StyleFormatCondition
        Inherits XtraGrid.StyleFormatCondition
        Public Shadows Property Column As TreeListColumn
    End Class

    Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)
        Public Sub AddRange(conditions As StyleFormatCondition())
            For Each c In conditions
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.ViewInfo

    Public Class TreeListCellToolTipInfo
        Public Sub New(node As TreeListNode, column As TreeListColumn, data As Object)
            Me.Node = node
            Me.Column = column
            Me.Data = data
        End Sub
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Data As Object
        Public Overrides Function Equals(obj As Object) As Boolean
            Dim o = TryCast(obj, TreeListCellToolTipInfo)
            Return o IsNot Nothing AndAlso o.Node Is Node AndAlso o.Column Is Column
        End Function
        Public Overrides Function GetHashCode() As Integer
            Return If(Node Is Nothing, 0, Node.Id)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    Public Class VirtualTreeGetChildNodesInfo
        Public Sub New(node As Object)
            Me.Node = node
        End Sub
        Public ReadOnly Property Node As Object
        Public Property Children As IList
    End Class

    Public Class VirtualTreeGetCellValueInfo
        Public Sub New(node As Object, column As TreeListColumn)
            Me.Node = node
            Me.Column = column
        End Sub
        Public ReadOnly Property Node As Object
        Public ReadOnly Property Column As TreeListColumn
        Public Property CellData As Object
    End Class

    Public Class VirtualTreeSetCellValueInfo
        Public Sub New(node As Object, column As TreeListColumn, oldCellData As Object, newCellData As Object)
            Me.Node = node
            Me.Column = column
            Me.OldCellData = oldCellData
            Me.NewCellData = newCellData
        End Sub
        Public ReadOnly Property Node As Object
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property OldCellData As Object
        Public ReadOnly Property NewCellData As Object
        Public Property Cancel As Boolean
    End Class

    Public Enum HitInfoType
        None
        Cell
        Button
        StateImage
        SelectImage
        NodeCheckBox
        Column
        Empty
        RowIndicator
        Row
    End Enum

    Public Class TreeListHitInfo
        Public Property Node As TreeListNode
        Public Property Column As TreeListColumn
        Public Property HitInfoType As HitInfoType = HitInfoType.None
        Public Property MousePoint As Point
    End Class

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldNode As TreeListNode, node As TreeListNode)
            Me.OldNode = oldNode
            Me.Node = node
        End Sub
        Public ReadOnly Property OldNode As TreeListNode
        Public ReadOnly Property Node As TreeListNode
    End Class
    Public Delegate Sub FocusedNodeChangedEventHandler(sender As Object, e As FocusedNodeChangedEventArgs)

    Public Class NodeEventArgs
        Inherits EventArgs
        Public Sub New(node As TreeListNode)
            Me.Node = node
        End Sub
        Public ReadOnly Property Node As TreeListNode
    End Class
    Public Delegate Sub NodeEventHandler(sender As Object, e As NodeEventArgs)

    Public Class CheckNodeEventArgs
        Inherits NodeEventArgs
        Public Sub New(node As TreeListNode, prevState As CheckState, state As CheckState)
            MyBase.New(node)
            Me.PrevState = prevState
            Me.State = state
        End Sub
        Public ReadOnly Property PrevState As CheckState
        Public Property State As CheckState
        Public Property CanCheck As Boolean = True
    End Class
    Public Delegate Sub CheckNodeEventHandler(sender As Object, e As CheckNodeEventArgs)

    Public Class GetStateImageEventArgs
        Inherits NodeEventArgs
        Public Sub New(node As TreeListNode, imageIndex As Integer)
            MyBase.New(node)
            NodeImageIndex = imageIndex
        End Sub
        Public Property NodeImageIndex As Integer
    End Class
    Public Delegate Sub GetStateImageEventHandler(sender As Object, e As GetStateImageEventArgs)

    Public Class GetCustomNodeCellStyleEventArgs
        Inherits NodeEventArgs
        Public Sub New(node As TreeListNode, column As TreeListColumn, appearance As AppearanceObject)
            MyBase.New(node)
            Me.Column = column
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property Appearance As AppearanceObject
    End Class
    Public Delegate Sub GetCustomNodeCellStyleEventHandler(sender As Object, e As GetCustomNodeCellStyleEventArgs)

    Public Class CustomDrawNodeCellEventArgs
        Inherits EventArgs
        Public Sub New(graphics As Graphics, bounds As Rectangle, node As TreeListNode, column As TreeListColumn, cellValue As Object, cellText As String, appearance As AppearanceObject)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Node = node
            Me.Column = column
            Me.CellValue = cellValue
            Me.CellText = cellText
            Me.Appearance = appearance
            Cache = New Utils.Drawing.GraphicsCache(graphics)
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As Utils.Drawing.GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Node As TreeListNode
        Public ReadOnly Property Column As TreeListColumn
        Public ReadOnly Property CellValue As Object
        Public Property CellText As String
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub CustomDrawNodeCellEventHandler(sender As Object, e As CustomDrawNodeCellEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(point As Point, hitInfo As TreeListHitInfo)
            Me.Point = point
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property Point As Point
        Public ReadOnly Property HitInfo As TreeListHitInfo
        Public Property Allow As Boolean = True
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    ''' <summary>
    ''' Only AllowRecursiveNodeChecking is read, and only when the user clicks a checkbox in the
    ''' tree. Editable and the other options have no effect, and the stub has no in-place cell
    ''' editors at all, unlike XtraTreeList.
    ''' </summary>
    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property AllowRecursiveNodeChecking As Boolean
        Public Property AllowIndeterminateCheckState As Boolean
        Public Property EnableFiltering As Boolean
        Public Property PopulateServiceColumns As Boolean
    End Class

    Public Class TreeListOptionsView
        Friend Owner As TreeList
        Private _showCheckBoxes As Boolean
        Public Property ShowCheckBoxes As Boolean
            Get
                Return _showCheckBoxes
            End Get
            Set(value As Boolean)
                _showCheckBoxes = value
                If Owner IsNot Nothing Then Owner.RefreshView()
            End Set
        End Property
        ''' <summary>
        ''' Of these view options, only ShowCheckBoxes (above) and ShowColumns change the control.
        ''' Even with ShowColumns set, the header panel appears only when more than one column is
        ''' visible. Grid lines, indicator, root lines, buttons, AutoWidth and the footer are never
        ''' drawn, unlike XtraTreeList.
        ''' </summary>
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumns As Boolean = True
        Public Property ShowRoot As Boolean = True
        Public Property ShowButtons As Boolean = True
        Public Property AutoWidth As Boolean = True
        Public Property ShowSummaryFooter As Boolean
    End Class

    Public Class TreeListOptionsSelection
        ''' <summary>
        ''' Never read. Selection always holds at most the focused node, so setting MultiSelect True
        ''' does not let the user select several nodes as XtraTreeList does.
        ''' </summary>
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    ''' <summary>
    ''' The drawing code reads only FocusedRow.BackColor from this set. Setting any other appearance
    ''' here leaves rows looking the same, unlike XtraTreeList, which applies them to rows, headers
    ''' and the empty area.
    ''' </summary>
    Public Class TreeListAppearanceCollection
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
    End Class

    ''' <summary>The selected nodes (the focused node when there is one).</summary>
    Public Class TreeListMultiSelection
        Implements IEnumerable(Of TreeListNode)

        Private ReadOnly _tree As TreeList

        Friend Sub New(tree As TreeList)
            _tree = tree
        End Sub

        ''' <summary>
        ''' The list is rebuilt on every call from FocusedNode alone. Count is therefore 0 or 1 even
        ''' when MultiSelect is True, whereas XtraTreeList's selection can hold many nodes.
        ''' </summary>
        Private Function Items() As List(Of TreeListNode)
            Dim l As New List(Of TreeListNode)
            If _tree.FocusedNode IsNot Nothing Then l.Add(_tree.FocusedNode)
            Return l
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As TreeListNode
            Get
                Return Items()(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of TreeListNode) Implements IEnumerable(Of TreeListNode).GetEnumerator
            Return Items().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    <ToolboxItem(True)>
    Public Class TreeList
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>Data that gives a virtual tree its child nodes and cell values.</summary>
        Public Interface IVirtualTreeListData
            Sub VirtualTreeGetChildNodes(info As VirtualTreeGetChildNodesInfo)
            Sub VirtualTreeGetCellValue(info As VirtualTreeGetCellValueInfo)
            Sub VirtualTreeSetCellValue(info As VirtualTreeSetCellValueInfo)
        End Interface

        Private ReadOnly _tv As TreeView
        Private ReadOnly _header As Panel
        Private _dataSource As Object
        Private _nextId As Integer
        Private ReadOnly _byId As New Dictionary(Of Integer, TreeListNode)
        Private _focused As TreeListNode
        Private _syncing As Boolean
        Private _initializing As Boolean
        Private _props As PropertyDescriptorCollection

        Public Sub New()
            Columns = New TreeListColumnCollection(Me)
            Nodes = New TreeListNodes(Me, Nothing)
            NodesIterator = New Global.DevExpress.XtraTreeList.Nodes.Operations.TreeListNodesIterator(Me)
            Selection = New TreeListMultiSelection(Me)
            OptionsView = New TreeListOptionsView With {.Owner = Me}
            _header = New Panel() With {.Dock = DockStyle.Top, .Height = 20}
            AddHandler _header.Paint, AddressOf Header_Paint
            _tv = New TreeView() With {.Dock = DockStyle.Fill, .HideSelection = False, .DrawMode = TreeViewDrawMode.OwnerDrawText, .FullRowSelect = True, .ItemHeight = 20}
            Controls.Add(_tv)
            Controls.Add(_header)
            AddHandler _tv.DrawNode, AddressOf Tv_DrawNode
            AddHandler _tv.AfterSelect, AddressOf Tv_AfterSelect
            AddHandler _tv.BeforeCheck, AddressOf Tv_BeforeCheck
            AddHandler _tv.AfterCheck, AddressOf Tv_AfterCheck
            AddHandler _tv.NodeMouseClick, AddressOf Tv_NodeMouseClick
            AddHandler _tv.MouseDoubleClick, Sub(s, e) OnDoubleClick(ToOwnArgs(e))
            AddHandler _tv.MouseClick, Sub(s, e) OnClick(ToOwnArgs(e))
            AddHandler _tv.MouseDown, Sub(s, e) OnMouseDown(ToOwnArgs(e))
            AddHandler _tv.MouseUp, AddressOf Tv_MouseUp
            AddHandler _tv.MouseMove, Sub(s, e) OnMouseMove(ToOwnArgs(e))
            AddHandler _tv.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _tv.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _tv.KeyPress, Sub(s, e) OnKeyPress(e)
            Size = New Size(200, 200)
        End Sub

        Public ReadOnly Property Columns As TreeListColumnCollection
        Public ReadOnly Property Nodes As TreeListNodes
        Public ReadOnly Property NodesIterator As Global.DevExpress.XtraTreeList.Nodes.Operations.TreeListNodesIterator
        Public ReadOnly Property Selection As TreeListMultiSelection
        Public ReadOnly Property OptionsView As TreeListOptionsView
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property OptionsSelection As New TreeListOptionsSelection
        Public ReadOnly Property Appearance As New TreeListAppearanceCollection
        Public ReadOnly Property FormatConditions As New StyleFormatConditions.StyleFormatConditionCollection
        Private _toolTipController As ToolTipController

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(value As ToolTipController)
                If _toolTipController IsNot Nothing Then _toolTipController.RemoveClientControl(Me)
                _toolTipController = value
                If value IsNot Nothing Then value.AddClientControl(Me)
            End Set
        End Property
        Private _stateImageList As Object

        Public Property StateImageList As Object
            Get
                Return _stateImageList
            End Get
            Set(value As Object)
                _stateImageList = value
                RefreshView()
            End Set
        End Property
        Public Property SelectImageList As Object
        Public Property KeyFieldName As String = "ID"
        Public Property ParentFieldName As String = "ParentID"
        Public Property RootValue As Object = 0
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler
        Public Event BeforeCheckNode As CheckNodeEventHandler
        Public Event AfterCheckNode As NodeEventHandler
        Public Event GetStateImage As GetStateImageEventHandler
        ''' <summary>
        ''' GetSelectImage is never raised, and SelectImageList, ImageIndex and SelectImageIndex are
        ''' never shown. Node images come only from StateImageIndex through GetStateImage, unlike
        ''' XtraTreeList, which draws a select image as well.
        ''' </summary>
        Public Event GetSelectImage As GetStateImageEventHandler
        Public Event NodeCellStyle As GetCustomNodeCellStyleEventHandler
        Public Event CustomDrawNodeCell As CustomDrawNodeCellEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        ''' <summary>
        ''' Neither AfterExpand nor AfterCollapse is ever raised, whether the user expands a node or
        ''' code does, unlike XtraTreeList, which raises them after each expand or collapse.
        ''' </summary>
        Public Event AfterExpand As NodeEventHandler
        Public Event AfterCollapse As NodeEventHandler

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            RefreshView()
        End Sub

        Public Sub BeginUpdate()
            _tv.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _tv.EndUpdate()
        End Sub

        ' ---- data ----

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                LoadNodes()
            End Set
        End Property

        Public Sub RefreshDataSource()
            LoadNodes()
        End Sub

        ''' <summary>
        ''' The body is empty. Nodes are already built when DataSource is set or RefreshDataSource
        ''' is called, so this call has nothing left to force, unlike XtraTreeList, where it
        ''' completes deferred initialization and data loading.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub

        Private Sub LoadNodes()
            Dim oldFocus = _focused
            _tv.BeginUpdate()
            Try
                _tv.Nodes.Clear()
                Nodes.Items.Clear()
                _byId.Clear()
                _nextId = 0
                _focused = Nothing
                _props = Nothing
                If TypeOf _dataSource Is IVirtualTreeListData Then
                    AddVirtualChildren(CType(_dataSource, IVirtualTreeListData), Nothing, 0)
                ElseIf _dataSource IsNot Nothing Then
                    Dim list = TryCast(XtraGrid.Views.Base.ColumnView.ResolveList(_dataSource, ""), IEnumerable)
                    If list IsNot Nothing Then LoadList(list)
                End If
                For Each n In Nodes
                    _tv.Nodes.Add(n.View)
                Next
                ApplyCheckBoxes()
            Finally
                _tv.EndUpdate()
            End Try
            If Nodes.Count > 0 Then
                SetFocusedNode(Nodes(0))
            ElseIf oldFocus IsNot Nothing Then
                RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(oldFocus, Nothing))
            End If
        End Sub

        Private Sub AddVirtualChildren(data As IVirtualTreeListData, parent As TreeListNode, depth As Integer)
            If depth > 64 Then Return
            Dim info As New VirtualTreeGetChildNodesInfo(data)
            data.VirtualTreeGetChildNodes(info)
            If info.Children Is Nothing Then Return
            For Each child In info.Children
                Dim n = NewNode(parent, child)
                If TypeOf child Is IVirtualTreeListData Then AddVirtualChildren(CType(child, IVirtualTreeListData), n, depth + 1)
            Next
        End Sub

        Private Sub LoadList(list As IEnumerable)
            Dim items = list.Cast(Of Object)().ToList()
            If items.Count = 0 Then Return
            _props = XtraGrid.Views.Base.ColumnView.ItemProperties(list)
            Dim keyPd = _props.Find(KeyFieldName, True)
            Dim parentPd = _props.Find(ParentFieldName, True)
            If keyPd Is Nothing OrElse parentPd Is Nothing Then
                For Each it In items
                    NewNode(Nothing, it)
                Next
                Return
            End If
            Dim byKey As New Dictionary(Of Object, Object)
            For Each it In items
                Dim k = keyPd.GetValue(it)
                If k IsNot Nothing AndAlso Not byKey.ContainsKey(k) Then byKey.Add(k, it)
            Next
            Dim made As New Dictionary(Of Object, TreeListNode)
            Dim add As Func(Of Object, TreeListNode) = Nothing
            add = Function(it As Object) As TreeListNode
                      If made.ContainsKey(it) Then Return made(it)
                      Dim p = parentPd.GetValue(it)
                      Dim parentNode As TreeListNode = Nothing
                      If p IsNot Nothing AndAlso byKey.ContainsKey(p) AndAlso byKey(p) IsNot it Then parentNode = add(byKey(p))
                      Dim n = NewNode(parentNode, it)
                      made(it) = n
                      Return n
                  End Function
            For Each it In items
                add(it)
            Next
        End Sub

        Private Function NewNode(parent As TreeListNode, data As Object) As TreeListNode
            Dim n As New TreeListNode(Me, parent, _nextId, data)
            _byId(_nextId) = n
            _nextId += 1
            If parent Is Nothing Then
                Nodes.Items.Add(n)
            Else
                parent.Nodes.Items.Add(n)
                parent.View.Nodes.Add(n.View)
            End If
            n.View.Text = DisplayText(n, FirstVisibleColumn())
            Return n
        End Function

        Public Function AppendNode(nodeData As Object, parentNode As TreeListNode) As TreeListNode
            Dim n = NewNode(parentNode, Nothing)
            Dim values = TryCast(nodeData, Object())
            If values IsNot Nothing Then
                For i = 0 To Math.Min(values.Length, Columns.Count) - 1
                    n.SetValue(Columns(i), values(i))
                Next
            End If
            If parentNode Is Nothing Then _tv.Nodes.Add(n.View)
            Return n
        End Function

        Public Sub ClearNodes()
            _dataSource = Nothing
            LoadNodes()
        End Sub

        Friend Function ResolveColumn(column As Object) As TreeListColumn
            If TypeOf column Is TreeListColumn Then Return CType(column, TreeListColumn)
            If TypeOf column Is String Then
                Dim c = Columns.ColumnByFieldName(CStr(column))
                If c Is Nothing Then c = Columns.ColumnByName(CStr(column))
                Return c
            End If
            If TypeOf column Is Integer Then
                Dim i = CInt(column)
                Return If(i >= 0 AndAlso i < Columns.Count, Columns(i), Nothing)
            End If
            Return Nothing
        End Function

        Friend Function ReadCell(node As TreeListNode, col As TreeListColumn) As Object
            If TypeOf node.Data Is IVirtualTreeListData Then
                Dim info As New VirtualTreeGetCellValueInfo(node.Data, col)
                CType(node.Data, IVirtualTreeListData).VirtualTreeGetCellValue(info)
                Return info.CellData
            End If
            If node.Data IsNot Nothing AndAlso _props IsNot Nothing Then
                Dim pd = _props.Find(col.FieldName, True)
                If pd IsNot Nothing Then
                    Dim v = pd.GetValue(node.Data)
                    Return If(TypeOf v Is DBNull, Nothing, v)
                End If
            End If
            Return Nothing
        End Function

        Friend Function WriteCell(node As TreeListNode, col As TreeListColumn, value As Object) As Boolean
            If TypeOf node.Data Is IVirtualTreeListData Then
                Dim info As New VirtualTreeSetCellValueInfo(node.Data, col, ReadCell(node, col), value)
                CType(node.Data, IVirtualTreeListData).VirtualTreeSetCellValue(info)
                Return True
            End If
            If node.Data IsNot Nothing AndAlso _props IsNot Nothing Then
                Dim pd = _props.Find(col.FieldName, True)
                If pd IsNot Nothing AndAlso Not pd.IsReadOnly Then
                    pd.SetValue(node.Data, value)
                    Return True
                End If
            End If
            Return False
        End Function

        Friend Function DisplayText(node As TreeListNode, col As TreeListColumn) As String
            If col Is Nothing Then Return ""
            Dim v = node.GetValue(col)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If col.ColumnEdit IsNot Nothing Then Return col.ColumnEdit.GetDisplayText(col.Format, v)
            If Not col.Format.IsEmpty Then Return col.Format.GetDisplayText(v)
            Return Convert.ToString(v)
        End Function

        Private Function VisibleColumns() As List(Of TreeListColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Private Function FirstVisibleColumn() As TreeListColumn
            Return VisibleColumns().FirstOrDefault()
        End Function

        Friend Sub RefreshView()
            If _initializing Then Return
            Dim first = FirstVisibleColumn()
            For Each n In _byId.Values
                n.View.Text = DisplayText(n, first)
            Next
            ApplyCheckBoxes()
            _header.Visible = OptionsView.ShowColumns AndAlso VisibleColumns().Count > 1
            _header.Invalidate()
            _tv.Invalidate()
        End Sub

        Friend Sub RefreshNode(node As TreeListNode)
            node.View.Text = DisplayText(node, FirstVisibleColumn())
            _tv.Invalidate()
        End Sub

        Private Sub ApplyCheckBoxes()
            _tv.CheckBoxes = OptionsView.ShowCheckBoxes
            Dim images = ImageListOf(StateImageList)
            _tv.ImageList = images
            If OptionsView.ShowCheckBoxes Then
                _syncing = True
                Try
                    For Each n In _byId.Values
                        n.View.Checked = n.CheckState <> CheckState.Unchecked
                    Next
                Finally
                    _syncing = False
                End Try
            End If
            For Each n In _byId.Values
                Dim e As New GetStateImageEventArgs(n, n.StateImageIndex)
                RaiseEvent GetStateImage(Me, e)
                n.View.ImageIndex = e.NodeImageIndex
                n.View.SelectedImageIndex = e.NodeImageIndex
            Next
        End Sub

        Private Shared Function ImageListOf(images As Object) As ImageList
            If TypeOf images Is ImageList Then Return CType(images, ImageList)
            Dim ic = TryCast(images, ImageCollection)
            If ic Is Nothing Then Return Nothing
            Dim il As New ImageList() With {.ImageSize = If(ic.ImageSize.IsEmpty, New Size(16, 16), ic.ImageSize), .ColorDepth = ColorDepth.Depth32Bit}
            For i = 0 To ic.Images.Count - 1
                il.Images.Add(ic.Images(i))
            Next
            Return il
        End Function

        ' ---- nodes ----

        Public Function FindNodeByID(id As Integer) As TreeListNode
            Dim n As TreeListNode = Nothing
            _byId.TryGetValue(id, n)
            Return n
        End Function

        Public Function FindNodeByFieldValue(fieldName As String, value As Object) As TreeListNode
            For Each n In _byId.Values.OrderBy(Function(x) x.Id)
                If Object.Equals(n.GetValue(fieldName), value) Then Return n
            Next
            Return Nothing
        End Function

        Public Function GetNodeIndex(node As TreeListNode) As Integer
            If node Is Nothing Then Return -1
            Dim sib = If(node.ParentNode Is Nothing, Nodes, node.ParentNode.Nodes)
            Return sib.IndexOf(node)
        End Function

        ''' <summary>Moves the node to the index among its siblings.</summary>
        Public Sub SetNodeIndex(node As TreeListNode, index As Integer)
            If node Is Nothing Then Return
            Dim sib = If(node.ParentNode Is Nothing, Nodes, node.ParentNode.Nodes)
            Dim tvNodes = If(node.ParentNode Is Nothing, _tv.Nodes, node.ParentNode.View.Nodes)
            Dim cur = sib.Items.IndexOf(node)
            If cur < 0 Then Return
            index = Math.Max(0, Math.Min(index, sib.Items.Count - 1))
            If index = cur Then Return
            Dim wasFocused = _focused Is node
            Dim wasChecked = node.View.Checked
            sib.Items.RemoveAt(cur)
            sib.Items.Insert(index, node)
            _syncing = True
            Try
                tvNodes.Remove(node.View)
                tvNodes.Insert(index, node.View)
                node.View.Checked = wasChecked
            Finally
                _syncing = False
            End Try
            If wasFocused Then
                _syncing = True
                _tv.SelectedNode = node.View
                _syncing = False
            End If
        End Sub

        Public Property FocusedNode As TreeListNode
            Get
                Return _focused
            End Get
            Set(value As TreeListNode)
                SetFocusedNode(value)
            End Set
        End Property

        Public Sub SetFocusedNode(node As TreeListNode)
            If node Is _focused Then Return
            Dim old = _focused
            _focused = node
            _syncing = True
            Try
                _tv.SelectedNode = If(node Is Nothing, Nothing, node.View)
            Finally
                _syncing = False
            End Try
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, node))
        End Sub

        Public Sub MakeNodeVisible(node As TreeListNode)
            If node IsNot Nothing Then node.View.EnsureVisible()
        End Sub

        Public Sub ExpandAll()
            _tv.ExpandAll()
        End Sub

        Public Sub CollapseAll()
            _tv.CollapseAll()
        End Sub

        Public Function GetAllCheckedNodes() As List(Of TreeListNode)
            Return _byId.Values.Where(Function(n) n.Checked).OrderBy(Function(n) n.Id).ToList()
        End Function

        Public Sub CheckAll()
            For Each n In _byId.Values
                n.CheckState = CheckState.Checked
            Next
        End Sub

        Public Sub UncheckAll()
            For Each n In _byId.Values
                n.CheckState = CheckState.Unchecked
            Next
        End Sub

        Friend Sub SyncCheck(node As TreeListNode)
            _syncing = True
            Try
                node.View.Checked = node.CheckState <> CheckState.Unchecked
            Finally
                _syncing = False
            End Try
        End Sub

        ' ---- columns ----

        Public Sub BestFitColumns()
            For Each c In VisibleColumns()
                BestFitColumn(c)
            Next
        End Sub

        Friend Sub BestFitColumn(c As TreeListColumn)
            Dim w = TextRenderer.MeasureText(c.GetCaption(), Font).Width + 10
            For Each n In _byId.Values
                w = Math.Max(w, TextRenderer.MeasureText(DisplayText(n, c), Font).Width + 10 + If(c Is FirstVisibleColumn(), 20 * n.Level + 40, 0))
            Next
            c.Width = Math.Max(w, c.MinWidth)
            _tv.Invalidate()
            _header.Invalidate()
        End Sub

        ' ---- hit test ----

        ''' <summary>The node and column at a point given in the TreeList's client coordinates.</summary>
        Public Function CalcHitInfo(pt As Point) As TreeListHitInfo
            Dim info As New TreeListHitInfo() With {.MousePoint = pt}
            Dim p = New Point(pt.X - _tv.Left, pt.Y - _tv.Top)
            If p.Y < 0 Then
                info.HitInfoType = HitInfoType.Column
                info.Column = ColumnAtX(pt.X, Nothing)
                Return info
            End If
            Dim ht = _tv.HitTest(p)
            If ht.Node Is Nothing Then
                info.HitInfoType = HitInfoType.Empty
                Return info
            End If
            info.Node = CType(ht.Node.Tag, TreeListNode)
            Select Case ht.Location
                Case TreeViewHitTestLocations.StateImage
                    info.HitInfoType = HitInfoType.NodeCheckBox
                Case TreeViewHitTestLocations.Image
                    info.HitInfoType = HitInfoType.StateImage
                Case TreeViewHitTestLocations.PlusMinus
                    info.HitInfoType = HitInfoType.Button
                Case Else
                    info.HitInfoType = HitInfoType.Cell
                    info.Column = ColumnAtX(p.X, ht.Node)
            End Select
            Return info
        End Function

        Private Function ColumnAtX(x As Integer, node As TreeNode) As TreeListColumn
            Dim cols = VisibleColumns()
            If cols.Count = 0 Then Return Nothing
            Dim left = If(node Is Nothing, 0, node.Bounds.Left)
            For i = 0 To cols.Count - 1
                Dim right = ColumnRight(cols, i, left)
                If x < right OrElse i = cols.Count - 1 Then Return cols(i)
            Next
            Return cols(cols.Count - 1)
        End Function

        Private Function ColumnRight(cols As List(Of TreeListColumn), i As Integer, firstLeft As Integer) As Integer
            Dim x = cols(0).Width
            For k = 1 To i
                x += cols(k).Width
            Next
            Return Math.Max(x, firstLeft + 20)
        End Function

        ' ---- drawing ----

        Private Sub Header_Paint(sender As Object, e As PaintEventArgs)
            Dim x = 0
            For Each c In VisibleColumns()
                Dim r = New Rectangle(x, 0, c.Width, _header.Height - 1)
                ControlPaint.DrawBorder3D(e.Graphics, r, Border3DStyle.Etched)
                TextRenderer.DrawText(e.Graphics, c.GetCaption(), Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                x += c.Width
            Next
        End Sub

        Private Shared Function Opaque(c As Color) As Color
            If c.A = 255 OrElse c.IsEmpty Then Return c
            Dim a = c.A / 255.0
            Return Color.FromArgb(255, CInt(c.R * a + 255 * (1 - a)), CInt(c.G * a + 255 * (1 - a)), CInt(c.B * a + 255 * (1 - a)))
        End Function

        Private Sub Tv_DrawNode(sender As Object, e As DrawTreeNodeEventArgs)
            Dim node = TryCast(e.Node.Tag, TreeListNode)
            If node Is Nothing OrElse e.Bounds.IsEmpty Then
                e.DrawDefault = True
                Return
            End If
            Dim cols = VisibleColumns()
            Dim focused = node Is _focused
            Dim rowBack = If(focused, If(Appearance.FocusedRow.BackColor.IsEmpty, SystemColors.Highlight, Opaque(Appearance.FocusedRow.BackColor)), _tv.BackColor)
            Dim rowFore = If(focused AndAlso Appearance.FocusedRow.BackColor.IsEmpty, SystemColors.HighlightText, _tv.ForeColor)
            Dim x = e.Bounds.Left
            Dim fullRight = Math.Max(_tv.ClientSize.Width, e.Bounds.Right)
            For i = 0 To Math.Max(cols.Count, 1) - 1
                Dim col = If(cols.Count = 0, Nothing, cols(i))
                Dim right = If(cols.Count <= 1 OrElse i = cols.Count - 1, fullRight, ColumnRight(cols, i, e.Bounds.Left + 20))
                Dim r = New Rectangle(x, e.Bounds.Top, Math.Max(0, right - x), e.Bounds.Height)
                Dim app As New AppearanceObject With {.BackColor = rowBack, .ForeColor = rowFore, .Font = If(_tv.Font, Font)}
                If col IsNot Nothing Then
                    For Each fc In FormatConditions
                        Dim target = If(fc.Column, Nothing)
                        If target IsNot Nothing AndAlso Not fc.ApplyToRow AndAlso target IsNot col Then Continue For
                        If ConditionFits(fc, node) Then
                            If fc.Appearance.Options.UseFont Then app.Font = fc.Appearance.Font
                            If fc.Appearance.Options.UseForeColor Then app.ForeColor = fc.Appearance.ForeColor
                            If fc.Appearance.Options.UseBackColor AndAlso Not focused Then app.BackColor = fc.Appearance.BackColor
                        End If
                    Next
                    RaiseEvent NodeCellStyle(Me, New GetCustomNodeCellStyleEventArgs(node, col, app))
                End If
                Dim text = If(col Is Nothing, e.Node.Text, DisplayText(node, col))
                Using b As New SolidBrush(Opaque(If(app.BackColor.IsEmpty, rowBack, app.BackColor)))
                    e.Graphics.FillRectangle(b, r)
                End Using
                Dim handled = False
                If col IsNot Nothing Then
                    Dim cd As New CustomDrawNodeCellEventArgs(e.Graphics, r, node, col, node.GetValue(col), text, app)
                    RaiseEvent CustomDrawNodeCell(Me, cd)
                    handled = cd.Handled
                    text = cd.CellText
                End If
                If Not handled Then TextRenderer.DrawText(e.Graphics, text, app.Font, r, If(app.ForeColor.IsEmpty, rowFore, app.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                x = right
                If x >= fullRight Then Exit For
            Next
        End Sub

        Private Function ConditionFits(fc As StyleFormatConditions.StyleFormatCondition, node As TreeListNode) As Boolean
            ' Only Expression conditions can ever match here. Equal, Between and the other
            ' comparison kinds always give False, so their appearance is never applied, unlike
            ' XtraTreeList, which compares the cell with Value1 and Value2.
            If fc.Condition <> XtraGrid.FormatConditionEnum.Expression Then Return False
            Try
                Return New XtraGrid.Views.Base.GridCriteria(fc.Expression).Fits(Function(f) node.GetValue(f))
            Catch ex As Exception
                Return False
            End Try
        End Function

        ' ---- events from the TreeView ----

        Private Function ToOwnArgs(e As MouseEventArgs) As DXMouseEventArgs
            Return New DXMouseEventArgs(e.Button, e.Clicks, e.X + _tv.Left, e.Y + _tv.Top, e.Delta)
        End Function

        Private Sub Tv_AfterSelect(sender As Object, e As TreeViewEventArgs)
            If _syncing Then Return
            Dim node = TryCast(e.Node?.Tag, TreeListNode)
            If node IsNot Nothing AndAlso node IsNot _focused Then
                Dim old = _focused
                _focused = node
                RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(old, node))
                _tv.Invalidate()
            End If
        End Sub

        Private Sub Tv_BeforeCheck(sender As Object, e As TreeViewCancelEventArgs)
            If _syncing Then Return
            Dim node = TryCast(e.Node.Tag, TreeListNode)
            If node Is Nothing Then Return
            Dim newState = If(node.CheckState = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
            Dim args As New CheckNodeEventArgs(node, node.CheckState, newState)
            RaiseEvent BeforeCheckNode(Me, args)
            If Not args.CanCheck Then e.Cancel = True
        End Sub

        Private Sub Tv_AfterCheck(sender As Object, e As TreeViewEventArgs)
            If _syncing Then Return
            Dim node = TryCast(e.Node.Tag, TreeListNode)
            If node Is Nothing Then Return
            node.SetCheckStateRaw(If(e.Node.Checked, CheckState.Checked, CheckState.Unchecked))
            If OptionsBehavior.AllowRecursiveNodeChecking Then
                _syncing = True
                Try
                    SetChildrenChecked(node, e.Node.Checked)
                    Dim p = node.ParentNode
                    While p IsNot Nothing
                        Dim all = p.Nodes.All(Function(c) c.CheckState = CheckState.Checked)
                        Dim none = p.Nodes.All(Function(c) c.CheckState = CheckState.Unchecked)
                        p.SetCheckStateRaw(If(all, CheckState.Checked, If(none, CheckState.Unchecked, CheckState.Indeterminate)))
                        p.View.Checked = p.CheckState <> CheckState.Unchecked
                        p = p.ParentNode
                    End While
                Finally
                    _syncing = False
                End Try
            End If
            RaiseEvent AfterCheckNode(Me, New NodeEventArgs(node))
        End Sub

        Private Sub SetChildrenChecked(node As TreeListNode, value As Boolean)
            For Each c In node.Nodes
                c.SetCheckStateRaw(If(value, CheckState.Checked, CheckState.Unchecked))
                c.View.Checked = value
                SetChildrenChecked(c, value)
            Next
        End Sub

        Private Sub Tv_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs)
            If e.Button = MouseButtons.Right AndAlso e.Node IsNot Nothing Then
                _tv.SelectedNode = e.Node
            End If
        End Sub

        Private Sub Tv_MouseUp(sender As Object, e As MouseEventArgs)
            Dim args = ToOwnArgs(e)
            OnMouseUp(args)
            If e.Button = MouseButtons.Right Then
                Dim pe As New PopupMenuShowingEventArgs(args.Location, CalcHitInfo(args.Location))
                ' After raising PopupMenuShowing, the stub never reads Allow and shows no menu of
                ' its own. A right-click therefore brings up only what handlers show themselves,
                ' unlike XtraTreeList, which opens its built-in menu unless Allow is False.
                RaiseEvent PopupMenuShowing(Me, pe)
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Menu
    Public Class TreeListMenu
        Public Sub New(tree As TreeList)
            Me.TreeList = tree
        End Sub
        Public ReadOnly Property TreeList As TreeList
    End Class
End Namespace
