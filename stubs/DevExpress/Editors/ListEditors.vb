' Stand-in for the DevExpress XtraEditors list editors (ComboBoxEdit, ImageComboBoxEdit, LookUpEdit, GridLookUpEdit, SearchLookUpEdit) and their popups: plain replacements built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Popup

    ''' <summary>The borderless window a drop-down editor opens below itself.</summary>
    Public Class PopupBaseForm
        Inherits Form

        Private ReadOnly fOwnerEdit As PopupBaseEdit

        Public Sub New(ownerEdit As PopupBaseEdit)
            fOwnerEdit = ownerEdit
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            KeyPreview = True
            Padding = New Padding(1)
            BackColor = SystemColors.ControlDark
            If ownerEdit IsNot Nothing Then Font = ownerEdit.Font
        End Sub

        Public ReadOnly Property OwnerEdit As PopupBaseEdit
            Get
                Return fOwnerEdit
            End Get
        End Property

        ''' <summary>Gives focus to the part the user types in first.</summary>
        Public Overridable Sub FocusContent()
            If Controls.Count > 0 Then Controls(0).Focus()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Escape AndAlso fOwnerEdit IsNot Nothing Then
                fOwnerEdit.CancelPopup()
                e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>The popup of a SearchLookUpEdit: a find box above the rows (FindEdit is read by reflection by callers).</summary>
    Public Class PopupSearchLookUpEditForm
        Inherits PopupBaseForm

        Private ReadOnly fPopup As DevExpress.XtraGrid.Editors.SearchEditLookUpPopup

        Public Sub New(ownerEdit As SearchLookUpEdit)
            MyBase.New(ownerEdit)
            fPopup = New DevExpress.XtraGrid.Editors.SearchEditLookUpPopup(ownerEdit) With {.Dock = DockStyle.Fill}
            Controls.Add(fPopup)
            ClientSize = New Size(Math.Max(ownerEdit.Width, 420), 300)
        End Sub

        Public Shadows ReadOnly Property OwnerEdit As SearchLookUpEdit
            Get
                Return DirectCast(MyBase.OwnerEdit, SearchLookUpEdit)
            End Get
        End Property

        Protected ReadOnly Property FindEdit As TextEdit
            Get
                Return fPopup.FindEdit
            End Get
        End Property

        Public ReadOnly Property Content As DevExpress.XtraGrid.Editors.SearchEditLookUpPopup
            Get
                Return fPopup
            End Get
        End Property

        Public Overrides Sub FocusContent()
            fPopup.FindEdit.Focus()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Editors

    ''' <summary>
    ''' Content of a SearchLookUpEdit popup: a find box (FindEdit, in a panel) over the rows. The rows
    ''' are shown by the editor's grid view when the grid part attaches it (AttachView), else by a plain list.
    ''' </summary>
    Partial Public Class SearchEditLookUpPopup
        Inherits UserControl

        Private ReadOnly fOwner As DevExpress.XtraEditors.SearchLookUpEdit
        Private ReadOnly fFindPanel As Panel
        Private ReadOnly fFindEdit As DevExpress.XtraEditors.TextEdit
        Private ReadOnly fRowsHost As Panel
        Private fList As DevExpress.XtraEditors.RowListView
        Private fViewAttached As Boolean

        Public Sub New(owner As DevExpress.XtraEditors.SearchLookUpEdit)
            fOwner = owner
            fRowsHost = New Panel With {.Dock = DockStyle.Fill}
            fFindPanel = New Panel With {.Dock = DockStyle.Top, .Height = 26, .Padding = New Padding(2)}
            fFindEdit = New DevExpress.XtraEditors.TextEdit With {.Dock = DockStyle.Fill}
            fFindPanel.Controls.Add(fFindEdit)
            Controls.Add(fRowsHost)
            Controls.Add(fFindPanel)
            AddHandler fFindEdit.EditValueChanged, AddressOf FindEdit_Changed
            AddHandler fFindEdit.KeyDown, AddressOf FindEdit_KeyDown
            AttachView(fViewAttached)
            ' AttachView and GetFocusedRow are partial methods. Without an implementing grid part,
            ' the calls to them are dropped, so fViewAttached and the handled flags stay False and
            ' this plain RowListView shows the rows. That list has one column per DataSource field
            ' (ValueMember left out unless it is also DisplayMember) and filters on every
            ' space-separated word, case-insensitively. DevExpress instead shows the editor's grid
            ' view with its own columns and find panel.
            If Not fViewAttached Then
                fList = New DevExpress.XtraEditors.RowListView(owner.Properties, Nothing) With {.Dock = DockStyle.Fill}
                AddHandler fList.RowPicked, AddressOf List_RowPicked
                fRowsHost.Controls.Add(fList)
                fList.SelectValue(owner.EditValue)
            End If
        End Sub

        ''' <summary>The grid part shows the editor's view in RowsHost and sets attached; left empty, a plain list is used.</summary>
        Partial Private Sub AttachView(ByRef attached As Boolean)
        End Sub

        ''' <summary>The grid part filters its view by the find text.</summary>
        Partial Private Sub ApplyFindText(text As String, ByRef handled As Boolean)
        End Sub

        ''' <summary>The grid part returns the focused row of its view.</summary>
        Partial Private Sub GetFocusedRow(ByRef row As Object, ByRef handled As Boolean)
        End Sub

        Public ReadOnly Property OwnerEdit As DevExpress.XtraEditors.SearchLookUpEdit
            Get
                Return fOwner
            End Get
        End Property

        Public ReadOnly Property FindEdit As DevExpress.XtraEditors.TextEdit
            Get
                Return fFindEdit
            End Get
        End Property

        Public ReadOnly Property RowsHost As Panel
            Get
                Return fRowsHost
            End Get
        End Property

        ''' <summary>The row picked now (the focused row of the view or list), or Nothing.</summary>
        Public Function GetPickedRow() As Object
            Dim row As Object = Nothing
            Dim handled As Boolean = False
            GetFocusedRow(row, handled)
            If handled Then Return row
            If fList IsNot Nothing Then Return fList.SelectedRow
            Return Nothing
        End Function

        Private Sub FindEdit_Changed(sender As Object, e As EventArgs)
            Dim t = fFindEdit.Text
            Dim handled As Boolean = False
            ApplyFindText(t, handled)
            If Not handled AndAlso fList IsNot Nothing Then fList.FilterText = t
        End Sub

        Private Sub FindEdit_KeyDown(sender As Object, e As KeyEventArgs)
            If fList Is Nothing Then Return
            If e.KeyCode = Keys.Down Then
                fList.Focus()
            ElseIf e.KeyCode = Keys.Enter AndAlso Not e.Handled Then
                fList.SelectFirstIfNone()
                If fList.SelectedRow IsNot Nothing Then fOwner.ClosePopup()
            End If
        End Sub

        Private Sub List_RowPicked(sender As Object, e As EventArgs)
            fOwner.ClosePopup()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A list of data-source rows (one column per field) with a filter; raises RowPicked on click or Enter.</summary>
    Friend Class RowListView
        Inherits ListView

        Private ReadOnly fItem As RepositoryItemLookUpEditBase
        Private ReadOnly fFields As List(Of String)
        Private ReadOnly fCaptions As List(Of String)
        Private fRows As IList
        Private fFilter As String = ""

        Public Event RowPicked As EventHandler

        Public Sub New(item As RepositoryItemLookUpEditBase, lookUpColumns As IEnumerable(Of LookUpColumnInfo))
            fItem = item
            View = System.Windows.Forms.View.Details
            FullRowSelect = True
            HideSelection = False
            MultiSelect = False
            GridLines = True
            HeaderStyle = If(item.ShowHeader, ColumnHeaderStyle.Nonclickable, ColumnHeaderStyle.None)
            fFields = New List(Of String)
            fCaptions = New List(Of String)
            If lookUpColumns IsNot Nothing AndAlso lookUpColumns.Any(Function(c) c.Visible) Then
                For Each c In lookUpColumns.Where(Function(x) x.Visible)
                    fFields.Add(c.FieldName)
                    fCaptions.Add(If(c.Caption <> "", c.Caption, c.FieldName))
                Next
            Else
                For Each f In ListHelper.GetFieldNames(item.DataSource)
                    If f = item.ValueMember AndAlso f <> item.DisplayMember Then Continue For
                    fFields.Add(f)
                    fCaptions.Add(f)
                Next
                If fFields.Count = 0 Then fFields.Add("") : fCaptions.Add("")
            End If
            For Each c In fCaptions
                Columns.Add(c, 100)
            Next
            fRows = item.GetRows()
            Fill()
        End Sub

        Public Property FilterText As String
            Get
                Return fFilter
            End Get
            Set(value As String)
                fFilter = If(value, "")
                Fill()
            End Set
        End Property

        Private Function CellText(row As Object, field As String) As String
            If field = "" Then Return fItem.GetRowDisplayText(row)
            Dim v = ListHelper.GetFieldValue(row, field)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).ToString("d")
            Return Convert.ToString(v)
        End Function

        Private Sub Fill()
            BeginUpdate()
            Items.Clear()
            If fRows IsNot Nothing Then
                Dim words = fFilter.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                For Each r In fRows
                    Dim cells = fFields.Select(Function(f) CellText(r, f)).ToArray()
                    If words.Length > 0 Then
                        Dim all = String.Join(" ", cells)
                        If Not words.All(Function(w) all.IndexOf(w, StringComparison.CurrentCultureIgnoreCase) >= 0) Then Continue For
                    End If
                    Dim lvi As New ListViewItem(cells) With {.Tag = r}
                    Items.Add(lvi)
                Next
            End If
            For Each ch As ColumnHeader In Columns
                ch.Width = -2
            Next
            EndUpdate()
        End Sub

        Public ReadOnly Property SelectedRow As Object
            Get
                If SelectedItems.Count = 0 Then Return Nothing
                Return SelectedItems(0).Tag
            End Get
        End Property

        Public Sub SelectFirstIfNone()
            If SelectedItems.Count = 0 AndAlso Items.Count > 0 Then Items(0).Selected = True
        End Sub

        Public Sub SelectValue(value As Object)
            For Each lvi As ListViewItem In Items
                If ImageComboBoxItemCollection.ValuesEqual(fItem.GetRowValue(lvi.Tag), value) Then
                    lvi.Selected = True
                    lvi.Focused = True
                    lvi.EnsureVisible()
                    Exit For
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button = MouseButtons.Left AndAlso SelectedRow IsNot Nothing Then RaiseEvent RowPicked(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso SelectedRow IsNot Nothing Then
                e.Handled = True
                RaiseEvent RowPicked(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>A drop-down list of Properties.Items; the value is the picked item (or the typed text when text editing is allowed).</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private fList As ListBox

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler MaskBox.KeyDown, AddressOf Box_ListKeyDown
            AddHandler MaskBox.MouseWheel, AddressOf Box_Wheel
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        ''' <summary>The items the list offers (an ImageComboBoxEdit offers its image items).</summary>
        Protected Overridable Function GetListItems() As IList
            Return Properties.Items
        End Function

        ''' <summary>The value an item stands for.</summary>
        Protected Overridable Function ItemValue(item As Object) As Object
            Return item
        End Function

        Public Property SelectedIndex As Integer
            Get
                Dim items = GetListItems()
                For i = 0 To items.Count - 1
                    If ImageComboBoxItemCollection.ValuesEqual(ItemValue(items(i)), EditValue) Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                Dim items = GetListItems()
                If value < 0 OrElse value >= items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = ItemValue(items(value))
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                If i < 0 Then Return If(TypeOf Me Is ImageComboBoxEdit, Nothing, EditValue)
                Return GetListItems()(i)
            End Get
            Set(value As Object)
                Dim items = GetListItems()
                Dim i = items.IndexOf(value)
                If i >= 0 Then
                    SelectedIndex = i
                Else
                    EditValue = ItemValue(value)
                End If
            End Set
        End Property

        Private fLastIndex As Integer = -1

        Protected Overrides Sub OnEditValueLoaded()
            fLastIndex = SelectedIndex
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> fLastIndex Then
                fLastIndex = i
                OnSelectedIndexChanged(EventArgs.Empty)
            End If
        End Sub

        Protected Overridable Sub OnSelectedIndexChanged(e As EventArgs)
            RaiseEvent SelectedIndexChanged(Me, e)
            RaiseEvent SelectedValueChanged(Me, e)
            Properties.RaiseSelectedIndexChanged(Me, e)
        End Sub

        Public Overrides Function GetDisplayText() As String
            Dim i = SelectedIndex
            If i >= 0 Then Return Properties.RaiseCustomDisplayText(Me, EditValue, Convert.ToString(GetListItems()(i)))
            Return MyBase.GetDisplayText()
        End Function

        Protected Overrides Function GetEditText() As String
            Dim i = SelectedIndex
            If i >= 0 Then Return Convert.ToString(GetListItems()(i))
            Return MyBase.GetEditText()
        End Function

        Protected Overrides Function ParseEditText(text As String) As Object
            Dim items = GetListItems()
            For Each it In items
                If String.Equals(Convert.ToString(it), text, StringComparison.CurrentCulture) Then Return ItemValue(it)
            Next
            Return MyBase.ParseEditText(text)
        End Function

        Protected Overrides Function CreatePopupContent() As Control
            Dim items = GetListItems()
            fList = New ListBox With {.IntegralHeight = False, .BorderStyle = System.Windows.Forms.BorderStyle.None}
            If Properties.AppearanceDropDown.HasFont Then fList.Font = Properties.AppearanceDropDown.Font Else fList.Font = Font
            SetupList(fList)
            For Each it In items
                fList.Items.Add(it)
            Next
            fList.SelectedIndex = SelectedIndex
            Dim rows = Math.Max(1, Math.Min(items.Count, If(Properties.DropDownRows > 0, Properties.DropDownRows, 7)))
            fList.Size = New Size(Width, rows * fList.ItemHeight + 4)
            AddHandler fList.MouseClick, AddressOf List_Click
            AddHandler fList.KeyDown, AddressOf List_KeyDown
            Return fList
        End Function

        ''' <summary>Lets an image combo draw its images in the list.</summary>
        Protected Overridable Sub SetupList(list As ListBox)
        End Sub

        Private Sub List_Click(sender As Object, e As MouseEventArgs)
            If fList.SelectedIndex >= 0 Then ClosePopup()
        End Sub

        Private Sub List_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then ClosePopup()
        End Sub

        Protected Overrides Function GetPopupValue() As Object
            If fList Is Nothing OrElse fList.SelectedIndex < 0 Then Return EditValue
            Return ItemValue(GetListItems()(fList.SelectedIndex))
        End Function

        Private Sub Box_ListKeyDown(sender As Object, e As KeyEventArgs)
            If e.Alt OrElse IsPopupOpen OrElse Properties.ReadOnly Then Return
            If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up Then
                Dim n = GetListItems().Count
                If n = 0 Then Return
                Dim i = SelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)
                SelectedIndex = Math.Max(0, Math.Min(n - 1, i))
                e.Handled = True
            End If
        End Sub

        Private Sub Box_Wheel(sender As Object, e As MouseEventArgs)
            If Properties.ReadOnly OrElse Properties.UseCtrlScroll AndAlso (ModifierKeys And Keys.Control) = 0 Then Return
            Dim n = GetListItems().Count
            If n = 0 OrElse Not MaskBox.Focused Then Return
            SelectedIndex = Math.Max(0, Math.Min(n - 1, SelectedIndex + If(e.Delta < 0, 1, -1)))
        End Sub
    End Class

    ''' <summary>A combo of ImageComboBoxItems: the value is the picked item's Value, its Description is shown.</summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit

        Private ReadOnly fGlyph As PictureBox

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fGlyph = New PictureBox With {.Dock = DockStyle.Left, .Width = 0, .SizeMode = PictureBoxSizeMode.CenterImage, .BackColor = SystemColors.Window}
            Controls.Add(fGlyph)
            MaskBox.BringToFront()
            HookChild(fGlyph)
            UpdateDisplay()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Dim r As New RepositoryItemImageComboBox
            r.TextEditStyle = TextEditStyles.DisableTextEditor
            Return r
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property

        Protected Overrides ReadOnly Property TextReadOnly As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function GetListItems() As IList
            Return Properties.Items
        End Function

        Protected Overrides Function ItemValue(item As Object) As Object
            Dim it = TryCast(item, ImageComboBoxItem)
            If it IsNot Nothing Then Return it.Value
            Return item
        End Function

        Public Overrides Function GetDisplayText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function

        Protected Overrides Sub UpdateDisplayCore()
            MyBase.UpdateDisplayCore()
            If fGlyph Is Nothing Then Return
            Dim it = Properties.Items.GetItem(EditValue)
            Dim img = If(it Is Nothing, Nothing, ImageCollection.GetImageListImage(Properties.SmallImages, it.ImageIndex))
            fGlyph.Image = img
            fGlyph.Width = If(img Is Nothing, 0, img.Width + 4)
        End Sub

        Protected Overrides Sub SetupList(list As ListBox)
            If Properties.SmallImages Is Nothing Then Return
            list.DrawMode = DrawMode.OwnerDrawFixed
            list.ItemHeight = Math.Max(list.ItemHeight, 18)
            AddHandler list.DrawItem, AddressOf List_DrawItem
        End Sub

        Private Sub List_DrawItem(sender As Object, e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 Then Return
            Dim list = DirectCast(sender, ListBox)
            Dim it = TryCast(list.Items(e.Index), ImageComboBoxItem)
            Dim x = e.Bounds.X + 2
            If it IsNot Nothing Then
                Dim img = ImageCollection.GetImageListImage(Properties.SmallImages, it.ImageIndex)
                If img IsNot Nothing Then e.Graphics.DrawImage(img, x, e.Bounds.Y + (e.Bounds.Height - img.Height) \ 2, img.Width, img.Height)
                x += 20
            End If
            TextRenderer.DrawText(e.Graphics, Convert.ToString(list.Items(e.Index)), e.Font, New Rectangle(x, e.Bounds.Y, e.Bounds.Width - x, e.Bounds.Height), e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            e.DrawFocusRectangle()
        End Sub

        Public Shadows Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                If i < 0 Then Return Nothing
                Return Properties.Items(i)
            End Get
            Set(value As Object)
                Dim it = TryCast(value, ImageComboBoxItem)
                If it IsNot Nothing Then
                    EditValue = it.Value
                Else
                    EditValue = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>Base of the data-bound lookups: the value is the ValueMember field of the picked DataSource row, DisplayMember is shown.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Public Overrides Function GetDisplayText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function

        Protected Overrides Function GetEditText() As String
            If RepositoryItem.IsNullValue(EditValue) Then Return ""
            Return Properties.GetDisplayTextByKeyValue(EditValue)
        End Function

        Protected Overrides ReadOnly Property CommitWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The value of the row whose text is the typed text, else of the first row whose text starts with it.</summary>
        Protected Overrides Function ParseEditText(text As String) As Object
            If text = "" Then Return Nothing
            Dim v = Properties.GetKeyValueByDisplayText(text)
            If v IsNot Nothing Then Return v
            Dim rows = Properties.GetRows()
            If rows IsNot Nothing Then
                For Each r In rows
                    If Properties.GetRowDisplayText(r).StartsWith(text, StringComparison.CurrentCultureIgnoreCase) Then Return Properties.GetRowValue(r)
                Next
            End If
            Return EditValue
        End Function

        Public Overrides Sub Reset()
            EditValue = Nothing
        End Sub
    End Class

    ''' <summary>A lookup whose popup lists the DataSource rows in the Properties.Columns.</summary>
    Public Class LookUpEdit
        Inherits LookUpEditBase

        Private fList As RowListView

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ''' <summary>The index of the value's row in DataSource (-1 for none); setting it picks that row.</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.GetIndexByKeyValue(EditValue)
            End Get
            Set(value As Integer)
                Dim rows = Properties.GetRows()
                If rows Is Nothing OrElse value < 0 OrElse value >= rows.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.GetRowValue(rows(value))
                End If
            End Set
        End Property

        Protected Overrides Function CreatePopupContent() As Control
            fList = New RowListView(Properties, Properties.Columns)
            Dim rows = Properties.GetRows()
            Dim n = If(rows Is Nothing, 1, Math.Max(1, Math.Min(rows.Count, If(Properties.DropDownRows > 0, Properties.DropDownRows, 7))))
            fList.Size = New Size(Math.Max(Width, 200), (n + 2) * (fList.Font.Height + 5))
            fList.SelectValue(EditValue)
            AddHandler fList.RowPicked, Sub() ClosePopup()
            Return fList
        End Function

        Protected Overrides Function GetPopupValue() As Object
            If fList Is Nothing OrElse fList.SelectedRow Is Nothing Then Return EditValue
            Return Properties.GetRowValue(fList.SelectedRow)
        End Function
    End Class

    ''' <summary>Base of the lookups whose popup is a grid view.</summary>
    Public Class GridLookUpEditBase
        Inherits LookUpEditBase

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEditBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEditBase)
            End Get
        End Property
    End Class

    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase

        Private fList As RowListView

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property

        Protected Overrides Function CreatePopupContent() As Control
            ' The popup here is a plain RowListView of every DataSource field (ValueMember left
            ' out unless it is also DisplayMember), at least 300 wide and 240 high. The editor's
            ' grid view and its columns are not used, whereas in DevExpress the GridLookUpEdit
            ' popup shows that grid view.
            fList = New RowListView(Properties, Nothing) With {.Size = New Size(Math.Max(Width, 300), 240)}
            fList.SelectValue(EditValue)
            AddHandler fList.RowPicked, Sub() ClosePopup()
            Return fList
        End Function

        Protected Overrides Function GetPopupValue() As Object
            If fList Is Nothing OrElse fList.SelectedRow Is Nothing Then Return EditValue
            Return Properties.GetRowValue(fList.SelectedRow)
        End Function
    End Class

    ''' <summary>A lookup whose popup has a find box over the rows (its grid view comes from the grid part).</summary>
    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            Properties.TextEditStyle = TextEditStyles.DisableTextEditor
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property

        Protected Overrides Function CreatePopupForm() As Popup.PopupBaseForm
            Return New Popup.PopupSearchLookUpEditForm(Me)
        End Function

        Protected Overrides Function GetPopupValue() As Object
            Dim f = TryCast(PopupWindow, Popup.PopupSearchLookUpEditForm)
            If f Is Nothing Then Return EditValue
            Dim row = f.Content.GetPickedRow()
            If row Is Nothing Then Return EditValue
            Return Properties.GetRowValue(row)
        End Function
    End Class

End Namespace
