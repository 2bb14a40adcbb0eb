' Stand-in for the DevExpress XtraEditors list boxes (ListBoxControl, CheckedListBoxControl, ImageListBoxControl) and their view info: plain replacements built on a WinForms ListBox, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>Drawing of one list item: a handler may change its Appearance (colours, font) or draw it itself (Handled).</summary>
    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs

        Public Sub New(graphics As Graphics, appearance As AppearanceObject, bounds As Rectangle, item As Object, index As Integer, state As DrawItemState)
            Me.Graphics = graphics
            Me.Appearance = appearance
            Me.Bounds = bounds
            Me.Item = item
            Me.Index = index
            Me.State = state
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Item As Object
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As DrawItemState
        Public Property Handled As Boolean

        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
            Get
                ' Each read builds a new GraphicsCache over Graphics, so two reads in one handler
                ' give two different caches. DevExpress instead gives the handler the cache of the
                ' current paint pass.
                Return New DevExpress.Utils.Drawing.GraphicsCache(Graphics)
            End Get
        End Property
    End Class

    Public Delegate Sub ListBoxDrawItemEventHandler(sender As Object, e As ListBoxDrawItemEventArgs)

    ''' <summary>
    ''' Base list box: shows its Items, or the rows of DataSource (DisplayMember shown, ValueMember as value),
    ''' in an owner-drawn WinForms ListBox.
    ''' </summary>
    Public MustInherit Class BaseListBoxControl
        Inherits BaseStyleControl
        Implements ISupportInitialize

        ''' <summary>Designer code brackets the setup with these; the list shows its items as they come.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly fList As ListBox
        Private fDataSource As Object
        Private fDisplayMember As String = ""
        Private fValueMember As String = ""
        Private fFilling As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Event DrawItem As ListBoxDrawItemEventHandler

        Public Sub New()
            fList = New ListBox With {.DrawMode = DrawMode.OwnerDrawFixed, .IntegralHeight = False, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            fList.ItemHeight = Math.Max(16, Font.Height + 3)
            AddHandler fList.DrawItem, AddressOf List_DrawItem
            AddHandler fList.SelectedIndexChanged, AddressOf List_SelectedIndexChanged
            SetInnerControl(fList)
            Size = New Size(120, 95)
        End Sub

        Protected ReadOnly Property ListBox As ListBox
            Get
                Return fList
            End Get
        End Property

        ''' <summary>The items added by code (used when there is no DataSource).</summary>
        Protected MustOverride Function GetOwnItems() As IList

        ''' <summary>The shown objects: the DataSource rows, or the own items.</summary>
        Protected Function GetSourceItems() As IList
            If fDataSource IsNot Nothing Then Return If(ListHelper.GetList(fDataSource), New ArrayList)
            Return GetOwnItems()
        End Function

        ''' <summary>Fills the list again from the items or rows, keeping the selected index.</summary>
        Protected Sub RefreshItems()
            If fList Is Nothing Then Return
            fFilling = True
            Try
                Dim sel = fList.SelectedIndex
                fList.BeginUpdate()
                fList.Items.Clear()
                For Each it In GetSourceItems()
                    fList.Items.Add(If(it, ""))
                Next
                fList.EndUpdate()
                If sel >= fList.Items.Count Then sel = fList.Items.Count - 1
                If fList.SelectionMode <> SelectionMode.None Then fList.SelectedIndex = sel
            Finally
                fFilling = False
            End Try
        End Sub

        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value
                RefreshItems()
                If fList.Items.Count > 0 AndAlso fList.SelectedIndex < 0 Then fList.SelectedIndex = 0
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(value As String)
                fDisplayMember = If(value, "")
                fList.Invalidate()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return fValueMember
            End Get
            Set(value As String)
                fValueMember = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' This value is only stored and nothing reads it, so no item is highlighted as the mouse
        ''' moves over it. In DevExpress this setting controls how the hovered item is highlighted.
        ''' </summary>
        Public Property HighlightedItemStyle As Integer
        ''' <summary>
        ''' This value is only stored: RefreshItems adds the items in source order and never sorts
        ''' them. In DevExpress, setting SortOrder sorts the shown items.
        ''' </summary>
        Public Property SortOrder As SortOrder

        Public Property ItemHeight As Integer
            Get
                Return fList.ItemHeight
            End Get
            Set(value As Integer)
                If value > 0 Then fList.ItemHeight = value
            End Set
        End Property

        Public Property SelectionMode As SelectionMode
            Get
                Return fList.SelectionMode
            End Get
            Set(value As SelectionMode)
                fList.SelectionMode = value
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return fList.Items.Count
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return fList.SelectedIndex
            End Get
            Set(value As Integer)
                If value >= fList.Items.Count Then value = fList.Items.Count - 1
                fList.SelectedIndex = Math.Max(-1, value)
            End Set
        End Property

        Public ReadOnly Property SelectedIndices As ListBox.SelectedIndexCollection
            Get
                Return fList.SelectedIndices
            End Get
        End Property

        ''' <summary>The selected item (the DataSource row when bound).</summary>
        Public Property SelectedItem As Object
            Get
                If fList.SelectedIndex < 0 Then Return Nothing
                Return GetItem(fList.SelectedIndex)
            End Get
            Set(value As Object)
                SelectedIndex = GetSourceItems().IndexOf(value)
            End Set
        End Property

        Public ReadOnly Property SelectedItems As IList
            Get
                Dim result As New ArrayList
                For Each i As Integer In fList.SelectedIndices
                    result.Add(GetItem(i))
                Next
                Return result
            End Get
        End Property

        Public Property SelectedValue As Object
            Get
                If fList.SelectedIndex < 0 Then Return Nothing
                Return GetItemValue(fList.SelectedIndex)
            End Get
            Set(value As Object)
                For i = 0 To ItemCount - 1
                    If ImageComboBoxItemCollection.ValuesEqual(GetItemValue(i), value) Then SelectedIndex = i : Return
                Next
                SelectedIndex = -1
            End Set
        End Property

        ''' <summary>The item at the index (the DataSource row when bound).</summary>
        Public Overridable Function GetItem(index As Integer) As Object
            Dim items = GetSourceItems()
            If index < 0 OrElse index >= items.Count Then Return Nothing
            Return items(index)
        End Function

        ''' <summary>The value of the item at the index (its ValueMember field, a list item's Value, or the item).</summary>
        Public Overridable Function GetItemValue(index As Integer) As Object
            Dim it = GetItem(index)
            If fDataSource IsNot Nothing AndAlso fValueMember <> "" Then Return ListHelper.GetFieldValue(it, fValueMember)
            Dim lbi = TryCast(it, ListBoxItem)
            If lbi IsNot Nothing Then Return lbi.Value
            Return it
        End Function

        ''' <summary>The text shown for the item at the index.</summary>
        Public Overridable Function GetItemText(index As Integer) As String
            Dim it = GetItem(index)
            If it Is Nothing Then Return ""
            If fDisplayMember <> "" Then Return Convert.ToString(ListHelper.GetFieldValue(it, fDisplayMember))
            Return Convert.ToString(it)
        End Function

        Public Function IndexFromPoint(p As Point) As Integer
            Dim lp = fList.PointToClient(PointToScreen(p))
            Dim i = fList.IndexFromPoint(lp)
            If i = ListBox.NoMatches Then Return -1
            Return i
        End Function

        Public Function GetItemRectangle(index As Integer) As Rectangle
            Dim r = fList.GetItemRectangle(index)
            Return RectangleToClient(fList.RectangleToScreen(r))
        End Function

        Public Property TopIndex As Integer
            Get
                Return fList.TopIndex
            End Get
            Set(value As Integer)
                fList.TopIndex = value
            End Set
        End Property

        Public Sub BeginUpdate()
            fList.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            fList.EndUpdate()
        End Sub

        Public Sub SetSelected(index As Integer, value As Boolean)
            fList.SetSelected(index, value)
        End Sub

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then fList.BackColor = Appearance.BackColor
            If Appearance.HasFont Then fList.ItemHeight = Math.Max(16, Appearance.Font.Height + 3)
            fList.BorderStyle = If(BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            fList.Invalidate()
        End Sub

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
                If fList IsNot Nothing AndAlso value <> Color.Transparent Then fList.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            fList.ItemHeight = Math.Max(16, Font.Height + 3)
        End Sub

        Private Sub List_SelectedIndexChanged(sender As Object, e As EventArgs)
            If fFilling Then Return
            OnSelectedIndexChanged(e)
        End Sub

        Protected Overridable Sub OnSelectedIndexChanged(e As EventArgs)
            RaiseEvent SelectedIndexChanged(Me, e)
            RaiseEvent SelectedValueChanged(Me, e)
        End Sub

        ''' <summary>Width taken at the left of each item (a check box or an image).</summary>
        Protected Overridable Function GetGlyphWidth() As Integer
            Return 0
        End Function

        Protected Overridable Sub DrawGlyph(g As Graphics, index As Integer, bounds As Rectangle)
        End Sub

        Private Sub List_DrawItem(sender As Object, e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= fList.Items.Count Then Return
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Dim app As New AppearanceObject
            app.Font = If(Appearance.HasFont, Appearance.Font, e.Font)
            app.ForeColor = If(selected, SystemColors.HighlightText, If(Appearance.ForeColor.IsEmpty, fList.ForeColor, Appearance.ForeColor))
            app.BackColor = If(selected, SystemColors.Highlight, fList.BackColor)
            Dim args As New ListBoxDrawItemEventArgs(e.Graphics, app, e.Bounds, GetDrawItem(e.Index), e.Index, e.State)
            RaiseEvent DrawItem(Me, args)
            If args.Handled Then Return
            app.DrawBackground(e.Graphics, e.Bounds)
            Dim gw = GetGlyphWidth()
            If gw > 0 Then DrawGlyph(e.Graphics, e.Index, New Rectangle(e.Bounds.X, e.Bounds.Y, gw, e.Bounds.Height))
            Dim tr As New Rectangle(e.Bounds.X + gw + 2, e.Bounds.Y, e.Bounds.Width - gw - 2, e.Bounds.Height)
            TextRenderer.DrawText(e.Graphics, GetItemText(e.Index), app.Font, tr, app.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
            If (e.State And DrawItemState.Focus) = DrawItemState.Focus Then e.DrawFocusRectangle()
        End Sub

        ''' <summary>The object a DrawItem handler gets as Item.</summary>
        Protected Overridable Function GetDrawItem(index As Integer) As Object
            Return GetItem(index)
        End Function
    End Class

    ''' <summary>A list box of any objects (Items) or DataSource rows.</summary>
    Public Class ListBoxControl
        Inherits BaseListBoxControl

        Private ReadOnly fItems As New ComboBoxItemCollection

        Public Sub New()
            AddHandler fItems.Changed, Sub() RefreshItems()
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return fItems
            End Get
        End Property

        Protected Overrides Function GetOwnItems() As IList
            Return fItems
        End Function
    End Class

    ''' <summary>A list box whose items have check boxes (CheckOnClick checks on the first click).</summary>
    Public Class CheckedListBoxControl
        Inherits BaseListBoxControl

        Private ReadOnly fItems As New CheckedListBoxItemCollection
        Private ReadOnly fBoundStates As New Dictionary(Of Integer, CheckState)

        Public Event ItemCheck As DevExpress.XtraEditors.Controls.ItemCheckEventHandler
        Public Event ItemChecking As ItemCheckingEventHandler

        Public Sub New()
            AddHandler fItems.Changed, Sub() RefreshItems()
            AddHandler ListBox.MouseDown, AddressOf List_MouseDown
            AddHandler ListBox.KeyDown, AddressOf List_KeyDown
        End Sub

        Public ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Property CheckOnClick As Boolean
        Public Property CheckStyle As CheckStyles

        Protected Overrides Function GetOwnItems() As IList
            Return fItems
        End Function

        ''' <summary>The CheckedListBoxItem at the index (a bound row's item is made for it).</summary>
        Public Overrides Function GetItem(index As Integer) As Object
            If DataSource Is Nothing Then
                If index < 0 OrElse index >= fItems.Count Then Return Nothing
                Return fItems(index)
            End If
            Return MyBase.GetItem(index)
        End Function

        Public Overrides Function GetItemText(index As Integer) As String
            Dim it = TryCast(GetItem(index), CheckedListBoxItem)
            If it IsNot Nothing AndAlso DataSource Is Nothing Then
                If Not String.IsNullOrEmpty(it.Description) Then Return it.Description
                If DisplayMember <> "" Then Return Convert.ToString(ListHelper.GetFieldValue(it.Value, DisplayMember))
                Return Convert.ToString(it.Value)
            End If
            Return MyBase.GetItemText(index)
        End Function

        Protected Overrides Function GetDrawItem(index As Integer) As Object
            Return GetItemValue(index)
        End Function

        Public Function GetItemCheckState(index As Integer) As CheckState
            If DataSource Is Nothing Then
                If index < 0 OrElse index >= fItems.Count Then Return CheckState.Unchecked
                Return fItems(index).CheckState
            End If
            Dim s As CheckState = CheckState.Unchecked
            fBoundStates.TryGetValue(index, s)
            Return s
        End Function

        Public Function GetItemChecked(index As Integer) As Boolean
            Return GetItemCheckState(index) = CheckState.Checked
        End Function

        ''' <summary>Sets the state of an item, raising ItemChecking (cancelable) and ItemCheck.</summary>
        Public Sub SetItemCheckState(index As Integer, state As CheckState)
            If index < 0 OrElse index >= ItemCount Then Return
            Dim old = GetItemCheckState(index)
            If old = state Then Return
            Dim ce As New ItemCheckingEventArgs(index, state, old)
            RaiseEvent ItemChecking(Me, ce)
            If ce.Cancel Then Return
            If DataSource Is Nothing Then
                fItems(index).CheckState = ce.NewValue
            Else
                fBoundStates(index) = ce.NewValue
            End If
            ListBox.Invalidate(ListBox.GetItemRectangle(index))
            RaiseEvent ItemCheck(Me, New DevExpress.XtraEditors.Controls.ItemCheckEventArgs(index, ce.NewValue))
        End Sub

        Public Sub SetItemChecked(index As Integer, value As Boolean)
            SetItemCheckState(index, If(value, CheckState.Checked, CheckState.Unchecked))
        End Sub

        Public Sub CheckAll()
            For i = 0 To ItemCount - 1
                SetItemChecked(i, True)
            Next
        End Sub

        ''' <summary>The checked items (CheckedListBoxItems, or the rows when bound).</summary>
        Public ReadOnly Property CheckedItems As IList
            Get
                Dim result As New ArrayList
                For i = 0 To ItemCount - 1
                    If GetItemChecked(i) Then result.Add(GetItem(i))
                Next
                Return result
            End Get
        End Property

        Public ReadOnly Property CheckedIndices As List(Of Integer)
            Get
                Dim result As New List(Of Integer)
                For i = 0 To ItemCount - 1
                    If GetItemChecked(i) Then result.Add(i)
                Next
                Return result
            End Get
        End Property

        Protected Overrides Function GetGlyphWidth() As Integer
            Return 18
        End Function

        Protected Overrides Sub DrawGlyph(g As Graphics, index As Integer, bounds As Rectangle)
            Dim s = GetItemCheckState(index)
            Dim st = If(s = CheckState.Checked, ButtonState.Checked, ButtonState.Normal)
            Dim r As New Rectangle(bounds.X + 2, bounds.Y + (bounds.Height - 13) \ 2, 13, 13)
            If CheckStyle = CheckStyles.Radio Then
                ControlPaint.DrawRadioButton(g, r, st Or ButtonState.Flat)
            Else
                ControlPaint.DrawCheckBox(g, r, st Or ButtonState.Flat Or If(s = CheckState.Indeterminate, ButtonState.Inactive, ButtonState.Normal))
            End If
        End Sub

        Private fLastClicked As Integer = -1

        Private Sub List_MouseDown(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left OrElse Not Enabled Then Return
            Dim i = ListBox.IndexFromPoint(e.Location)
            If i < 0 OrElse i = ListBox.NoMatches Then Return
            Dim onGlyph = e.X - ListBox.GetItemRectangle(i).X < GetGlyphWidth()
            If onGlyph OrElse CheckOnClick OrElse i = fLastClicked Then SetItemChecked(i, Not GetItemChecked(i))
            fLastClicked = i
        End Sub

        Private Sub List_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Space AndAlso ListBox.SelectedIndex >= 0 Then
                SetItemChecked(ListBox.SelectedIndex, Not GetItemChecked(ListBox.SelectedIndex))
                e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>A list box whose items have images (ImageIndexMember of bound rows, or ImageListBoxItem.ImageIndex).</summary>
    Public Class ImageListBoxControl
        Inherits BaseListBoxControl

        Private ReadOnly fItems As New ItemCollectionBase(Of ImageListBoxItem)

        Public Sub New()
            AddHandler fItems.Changed, Sub() RefreshItems()
        End Sub

        Public ReadOnly Property Items As ItemCollectionBase(Of ImageListBoxItem)
            Get
                Return fItems
            End Get
        End Property

        ''' <summary>An ImageList or ImageCollection of the item images.</summary>
        Public Property ImageList As Object
        Public Property ImageIndexMember As String = ""

        Protected Overrides Function GetOwnItems() As IList
            Return fItems
        End Function

        Private Function GetImageIndex(index As Integer) As Integer
            Dim it = GetItem(index)
            Dim ili = TryCast(it, ImageListBoxItem)
            If ili IsNot Nothing Then Return ili.ImageIndex
            If ImageIndexMember <> "" Then
                Dim v = ListHelper.GetFieldValue(it, ImageIndexMember)
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then
                    Try
                        Return Convert.ToInt32(v)
                    Catch ex As Exception
                    End Try
                End If
            End If
            Return -1
        End Function

        Protected Overrides Function GetGlyphWidth() As Integer
            If ImageList Is Nothing Then Return 0
            Dim ic = TryCast(ImageList, ImageCollection)
            If ic IsNot Nothing Then Return ic.ImageSize.Width + 4
            Dim il = TryCast(ImageList, ImageList)
            If il IsNot Nothing Then Return il.ImageSize.Width + 4
            Return 0
        End Function

        Protected Overrides Sub DrawGlyph(g As Graphics, index As Integer, bounds As Rectangle)
            Dim img = ImageCollection.GetImageListImage(ImageList, GetImageIndex(index))
            If img Is Nothing Then Return
            g.DrawImage(img, bounds.X + 2, bounds.Y + (bounds.Height - img.Height) \ 2, img.Width, img.Height)
        End Sub

        Public Overrides Function GetItemText(index As Integer) As String
            Dim ili = TryCast(GetItem(index), ImageListBoxItem)
            If ili IsNot Nothing AndAlso DataSource Is Nothing Then Return ili.ToString
            Return MyBase.GetItemText(index)
        End Function

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            Dim gw = GetGlyphWidth()
            If gw > 0 Then ItemHeight = Math.Max(ItemHeight, gw)
        End Sub

        ''' <summary>Where the items are drawn: item infos by index or by point.</summary>
        Public Function GetViewInfo() As DevExpress.XtraEditors.ViewInfo.ImageListBoxViewInfo
            Return New DevExpress.XtraEditors.ViewInfo.ImageListBoxViewInfo(Me)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ViewInfo

    ''' <summary>The items of a list box as drawn (index, bounds, item).</summary>
    Public Class BaseListBoxViewInfo

        Private ReadOnly fOwner As BaseListBoxControl

        Public Sub New(owner As BaseListBoxControl)
            fOwner = owner
        End Sub

        Public Class ItemInfo
            Public Sub New(index As Integer, bounds As Rectangle, item As Object, text As String)
                Me.Index = index
                Me.Bounds = bounds
                Me.Item = item
                Me.Text = text
            End Sub

            Public ReadOnly Property Index As Integer
            Public ReadOnly Property Bounds As Rectangle
            Public ReadOnly Property Item As Object
            Public ReadOnly Property Text As String
        End Class

        Protected Overridable Function CreateItemInfo(index As Integer) As ItemInfo
            Return New ItemInfo(index, fOwner.GetItemRectangle(index), fOwner.GetItem(index), fOwner.GetItemText(index))
        End Function

        ''' <summary>The item drawn at the point (control coordinates), or Nothing.</summary>
        Public Function GetItemInfoByPoint(p As Point) As ItemInfo
            Dim i = fOwner.IndexFromPoint(p)
            If i < 0 Then Return Nothing
            If Not fOwner.GetItemRectangle(i).Contains(p) Then Return Nothing
            Return CreateItemInfo(i)
        End Function

        Public Function GetItemByIndex(index As Integer) As ItemInfo
            If index < 0 OrElse index >= fOwner.ItemCount Then Return Nothing
            Return CreateItemInfo(index)
        End Function
    End Class

    Public Class ImageListBoxViewInfo
        Inherits BaseListBoxViewInfo

        Public Sub New(owner As ImageListBoxControl)
            MyBase.New(owner)
        End Sub

        Public Class ImageItemInfo
            Inherits ItemInfo

            Public Sub New(index As Integer, bounds As Rectangle, item As Object, text As String)
                MyBase.New(index, bounds, item, text)
            End Sub
        End Class

        Protected Overrides Function CreateItemInfo(index As Integer) As ItemInfo
            Dim b = MyBase.CreateItemInfo(index)
            Return New ImageItemInfo(b.Index, b.Bounds, b.Item, b.Text)
        End Function

        Public Shadows Function GetItemInfoByPoint(p As Point) As ImageItemInfo
            Return DirectCast(MyBase.GetItemInfoByPoint(p), ImageItemInfo)
        End Function

        Public Shadows Function GetItemByIndex(index As Integer) As ImageItemInfo
            Return DirectCast(MyBase.GetItemByIndex(index), ImageItemInfo)
        End Function
    End Class

End Namespace
