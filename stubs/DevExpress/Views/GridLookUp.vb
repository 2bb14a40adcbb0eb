' Stand-in for DevExpress XtraGrid in lookups: the grid view of a GridLookUpEdit/SearchLookUpEdit and
' the grid that shows it in the SearchLookUpEdit popup (the editor itself is in Editors/).
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItemGridLookUpEditBase
        Private _view As GridView

        ''' <summary>The grid view the popup shows the rows in (its columns and filter are the caller's).</summary>
        Public Property View As GridView
            Get
                If _view Is Nothing Then _view = New GridView()
                Return _view
            End Get
            Set(value As GridView)
                _view = value
            End Set
        End Property

        ''' <summary>Makes the view's columns from the fields of DataSource.</summary>
        Public Sub PopulateViewColumns()
            View.PopulateColumns(DataSource)
        End Sub

        Public Property PopupView As GridView
            Get
                Return View
            End Get
            Set(value As GridView)
                View = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Editors

    Partial Public Class SearchEditLookUpPopup
        Private _grid As GridControl

        Private Sub AttachView(ByRef attached As Boolean)
            Dim props = OwnerEditProperties()
            If props Is Nothing Then Return
            Dim view = props.View
            _grid = New GridControl() With {.Dock = DockStyle.Fill}
            _grid.MainView = view
            _grid.DataSource = props.DataSource
            view.OptionsBehavior.Editable = False
            RowsHost.Controls.Add(_grid)
            ' In this stub, only a double click, or Enter on a focused row, closes the popup. In
            ' DevExpress, a single click on a row in the lookup popup selects it and closes the
            ' popup.
            AddHandler view.DoubleClick, AddressOf View_Pick
            AddHandler view.KeyDown, AddressOf View_KeyDown
            AddHandler Disposed, Sub()
                                     RemoveHandler view.DoubleClick, AddressOf View_Pick
                                     RemoveHandler view.KeyDown, AddressOf View_KeyDown
                                 End Sub
            Dim value = fOwner.EditValue
            If value IsNot Nothing Then
                For h = 0 To view.RowCount - 1
                    If Object.Equals(props.GetRowValue(view.GetRow(h)), value) Then
                        view.FocusedRowHandle = h
                        Exit For
                    End If
                Next
            End If
            attached = True
        End Sub

        Private Function OwnerEditProperties() As Global.DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
            If fOwner Is Nothing Then Return Nothing
            Return fOwner.Properties
        End Function

        Private Sub View_Pick(sender As Object, e As EventArgs)
            Dim view = CType(sender, GridView)
            If view.GridControl IsNot _grid Then Return
            If view.FocusedRowHandle >= 0 Then fOwner.ClosePopup()
        End Sub

        Private Sub View_KeyDown(sender As Object, e As KeyEventArgs)
            Dim view = CType(sender, GridView)
            If view.GridControl IsNot _grid Then Return
            If e.KeyCode = Keys.Enter AndAlso view.FocusedRowHandle >= 0 Then
                e.Handled = True
                fOwner.ClosePopup()
            End If
        End Sub

        Private Sub ApplyFindText(text As String, ByRef handled As Boolean)
            If _grid Is Nothing Then Return
            Dim view = TryCast(_grid.MainView, GridView)
            If view Is Nothing Then Return
            view.ApplyFindFilter(text)
            handled = True
        End Sub

        Private Sub GetFocusedRow(ByRef row As Object, ByRef handled As Boolean)
            If _grid Is Nothing Then Return
            Dim view = TryCast(_grid.MainView, GridView)
            If view Is Nothing Then Return
            row = view.GetFocusedRow()
            handled = True
        End Sub
    End Class

End Namespace
