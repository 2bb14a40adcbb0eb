' Stand-in for DevExpress XtraGrid GridView: a plain replacement built on WinForms controls, with only
' the members the programs call. The view fills its GridControl's DataGridView in virtual mode: one
' DataGridView column per visible GridColumn, cells from the rows' fields, display text through
' DisplayFormat/ColumnEdit/CustomColumnDisplayText, colours through appearances, format conditions,
' RowStyle and RowCellStyle; it forwards mouse/key events and raises focus, selection, edit and menu events.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
        RowFocus
        RowFullFocus
        None
    End Enum

    Public Enum GridMenuType
        User
        Summary
        Column
        Group
        Row
    End Enum

    Public Enum RowVisibleState
        Hidden
        Visible
        Partially
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    ''' <summary>
    ''' Only ColumnAutoWidth, ShowFooter, ShowIndicator, ShowColumnHeaders, NewItemRowPosition and
    ''' the even/odd row switches change anything in this stub. The other options are stored but
    ''' never read. In DevExpress they change the view's layout, such as the group panel, the auto
    ''' filter row, grid lines and row auto height.
    ''' </summary>
    Public Class GridOptionsView
        Friend Owner As GridView
        Private _showFooter As Boolean
        Private _columnAutoWidth As Boolean = True
        Private _showIndicator As Boolean = True
        Private _showColumnHeaders As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(value As Boolean)
                _columnAutoWidth = value : Changed()
            End Set
        End Property
        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                _showFooter = value : Changed()
            End Set
        End Property
        Public Property ShowIndicator As Boolean
            Get
                Return _showIndicator
            End Get
            Set(value As Boolean)
                _showIndicator = value : Changed()
            End Set
        End Property
        Public Property ShowColumnHeaders As Boolean
            Get
                Return _showColumnHeaders
            End Get
            Set(value As Boolean)
                _showColumnHeaders = value : Changed()
            End Set
        End Property
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property AllowCellMerge As Boolean
        ''' <summary>
        ''' Top and Bottom behave the same here: any value other than None puts the new-item row
        ''' after the last row. DevExpress shows it above the rows for Top.
        ''' </summary>
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property ShowFilterPanelMode As ShowFilterPanelMode = ShowFilterPanelMode.Default
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property RowAutoHeight As Boolean
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowButtonMode As ShowButtonModeEnum
        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.OnColumnsChanged()
        End Sub
    End Class

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedCell
        ShowForFocusedRow
        ShowOnlyInEditor
    End Enum

    ''' <summary>
    ''' Only Editable, ReadOnly, AllowAddRows and AutoPopulateColumns are read in this stub.
    ''' AllowDeleteRows, AutoSelectAllInEditor, ImmediateUpdateRowPosition, EditorShowMode,
    ''' AllowIncrementalSearch and FocusLeaveOnTab are stored with no effect, whereas DevExpress
    ''' acts on them.
    ''' </summary>
    Public Class GridOptionsBehavior
        Friend Owner As GridView
        Private _editable As Boolean = True
        Private _readOnly As Boolean
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value : If Owner IsNot Nothing Then Owner.OnColumnsChanged()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : If Owner IsNot Nothing Then Owner.OnColumnsChanged()
            End Set
        End Property
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property ImmediateUpdateRowPosition As Boolean = True
        ''' <summary>
        ''' This is a plain Integer here, while DevExpress types EditorShowMode as its
        ''' EditorShowMode enumeration.
        ''' </summary>
        Public Property EditorShowMode As Integer
        Public Property AllowIncrementalSearch As Boolean
        Public Property FocusLeaveOnTab As Boolean
    End Class

    Public Class GridOptionsSelection
        Friend Owner As GridView
        Private _multiSelect As Boolean
        Public Property MultiSelect As Boolean
            Get
                Return _multiSelect
            End Get
            Set(value As Boolean)
                _multiSelect = value : If Owner IsNot Nothing Then Owner.OnColumnsChanged()
            End Set
        End Property
        ''' <summary>
        ''' MultiSelectMode is never read, and the DataGridView's own selection mode is left
        ''' unchanged, so CellSelect and CheckBoxRowSelect do not give the cell selection or
        ''' check-box column that DevExpress shows for them. The EnableAppearance switches and
        ''' InvertSelection below are likewise only stored.
        ''' </summary>
        Public Property MultiSelectMode As GridMultiSelectMode = GridMultiSelectMode.RowSelect
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property InvertSelection As Boolean
    End Class

    ''' <summary>
    ''' Only AllowColumnMoving, AllowColumnResizing and AllowSort have an effect here. AllowFilter,
    ''' AllowGroup, AllowQuickHideColumns and AllowRowSizing are stored only, though DevExpress uses
    ''' them to permit filtering, grouping, hiding columns and sizing rows.
    ''' </summary>
    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
    End Class

    ''' <summary>
    ''' Only AllowFindPanel is read, by the Ctrl+F key handler. The delay, prompt and button
    ''' settings are stored but unused, while DevExpress applies them to its find panel.
    ''' </summary>
    Public Class ColumnViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property AlwaysVisible As Boolean
        Public Property ShowCloseButton As Boolean = True
        Public Property FindDelay As Integer = 1000
        Public Property FindNullPrompt As String = ""
        Public Property ShowFindButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
    End Class

    ''' <summary>
    ''' None of these menu switches is read in this stub. DevExpress uses them to decide which
    ''' built-in menus and menu items appear.
    ''' </summary>
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowSplitItem As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>
    ''' Only PrintSelectedRowsOnly is read, by the exports and the print table. The other print
    ''' options are stored only, whereas DevExpress applies them when printing.
    ''' </summary>
    Public Class GridOptionsPrint
        Public Property PrintSelectedRowsOnly As Boolean
        Public Property AutoWidth As Boolean = True
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property UsePrintStyles As Boolean = True
        Public Property ExpandAllDetails As Boolean
        Public Property PrintDetails As Boolean
    End Class

    ''' <summary>The appearances of a view; enumerating gives each AppearanceObject.</summary>
    Public Class GridViewAppearances
        Implements IEnumerable(Of AppearanceObject)

        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject

        Private Function All() As AppearanceObject()
            Return {Row, EvenRow, OddRow, FocusedRow, FocusedCell, SelectedRow, HideSelectionRow, Empty, HeaderPanel, HorzLine, VertLine,
                    FooterPanel, GroupPanel, GroupRow, GroupFooter, Preview, TopNewRow, ViewCaption, FilterPanel}
        End Function

        Public Function GetEnumerator() As IEnumerator(Of AppearanceObject) Implements IEnumerable(Of AppearanceObject).GetEnumerator
            Return CType(All(), IEnumerable(Of AppearanceObject)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridView
        Inherits ColumnView

        Private _rowHeight As Integer = -1
        Private _columnPanelRowHeight As Integer = -1
        Private _attachedGrid As GridDataGridView
        Private _syncing As Boolean
        Private _focusedColumn As GridColumn
        Private _groupCount As Integer

        Public Sub New()
            OptionsView = New GridOptionsView With {.Owner = Me}
            OptionsBehavior = New GridOptionsBehavior With {.Owner = Me}
            OptionsSelection = New GridOptionsSelection With {.Owner = Me}
            OptionsCustomization = New GridOptionsCustomization()
            OptionsDetail = New GridOptionsDetail()
            OptionsFind = New ColumnViewOptionsFind()
            OptionsMenu = New GridOptionsMenu()
            OptionsPrint = New GridOptionsPrint()
            OptionsLayout = New OptionsLayoutBase()
            Appearance = New GridViewAppearances()
            AppearancePrint = New GridViewAppearances()
            For Each a In {Appearance.Row, Appearance.HeaderPanel, Appearance.Empty, Appearance.HorzLine}
                AddHandler a.Changed, Sub() OnColumnsChanged()
            Next
        End Sub

        Public Sub New(grid As GridControl)
            Me.New()
            GridControl = grid
        End Sub

        Protected Overrides ReadOnly Property ViewName As String
            Get
                Return "GridView"
            End Get
        End Property

        Public ReadOnly Property OptionsView As GridOptionsView
        Public ReadOnly Property OptionsBehavior As GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As GridOptionsDetail
        Public ReadOnly Property OptionsFind As ColumnViewOptionsFind
        Public ReadOnly Property OptionsMenu As GridOptionsMenu
        Public ReadOnly Property OptionsPrint As GridOptionsPrint
        Public ReadOnly Property OptionsLayout As OptionsLayoutBase
        Public ReadOnly Property Appearance As GridViewAppearances
        Public ReadOnly Property AppearancePrint As GridViewAppearances
        ''' <summary>
        ''' FocusRectStyle, Images, GroupPanelText, LevelIndent, IndicatorWidth and both scroll
        ''' visibilities are stored but never read here. In DevExpress they change how the view is
        ''' drawn and scrolled.
        ''' </summary>
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.Default
        Public Property Images As Object
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property GroupPanelText As String = ""
        Public Property ViewCaption As String = ""
        Public Property LevelIndent As Integer = -1
        Public Property IndicatorWidth As Integer = -1
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto

        Protected Overrides ReadOnly Property AutoPopulateColumns As Boolean
            Get
                Return OptionsBehavior.AutoPopulateColumns
            End Get
        End Property

        Public Property RowHeight As Integer
            Get
                Return _rowHeight
            End Get
            Set(value As Integer)
                _rowHeight = value : OnColumnsChanged()
            End Set
        End Property

        Public Property ColumnPanelRowHeight As Integer
            Get
                Return _columnPanelRowHeight
            End Get
            Set(value As Integer)
                _columnPanelRowHeight = value : OnColumnsChanged()
            End Set
        End Property

        ''' <summary>The number of grouped columns (rows are shown ungrouped).</summary>
        Public Property GroupCount As Integer
            Get
                Return _groupCount
            End Get
            Set(value As Integer)
                _groupCount = Math.Max(0, value)
            End Set
        End Property

        Public Property TopRowIndex As Integer
            Get
                If _attachedGrid Is Nothing Then Return 0
                Try
                    Return Math.Max(0, _attachedGrid.FirstDisplayedScrollingRowIndex)
                Catch ex As Exception
                    Return 0
                End Try
            End Get
            Set(value As Integer)
                If _attachedGrid Is Nothing OrElse Not IsValidRowHandle(value) Then Return
                Try
                    _attachedGrid.FirstDisplayedScrollingRowIndex = value
                Catch ex As Exception
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Any valid row handle counts as Visible here, even when the row is scrolled out of view,
        ''' and Partially is never returned. DevExpress reports whether the row is actually on
        ''' screen.
        ''' </summary>
        Public Function IsRowVisible(rowHandle As Integer) As RowVisibleState
            Return If(IsValidRowHandle(rowHandle), RowVisibleState.Visible, RowVisibleState.Hidden)
        End Function

        Public Sub MakeRowVisible(rowHandle As Integer)
            If _attachedGrid Is Nothing OrElse Not IsValidRowHandle(rowHandle) Then Return
            Try
                If Not _attachedGrid.Rows(rowHandle).Displayed Then _attachedGrid.FirstDisplayedScrollingRowIndex = rowHandle
            Catch ex As Exception
            End Try
        End Sub

        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        ''' <summary>
        ''' Like GroupLevelStyle, GroupRowCollapsing and GroupRowExpanding, this event is never
        ''' raised, because the stub shows no group rows. DevExpress raises these events for grouped
        ''' views.
        ''' </summary>
        Public Event CustomDrawGroupRow As RowObjectCustomDrawEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event RowCellClick As RowCellClickEventHandler
        ''' <summary>
        ''' This event is never raised, and OptionsView.AllowCellMerge has no effect. DevExpress
        ''' raises CellMerge to decide whether neighbouring cells merge when AllowCellMerge is on.
        ''' </summary>
        Public Event CellMerge As CellMergeEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event GroupLevelStyle As GroupLevelStyleEventHandler
        Public Event GroupRowCollapsing As RowAllowEventHandler
        Public Event GroupRowExpanding As RowAllowEventHandler
        Public Event ColumnWidthChanged As ColumnEventHandler
        Public Event TopRowChanged As EventHandler

        ' ---- attaching to the grid's DataGridView ----

        Friend Overrides Sub Attach()
            Dim g = If(GridControl IsNot Nothing, GridControl.Grid, Nothing)
            If g Is _attachedGrid Then Return
            Detach()
            _attachedGrid = g
            If g Is Nothing Then Return
            AddHandler g.CellValueNeeded, AddressOf Grid_CellValueNeeded
            AddHandler g.CellValuePushed, AddressOf Grid_CellValuePushed
            AddHandler g.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler g.CellPainting, AddressOf Grid_CellPainting
            AddHandler g.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler g.SelectionChanged, AddressOf Grid_SelectionChanged
            AddHandler g.ColumnHeaderMouseClick, AddressOf Grid_ColumnHeaderMouseClick
            AddHandler g.ColumnWidthChanged, AddressOf Grid_ColumnWidthChanged
            AddHandler g.ColumnDisplayIndexChanged, AddressOf Grid_ColumnDisplayIndexChanged
            AddHandler g.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler g.CellEndEdit, AddressOf Grid_CellEndEdit
            AddHandler g.CurrentCellDirtyStateChanged, AddressOf Grid_CurrentCellDirtyStateChanged
            AddHandler g.DataError, AddressOf Grid_DataError
            AddHandler g.RowValidating, AddressOf Grid_RowValidating
            AddHandler g.CellMouseClick, AddressOf Grid_CellMouseClick
            AddHandler g.MouseDown, AddressOf Grid_MouseDown
            AddHandler g.MouseUp, AddressOf Grid_MouseUp
            AddHandler g.MouseMove, AddressOf Grid_MouseMove
            AddHandler g.MouseWheel, AddressOf Grid_MouseWheel
            AddHandler g.MouseClick, AddressOf Grid_MouseClick
            AddHandler g.MouseDoubleClick, AddressOf Grid_MouseDoubleClick
            AddHandler g.KeyDown, AddressOf Grid_KeyDown
            AddHandler g.KeyUp, AddressOf Grid_KeyUp
            AddHandler g.KeyPress, AddressOf Grid_KeyPress
            AddHandler g.Scroll, AddressOf Grid_Scroll
            AddHandler g.Enter, AddressOf Grid_Enter
            AddHandler g.Leave, AddressOf Grid_Leave
            BuildGridColumns()
        End Sub

        Friend Overrides Sub Detach()
            Dim g = _attachedGrid
            If g Is Nothing Then Return
            RemoveHandler g.CellValueNeeded, AddressOf Grid_CellValueNeeded
            RemoveHandler g.CellValuePushed, AddressOf Grid_CellValuePushed
            RemoveHandler g.CellFormatting, AddressOf Grid_CellFormatting
            RemoveHandler g.CellPainting, AddressOf Grid_CellPainting
            RemoveHandler g.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            RemoveHandler g.SelectionChanged, AddressOf Grid_SelectionChanged
            RemoveHandler g.ColumnHeaderMouseClick, AddressOf Grid_ColumnHeaderMouseClick
            RemoveHandler g.ColumnWidthChanged, AddressOf Grid_ColumnWidthChanged
            RemoveHandler g.ColumnDisplayIndexChanged, AddressOf Grid_ColumnDisplayIndexChanged
            RemoveHandler g.CellBeginEdit, AddressOf Grid_CellBeginEdit
            RemoveHandler g.CellEndEdit, AddressOf Grid_CellEndEdit
            RemoveHandler g.CurrentCellDirtyStateChanged, AddressOf Grid_CurrentCellDirtyStateChanged
            RemoveHandler g.DataError, AddressOf Grid_DataError
            RemoveHandler g.RowValidating, AddressOf Grid_RowValidating
            RemoveHandler g.CellMouseClick, AddressOf Grid_CellMouseClick
            RemoveHandler g.MouseDown, AddressOf Grid_MouseDown
            RemoveHandler g.MouseUp, AddressOf Grid_MouseUp
            RemoveHandler g.MouseMove, AddressOf Grid_MouseMove
            RemoveHandler g.MouseWheel, AddressOf Grid_MouseWheel
            RemoveHandler g.MouseClick, AddressOf Grid_MouseClick
            RemoveHandler g.MouseDoubleClick, AddressOf Grid_MouseDoubleClick
            RemoveHandler g.KeyDown, AddressOf Grid_KeyDown
            RemoveHandler g.KeyUp, AddressOf Grid_KeyUp
            RemoveHandler g.KeyPress, AddressOf Grid_KeyPress
            RemoveHandler g.Scroll, AddressOf Grid_Scroll
            RemoveHandler g.Enter, AddressOf Grid_Enter
            RemoveHandler g.Leave, AddressOf Grid_Leave
            _attachedGrid = Nothing
        End Sub

        Private ReadOnly Property Shown As Boolean
            Get
                Return _attachedGrid IsNot Nothing AndAlso GridControl IsNot Nothing AndAlso GridControl.MainView Is Me
            End Get
        End Property

        Friend Overrides Sub OnColumnsLayoutChanged()
            If Shown Then BuildGridColumns()
        End Sub

        ''' <summary>Makes the DataGridView's columns from the visible GridColumns and applies the view options.</summary>
        Private Sub BuildGridColumns()
            Dim g = _attachedGrid
            If g Is Nothing OrElse GridControl.MainView IsNot Me Then Return
            _syncing = True
            Try
                Dim focusCol = FocusedColumn
                Dim editable = OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
                g.ReadOnly = Not editable
                g.MultiSelect = OptionsSelection.MultiSelect
                g.RowHeadersVisible = OptionsView.ShowIndicator
                g.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
                g.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
                g.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
                If _rowHeight > 0 Then g.RowTemplate.Height = _rowHeight
                If _columnPanelRowHeight > 0 Then
                    g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                    g.ColumnHeadersHeight = _columnPanelRowHeight
                End If
                If Not Appearance.Empty.BackColor.IsEmpty Then g.BackgroundColor = Opaque(Appearance.Empty.BackColor)
                If Not Appearance.HorzLine.BorderColor.IsEmpty Then g.GridColor = Appearance.HorzLine.BorderColor
                g.DefaultCellStyle.Font = Appearance.Row.Font
                g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
                g.ColumnHeadersDefaultCellStyle.WrapMode = If(Appearance.HeaderPanel.TextOptions.WordWrap = WordWrap.Wrap, DataGridViewTriState.True, DataGridViewTriState.False)
                g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                Dim wanted = VisibleColumnsInternal()
                Dim same = wanted.Count = g.Columns.Count
                If same Then
                    For i = 0 To wanted.Count - 1
                        Dim dc = g.Columns(i)
                        If dc.Tag IsNot wanted(i) OrElse (TypeOf dc Is DataGridViewCheckBoxColumn) <> ShowsCheckBox(wanted(i)) OrElse (TypeOf dc Is DataGridViewComboBoxColumn) <> (TypeOf wanted(i).ColumnEdit Is XtraEditors.Repository.RepositoryItemImageComboBox) Then same = False : Exit For
                    Next
                End If
                If same Then
                    For i = 0 To wanted.Count - 1
                        ApplyColumn(g.Columns(i), wanted(i), editable)
                    Next
                Else
                    ' Rows go first: a DataGridView adds a cell to every row for each column added.
                    g.Rows.Clear()
                    g.Columns.Clear()
                    For Each c In wanted
                        Dim dc As DataGridViewColumn
                        If ShowsCheckBox(c) Then
                            dc = New DataGridViewCheckBoxColumn() With {.ThreeState = c.ColumnType IsNot GetType(Boolean)}
                        ElseIf TypeOf c.ColumnEdit Is XtraEditors.Repository.RepositoryItemImageComboBox Then
                            dc = New DataGridViewComboBoxColumn() With {.CellTemplate = New ImageComboCell()}
                        Else
                            dc = New DataGridViewTextBoxColumn()
                            Dim t = If(Nullable.GetUnderlyingType(c.ColumnType), c.ColumnType)
                            If t IsNot GetType(Object) Then dc.ValueType = t
                        End If
                        dc.Tag = c
                        dc.SortMode = DataGridViewColumnSortMode.Programmatic
                        ApplyColumn(dc, c, editable)
                        g.Columns.Add(dc)
                    Next
                    For Each dc As DataGridViewColumn In g.Columns
                        Dim c = CType(dc.Tag, GridColumn)
                        If c.Fixed = FixedStyle.Right Then dc.DisplayIndex = g.Columns.Count - 1
                    Next
                End If
                If g.RowCount <> GridRowCount Then SetGridRowCount()
                If focusCol IsNot Nothing Then _focusedColumn = focusCol
                MoveGridFocus(FocusedRowHandle)
                UpdateFooter()
            Finally
                _syncing = False
            End Try
            g.Invalidate()
        End Sub

        Private Shared Function ShowsCheckBox(c As GridColumn) As Boolean
            Dim t = If(Nullable.GetUnderlyingType(c.ColumnType), c.ColumnType)
            Return TypeOf c.ColumnEdit Is XtraEditors.Repository.RepositoryItemCheckEdit OrElse (c.ColumnEdit Is Nothing AndAlso t Is GetType(Boolean))
        End Function

        ''' <summary>Copies a GridColumn's caption, width, edit and alignment settings to its DataGridView column.</summary>
        Private Sub ApplyColumn(dc As DataGridViewColumn, c As GridColumn, editable As Boolean)
            dc.Name = If(String.IsNullOrEmpty(c.Name), c.FieldName, c.Name)
            dc.HeaderText = If(c.OptionsColumn.ShowCaption, c.GetCaption(), "")
            dc.ToolTipText = c.ToolTip
            dc.MinimumWidth = Math.Max(2, c.MinWidth)
            Dim w = If(c.MaxWidth > 0, Math.Min(c.Width, c.MaxWidth), c.Width)
            If dc.Width <> w Then dc.Width = w
            dc.FillWeight = Math.Max(1, c.Width)
            dc.Resizable = If(c.OptionsColumn.AllowSize AndAlso Not c.OptionsColumn.FixedWidth, DataGridViewTriState.True, DataGridViewTriState.False)
            If c.OptionsColumn.FixedWidth Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            Dim pd = FindProperty(c.FieldName)
            dc.ReadOnly = Not editable OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse pd Is Nothing OrElse pd.IsReadOnly
            dc.Frozen = c.Fixed = FixedStyle.Left
            Select Case c.AppearanceCell.TextOptions.HAlignment
                Case HorzAlignment.Far : dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Center : dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Near : dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End Select
            Select Case c.AppearanceHeader.TextOptions.HAlignment
                Case HorzAlignment.Far : dc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Center : dc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            End Select
            If c.AppearanceHeader.Options.UseFont Then dc.HeaderCell.Style.Font = c.AppearanceHeader.Font
            If c.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap Then dc.HeaderCell.Style.WrapMode = DataGridViewTriState.True
            dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
        End Sub

        Friend Overrides Sub OnRowsRebuilt()
            If Not Shown Then Return
            _syncing = True
            Try
                SetGridRowCount()
                For Each dc As DataGridViewColumn In _attachedGrid.Columns
                    Dim c = CType(dc.Tag, GridColumn)
                    dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
                Next
            Finally
                _syncing = False
            End Try
            UpdateFooter()
            _attachedGrid.Invalidate()
        End Sub

        ''' <summary>Gives the DataGridView one row per shown row (it needs columns for that).</summary>
        Private Sub SetGridRowCount()
            Dim g = _attachedGrid
            If g.Columns.Count = 0 Then
                If g.RowCount > 0 Then g.Rows.Clear()
                Return
            End If
            g.Rows.Clear()
            If GridRowCount > 0 Then g.RowCount = GridRowCount
        End Sub

        ''' <summary>Whether an empty row for new items is shown below the rows.</summary>
        Private ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False AndAlso
                    OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso CanAddNew
            End Get
        End Property

        Private ReadOnly Property GridRowCount As Integer
            Get
                Return Rows.Count + If(ShowsNewItemRow, 1, 0)
            End Get
        End Property

        ''' <summary>The row handle of a DataGridView row (the new-item row has NewItemRowHandle).</summary>
        Private Function RowHandleOf(gridRow As Integer) As Integer
            If gridRow = Rows.Count AndAlso ShowsNewItemRow Then Return NewItemRowHandle
            Return gridRow
        End Function

        Friend Overrides Sub RefreshRowsDisplay()
            If Shown Then
                _attachedGrid.Invalidate()
                UpdateFooter()
            End If
        End Sub

        Public Overrides Sub LayoutChanged()
            OnColumnsChanged()
        End Sub

        Friend Overrides Sub MoveGridFocus(rowHandle As Integer)
            If Not Shown Then Return
            Dim g = _attachedGrid
            Dim was = _syncing
            _syncing = True
            Try
                If Not IsValidRowHandle(rowHandle) OrElse g.Columns.Count = 0 OrElse rowHandle >= g.RowCount Then Return
                Dim colIndex = 0
                If _focusedColumn IsNot Nothing Then
                    For Each dc As DataGridViewColumn In g.Columns
                        If dc.Tag Is _focusedColumn Then colIndex = dc.Index
                    Next
                ElseIf g.CurrentCell IsNot Nothing Then
                    colIndex = g.CurrentCell.ColumnIndex
                End If
                If g.CurrentCell Is Nothing OrElse g.CurrentCell.RowIndex <> rowHandle OrElse g.CurrentCell.ColumnIndex <> colIndex Then
                    g.CurrentCell = g.Rows(rowHandle).Cells(colIndex)
                End If
                If Not OptionsSelection.MultiSelect Then
                    g.ClearSelection()
                    g.Rows(rowHandle).Selected = True
                End If
            Catch ex As Exception
            Finally
                _syncing = was
            End Try
        End Sub

        Public Overrides Property FocusedColumn As GridColumn
            Get
                If Shown AndAlso _attachedGrid.CurrentCell IsNot Nothing Then
                    Return TryCast(_attachedGrid.Columns(_attachedGrid.CurrentCell.ColumnIndex).Tag, GridColumn)
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                Dim prev = FocusedColumn
                _focusedColumn = value
                MoveGridFocus(FocusedRowHandle)
                If prev IsNot value Then RaiseFocusedColumnChanged(prev, value)
            End Set
        End Property

        Friend Overrides ReadOnly Property MultiSelectOn As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        Friend Overrides Function SelectedHandles() As List(Of Integer)
            Dim result As New List(Of Integer)
            If Not Shown Then
                If IsValidRowHandle(FocusedRowHandle) Then result.Add(FocusedRowHandle)
                Return result
            End If
            For Each r As DataGridViewRow In _attachedGrid.SelectedRows
                If r.Index >= 0 AndAlso r.Index < Rows.Count Then result.Add(r.Index)
            Next
            If result.Count = 0 AndAlso Not OptionsSelection.MultiSelect AndAlso IsValidRowHandle(FocusedRowHandle) Then result.Add(FocusedRowHandle)
            Return result
        End Function

        Friend Overrides Sub SetRowSelected(rowHandle As Integer, selected As Boolean)
            If Not Shown OrElse rowHandle >= _attachedGrid.RowCount Then Return
            Dim was = _syncing
            _syncing = True
            Try
                _attachedGrid.Rows(rowHandle).Selected = selected
            Catch ex As Exception
            Finally
                _syncing = was
            End Try
        End Sub

        ' ---- DataGridView events ----

        Private Function ColumnAt(index As Integer) As GridColumn
            If _attachedGrid Is Nothing OrElse index < 0 OrElse index >= _attachedGrid.Columns.Count Then Return Nothing
            Return TryCast(_attachedGrid.Columns(index).Tag, GridColumn)
        End Function

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            Dim v = GetRowCellValue(e.RowIndex, c)
            If TypeOf _attachedGrid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso v IsNot Nothing AndAlso Not TypeOf v Is Boolean Then
                Dim ri = TryCast(c.ColumnEdit, XtraEditors.Repository.RepositoryItemCheckEdit)
                v = If(ri IsNot Nothing, CObj(Object.Equals(v, ri.ValueChecked) OrElse (v IsNot Nothing AndAlso ri.ValueChecked IsNot Nothing AndAlso v.ToString() = ri.ValueChecked.ToString())), GridCriteria.ToBool(v))
            End If
            e.Value = v
        End Sub

        Private Sub Grid_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            If RowHandleOf(e.RowIndex) = NewItemRowHandle Then
                ' A value typed into the new-item row makes a new item; the row then shows it and a new empty row follows.
                If AddNewListItem() <> e.RowIndex Then Return
                _syncing = True
                Try
                    _attachedGrid.RowCount = GridRowCount
                Finally
                    _syncing = False
                End Try
            End If
            If Not IsValidRowHandle(e.RowIndex) Then Return
            Dim errorText As String = Nothing
            Dim value = RaiseValidatingEditor(e.Value, errorText)
            If errorText IsNot Nothing Then
                If errorText <> "" Then MessageBox.Show(errorText, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            Dim ri = TryCast(c.ColumnEdit, XtraEditors.Repository.RepositoryItemCheckEdit)
            If ri IsNot Nothing AndAlso TypeOf value Is Boolean Then value = If(CBool(value), ri.ValueChecked, ri.ValueUnchecked)
            RaiseCellValueChanging(e.RowIndex, c, value)
            Try
                SetRowCellValue(e.RowIndex, c, value)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Private Sub Grid_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs)
            If _attachedGrid.IsCurrentCellDirty AndAlso TypeOf _attachedGrid.CurrentCell Is DataGridViewCheckBoxCell Then
                _attachedGrid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub Grid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            If Not RaiseShowingEditor() Then e.Cancel = True
        End Sub

        Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            RaiseHiddenEditor()
        End Sub

        Private Sub Grid_RowValidating(sender As Object, e As DataGridViewCellCancelEventArgs)
            If _syncing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            If _attachedGrid.IsCurrentRowDirty OrElse _editedRow = e.RowIndex Then
                _editedRow = -1
                If Not RaiseValidateRow(e.RowIndex) Then e.Cancel = True
            End If
        End Sub

        Private _editedRow As Integer = -1

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            Dim h = e.RowIndex
            If c Is Nothing OrElse Not IsValidRowHandle(h) Then Return
            If Not TypeOf _attachedGrid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim item = EditorFor(h, c)
                Dim value = GetRowCellValue(h, c)
                Dim text = GetDisplayText(h, c, value, GetDataSourceRowIndex(h))
                If item IsNot c.ColumnEdit AndAlso item IsNot Nothing Then text = FormatValue(c, value, item)
                e.Value = text
                e.FormattingApplied = True
            End If
            Dim style = e.CellStyle
            Dim app As New AppearanceObject()
            app.Font = If(Appearance.Row.Options.UseFont, Appearance.Row.Font, If(style.Font, _attachedGrid.Font))
            If OptionsView.EnableAppearanceOddRow AndAlso h Mod 2 = 1 AndAlso Not Appearance.OddRow.BackColor.IsEmpty Then app.BackColor = Appearance.OddRow.BackColor
            If OptionsView.EnableAppearanceEvenRow AndAlso h Mod 2 = 0 AndAlso Not Appearance.EvenRow.BackColor.IsEmpty Then app.BackColor = Appearance.EvenRow.BackColor
            If c.AppearanceCell.Options.UseBackColor OrElse Not c.AppearanceCell.BackColor.IsEmpty Then
                If Not c.AppearanceCell.BackColor.IsEmpty Then app.BackColor = c.AppearanceCell.BackColor
            End If
            If Not c.AppearanceCell.ForeColor.IsEmpty Then app.ForeColor = c.AppearanceCell.ForeColor
            If c.AppearanceCell.Options.UseFont Then app.Font = c.AppearanceCell.Font
            Dim rowItem = GetRow(h)
            Dim highPriority As New List(Of StyleFormatCondition)
            For Each fc In FormatConditions
                If fc.Fits(Me, rowItem, c) Then
                    If fc.Appearance.Options.HighPriority Then highPriority.Add(fc) Else fc.ApplyTo(app)
                End If
            Next
            Dim rs As New RowStyleEventArgs(h, app)
            RaiseEvent RowStyle(Me, rs)
            Dim rcs As New RowCellStyleEventArgs(h, c, GetRowCellValue(h, c), app)
            RaiseEvent RowCellStyle(Me, rcs)
            For Each fc In highPriority
                fc.ApplyTo(app)
            Next
            If Not app.BackColor.IsEmpty Then style.BackColor = Opaque(app.BackColor)
            If Not app.ForeColor.IsEmpty Then style.ForeColor = app.ForeColor
            If app.Font IsNot Nothing Then style.Font = app.Font
            Dim selBack = If(h = FocusedRowHandle, Appearance.FocusedRow.BackColor, Appearance.SelectedRow.BackColor)
            If Not selBack.IsEmpty Then
                style.SelectionBackColor = Opaque(selBack)
                style.SelectionForeColor = If(Appearance.FocusedRow.ForeColor.IsEmpty, style.ForeColor, Appearance.FocusedRow.ForeColor)
            End If
            If rs.HighPriority AndAlso Not app.BackColor.IsEmpty Then style.SelectionBackColor = Opaque(app.BackColor)
            If h = FocusedRowHandle AndAlso Appearance.FocusedRow.Options.UseFont Then style.Font = Appearance.FocusedRow.Font
            Dim err = GetColumnError(c)
            If err <> "" AndAlso h = FocusedRowHandle Then _attachedGrid.Rows(h).Cells(e.ColumnIndex).ErrorText = err
        End Sub

        ''' <summary>The in-place editor for a cell: the CustomRowCellEdit choice, else the column's ColumnEdit.</summary>
        Private Function EditorFor(rowHandle As Integer, c As GridColumn) As XtraEditors.Repository.RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, c, GetRowCellValue(rowHandle, c), c.ColumnEdit)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function

        Private Shared Function Opaque(c As Color) As Color
            If c.A = 255 OrElse c.IsEmpty Then Return c
            Dim a = c.A / 255.0
            Return Color.FromArgb(255, CInt(c.R * a + 255 * (1 - a)), CInt(c.G * a + 255 * (1 - a)), CInt(c.B * a + 255 * (1 - a)))
        End Function

        Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse Not IsValidRowHandle(e.RowIndex) Then Return
            Dim app As New AppearanceObject()
            app.BackColor = If(e.State.HasFlag(DataGridViewElementStates.Selected), e.CellStyle.SelectionBackColor, e.CellStyle.BackColor)
            app.ForeColor = If(e.State.HasFlag(DataGridViewElementStates.Selected), e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor)
            app.Font = e.CellStyle.Font
            Dim value = GetRowCellValue(e.RowIndex, c)
            Dim args As New RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, app, e.RowIndex, c, value, Convert.ToString(e.FormattedValue))
            RaiseEvent CustomDrawCell(Me, args)
            If args.Handled Then
                e.Handled = True
                Return
            End If
            Dim img = CellImage(c, value)
            If img IsNot Nothing Then
                e.PaintBackground(e.ClipBounds, e.State.HasFlag(DataGridViewElementStates.Selected))
                Dim y = e.CellBounds.Y + (e.CellBounds.Height - img.Height) \ 2
                Dim imageOnly = TypeOf c.ColumnEdit Is XtraEditors.Repository.RepositoryItemImageComboBox AndAlso CType(c.ColumnEdit, XtraEditors.Repository.RepositoryItemImageComboBox).GlyphAlignment = HorzAlignment.Center
                Dim x = If(imageOnly, e.CellBounds.X + (e.CellBounds.Width - img.Width) \ 2, e.CellBounds.X + 2)
                e.Graphics.DrawImage(img, x, y, img.Width, img.Height)
                If Not imageOnly Then
                    Dim r = New Rectangle(e.CellBounds.X + img.Width + 4, e.CellBounds.Y, e.CellBounds.Width - img.Width - 4, e.CellBounds.Height)
                    TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font, r, app.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                End If
                e.Paint(e.ClipBounds, DataGridViewPaintParts.Border)
                e.Handled = True
            End If
        End Sub

        ''' <summary>The image an image combo (ColumnEdit) shows for the value, or an image value itself.</summary>
        Private Function CellImage(c As GridColumn, value As Object) As Image
            If TypeOf value Is Image Then Return CType(value, Image)
            Dim ri = TryCast(c.ColumnEdit, XtraEditors.Repository.RepositoryItemImageComboBox)
            If ri Is Nothing Then Return Nothing
            For Each it As XtraEditors.Controls.ImageComboBoxItem In ri.Items
                If Object.Equals(it.Value, value) OrElse (it.Value IsNot Nothing AndAlso value IsNot Nothing AndAlso it.Value.ToString() = value.ToString()) Then
                    If it.ImageIndex < 0 Then Return Nothing
                    Return ImageFrom(ri.SmallImages, it.ImageIndex)
                End If
            Next
            Return Nothing
        End Function

        Private Shared Function ImageFrom(images As Object, index As Integer) As Image
            If images Is Nothing OrElse index < 0 Then Return Nothing
            Try
                If TypeOf images Is ImageList Then
                    Dim il = CType(images, ImageList)
                    Return If(index < il.Images.Count, il.Images(index), Nothing)
                End If
                If TypeOf images Is ImageCollection Then
                    Dim ic = CType(images, ImageCollection)
                    Return If(index < ic.Images.Count, ic.Images(index), Nothing)
                End If
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing OrElse _attachedGrid.CurrentCell Is Nothing Then Return
            Dim prevCol = _focusedColumn
            _focusedColumn = ColumnAt(_attachedGrid.CurrentCell.ColumnIndex)
            Dim h = RowHandleOf(_attachedGrid.CurrentCell.RowIndex)
            If h <> FocusedRowHandle Then SetFocusedRowCore(h, False)
            If prevCol IsNot _focusedColumn Then RaiseFocusedColumnChanged(prevCol, _focusedColumn)
            _attachedGrid.Invalidate()
        End Sub

        Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs)
            If _syncing Then Return
            OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Refresh, InvalidRowHandle))
        End Sub

        Private Sub Grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse Not OptionsCustomization.AllowSort OrElse c.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            Dim newOrder = If(c.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            BeginSort()
            Try
                ' Holding Ctrl or Shift keeps the other columns' sorting and toggles this column's
                ' order, so Ctrl+click never clears a column's sorting. In DevExpress, Ctrl+click
                ' clears it and Shift+click adds a sort column.
                If (Control.ModifierKeys And Keys.Control) = 0 AndAlso (Control.ModifierKeys And Keys.Shift) = 0 Then
                    For Each o In Columns
                        If o IsNot c Then o.SortOrder = ColumnSortOrder.None
                    Next
                End If
                c.SortOrder = newOrder
            Finally
                EndSort()
            End Try
        End Sub

        Private Sub Grid_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            Dim c = TryCast(e.Column.Tag, GridColumn)
            If c Is Nothing Then Return
            _syncing = True
            Try
                c.Width = e.Column.Width
            Finally
                _syncing = False
            End Try
            RaiseEvent ColumnWidthChanged(Me, New ColumnEventArgs(c))
        End Sub

        Private Sub Grid_ColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            _syncing = True
            Try
                For Each dc As DataGridViewColumn In _attachedGrid.Columns
                    Dim c = TryCast(dc.Tag, GridColumn)
                    If c IsNot Nothing Then c.SetVisibleIndexRaw(dc.DisplayIndex)
                Next
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function ToGridPoint(x As Integer, y As Integer) As Point
            Return New Point(x + _attachedGrid.Left, y + _attachedGrid.Top)
        End Function

        Private Function ToGridArgs(e As MouseEventArgs) As DXMouseEventArgs
            Dim p = ToGridPoint(e.X, e.Y)
            Return New DXMouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Private Sub Grid_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 Then Return
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim r = _attachedGrid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim p = ToGridPoint(r.X + e.X, r.Y + e.Y)
            ' A click on an editable cell opens its editor (a tick box ticks by itself).
            If e.Button = MouseButtons.Left AndAlso Not TypeOf _attachedGrid.CurrentCell Is DataGridViewCheckBoxCell Then _attachedGrid.BeginEdit(True)
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(e.Button, e.Clicks, p.X, p.Y, RowHandleOf(e.RowIndex), c, GetRowCellValue(e.RowIndex, c)))
        End Sub

        Private Sub Grid_MouseDown(sender As Object, e As MouseEventArgs)
            Dim args = ToGridArgs(e)
            RaiseMouseDown(args)
            If e.Button = MouseButtons.Right Then
                Dim hit = CalcHitInfo(args.Location)
                If hit.InRow AndAlso OptionsSelection.MultiSelect = False Then FocusedRowHandle = hit.RowHandle
                If hit.InRow AndAlso OptionsSelection.MultiSelect AndAlso Not IsRowSelected(hit.RowHandle) Then
                    ClearSelection()
                    FocusedRowHandle = hit.RowHandle
                    SelectRow(hit.RowHandle)
                End If
            End If
        End Sub

        Private Sub Grid_MouseUp(sender As Object, e As MouseEventArgs)
            Dim args = ToGridArgs(e)
            RaiseMouseUp(args)
            If e.Button = MouseButtons.Right AndAlso Not args.Handled Then
                Dim hit = CalcHitInfo(args.Location)
                Dim menuType = If(hit.InColumn, GridMenuType.Column, If(hit.InRow, GridMenuType.Row, GridMenuType.User))
                Dim pm As New PopupMenuShowingEventArgs(menuType, New Menu.GridViewMenu(Me), args.Location, hit)
                RaiseEvent PopupMenuShowing(Me, pm)
                If pm.Allow AndAlso pm.Menu IsNot Nothing AndAlso pm.Menu.Items.Count > 0 Then pm.Menu.Show(GridControl, args.Location)
            End If
        End Sub

        Private Sub Grid_MouseMove(sender As Object, e As MouseEventArgs)
            RaiseMouseMove(ToGridArgs(e))
        End Sub

        Private Sub Grid_MouseWheel(sender As Object, e As MouseEventArgs)
            RaiseMouseWheel(ToGridArgs(e))
        End Sub

        Private Sub Grid_MouseClick(sender As Object, e As MouseEventArgs)
            RaiseClick(ToGridArgs(e))
        End Sub

        Private Sub Grid_MouseDoubleClick(sender As Object, e As MouseEventArgs)
            RaiseDoubleClick(ToGridArgs(e))
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseKeyDown(e)
            If Not e.Handled AndAlso e.Control AndAlso e.KeyCode = Keys.F AndAlso OptionsFind.AllowFindPanel Then
                ShowFindPanel()
                e.Handled = True
            End If
        End Sub

        Private Sub Grid_KeyUp(sender As Object, e As KeyEventArgs)
            RaiseKeyUp(e)
        End Sub

        Private Sub Grid_KeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseKeyPress(e)
        End Sub

        Private Sub Grid_Scroll(sender As Object, e As ScrollEventArgs)
            If e.ScrollOrientation = ScrollOrientation.VerticalScroll Then RaiseEvent TopRowChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Grid_Enter(sender As Object, e As EventArgs)
            RaiseGotFocus()
        End Sub

        Private Sub Grid_Leave(sender As Object, e As EventArgs)
            RaiseLostFocus()
        End Sub

        ' ---- hit test ----

        ''' <summary>What lies at a point given in the GridControl's client coordinates.</summary>
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim info As New GridHitInfo() With {.HitPoint = pt, .View = Me}
            If Not Shown Then Return info
            Dim p = New Point(pt.X - _attachedGrid.Left, pt.Y - _attachedGrid.Top)
            If p.X < 0 OrElse p.Y < 0 OrElse p.X >= _attachedGrid.Width OrElse p.Y >= _attachedGrid.Height Then Return info
            Dim ht = _attachedGrid.HitTest(p.X, p.Y)
            Select Case ht.Type
                Case DataGridViewHitTestType.Cell
                    info.RowHandle = RowHandleOf(ht.RowIndex)
                    info.Column = ColumnAt(ht.ColumnIndex)
                    info.HitTest = GridHitTest.RowCell
                Case DataGridViewHitTestType.ColumnHeader
                    info.Column = ColumnAt(ht.ColumnIndex)
                    info.HitTest = GridHitTest.Column
                Case DataGridViewHitTestType.RowHeader
                    info.RowHandle = ht.RowIndex
                    info.HitTest = GridHitTest.RowIndicator
                Case DataGridViewHitTestType.TopLeftHeader
                    info.HitTest = GridHitTest.ColumnButton
                Case Else
                    info.HitTest = GridHitTest.EmptyRow
            End Select
            Return info
        End Function

        Public Function CalcHitInfo(x As Integer, y As Integer) As GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function

        ' ---- editing ----

        Public Overrides Function PostEditor() As Boolean
            If Not Shown OrElse Not _attachedGrid.IsCurrentCellInEditMode Then Return True
            If _attachedGrid.CurrentCell IsNot Nothing Then _editedRow = _attachedGrid.CurrentCell.RowIndex
            Return _attachedGrid.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function

        Public Overrides Sub CloseEditor()
            If Not Shown Then Return
            PostEditor()
            If _attachedGrid.IsCurrentCellInEditMode Then _attachedGrid.EndEdit()
        End Sub

        Public Overrides Sub ShowEditor()
            If Shown Then _attachedGrid.BeginEdit(True)
        End Sub

        Public Overrides Sub HideEditor()
            If Shown Then _attachedGrid.CancelEdit()
        End Sub

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return Shown AndAlso _attachedGrid.IsCurrentCellInEditMode
            End Get
        End Property

        ' ---- best fit ----

        Public Sub BestFitColumns()
            BestFitColumns(False)
        End Sub

        ''' <summary>
        ''' applyAutoWidth is never read. Without a GridViewInfo, every non-fixed column gets a
        ''' fixed 75 pixels, bounded by MaxWidth and MinWidth, whereas DevExpress measures the
        ''' contents.
        ''' </summary>
        Public Sub BestFitColumns(applyAutoWidth As Boolean)
            Dim info = TryCast(ViewInfo, GridViewInfo)
            For Each c In VisibleColumnsInternal()
                If c.OptionsColumn.FixedWidth Then Continue For
                Dim w = If(info IsNot Nothing, info.CalcColumnBestWidth(c), 75)
                If c.MaxWidth > 0 Then w = Math.Min(w, c.MaxWidth)
                c.Width = Math.Max(w, c.MinWidth)
            Next
        End Sub

        Friend Overrides Sub BestFitColumn(column As GridColumn)
            Dim info = TryCast(ViewInfo, GridViewInfo)
            If info Is Nothing Then Return
            column.Width = Math.Max(info.CalcColumnBestWidth(column), column.MinWidth)
        End Sub

        ''' <summary>The width the header and the cell texts of the first BestFitMaxRowCount rows need.</summary>
        Friend Function MeasureColumn(column As GridColumn) As Integer
            Dim font = If(Shown, _attachedGrid.Font, Control.DefaultFont)
            Dim w = TextRenderer.MeasureText(column.GetCaption(), Appearance.HeaderPanel.Font).Width + 24
            Dim max = If(BestFitMaxRowCount > 0, Math.Min(BestFitMaxRowCount, Rows.Count), Rows.Count)
            For h = 0 To max - 1
                Dim t = GetRowCellDisplayText(h, column)
                If String.IsNullOrEmpty(t) Then Continue For
                w = Math.Max(w, TextRenderer.MeasureText(t, font).Width + 10)
            Next
            If TypeOf column.ColumnEdit Is XtraEditors.Repository.RepositoryItemImageComboBox Then w += 20
            Return w
        End Function

        ' ---- footer ----

        Private Sub UpdateFooter()
            If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return
            Dim lbl = GridControl.FooterLabel
            Dim parts As New List(Of String)
            ' The summaries become one line of "caption: value" parts in the GridControl's footer
            ' label, not cells under each column as in DevExpress's footer.
            If OptionsView.ShowFooter Then
                For Each c In VisibleColumnsInternal()
                    For Each s In c.Summary
                        parts.Add(c.GetCaption() & ": " & SummaryText(s, c))
                    Next
                Next
            End If
            lbl.Text = String.Join("    ", parts)
            lbl.Visible = OptionsView.ShowFooter
        End Sub

        Private Function SummaryText(s As GridSummaryItem, c As GridColumn) As String
            Dim field = If(String.IsNullOrEmpty(s.FieldName), c.FieldName, s.FieldName)
            Dim values As New List(Of Object)
            For h = 0 To Rows.Count - 1
                values.Add(GetRowCellValue(h, field))
            Next
            Dim nums = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Not TypeOf v Is String).Select(Function(v) Convert.ToDecimal(v)).ToList()
            Dim result As Object
            Select Case s.SummaryType
                Case SummaryItemType.Sum : result = nums.Sum()
                Case SummaryItemType.Min : result = If(nums.Count = 0, CObj(Nothing), nums.Min())
                Case SummaryItemType.Max : result = If(nums.Count = 0, CObj(Nothing), nums.Max())
                Case SummaryItemType.Average : result = If(nums.Count = 0, CObj(Nothing), nums.Average())
                Case SummaryItemType.Count : result = values.Count
                Case Else : Return ""
            End Select
            If result Is Nothing Then Return ""
            Dim fmt = If(String.IsNullOrEmpty(s.DisplayFormat), "{0}", s.DisplayFormat)
            Try
                Return String.Format(CultureInfo.CurrentCulture, fmt, result)
            Catch ex As FormatException
                Return Convert.ToString(result)
            End Try
        End Function

        ' ---- layout ----

        ''' <summary>Writes the columns' order, visibility, width and sorting as XML.</summary>
        Public Sub SaveLayoutToStream(stream As Stream)
            SaveLayoutToStream(stream, OptionsLayout)
        End Sub

        ''' <summary>
        ''' The options argument is ignored. The XML holds only each column's name, field, visible
        ''' index, width and sort, in a format of its own. DevExpress uses the options to choose
        ''' what to save and writes its own, much fuller layout format.
        ''' </summary>
        Public Sub SaveLayoutToStream(stream As Stream, options As OptionsLayoutBase)
            Dim doc As New Xml.XmlDocument()
            Dim root = doc.CreateElement("GridViewLayout")
            doc.AppendChild(root)
            For Each c In Columns
                Dim el = doc.CreateElement("Column")
                el.SetAttribute("Name", c.Name)
                el.SetAttribute("FieldName", c.FieldName)
                el.SetAttribute("VisibleIndex", c.VisibleIndex.ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("Width", c.Width.ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("SortOrder", CInt(c.SortOrder).ToString(CultureInfo.InvariantCulture))
                el.SetAttribute("SortIndex", c.SortIndex.ToString(CultureInfo.InvariantCulture))
                root.AppendChild(el)
            Next
            Dim ws As New Xml.XmlWriterSettings() With {.CloseOutput = False, .Encoding = New Global.System.Text.UTF8Encoding(False)}
            Using w = Xml.XmlWriter.Create(stream, ws)
                doc.Save(w)
            End Using
        End Sub

        Public Sub SaveLayoutToXml(path As String)
            Using fs = File.Create(path)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        ''' <summary>Reads back what SaveLayoutToStream wrote; columns are matched by name, then by field.</summary>
        Public Sub RestoreLayoutFromStream(stream As Stream)
            RestoreLayoutFromStream(stream, OptionsLayout)
        End Sub

        ''' <summary>
        ''' The options argument is ignored here too, so restoring always applies position, width
        ''' and sort. Only a root element named GridViewLayout is read; any other document,
        ''' including a layout saved by DevExpress, leaves the columns untouched.
        ''' </summary>
        Public Sub RestoreLayoutFromStream(stream As Stream, options As OptionsLayoutBase)
            Dim doc As New Xml.XmlDocument()
            Try
                doc.Load(stream)
            Catch ex As Xml.XmlException
                Return
            End Try
            If doc.DocumentElement Is Nothing OrElse doc.DocumentElement.Name <> "GridViewLayout" Then Return
            BeginSort()
            Try
                Dim sorted As New List(Of Tuple(Of GridColumn, ColumnSortOrder, Integer))
                For Each el As Xml.XmlElement In doc.DocumentElement.SelectNodes("Column")
                    Dim c As GridColumn = Nothing
                    Dim name = el.GetAttribute("Name")
                    If name <> "" Then c = Columns.ColumnByName(name)
                    If c Is Nothing Then c = Columns.ColumnByFieldName(el.GetAttribute("FieldName"))
                    If c Is Nothing Then Continue For
                    c.SetVisibleIndexRaw(Integer.Parse(el.GetAttribute("VisibleIndex"), CultureInfo.InvariantCulture))
                    c.Width = Integer.Parse(el.GetAttribute("Width"), CultureInfo.InvariantCulture)
                    c.SortOrder = ColumnSortOrder.None
                    Dim so = CType(Integer.Parse(el.GetAttribute("SortOrder"), CultureInfo.InvariantCulture), ColumnSortOrder)
                    If so <> ColumnSortOrder.None Then sorted.Add(Tuple.Create(c, so, Integer.Parse(el.GetAttribute("SortIndex"), CultureInfo.InvariantCulture)))
                Next
                For Each s In sorted.OrderBy(Function(x) x.Item3)
                    s.Item1.SortOrder = s.Item2
                Next
                NormalizeVisibleIndexes(Nothing)
            Finally
                EndSort()
            End Try
            OnColumnsChanged()
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
            Using fs = File.OpenRead(path)
                RestoreLayoutFromStream(fs)
            End Using
        End Sub

        ' ---- export and print ----

        Private Function ExportRows() As List(Of Integer)
            If OptionsPrint.PrintSelectedRowsOnly Then Return GetSelectedRows().ToList()
            Return Enumerable.Range(0, Rows.Count).ToList()
        End Function

        ''' <summary>Writes the shown columns and rows as an Excel 2003 XML workbook (opened by Excel and LibreOffice).</summary>
        Public Sub ExportToXls(filePath As String)
            Dim cols = VisibleColumnsInternal()
            Dim sb As New Global.System.Text.StringBuilder()
            sb.AppendLine("<?xml version=""1.0"" encoding=""utf-8""?>")
            sb.AppendLine("<?mso-application progid=""Excel.Sheet""?>")
            sb.AppendLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
            sb.AppendLine("<Styles><Style ss:ID=""h""><Font ss:Bold=""1""/></Style><Style ss:ID=""d""><NumberFormat ss:Format=""Short Date""/></Style></Styles>")
            sb.AppendLine("<Worksheet ss:Name=""Sheet""><Table>")
            sb.Append("<Row>")
            For Each c In cols
                sb.Append("<Cell ss:StyleID=""h""><Data ss:Type=""String"">").Append(Security.SecurityElement.Escape(c.GetCaption())).Append("</Data></Cell>")
            Next
            sb.AppendLine("</Row>")
            For Each h In ExportRows()
                sb.Append("<Row>")
                For Each c In cols
                    Dim v = GetRowCellValue(h, c)
                    If v Is Nothing Then
                        sb.Append("<Cell/>")
                    ElseIf TypeOf v Is Date Then
                        sb.Append("<Cell ss:StyleID=""d""><Data ss:Type=""DateTime"">").Append(CDate(v).ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)).Append("</Data></Cell>")
                    ElseIf (TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte) AndAlso c.ColumnEdit Is Nothing Then
                        sb.Append("<Cell><Data ss:Type=""Number"">").Append(Convert.ToString(v, CultureInfo.InvariantCulture)).Append("</Data></Cell>")
                    Else
                        sb.Append("<Cell><Data ss:Type=""String"">").Append(Security.SecurityElement.Escape(GetDisplayText(h, c, v))).Append("</Data></Cell>")
                    End If
                Next
                sb.AppendLine("</Row>")
            Next
            sb.AppendLine("</Table></Worksheet></Workbook>")
            File.WriteAllText(filePath, sb.ToString(), New Global.System.Text.UTF8Encoding(False))
        End Sub

        ''' <summary>Writes the shown columns and rows as an HTML table.</summary>
        Public Sub ExportToHtml(filePath As String)
            File.WriteAllText(filePath, ToHtml(), New Global.System.Text.UTF8Encoding(False))
        End Sub

        Friend Function ToHtml() As String
            Dim cols = VisibleColumnsInternal()
            Dim sb As New Global.System.Text.StringBuilder()
            sb.AppendLine("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>" & Net.WebUtility.HtmlEncode(ViewCaption) & "</title></head><body>")
            sb.AppendLine("<table border=""1"" cellspacing=""0"" cellpadding=""3""><tr>")
            For Each c In cols
                sb.Append("<th>").Append(Net.WebUtility.HtmlEncode(c.GetCaption())).Append("</th>")
            Next
            sb.AppendLine("</tr>")
            For Each h In ExportRows()
                sb.Append("<tr>")
                For Each c In cols
                    sb.Append("<td>").Append(Net.WebUtility.HtmlEncode(GetRowCellDisplayText(h, c))).Append("</td>")
                Next
                sb.AppendLine("</tr>")
            Next
            sb.AppendLine("</table></body></html>")
            Return sb.ToString()
        End Function

        Public Sub ExportToCsv(filePath As String)
            Dim cols = VisibleColumnsInternal()
            Dim sb As New Global.System.Text.StringBuilder()
            Dim q = Function(s As String) """" & If(s, "").Replace("""", """""") & """"
            sb.AppendLine(String.Join(";", cols.Select(Function(c) q(c.GetCaption()))))
            For Each h In ExportRows()
                sb.AppendLine(String.Join(";", cols.Select(Function(c) q(GetRowCellDisplayText(h, c)))))
            Next
            File.WriteAllText(filePath, sb.ToString(), New Global.System.Text.UTF8Encoding(True))
        End Sub

        Public Sub ShowPrintPreview()
            Dim link As New XtraPrinting.PrintableComponentLink() With {.Component = GridControl}
            link.ShowPreview()
        End Sub

        Public Sub Print()
            Dim link As New XtraPrinting.PrintableComponentLink() With {.Component = GridControl}
            link.Print()
        End Sub

        ''' <summary>The shown (or selected) rows as a table of texts, for printing and exports.</summary>
        Friend Function PrintTable() As Tuple(Of List(Of GridColumn), List(Of String()))
            Dim cols = VisibleColumnsInternal()
            Dim rowsText As New List(Of String())
            For Each h In ExportRows()
                rowsText.Add(cols.Select(Function(c) GetRowCellDisplayText(h, c)).ToArray())
            Next
            Return Tuple.Create(cols, rowsText)
        End Function
    End Class

    ''' <summary>A cell of an image combo column: edited as a drop-down of the items' descriptions, it stores the chosen item's value.</summary>
    Friend Class ImageComboCell
        Inherits DataGridViewComboBoxCell

        Private ReadOnly Property EditItems As XtraEditors.Controls.ImageComboBoxItemCollection
            Get
                Return CType(CType(OwningColumn.Tag, GridColumn).ColumnEdit, XtraEditors.Repository.RepositoryItemImageComboBox).Items
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            Items.Clear()
            ' The drop-down lists only the items' descriptions, without the images that
            ' DevExpress's image combo box shows beside them.
            Items.AddRange(EditItems.Select(Function(it) it.Description).ToArray())
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        End Sub

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim it = EditItems.FirstOrDefault(Function(i) i.Description = CStr(formattedValue))
            Return If(it IsNot Nothing, it.Value, Value)
        End Function
    End Class

End Namespace
