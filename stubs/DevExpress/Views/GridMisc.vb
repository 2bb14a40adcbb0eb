' Stand-in for DevExpress XtraGrid: event arguments, hit info, view infos, registrators, format
' conditions and menus of the grid views, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn, value As Object, displayText As String, listSourceRowIndex As Integer, rowHandle As Integer)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property RowHandle As Integer
        ''' <summary>
        ''' GroupRowHandle and IsForGroupRow are never set here, so they always read 0 and False,
        ''' even for group rows; in DevExpress, IsForGroupRow is True when the text is asked for a
        ''' group row.
        ''' </summary>
        Public ReadOnly Property GroupRowHandle As Integer
        Public ReadOnly Property IsForGroupRow As Boolean
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub ValidateRowEventHandler(sender As Object, e As ValidateRowEventArgs)

    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, errorText As String)
            Me.RowHandle = rowHandle
            Me.ErrorText = errorText
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property ErrorText As String
        Public Property WindowCaption As String = ""
        Public Property ExceptionMode As XtraEditors.Controls.ExceptionMode = XtraEditors.Controls.ExceptionMode.DisplayError
    End Class
    Public Delegate Sub InvalidRowExceptionEventHandler(sender As Object, e As InvalidRowExceptionEventArgs)

    Public Class RowAllowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Allow As Boolean = True
    End Class
    Public Delegate Sub RowAllowEventHandler(sender As Object, e As RowAllowEventArgs)

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean, row As Object)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
            Me.Row = row
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs
        Public Sub New(graphics As Graphics, bounds As Rectangle, appearance As AppearanceObject, rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.Appearance = appearance
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
            Cache = New Utils.Drawing.GraphicsCache(graphics)
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As Utils.Drawing.GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)

    Public Class RowObjectCustomDrawEventArgs
        Inherits EventArgs
        Public Property Graphics As Graphics
        Public Property Bounds As Rectangle
        Public Property RowHandle As Integer
        Public Property Handled As Boolean
        Public Property Appearance As New AppearanceObject
        ''' <summary>What is drawn: for a group row its GridGroupRowInfo.</summary>
        Public Property Info As Object
    End Class
    Public Delegate Sub RowObjectCustomDrawEventHandler(sender As Object, e As RowObjectCustomDrawEventArgs)

    Public Class ColumnEventArgs
        Inherits EventArgs
        Public Sub New(column As GridColumn)
            Me.Column = column
        End Sub
        Public ReadOnly Property Column As GridColumn
    End Class
    Public Delegate Sub ColumnEventHandler(sender As Object, e As ColumnEventArgs)

    ''' <summary>The format conditions of a view.</summary>
    Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)

        Public Sub AddRange(conditions As StyleFormatCondition())
            For Each c In conditions
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base.ViewInfo

    Public Class BaseViewInfo
        Public Sub New(view As BaseView)
            Me.View = view
        End Sub
        Public ReadOnly Property View As BaseView
        Public ReadOnly Property GridControl As GridControl
            Get
                Return View.GridControl
            End Get
        End Property
    End Class

    Public Class ColumnViewInfo
        Inherits BaseViewInfo
        Public Sub New(view As ColumnView)
            MyBase.New(view)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base.Handler

    Public Class BaseViewHandler
        Public Sub New(view As BaseView)
            Me.View = view
        End Sub
        Public ReadOnly Property View As BaseView
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>A group row as it is drawn: the grouped column, its value and the shown text.</summary>
    Public Class GridGroupRowInfo
        Public Property Column As GridColumn
        Public Property EditValue As Object
        Public Property GroupText As String
    End Class

    Public Enum GridHitTest
        None
        Column
        ColumnEdge
        ColumnButton
        ColumnPanel
        RowCell
        RowIndicator
        Row
        RowEdge
        EmptyRow
        GroupPanel
        Footer
        RowFooter
        FilterPanel
        VScrollBar
        HScrollBar
    End Enum

    Public Class GridHitInfo
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = Integer.MinValue
        Public Property Column As GridColumn
        Public Property HitPoint As Point
        Public Property View As BaseView

        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property

        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator OrElse HitTest = GridHitTest.Row
            End Get
        End Property

        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column OrElse HitTest = GridHitTest.ColumnEdge
            End Get
        End Property

        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return InColumn OrElse HitTest = GridHitTest.ColumnPanel OrElse HitTest = GridHitTest.ColumnButton
            End Get
        End Property

        Public ReadOnly Property InGroupPanel As Boolean
            Get
                Return HitTest = GridHitTest.GroupPanel
            End Get
        End Property

        Public ReadOnly Property InFilterPanel As Boolean
            Get
                Return HitTest = GridHitTest.FilterPanel
            End Get
        End Property

        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class

    Public Class GridColumnsInfo
        Inherits List(Of GridColumn)
    End Class

    ''' <summary>Sizes of a grid view's parts: row heights and best-fit column widths.</summary>
    Public Class GridViewInfo
        Inherits Base.ViewInfo.ColumnViewInfo

        Public Sub New(gridView As GridView)
            MyBase.New(gridView)
        End Sub

        Public Shadows ReadOnly Property View As GridView
            Get
                Return CType(MyBase.View, GridView)
            End Get
        End Property

        Public Overridable Function CalcRowHeight(graphics As Graphics, rowHandle As Integer, min As Integer, level As Integer, useCache As Boolean, columns As GridColumnsInfo) As Integer
            ' The graphics, rowHandle, level, useCache and columns arguments are ignored, so every
            ' row gets the same height: RowHeight when it is positive, else 20, raised to min (for
            ' example, RowHeight 0 and min 24 gives 24). DevExpress works the height out from the
            ' row's cells and their appearance.
            Dim h = If(View.RowHeight > 0, View.RowHeight, 20)
            Return Math.Max(h, min)
        End Function

        ''' <summary>The width a column needs for its caption and the texts of the first BestFitMaxRowCount rows.</summary>
        Public Overridable Function CalcColumnBestWidth(column As GridColumn) As Integer
            Return View.MeasureColumn(column)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Registrator

    ''' <summary>Describes one kind of view: its name and how to make the view, its view info and handler.</summary>
    Public MustInherit Class BaseInfoRegistrator
        Public MustOverride ReadOnly Property ViewName As String
        Public MustOverride Function CreateView(grid As GridControl) As BaseView
        Public Overridable Function CreateViewInfo(view As BaseView) As Views.Base.ViewInfo.BaseViewInfo
            Return New Views.Base.ViewInfo.BaseViewInfo(view)
        End Function
        Public Overridable Function CreateHandler(view As BaseView) As Views.Base.Handler.BaseViewHandler
            Return New Views.Base.Handler.BaseViewHandler(view)
        End Function
    End Class

    ''' <summary>
    ''' CreateHandler is not overridden here, so a grid view gets a plain BaseViewHandler;
    ''' DevExpress's grid registrator gives a grid-specific handler.
    ''' </summary>
    Public Class GridInfoRegistrator
        Inherits BaseInfoRegistrator

        Public Sub New()
        End Sub

        Public Overrides ReadOnly Property ViewName As String
            Get
                Return "GridView"
            End Get
        End Property

        Public Overrides Function CreateView(grid As GridControl) As BaseView
            Return New Views.Grid.GridView(grid)
        End Function

        Public Overrides Function CreateViewInfo(view As BaseView) As Views.Base.ViewInfo.BaseViewInfo
            Return New Views.Grid.ViewInfo.GridViewInfo(CType(view, Views.Grid.GridView))
        End Function
    End Class

    Public Class InfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseInfoRegistrator)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property HighPriority As Boolean
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menuType As GridMenuType, menu As Menu.GridViewMenu, point As Point, hitInfo As ViewInfo.GridHitInfo)
            Me.MenuType = menuType
            Me.Menu = menu
            Me.Point = point
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As Menu.GridViewMenu
        Public ReadOnly Property Point As Point
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public Property Allow As Boolean = True
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(button As MouseButtons, clicks As Integer, x As Integer, y As Integer, rowHandle As Integer, column As GridColumn, cellValue As Object)
            MyBase.New(button, clicks, x, y, 0)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)

    Public Class CellMergeEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle1 As Integer, rowHandle2 As Integer, column As GridColumn, cellValue1 As Object, cellValue2 As Object)
            Me.RowHandle1 = rowHandle1
            Me.RowHandle2 = rowHandle2
            Me.Column = column
            Me.CellValue1 = cellValue1
            Me.CellValue2 = cellValue2
        End Sub
        Public ReadOnly Property RowHandle1 As Integer
        Public ReadOnly Property RowHandle2 As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue1 As Object
        Public ReadOnly Property CellValue2 As Object
        Public Property Merge As Boolean
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub CellMergeEventHandler(sender As Object, e As CellMergeEventArgs)

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, repositoryItem As XtraEditors.Repository.RepositoryItem)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.RepositoryItem = repositoryItem
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property RepositoryItem As XtraEditors.Repository.RepositoryItem
    End Class
    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)

    Public Class GroupLevelStyleEventArgs
        Inherits EventArgs
        Public Sub New(level As Integer, levelAppearance As AppearanceObject)
            Me.Level = level
            Me.LevelAppearance = levelAppearance
        End Sub
        Public ReadOnly Property Level As Integer
        Public ReadOnly Property LevelAppearance As AppearanceObject
    End Class
    Public Delegate Sub GroupLevelStyleEventHandler(sender As Object, e As GroupLevelStyleEventArgs)

End Namespace

Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    ''' <summary>Applies its Appearance to the cells of Column (or the whole row) of rows that meet the condition.</summary>
    Public Class StyleFormatCondition
        Private _expression As String = ""
        Private _criteria As GridCriteria

        Public Sub New()
        End Sub

        Public Sub New(condition As FormatConditionEnum, column As GridColumn, tag As Object, value1 As Object)
            Me.Condition = condition
            Me.Column = column
            Me.Tag = tag
            Me.Value1 = value1
        End Sub

        Public Sub New(condition As FormatConditionEnum, column As GridColumn, tag As Object, value1 As Object, value2 As Object, applyToRow As Boolean)
            Me.New(condition, column, tag, value1)
            Me.Value2 = value2
            Me.ApplyToRow = applyToRow
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum = FormatConditionEnum.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Tag As Object

        Public Property Expression As String
            Get
                Return _expression
            End Get
            Set(value As String)
                _expression = If(value, "")
                _criteria = Nothing
            End Set
        End Property

        ''' <summary>True when the expression parses (or another condition kind is set).</summary>
        Public ReadOnly Property IsValid As Boolean
            Get
                If Condition <> FormatConditionEnum.Expression Then Return Condition <> FormatConditionEnum.None
                Try
                    Return Not New GridCriteria(_expression).IsEmpty
                Catch ex As Exception
                    Return False
                End Try
            End Get
        End Property

        ''' <summary>Whether the condition styles this cell of this row.</summary>
        Friend Function Fits(view As ColumnView, row As Object, cell As GridColumn) As Boolean
            If Not Enabled OrElse row Is Nothing Then Return False
            If Column IsNot Nothing AndAlso Not ApplyToRow AndAlso Column IsNot cell Then Return False
            Try
                If Condition = FormatConditionEnum.Expression Then
                    If _criteria Is Nothing Then _criteria = New GridCriteria(_expression)
                    Return _criteria.Fits(Function(f) view.FieldValue(row, f))
                End If
                If Column Is Nothing Then Return False
                Dim v = view.FieldValue(row, Column.FieldName)
                Select Case Condition
                    Case FormatConditionEnum.Equal : Return GridCriteria.Compare(v, Value1) = 0
                    Case FormatConditionEnum.NotEqual : Return GridCriteria.Compare(v, Value1) <> 0
                    Case FormatConditionEnum.Less : Return GridCriteria.Compare(v, Value1) < 0
                    Case FormatConditionEnum.Greater : Return GridCriteria.Compare(v, Value1) > 0
                    Case FormatConditionEnum.LessOrEqual : Return GridCriteria.Compare(v, Value1) <= 0
                    Case FormatConditionEnum.GreaterOrEqual : Return GridCriteria.Compare(v, Value1) >= 0
                    Case FormatConditionEnum.Between : Return GridCriteria.Compare(v, Value1) >= 0 AndAlso GridCriteria.Compare(v, Value2) <= 0
                    Case FormatConditionEnum.NotBetween : Return GridCriteria.Compare(v, Value1) < 0 OrElse GridCriteria.Compare(v, Value2) > 0
                End Select
            Catch ex As Exception
            End Try
            Return False
        End Function

        ''' <summary>
        ''' Only the back color, fore color and font of the condition's Appearance reach the cell
        ''' here, and a color counts only when its Use option is on and the color is not empty;
        ''' DevExpress combines the condition's whole appearance into the cell's.
        ''' </summary>
        Friend Sub ApplyTo(app As AppearanceObject)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then app.BackColor = Appearance.BackColor
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then app.ForeColor = Appearance.ForeColor
            If Appearance.Options.UseFont Then app.Font = Appearance.Font
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Menu

    ''' <summary>The context menu of a grid view; items added by PopupMenuShowing handlers are shown.</summary>
    Public Class GridViewMenu
        Inherits Utils.Menu.DXPopupMenu
        Public Sub New(view As Views.Grid.GridView)
            Me.View = view
        End Sub
        Public ReadOnly Property View As Views.Grid.GridView
        Friend Sub Show(control As Control, pt As Point)
            ShowPopup(control, pt)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>A band: a captioned group of columns over a banded view.</summary>
    Public Class GridBand
        Inherits Component
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer
        Public Property Width As Integer = 75
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
        Public ReadOnly Property Children As New GridBandCollection
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
        ''' <summary>
        ''' This is a plain property, so setting it does not add the column to that band's Columns
        ''' list; in DevExpress, setting OwnerBand moves the column into the band.
        ''' </summary>
        Public Property OwnerBand As GridBand
    End Class

    ''' <summary>A grid view whose columns are grouped under bands (the rows show as in a GridView).</summary>
    Public Class BandedGridView
        Inherits Grid.GridView
        Public Sub New()
        End Sub
        Public Sub New(grid As GridControl)
            MyBase.New(grid)
        End Sub
        Protected Overrides ReadOnly Property ViewName As String
            Get
                Return "BandedGridView"
            End Get
        End Property
        Public ReadOnly Property Bands As New GridBandCollection
    End Class

End Namespace
