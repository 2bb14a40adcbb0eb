' Stand-in for DevExpress XtraGrid views: a plain replacement built on WinForms controls, with only
' the members the programs call. A view reads the rows of its GridControl's DataSource, filters
' (find panel, ActiveFilterString) and sorts them, and shows them through the control's DataGridView.
' Row handles are positions in the shown (filtered, sorted) rows.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Private _viewInfo As ViewInfo.BaseViewInfo
        Friend Initializing As Boolean

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property PaintStyleName As String = "Default"
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles = XtraEditors.Controls.BorderStyles.Default

        Protected Overridable ReadOnly Property ViewName As String
            Get
                Return "BaseView"
            End Get
        End Property

        Friend ReadOnly Property RegisteredName As String
            Get
                Return ViewName
            End Get
        End Property

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                _grid = value
                _viewInfo = Nothing
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
            End Set
        End Property

        ''' <summary>The view info made by the registrator of this view's kind (used for best fit).</summary>
        Friend ReadOnly Property ViewInfo As ViewInfo.BaseViewInfo
            Get
                If _viewInfo Is Nothing Then
                    Dim reg = If(_grid IsNot Nothing, _grid.FindRegistrator(ViewName), Nothing)
                    If reg Is Nothing Then reg = New Registrator.GridInfoRegistrator()
                    _viewInfo = reg.CreateViewInfo(Me)
                End If
                Return _viewInfo
            End Get
        End Property

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseWheel As MouseEventHandler
        Public Event DataSourceChanged As EventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler

        Protected Friend Overridable Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseMouseMove(e As MouseEventArgs)
            RaiseEvent MouseMove(Me, e)
        End Sub
        Protected Friend Overridable Sub RaiseMouseWheel(e As MouseEventArgs)
            RaiseEvent MouseWheel(Me, e)
        End Sub
        Protected Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseGotFocus()
            RaiseEvent GotFocus(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseLostFocus()
            RaiseEvent LostFocus(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub

        ''' <summary>
        ''' BeginUpdate and EndUpdate do nothing in this stub, whereas in XtraGrid they hold back
        ''' repainting and layout updates until the matching EndUpdate.
        ''' </summary>
        Public Overridable Sub BeginUpdate()
        End Sub

        Public Overridable Sub EndUpdate()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        ''' <summary>
        ''' LayoutChanged does nothing in this stub, whereas XtraGrid recalculates the view's layout
        ''' and redraws it.
        ''' </summary>
        Public Overridable Sub LayoutChanged()
        End Sub

        Public Function IsFocusedView() As Boolean
            Return _grid IsNot Nothing AndAlso _grid.MainView Is Me AndAlso _grid.ContainsFocus
        End Function

        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.FocusGrid()
        End Sub

        ''' <summary>Called by the grid when this view becomes (or stops being) its shown view, or the data changes.</summary>
        Friend Overridable Sub Attach()
        End Sub

        Friend Overridable Sub Detach()
        End Sub

        Friend Overridable Sub OnGridDataSourceChanged()
        End Sub
    End Class

    ''' <summary>A view with columns over the rows of a data source.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private ReadOnly _columns As GridColumnCollection
        Private _sortInfo As GridColumnSortInfoCollection
        Private _list As IList
        Private _listSource As Object
        Private _props As PropertyDescriptorCollection
        Private _bindingList As IBindingList
        Friend Rows As New List(Of Integer)
        Private _focused As Integer = InvalidRowHandle
        Private _findText As String = ""
        Private _filterText As String = ""
        Private _filter As GridCriteria
        Private _sortLock As Integer
        Private _sortIndexSeed As Integer
        Private _columnsLock As Integer
        Private _selectionLock As Integer
        Private _attached As Boolean
        Private _selectionPending As Boolean

        Protected Sub New()
            _columns = New GridColumnCollection(Me)
            _sortInfo = New GridColumnSortInfoCollection(Me)
            FormatConditions = New StyleFormatConditionCollection()
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
            Get
                Return _sortInfo
            End Get
        End Property

        Public ReadOnly Property FormatConditions As StyleFormatConditionCollection

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As XtraEditors.Controls.BaseContainerValidateEditorEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event InvalidRowException As InvalidRowExceptionEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler

        ' ---- data ----

        ''' <summary>The list under the grid's DataSource (a DataTable gives its DataView, a BindingSource itself).</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return _list
            End Get
        End Property

        Friend Overrides Sub OnGridDataSourceChanged()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            If TypeOf _listSource Is BindingSource Then RemoveHandler CType(_listSource, BindingSource).PositionChanged, AddressOf OnPositionChanged
            _bindingList = Nothing
            _listSource = If(GridControl IsNot Nothing, GridControl.DataSource, Nothing)
            Dim dataMember = If(GridControl IsNot Nothing, GridControl.DataMember, "")
            _list = Nothing
            _props = Nothing
            If _listSource IsNot Nothing Then
                Dim raw = ResolveList(_listSource, dataMember)
                If TypeOf raw Is IList Then
                    _list = CType(raw, IList)
                    _props = ItemProperties(_list)
                ElseIf TypeOf raw Is IEnumerable Then
                    Dim items As New ArrayList()
                    For Each o In CType(raw, IEnumerable)
                        items.Add(o)
                    Next
                    _list = items
                    Dim itemType = ElementType(raw.GetType())
                    If itemType IsNot Nothing Then
                        _props = TypeDescriptor.GetProperties(itemType)
                    ElseIf items.Count > 0 Then
                        _props = TypeDescriptor.GetProperties(items(0))
                    End If
                ElseIf raw IsNot Nothing Then
                    _list = New ArrayList From {raw}
                    _props = TypeDescriptor.GetProperties(raw)
                End If
                _bindingList = TryCast(_list, IBindingList)
                If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
                If TypeOf _listSource Is BindingSource Then AddHandler CType(_listSource, BindingSource).PositionChanged, AddressOf OnPositionChanged
            End If
            If _props Is Nothing Then _props = New PropertyDescriptorCollection(Nothing)
            If Columns.Count = 0 AndAlso _list IsNot Nothing AndAlso AutoPopulateColumns Then PopulateColumns()
            RebuildRows(True)
            RaiseDataSourceChanged()
        End Sub

        Protected Overridable ReadOnly Property AutoPopulateColumns As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>The list under a data source: a DataTable's view, a DataSet's table (DataMember), or the source itself.</summary>
        Friend Shared Function ResolveList(source As Object, dataMember As String) As Object
            Dim ds = TryCast(source, DataSet)
            If ds IsNot Nothing Then
                If Not String.IsNullOrEmpty(dataMember) AndAlso ds.Tables.Contains(dataMember) Then Return ds.Tables(dataMember).DefaultView
                Return If(ds.Tables.Count > 0, ds.Tables(0).DefaultView, Nothing)
            End If
            Dim ls = TryCast(source, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Return source
        End Function

        ''' <summary>The fields of a list's items (typed lists, the indexer's type, the generic element type, or the first item).</summary>
        Friend Shared Function ItemProperties(list As Object) As PropertyDescriptorCollection
            If list Is Nothing Then Return New PropertyDescriptorCollection(Nothing)
            Dim tl = TryCast(list, ITypedList)
            If tl IsNot Nothing Then
                Try
                    Return tl.GetItemProperties(Nothing)
                Catch ex As Exception
                End Try
            End If
            Dim et = ElementType(list.GetType())
            If et Is Nothing Then
                Dim indexer = list.GetType().GetProperty("Item", New Type() {GetType(Integer)})
                If indexer IsNot Nothing AndAlso indexer.PropertyType IsNot GetType(Object) Then et = indexer.PropertyType
            End If
            If et IsNot Nothing Then Return TypeDescriptor.GetProperties(et)
            Dim l = TryCast(list, IList)
            If l IsNot Nothing AndAlso l.Count > 0 AndAlso l(0) IsNot Nothing Then Return TypeDescriptor.GetProperties(l(0))
            Return New PropertyDescriptorCollection(Nothing)
        End Function

        Private Shared Function ElementType(t As Type) As Type
            For Each i In t.GetInterfaces().Concat({t})
                If i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )) Then
                    Dim et = i.GetGenericArguments()(0)
                    If et IsNot GetType(Object) Then Return et
                End If
            Next
            Return Nothing
        End Function

        Private _addingRow As Boolean

        ''' <summary>True when the list can make new items (an IBindingList that allows new).</summary>
        Friend ReadOnly Property CanAddNew As Boolean
            Get
                Dim bl = TryCast(_list, IBindingList)
                Return bl IsNot Nothing AndAlso bl.AllowNew AndAlso Not bl.IsReadOnly
            End Get
        End Property

        ''' <summary>Adds a new item to the list (as the new-item row does) and returns its row handle, shown last.</summary>
        Friend Function AddNewListItem() As Integer
            If Not CanAddNew Then Return InvalidRowHandle
            Dim item As Object
            _addingRow = True
            Try
                item = CType(_list, IBindingList).AddNew()
            Finally
                _addingRow = False
            End Try
            Dim index = _list.IndexOf(item)
            If index < 0 Then Return InvalidRowHandle
            Rows.Add(index)
            Return Rows.Count - 1
        End Function

        ''' <summary>Stops listening to the bound list (the grid is going away).</summary>
        Friend Sub ReleaseData()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            If TypeOf _listSource Is BindingSource Then RemoveHandler CType(_listSource, BindingSource).PositionChanged, AddressOf OnPositionChanged
            _bindingList = Nothing
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            Dim bs = TryCast(sender, BindingSource)
            If bs Is Nothing OrElse bs.Position < 0 Then Return
            Dim h = Rows.IndexOf(bs.Position)
            If h >= 0 AndAlso h <> _focused Then SetFocusedRowCore(h, True)
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If GridControl IsNot Nothing AndAlso GridControl.InvokeRequired Then
                GridControl.BeginInvoke(New Action(Sub() OnListChanged(sender, e)))
                Return
            End If
            If _addingRow Then Return
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    RefreshRowsDisplay()
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted, ListChangedType.Reset
                    _props = ItemProperties(_list)
                    If Columns.Count = 0 AndAlso AutoPopulateColumns AndAlso _props.Count > 0 Then PopulateColumns()
                    RebuildRows(False)
                    ' The columns take the new fields' types and whether they can be written.
                    OnColumnsLayoutChanged()
                Case Else
                    RebuildRows(False)
            End Select
        End Sub

        Friend Function FindProperty(fieldName As String) As PropertyDescriptor
            If _props Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return _props.Find(fieldName, True)
        End Function

        ''' <summary>Creates one visible column per field of the bound rows, replacing the columns there were.</summary>
        Public Overridable Sub PopulateColumns()
            _columnsLock += 1
            BeginSort()
            Try
                Columns.Clear()
                If _props IsNot Nothing Then
                    For Each pd As PropertyDescriptor In _props
                        If GetType(IList).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(Byte()) Then Continue For
                        Dim c As New GridColumn With {.FieldName = pd.Name, .Caption = If(String.IsNullOrEmpty(pd.DisplayName), pd.Name, pd.DisplayName), .Name = "col" & pd.Name}
                        Columns.Add(c)
                        c.Visible = pd.IsBrowsable
                    Next
                End If
            Finally
                _columnsLock -= 1
                EndSort()
            End Try
            OnColumnsChanged()
        End Sub

        Public Sub PopulateColumns(dataSource As Object)
            If GridControl IsNot Nothing Then
                GridControl.DataSource = dataSource
                PopulateColumns()
                Return
            End If
            Dim saved = _props
            Try
                _props = If(dataSource Is Nothing, Nothing, ItemProperties(ResolveList(dataSource, "")))
                PopulateColumns()
            Finally
                _props = If(saved, _props)
            End Try
        End Sub

        Private Function SourceItem(listIndex As Integer) As Object
            If _list Is Nothing OrElse listIndex < 0 OrElse listIndex >= _list.Count Then Return Nothing
            Return _list(listIndex)
        End Function

        ''' <summary>
        ''' A DBNull field comes back as Nothing here, so GetRowCellValue over a DataTable gives
        ''' Nothing in this stub, while XtraGrid hands back DBNull.Value for such a cell.
        ''' </summary>
        Friend Function FieldValue(item As Object, fieldName As String) As Object
            If item Is Nothing Then Return Nothing
            Dim pd = FindProperty(fieldName)
            If pd IsNot Nothing Then
                Dim v = pd.GetValue(item)
                If TypeOf v Is DBNull Then Return Nothing
                Return v
            End If
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col Is Nothing Then col = Columns.ColumnByName(fieldName)
            If col IsNot Nothing AndAlso col.IsUnbound Then Return UnboundValue(item, col)
            Return Nothing
        End Function

        Private _unboundDepth As Integer
        Private Function UnboundValue(item As Object, col As GridColumn) As Object
            If _unboundDepth > 8 Then Return Nothing
            _unboundDepth += 1
            Try
                Dim crit = col.UnboundCriteria()
                Dim v As Object = Nothing
                If crit IsNot Nothing Then
                    Try
                        v = crit.Evaluate(Function(f) FieldValue(item, f))
                    Catch ex As Exception
                        v = Nothing
                    End Try
                End If
                Dim listIndex = If(_list Is Nothing, -1, _list.IndexOf(item))
                Dim e As New CustomColumnDataEventArgs(col, listIndex, v, True, item)
                RaiseEvent CustomUnboundColumnData(Me, e)
                v = e.Value
                If v IsNot Nothing AndAlso col.ColumnType IsNot GetType(Object) Then
                    Try
                        v = Convert.ChangeType(v, col.ColumnType, CultureInfo.CurrentCulture)
                    Catch
                    End Try
                End If
                Return v
            Finally
                _unboundDepth -= 1
            End Try
        End Function

        ' ---- rows ----

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < Rows.Count
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = NewItemRowHandle
        End Function

        ''' <summary>
        ''' This stub has no grouping, so IsGroupRow and GetRowExpanded always give False and the
        ''' expand and collapse calls do nothing. XtraGrid gives group rows negative handles and
        ''' reports them here. For the same reason RowCount equals DataRowCount, and visible indexes
        ''' equal row handles.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function GetRowExpanded(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Sub ExpandGroupRow(rowHandle As Integer)
        End Sub

        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            If Not IsValidRowHandle(rowHandle) Then Return -1
            Return Rows(rowHandle)
        End Function

        ''' <summary>The row handle of a data source row (-2147483648 when the row is filtered out).</summary>
        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Dim i = Rows.IndexOf(dataSourceIndex)
            Return If(i < 0, InvalidRowHandle, i)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return SourceItem(Rows(rowHandle))
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = TryCast(GetRow(rowHandle), DataRowView)
            Return If(r Is Nothing, Nothing, r.Row)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return FieldValue(GetRow(rowHandle), fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Dim item = GetRow(rowHandle)
            If item IsNot Nothing AndAlso column.IsUnbound AndAlso FindProperty(column.FieldName) Is Nothing Then Return UnboundValue(item, column)
            Return FieldValue(item, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return GetDisplayText(rowHandle, column, GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function

        ''' <summary>Writes the value into the row's field and raises CellValueChanged.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetRowCellValue(rowHandle, Columns.ColumnByFieldName(fieldName), value, fieldName)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            SetRowCellValue(rowHandle, column, value, If(column Is Nothing, "", column.FieldName))
        End Sub

        Private Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object, fieldName As String)
            Dim item = GetRow(rowHandle)
            Dim pd = FindProperty(fieldName)
            If item Is Nothing OrElse pd Is Nothing OrElse pd.IsReadOnly Then Return
            pd.SetValue(item, ConvertTo(value, pd.PropertyType))
            If TypeOf item Is IEditableObject Then CType(item, IEditableObject).EndEdit()
            RefreshRowsDisplay()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, pd.GetValue(item)))
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Friend Shared Function ConvertTo(value As Object, t As Type) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                If t Is GetType(Object) OrElse Not t.IsValueType OrElse Nullable.GetUnderlyingType(t) IsNot Nothing Then Return If(t Is GetType(Object), value, Nothing)
                Return Activator.CreateInstance(t)
            End If
            Dim target = If(Nullable.GetUnderlyingType(t), t)
            If target.IsInstanceOfType(value) OrElse target Is GetType(Object) Then Return value
            If TypeOf value Is String AndAlso CStr(value) = "" AndAlso Not target Is GetType(String) Then Return If(target.IsValueType AndAlso Nullable.GetUnderlyingType(t) Is Nothing, Activator.CreateInstance(target), Nothing)
            If target.IsEnum Then Return [Enum].ToObject(target, value)
            Return Convert.ChangeType(value, target, CultureInfo.CurrentCulture)
        End Function

        Public Sub DeleteRow(rowHandle As Integer)
            Dim listIndex = GetDataSourceRowIndex(rowHandle)
            If listIndex < 0 OrElse _list Is Nothing OrElse _list.IsFixedSize OrElse _list.IsReadOnly Then Return
            _list.RemoveAt(listIndex)
            If _bindingList Is Nothing Then RebuildRows(False)
        End Sub

        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            RefreshRowsDisplay()
        End Sub

        Public Overrides Sub RefreshData()
            RebuildRows(False)
        End Sub

        ' ---- filtering and sorting ----

        Public Property ActiveFilterString As String
            Get
                Return _filterText
            End Get
            Set(value As String)
                _filterText = If(value, "")
                _filter = If(_filterText.Trim() = "", Nothing, New GridCriteria(_filterText))
                RebuildRows(False)
                RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' This is a plain stored flag: changing it does not refilter the rows until something else
        ''' rebuilds them. In XtraGrid, turning the active filter off or on takes effect at once.
        ''' </summary>
        Public Property ActiveFilterEnabled As Boolean = True

        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub

        Public ReadOnly Property FindFilterText As String
            Get
                Return _findText
            End Get
        End Property

        ''' <summary>Shows only the rows in which each word of the text is found in a shown column.</summary>
        Public Sub ApplyFindFilter(text As String)
            _findText = If(text, "")
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me Then GridControl.FindPanelControl.SetText(_findText)
            RebuildRows(False)
        End Sub

        Public ReadOnly Property IsFindPanelVisible As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso GridControl.FindPanelControl.Visible
            End Get
        End Property

        Public Sub ShowFindPanel()
            If GridControl Is Nothing Then Return
            GridControl.ShowFindPanelFor(Me)
        End Sub

        Public Sub HideFindPanel()
            If GridControl Is Nothing Then Return
            GridControl.FindPanelControl.Visible = False
            If _findText <> "" Then ApplyFindFilter("")
        End Sub

        ''' <summary>The find panel of the grid (read by the programs through reflection).</summary>
        Friend ReadOnly Property FindPanel As Controls.FindControl
            Get
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.FindPanelControl
            End Get
        End Property

        Friend Function SortedColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex).ToList()
        End Function

        Friend Function NextSortIndex() As Integer
            _sortIndexSeed += 1
            Return _sortIndexSeed
        End Function

        Public Sub BeginSort()
            _sortLock += 1
        End Sub

        Public Sub EndSort()
            If _sortLock > 0 Then _sortLock -= 1
            If _sortLock = 0 Then RebuildRows(False)
        End Sub

        Public Sub ClearSorting()
            BeginSort()
            Try
                For Each c In Columns
                    c.SortOrder = ColumnSortOrder.None
                Next
            Finally
                EndSort()
            End Try
        End Sub

        Friend Sub OnSortChanged()
            If _sortLock = 0 Then RebuildRows(False)
        End Sub

        Public Sub BeginDataUpdate()
            BeginSort()
        End Sub

        Public Sub EndDataUpdate()
            EndSort()
        End Sub

        Private Function RowFits(item As Object, listIndex As Integer) As Boolean
            If _filter IsNot Nothing AndAlso ActiveFilterEnabled Then
                Try
                    If Not _filter.Fits(Function(f) FieldValue(item, f)) Then Return False
                Catch ex As Exception
                End Try
            End If
            If _findText.Trim() <> "" Then
                Dim words = _findText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim texts As New List(Of String)
                For Each c In VisibleColumnsInternal()
                    texts.Add(DisplayTextOf(item, listIndex, c))
                Next
                For Each w In words
                    Dim found = False
                    For Each t In texts
                        If t IsNot Nothing AndAlso t.IndexOf(w, StringComparison.CurrentCultureIgnoreCase) >= 0 Then found = True : Exit For
                    Next
                    If Not found Then Return False
                Next
            End If
            Return True
        End Function

        ''' <summary>Builds the shown rows anew from the list: filter, then sort. Focus stays on the same data row where it can.</summary>
        Friend Sub RebuildRows(reset As Boolean)
            If _sortLock > 0 OrElse Initializing Then Return
            Dim prevFocus = _focused
            Dim focusedItem = If(reset, Nothing, GetRow(_focused))
            Dim selectedItems = If(reset, New List(Of Object), SelectedHandles().Select(Function(h) GetRow(h)).Where(Function(o) o IsNot Nothing).ToList())
            Dim newRows As New List(Of Integer)
            If _list IsNot Nothing Then
                ' While filtering and sorting, handle i is list row i, so that display-text handlers can GetRow(e.RowHandle).
                Rows = Enumerable.Range(0, _list.Count).ToList()
                For i = 0 To _list.Count - 1
                    Dim item = _list(i)
                    If RowFits(item, i) Then newRows.Add(i)
                Next
                Dim sorted = SortedColumns()
                If sorted.Count > 0 Then
                    Dim keys = newRows.ToDictionary(Function(i) i, Function(i) sorted.Select(Function(c) SortKey(_list(i), i, c)).ToArray())
                    Dim order = newRows.ToList()
                    order.Sort(Function(a, b)
                                   For k = 0 To sorted.Count - 1
                                       Dim r = GridCriteria.Compare(keys(a)(k), keys(b)(k))
                                       If sorted(k).SortOrder = ColumnSortOrder.Descending Then r = -r
                                       If r <> 0 Then Return r
                                   Next
                                   Return a.CompareTo(b)
                               End Function)
                    newRows = order
                End If
            End If
            Rows = newRows
            Dim newFocus As Integer = InvalidRowHandle
            If focusedItem IsNot Nothing Then
                For h = 0 To Rows.Count - 1
                    If Object.Equals(_list(Rows(h)), focusedItem) Then newFocus = h : Exit For
                Next
            End If
            If newFocus = InvalidRowHandle AndAlso Rows.Count > 0 Then newFocus = If(_focused >= 0 AndAlso _focused < Rows.Count AndAlso Not reset, _focused, 0)
            OnRowsRebuilt()
            SetFocusedRowCore(newFocus, True)
            If selectedItems.Count > 0 AndAlso MultiSelectOn Then
                Dim keep As New HashSet(Of Object)(selectedItems)
                For h = 0 To Rows.Count - 1
                    SetRowSelected(h, keep.Contains(_list(Rows(h))))
                Next
            End If
            ' A multi-select grid selects the row it focuses, and the new selection is reported.
            If MultiSelectOn AndAlso newFocus <> prevFocus Then OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Refresh, InvalidRowHandle))
        End Sub

        Friend Overridable ReadOnly Property MultiSelectOn As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function SortKey(item As Object, listIndex As Integer, c As GridColumn) As Object
            If c.SortMode = ColumnSortMode.DisplayText Then Return DisplayTextOf(item, listIndex, c)
            Return If(c.IsUnbound AndAlso FindProperty(c.FieldName) Is Nothing, UnboundValue(item, c), FieldValue(item, c.FieldName))
        End Function

        Friend Overridable Sub OnRowsRebuilt()
        End Sub

        Friend Overridable Sub RefreshRowsDisplay()
        End Sub

        ' ---- display text ----

        Private Function DisplayTextOf(item As Object, listIndex As Integer, c As GridColumn) As String
            Dim value = If(c.IsUnbound AndAlso FindProperty(c.FieldName) Is Nothing, UnboundValue(item, c), FieldValue(item, c.FieldName))
            Return GetDisplayText(Rows.IndexOf(listIndex), c, value, listIndex)
        End Function

        Friend Function GetDisplayText(rowHandle As Integer, column As GridColumn, value As Object) As String
            Return GetDisplayText(rowHandle, column, value, GetDataSourceRowIndex(rowHandle))
        End Function

        Friend Function GetDisplayText(rowHandle As Integer, column As GridColumn, value As Object, listIndex As Integer) As String
            Dim text = FormatValue(column, value, column.ColumnEdit)
            Dim e As New CustomColumnDisplayTextEventArgs(column, value, text, listIndex, rowHandle)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Friend Shared Function FormatValue(column As GridColumn, value As Object, item As XtraEditors.Repository.RepositoryItem) As String
            If item IsNot Nothing Then
                Dim t = RepositoryDisplayText(item, value)
                If t IsNot Nothing Then Return t
            End If
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim fs = If(column.DisplayFormat IsNot Nothing AndAlso column.DisplayFormat.FormatType <> FormatType.None, column.DisplayFormat.FormatString, Nothing)
            If Not String.IsNullOrEmpty(fs) Then
                Try
                    If fs.Contains("{0") Then Return String.Format(CultureInfo.CurrentCulture, fs, value)
                    If TypeOf value Is IFormattable Then Return CType(value, IFormattable).ToString(fs, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d", CultureInfo.CurrentCulture), d.ToString("g", CultureInfo.CurrentCulture))
            End If
            If TypeOf value Is Byte() OrElse TypeOf value Is Global.System.Drawing.Image Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The text an in-place editor shows for the value, where the editor knows one (image combo items, lookups); Nothing otherwise.</summary>
        Friend Shared Function RepositoryDisplayText(item As XtraEditors.Repository.RepositoryItem, value As Object) As String
            Try
                Return item.GetDisplayText(value)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ' ---- columns ----

        Public ReadOnly Property VisibleColumns As IList(Of GridColumn)
            Get
                Return VisibleColumnsInternal()
            End Get
        End Property

        Friend Function VisibleColumnsInternal() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Public Function GetVisibleColumn(index As Integer) As GridColumn
            Dim v = VisibleColumnsInternal()
            If index < 0 OrElse index >= v.Count Then Return Nothing
            Return v(index)
        End Function

        ''' <summary>Numbers the visible columns 0..n-1 in their order; a column just moved goes before the one it lands on.</summary>
        Friend Sub NormalizeVisibleIndexes(moved As GridColumn)
            Dim vis = Columns.Where(Function(c) c.VisibleIndex >= 0).ToList()
            vis.Sort(Function(a, b)
                         Dim r = a.VisibleIndex.CompareTo(b.VisibleIndex)
                         If r <> 0 Then Return r
                         If a Is moved Then Return -1
                         If b Is moved Then Return 1
                         Return Columns.IndexOf(a).CompareTo(Columns.IndexOf(b))
                     End Function)
            For i = 0 To vis.Count - 1
                vis(i).SetVisibleIndexRaw(i)
            Next
        End Sub

        Friend Sub OnColumnsChanged()
            If _columnsLock > 0 OrElse Initializing Then Return
            OnColumnsLayoutChanged()
        End Sub

        Friend Overridable Sub OnColumnsLayoutChanged()
        End Sub

        Friend Overridable Sub BestFitColumn(column As GridColumn)
        End Sub

        Public Overridable Property FocusedColumn As GridColumn

        ' ---- focus and selection ----

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                If Not IsValidRowHandle(value) Then
                    If Rows.Count = 0 Then
                        value = InvalidRowHandle
                    ElseIf value >= Rows.Count Then
                        value = Rows.Count - 1
                    Else
                        Return
                    End If
                End If
                SetFocusedRowCore(value, True)
            End Set
        End Property

        Friend Sub SetFocusedRowCore(value As Integer, moveGrid As Boolean)
            Dim prev = _focused
            _focused = value
            If moveGrid Then MoveGridFocus(value)
            If TypeOf _listSource Is BindingSource AndAlso IsValidRowHandle(value) Then
                Try
                    Dim bs = CType(_listSource, BindingSource)
                    If bs.Position <> Rows(value) Then bs.Position = Rows(value)
                Catch ex As Exception
                End Try
            End If
            If prev <> value Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, value))
        End Sub

        Friend Overridable Sub MoveGridFocus(rowHandle As Integer)
        End Sub

        Friend Sub RaiseFocusedColumnChanged(prev As GridColumn, focused As GridColumn)
            RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, focused))
        End Sub

        Public Sub MoveFirst()
            If Rows.Count > 0 Then FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            If Rows.Count > 0 Then FocusedRowHandle = Rows.Count - 1
        End Sub

        Public Sub MoveNext()
            If _focused + 1 < Rows.Count Then FocusedRowHandle = _focused + 1
        End Sub

        Public Sub MovePrev()
            If _focused > 0 Then FocusedRowHandle = _focused - 1
        End Sub

        Public Function GetPrevVisibleRow(rowHandle As Integer) As Integer
            If Rows.Count = 0 Then Return InvalidRowHandle
            If rowHandle > Rows.Count Then Return Rows.Count - 1
            If rowHandle <= 0 Then Return InvalidRowHandle
            Return rowHandle - 1
        End Function

        Public Function GetNextVisibleRow(rowHandle As Integer) As Integer
            If rowHandle + 1 < Rows.Count Then Return rowHandle + 1
            Return InvalidRowHandle
        End Function

        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(rowVisibleIndex), rowVisibleIndex, InvalidRowHandle)
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function

        Friend MustOverride Function SelectedHandles() As List(Of Integer)
        Friend MustOverride Sub SetRowSelected(rowHandle As Integer, selected As Boolean)

        Public Function GetSelectedRows() As Integer()
            Return SelectedHandles().OrderBy(Function(h) h).ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return SelectedHandles().Count
            End Get
        End Property

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle) AndAlso SelectedHandles().Contains(rowHandle)
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            SetRowSelected(rowHandle, True)
            OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Add, rowHandle))
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            SetRowSelected(rowHandle, False)
            OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Remove, rowHandle))
        End Sub

        Public Sub SelectRange(startRowHandle As Integer, endRowHandle As Integer)
            BeginSelection()
            Try
                For h = Math.Min(startRowHandle, endRowHandle) To Math.Max(startRowHandle, endRowHandle)
                    If IsValidRowHandle(h) Then SetRowSelected(h, True)
                Next
            Finally
                EndSelection()
            End Try
        End Sub

        Public Sub SelectAll()
            SelectRange(0, Rows.Count - 1)
        End Sub

        Public Sub ClearSelection()
            BeginSelection()
            Try
                For Each h In SelectedHandles()
                    SetRowSelected(h, False)
                Next
            Finally
                EndSelection()
            End Try
        End Sub

        Public Sub BeginSelection()
            _selectionLock += 1
        End Sub

        Public Sub EndSelection()
            If _selectionLock > 0 Then _selectionLock -= 1
            If _selectionLock = 0 AndAlso _selectionPending Then
                _selectionPending = False
                RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(CollectionChangeAction.Refresh, InvalidRowHandle))
            End If
        End Sub

        Friend Sub OnSelectionChanged(e As SelectionChangedEventArgs)
            If _selectionLock > 0 Then
                _selectionPending = True
            Else
                RaiseEvent SelectionChanged(Me, e)
            End If
        End Sub

        ' ---- editing ----

        Friend Function RaiseShowingEditor() As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            If Not e.Cancel Then RaiseEvent ShownEditor(Me, EventArgs.Empty)
            Return Not e.Cancel
        End Function

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        Friend Function RaiseValidatingEditor(value As Object, ByRef errorText As String) As Object
            Dim e As New XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            errorText = If(e.Valid, Nothing, If(e.ErrorText, ""))
            Return e.Value
        End Function

        Friend Sub RaiseCellValueChanging(rowHandle As Integer, column As GridColumn, value As Object)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Friend Function RaiseValidateRow(rowHandle As Integer) As Boolean
            Dim e As New ValidateRowEventArgs(rowHandle, GetRow(rowHandle))
            RaiseEvent ValidateRow(Me, e)
            If e.Valid Then Return True
            Dim ie As New InvalidRowExceptionEventArgs(rowHandle, e.ErrorText)
            RaiseEvent InvalidRowException(Me, ie)
            If ie.ExceptionMode = XtraEditors.Controls.ExceptionMode.DisplayError Then
                MessageBox.Show(If(String.IsNullOrEmpty(ie.ErrorText), "Invalid row", ie.ErrorText), ie.WindowCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return ie.ExceptionMode = XtraEditors.Controls.ExceptionMode.Ignore
        End Function

        ''' <summary>
        ''' In this class PostEditor posts nothing and always reports success, whereas XtraGrid
        ''' writes the active in-place editor's value to the cell and returns False when that fails.
        ''' </summary>
        Public Overridable Function PostEditor() As Boolean
            Return True
        End Function

        Public Overridable Sub CloseEditor()
            PostEditor()
        End Sub

        Public Overridable Sub ShowEditor()
        End Sub

        Public Overridable Sub HideEditor()
        End Sub

        ''' <summary>
        ''' This always returns True, even when BindingSource.EndEdit throws, since that exception
        ''' is swallowed. XtraGrid returns False when the row fails to validate or save.
        ''' </summary>
        Public Overridable Function UpdateCurrentRow() As Boolean
            PostEditor()
            If TypeOf _listSource Is BindingSource Then
                Try
                    CType(_listSource, BindingSource).EndEdit()
                Catch ex As Exception
                End Try
            End If
            Return True
        End Function

        Private ReadOnly _columnErrors As New Dictionary(Of GridColumn, String)

        ''' <summary>
        ''' A Nothing column clears every stored error and ignores errorText. XtraGrid instead
        ''' treats a null column as setting an error for the whole row.
        ''' </summary>
        Public Sub SetColumnError(column As GridColumn, errorText As String)
            If column Is Nothing Then
                _columnErrors.Clear()
            ElseIf String.IsNullOrEmpty(errorText) Then
                _columnErrors.Remove(column)
            Else
                _columnErrors(column) = errorText
            End If
            RefreshRowsDisplay()
        End Sub

        ''' <summary>
        ''' For a Nothing column this stub gives "", while XtraGrid returns the row's error text.
        ''' </summary>
        Public Function GetColumnError(column As GridColumn) As String
            Dim s As String = Nothing
            If column IsNot Nothing AndAlso _columnErrors.TryGetValue(column, s) Then Return s
            Return ""
        End Function

        Public ReadOnly Property HasColumnErrors As Boolean
            Get
                Return _columnErrors.Count > 0
            End Get
        End Property

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            NormalizeVisibleIndexes(Nothing)
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso Not GridControl.Initializing Then
                Attach()
                OnGridDataSourceChanged()
                OnColumnsLayoutChanged()
            End If
        End Sub
    End Class

End Namespace
