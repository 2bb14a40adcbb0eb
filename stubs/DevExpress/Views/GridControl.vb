' Stand-in for DevExpress XtraGrid GridControl: a plain replacement built on WinForms controls, with
' only the members the programs call. The control holds a find panel and a DataGridView; its main
' view (a GridView) fills the DataGridView from the DataSource.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Imitates the XtraGrid GridControl on a WinForms DataGridView rather than drawing its own
    ''' grid as DevExpress does, and here the focus, hit-test and default-view members hand back
    ''' MainView where DevExpress can return a detail view.
    ''' </summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            MyBase.InsertItem(index, item)
            item.GridControl = _grid
        End Sub
    End Class

    Public Class GridEmbeddedNavigator
        Public Property Margin As Padding
        Public Property Visible As Boolean
    End Class

    <ToolboxItem(True)>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Friend ReadOnly Grid As GridDataGridView
        Friend ReadOnly FindPanelControl As Controls.FindControl
        Friend ReadOnly FooterLabel As Label
        Private ReadOnly _views As ViewRepositoryCollection
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _available As Registrator.InfoCollection
        Friend Initializing As Boolean

        Public Sub New()
            _views = New ViewRepositoryCollection(Me)
            Grid = New GridDataGridView() With {.Dock = DockStyle.Fill}
            FindPanelControl = New Controls.FindControl(Me) With {.Dock = DockStyle.Top, .Visible = False}
            FooterLabel = New Label() With {.Dock = DockStyle.Bottom, .Visible = False, .AutoSize = False, .Height = 20, .TextAlign = ContentAlignment.MiddleRight, .BorderStyle = BorderStyle.FixedSingle}
            Controls.Add(Grid)
            Controls.Add(FooterLabel)
            Controls.Add(FindPanelControl)
            RepositoryItems = New XtraEditors.Repository.RepositoryItemCollection()
            EmbeddedNavigator = New GridEmbeddedNavigator()
            LookAndFeel = New Global.DevExpress.LookAndFeel.UserLookAndFeel()
            Size = New Size(400, 200)
            AddHandler Grid.Click, Sub(sender, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(sender, e) OnDoubleClick(e)
            AddHandler Grid.MouseDown, Sub(sender, e) OnMouseDown(Shifted(e))
            AddHandler Grid.MouseUp, Sub(sender, e) OnMouseUp(Shifted(e))
            AddHandler Grid.MouseMove, Sub(sender, e) OnMouseMove(Shifted(e))
            AddHandler Grid.MouseLeave, Sub(sender, e) OnMouseLeave(e)
            AddHandler Grid.KeyDown, Sub(sender, e) OnKeyDown(e)
            AddHandler Grid.KeyUp, Sub(sender, e) OnKeyUp(e)
            AddHandler Grid.KeyPress, Sub(sender, e) OnKeyPress(e)
        End Sub

        Private Function Shifted(e As MouseEventArgs) As MouseEventArgs
            Return New MouseEventArgs(e.Button, e.Clicks, e.X + Grid.Left, e.Y + Grid.Top, e.Delta)
        End Function

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
            Get
                Return _views
            End Get
        End Property

        Public ReadOnly Property Views As ViewRepositoryCollection
            Get
                Return _views
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As GridEmbeddedNavigator
        Public ReadOnly Property LookAndFeel As Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public Property UseEmbeddedNavigator As Boolean
        Public Property ShowOnlyPredefinedDetails As Boolean
        Private _toolTipController As Utils.ToolTipController

        ''' <summary>Tool tips for the grid: the controller hears the grid's mouse moves.</summary>
        Public Property ToolTipController As Utils.ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(value As Utils.ToolTipController)
                If _toolTipController IsNot Nothing Then _toolTipController.RemoveClientControl(Me)
                _toolTipController = value
                If value IsNot Nothing Then value.AddClientControl(Me)
            End Set
        End Property

        ''' <summary>The shown view; one is made (CreateDefaultView) when none is given.</summary>
        Public Property MainView As BaseView
            Get
                If _mainView Is Nothing AndAlso Not Initializing Then
                    _mainView = CreateDefaultView()
                    If _mainView IsNot Nothing Then
                        _mainView.GridControl = Me
                        _mainView.Attach()
                    End If
                End If
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                If _mainView IsNot Nothing Then _mainView.Detach()
                _mainView = value
                If value IsNot Nothing Then
                    value.GridControl = Me
                    If Not Initializing Then
                        value.Attach()
                        value.OnGridDataSourceChanged()
                    End If
                End If
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return MainView
            End Get
        End Property

        ''' <summary>
        ''' Always MainView in this stub, whereas DevExpress returns the view that holds focus,
        ''' which can be a detail view.
        ''' </summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return MainView
            End Get
        End Property

        <AttributeProvider(GetType(IListSource))>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If Not Initializing AndAlso MainView IsNot Nothing Then MainView.OnGridDataSourceChanged()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                If Not Initializing AndAlso _mainView IsNot Nothing Then _mainView.OnGridDataSourceChanged()
            End Set
        End Property

        Public Sub RefreshDataSource()
            If MainView IsNot Nothing Then MainView.OnGridDataSourceChanged()
        End Sub

        Public Sub ForceInitialize()
            If Initializing Then EndInit()
            Dim v = MainView
        End Sub

        ''' <summary>
        ''' Only suspends the inner DataGridView's layout, which does not stop it repainting, while
        ''' DevExpress's BeginUpdate holds back the grid's updates until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
            Grid.SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            Grid.ResumeLayout()
            Grid.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Not Initializing Then Return
            Initializing = False
            Dim v = MainView
            If v IsNot Nothing AndAlso Not v.Initializing Then
                v.Attach()
                v.OnGridDataSourceChanged()
            End If
        End Sub

        ' ---- view kinds ----

        Protected Overridable Function CreateDefaultView() As BaseView
            Return CreateView("GridView")
        End Function

        ''' <summary>Makes a view of the registered kind with the given name.</summary>
        Public Function CreateView(name As String) As BaseView
            Dim reg = FindRegistrator(name)
            If reg Is Nothing Then reg = New Registrator.GridInfoRegistrator()
            Return reg.CreateView(Me)
        End Function

        Public ReadOnly Property AvailableViews As Registrator.InfoCollection
            Get
                If _available Is Nothing Then
                    _available = New Registrator.InfoCollection()
                    RegisterAvailableViewsCore(_available)
                End If
                Return _available
            End Get
        End Property

        Protected Overridable Sub RegisterAvailableViewsCore(collection As Registrator.InfoCollection)
            collection.Add(New Registrator.GridInfoRegistrator())
        End Sub

        Friend Function FindRegistrator(viewName As String) As Registrator.BaseInfoRegistrator
            For Each r In AvailableViews
                If String.Equals(r.ViewName, viewName, StringComparison.OrdinalIgnoreCase) Then Return r
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Any point inside the client area gives MainView without a hit test, while DevExpress
        ''' returns the view under the point, which can be a detail view.
        ''' </summary>
        Public Function GetViewAt(pt As Point) As BaseView
            If ClientRectangle.Contains(pt) Then Return MainView
            Return Nothing
        End Function

        ' ---- find panel, focus ----

        Friend Sub ShowFindPanelFor(view As ColumnView)
            If Not FindPanelControl.Visible Then FindPanelControl.Visible = True
            FindPanelControl.SetText(view.FindFilterText)
            FindPanelControl.FocusEditor()
        End Sub

        Friend Sub FocusGrid()
            If Grid.CanFocus Then Grid.Focus()
        End Sub

        ' ---- export ----

        Public Sub ExportToXls(filePath As String)
            Dim v = TryCast(MainView, Views.Grid.GridView)
            If v IsNot Nothing Then v.ExportToXls(filePath)
        End Sub

        Public Sub ExportToHtml(filePath As String)
            Dim v = TryCast(MainView, Views.Grid.GridView)
            If v IsNot Nothing Then v.ExportToHtml(filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String)
            Dim v = TryCast(MainView, Views.Grid.GridView)
            If v IsNot Nothing Then v.ExportToCsv(filePath)
        End Sub

        Public Sub ShowPrintPreview()
            Dim v = TryCast(MainView, Views.Grid.GridView)
            If v IsNot Nothing Then v.ShowPrintPreview()
        End Sub

        Public Sub Print()
            Dim v = TryCast(MainView, Views.Grid.GridView)
            If v IsNot Nothing Then v.Print()
        End Sub

        ''' <summary>
        ''' Fixed True here, whereas DevExpress reports whether its printing library can be loaded.
        ''' </summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each v In _views.OfType(Of ColumnView)().Where(Function(x) x.GridControl Is Me)
                    v.Detach()
                    v.ReleaseData()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Not Initializing Then
                Dim v = MainView
            End If
        End Sub
    End Class

    ''' <summary>The DataGridView inside a GridControl (virtual mode: the view supplies the cells).</summary>
    <ToolboxItem(False)>
    Public Class GridDataGridView
        Inherits DataGridView

        Public Sub New()
            VirtualMode = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            RowHeadersWidth = 24
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            BackgroundColor = SystemColors.Window
            BorderStyle = BorderStyle.None
            DoubleBuffered = True
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Controls

    ''' <summary>The find panel over a grid: a text box whose text filters the shown rows.</summary>
    <ToolboxItem(False)>
    Public Class FindControl
        Inherits UserControl

        Friend teFind As XtraEditors.TextEdit
        Private ReadOnly _btnClear As Button
        Private ReadOnly _grid As GridControl
        Private _setting As Boolean

        Friend Sub New(grid As GridControl)
            _grid = grid
            Height = 30
            Padding = New Padding(4)
            teFind = New XtraEditors.TextEdit() With {.Dock = DockStyle.Fill}
            _btnClear = New Button() With {.Text = "X", .Dock = DockStyle.Right, .Width = 28}
            Controls.Add(teFind)
            Controls.Add(_btnClear)
            AddHandler teFind.TextChanged, AddressOf OnFindTextChanged
            AddHandler _btnClear.Click, Sub()
                                           Dim v = TryCast(_grid.MainView, ColumnView)
                                           If v IsNot Nothing Then v.HideFindPanel()
                                       End Sub
            AddHandler teFind.KeyDown, AddressOf OnFindKeyDown
        End Sub

        Friend Sub SetText(text As String)
            If teFind.Text = text Then Return
            _setting = True
            Try
                teFind.Text = text
            Finally
                _setting = False
            End Try
        End Sub

        Friend Sub FocusEditor()
            If teFind.CanFocus Then teFind.Focus()
        End Sub

        Private Sub OnFindTextChanged(sender As Object, e As EventArgs)
            If _setting Then Return
            Dim v = TryCast(_grid.MainView, ColumnView)
            If v IsNot Nothing Then v.ApplyFindFilter(teFind.Text)
        End Sub

        Private Sub OnFindKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                Dim v = TryCast(_grid.MainView, ColumnView)
                If v IsNot Nothing Then v.HideFindPanel()
                _grid.FocusGrid()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Enter Then
                _grid.FocusGrid()
                e.Handled = True
            End If
        End Sub
    End Class

End Namespace
