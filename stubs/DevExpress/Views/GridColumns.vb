' Stand-in for DevExpress XtraGrid columns: a plain replacement built on WinForms controls, with only
' the members the programs call. A column names a field of the bound rows and carries its caption,
' visibility, order, width, display format, sort order and options.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
    End Class

    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class GridColumn
        Inherits Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Friend SortIndex As Integer = -1
        Friend View As ColumnView
        Private _unboundExpression As String = ""
        Private _criteria As GridCriteria

        Public Sub New()
            DisplayFormat = New FormatInfo()
            AppearanceCell = New AppearanceObject()
            AppearanceHeader = New AppearanceObject()
            OptionsColumn = New OptionsColumn()
            OptionsFilter = New OptionsColumnFilter()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public Property Name As String = ""

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>The caption; an empty one shows the field name split at capitals and underscores.</summary>
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public ReadOnly Property CustomizationCaption As String
            Get
                Return GetCaption()
            End Get
        End Property

        ''' <summary>
        ''' When the caption is empty, this stub returns the field name exactly as stored, without
        ''' the splitting at capitals and underscores that the Caption summary describes.
        ''' CustomizationCaption and ToString in this stub also return this unsplit text.
        ''' </summary>
        Public Function GetCaption() As String
            If _caption <> "" Then Return _caption
            Return _fieldName
        End Function

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    _visibleIndex = If(View Is Nothing, 0, View.VisibleColumnsInternal().Count)
                Else
                    _visibleIndex = -1
                End If
                If View IsNot Nothing Then View.NormalizeVisibleIndexes(Me)
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If value < -1 Then value = -1
                _visibleIndex = value
                If View IsNot Nothing Then View.NormalizeVisibleIndexes(Me)
                Changed()
            End Set
        End Property

        Friend Sub SetVisibleIndexRaw(value As Integer)
            _visibleIndex = value
        End Sub

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(value, 1)
                Changed()
            End Set
        End Property

        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property ToolTip As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property ImageAlignment As StringAlignment = StringAlignment.Near
        Public Property Fixed As FixedStyle = FixedStyle.None
        Public Property SortMode As ColumnSortMode = ColumnSortMode.Default
        Public Property GroupIndex As Integer = -1
        Public Property Tag As Object

        Public Property DisplayFormat As FormatInfo
        Public Property AppearanceCell As AppearanceObject
        Public Property AppearanceHeader As AppearanceObject
        Public Property OptionsColumn As OptionsColumn
        Public Property OptionsFilter As OptionsColumnFilter
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Private _columnEdit As XtraEditors.Repository.RepositoryItem
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                Changed()
            End Set
        End Property

        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound

        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(value As String)
                _unboundExpression = If(value, "")
                _criteria = Nothing
            End Set
        End Property

        Friend ReadOnly Property IsUnbound As Boolean
            Get
                Return UnboundType <> UnboundColumnType.Bound
            End Get
        End Property

        Friend Function UnboundCriteria() As GridCriteria
            If _criteria Is Nothing AndAlso _unboundExpression <> "" Then _criteria = New GridCriteria(_unboundExpression)
            Return _criteria
        End Function

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                If value = _sortOrder Then Return
                _sortOrder = value
                If value = ColumnSortOrder.None Then
                    SortIndex = -1
                ElseIf SortIndex < 0 Then
                    SortIndex = If(View Is Nothing, 0, View.NextSortIndex())
                End If
                If View IsNot Nothing Then View.OnSortChanged()
            End Set
        End Property

        ''' <summary>The type of the field's values (the unbound type for an unbound column).</summary>
        Public ReadOnly Property ColumnType As Type
            Get
                Select Case UnboundType
                    Case UnboundColumnType.Integer : Return GetType(Integer)
                    Case UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case UnboundColumnType.DateTime : Return GetType(Date)
                    Case UnboundColumnType.String : Return GetType(String)
                    Case UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case UnboundColumnType.Object : Return GetType(Object)
                End Select
                If View IsNot Nothing Then
                    Dim pd = View.FindProperty(_fieldName)
                    If pd IsNot Nothing Then Return pd.PropertyType
                End If
                Return GetType(Object)
            End Get
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property ColumnHandle As Integer
            Get
                Return AbsoluteIndex
            End Get
        End Property

        Public Sub BestFit()
            If View IsNot Nothing Then View.BestFitColumn(Me)
        End Sub

        Private Sub Changed()
            If View IsNot Nothing Then View.OnColumnsChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        ''' <summary>The column bound to the field; Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If c.Name = name Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn With {.FieldName = fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Visible = True
            Return c
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddVisible(fieldName)
            c.Caption = caption
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.NormalizeVisibleIndexes(Nothing)
            If item.SortOrder <> ColumnSortOrder.None Then _view.OnSortChanged()
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c = Me(index)
            MyBase.RemoveItem(index)
            c.View = Nothing
            _view.NormalizeVisibleIndexes(Nothing)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.OnSortChanged()
            _view.OnColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
    End Class

    ''' <summary>The sorted columns of a view, in sort order.</summary>
    Public Class GridColumnSortInfoCollection
        Implements IEnumerable(Of GridColumnSortInfo)

        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Private Function Items() As List(Of GridColumnSortInfo)
            Return _view.SortedColumns().Select(Function(c) New GridColumnSortInfo(c, c.SortOrder)).ToList()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridColumnSortInfo
            Get
                Return Items()(index)
            End Get
        End Property

        Public Sub Add(info As GridColumnSortInfo)
            info.Column.SortOrder = info.SortOrder
        End Sub

        Public Sub AddRange(infos As GridColumnSortInfo())
            _view.BeginSort()
            Try
                For Each i In infos
                    Add(i)
                Next
            Finally
                _view.EndSort()
            End Try
        End Sub

        Public Sub Clear()
            _view.ClearSorting()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of GridColumnSortInfo) Implements IEnumerable(Of GridColumnSortInfo).GetEnumerator
            Return Items().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Private ReadOnly _column As GridColumn

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Function Add(summaryType As SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim i As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(i)
            Return i
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            MyBase.InsertItem(index, item)
            If _column.View IsNot Nothing Then _column.View.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _column.View IsNot Nothing Then _column.View.OnColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum

    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
        Public Property Tag As Object
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

End Namespace
