' Stand-in for DevExpress.XtraEditors.Controls: the enums, items, collections and event arguments of the editors, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = -5
        Ellipsis = -4
        Down = -3
        Up = -2
        Combo = -1
        Close = 0
        Right = 1
        Left = 2
        Delete = 3
        OK = 4
        Plus = 5
        Minus = 6
        Redo = 7
        Undo = 8
        SpinUp = 9
        SpinDown = 10
        SpinLeft = 11
        SpinRight = 12
        Separator = 13
        Clear = 14
        Search = 15
        DropDown = 16
    End Enum

    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
    End Enum

    Public Enum CheckStyles
        Standard = 0
        Radio = 1
        Style1 = 2
        Style2 = 3
        UserDefined = 4
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
        ShowFullContent = 3
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
        AutoSearch = 3
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Enum ProgressViewStyle
        Solid = 0
        Broken = 1
    End Enum

    Public Enum ExceptionMode
        DisplayError = 0
        ThrowException = 1
        NoAction = 2
        Ignore = 3
    End Enum

    Public Enum ShowDropDown
        SingleClick = 0
        DoubleClick = 1
        Never = 2
    End Enum

    ''' <summary>A button of a ButtonEdit (its kind or glyph, caption, side).</summary>
    Public Class EditorButton
        Private fImage As Image
        Private fKind As ButtonPredefines = ButtonPredefines.Ellipsis
        Private fVisible As Boolean = True
        Private fEnabled As Boolean = True
        Private fCaption As String = ""
        Private fIsLeft As Boolean

        Friend Event Changed As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            fKind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            fKind = kind
            fCaption = caption
            Me.Width = width
            fEnabled = enabled
            fVisible = visible
            fIsLeft = isLeft
            Me.ImageLocation = imageLocation
            fImage = image
            Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance.Assign(appearance)
            Me.ToolTip = toolTip
            Me.Tag = tag
            Me.SuperTip = superTip
        End Sub

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Kind As ButtonPredefines
            Get
                Return fKind
            End Get
            Set(value As ButtonPredefines)
                fKind = value : OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                fImage = value : OnChanged()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = value : OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return fVisible
            End Get
            Set(value As Boolean)
                fVisible = value : OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(value As Boolean)
                fEnabled = value : OnChanged()
            End Set
        End Property

        Public Property IsLeft As Boolean
            Get
                Return fIsLeft
            End Get
            Set(value As Boolean)
                fIsLeft = value : OnChanged()
            End Set
        End Property

        Public Property Width As Integer = -1
        Public Property ImageLocation As ImageLocation
        Public Property Shortcut As KeyShortcut
        Public Property Appearance As New AppearanceObject
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip

        ''' <summary>Index in the owning collection.</summary>
        Public Property Index As Integer = -1

        ''' <summary>The text drawn on the button for its kind when it has no image.</summary>
        Public Function GetDisplayCaption() As String
            ' In this stub the predefined button kinds are stood in for by text characters: a
            ' non-empty caption wins over all of them, and Glyph and Separator fall to the empty
            ' string. DevExpress itself paints these kinds as drawn glyphs from its skins rather
            ' than as text.
            If fCaption <> "" Then Return fCaption
            Select Case fKind
                Case ButtonPredefines.Combo, ButtonPredefines.Down, ButtonPredefines.DropDown : Return "▼"
                Case ButtonPredefines.Up : Return "▲"
                Case ButtonPredefines.Ellipsis : Return "…"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "✕"
                Case ButtonPredefines.OK : Return "✓"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "−"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return "►"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "◄"
                Case ButtonPredefines.SpinUp : Return "▲"
                Case ButtonPredefines.SpinDown : Return "▼"
                Case ButtonPredefines.Search : Return "🔍"
                Case ButtonPredefines.Undo : Return "↶"
                Case ButtonPredefines.Redo : Return "↷"
                Case Else : Return ""
            End Select
        End Function
    End Class

    ''' <summary>The buttons of a ButtonEdit; raises Changed when one is added, removed or changed.</summary>
    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Event Changed As EventHandler

        Private Sub OnChanged()
            For i = 0 To Count - 1
                Items(i).Index = i
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Private Sub Item_Changed(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf Item_Changed
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Items(index).Changed, AddressOf Item_Changed
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each b In Items
                RemoveHandler b.Changed, AddressOf Item_Changed
            Next
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            MyBase.SetItem(index, item)
            AddHandler item.Changed, AddressOf Item_Changed
            OnChanged()
        End Sub

        Private fDefault As EditorButton

        ''' <summary>Adds the button an editor kind has by default; a later AddRange (as designers write it) replaces it.</summary>
        Public Sub AddDefault(button As EditorButton)
            Add(button)
            fDefault = button
        End Sub

        Public Sub AddRange(buttons As EditorButton())
            If Count = 1 AndAlso Items(0) Is fDefault Then Clear()
            fDefault = Nothing
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Public Sub Assign(source As EditorButtonCollection)
            Clear()
            For Each b In source
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>Base of the list items that carry a value and a description.</summary>
    Public Class ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            If Value Is Nothing Then Return ""
            Return Value.ToString
        End Function
    End Class

    Public Class ImageListBoxItem
        Inherits ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, imageIndex As Integer)
            MyBase.New(value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(value As Object, description As String, imageIndex As Integer)
            MyBase.New(value, description)
            Me.ImageIndex = imageIndex
        End Sub
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class CheckedListBoxItem
        Inherits ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            MyBase.New(value)
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            MyBase.New(value)
            CheckState = If(isChecked, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String)
            MyBase.New(value, description)
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            MyBase.New(value, description)
            Me.CheckState = checkState
        End Sub
        Public Sub New(value As Object, checkState As CheckState)
            MyBase.New(value)
            Me.CheckState = checkState
        End Sub
        Public Property CheckState As CheckState = CheckState.Unchecked
        Public Property Enabled As Boolean = True
    End Class

    ''' <summary>An item of an ImageComboBoxEdit: shown text, value and image index.</summary>
    Public Class ImageComboBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(description As String, value As Object)
            Me.Description = description
            Me.Value = value
        End Sub
        Public Sub New(description As String, imageIndex As Integer)
            Me.Description = description
            Me.Value = description
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            If Value Is Nothing Then Return ""
            Return Value.ToString
        End Function
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class

    ''' <summary>A list of items with BeginUpdate/EndUpdate; raises Changed when the list changes.</summary>
    Public Class ItemCollectionBase(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private fLock As Integer
        Private fPending As Boolean
        Public Event Changed As EventHandler

        Protected Sub OnChanged()
            If fLock > 0 Then fPending = True : Return
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Public Sub BeginUpdate()
            fLock += 1
        End Sub

        Public Sub EndUpdate()
            If fLock > 0 Then fLock -= 1
            If fLock = 0 AndAlso fPending Then
                fPending = False
                RaiseEvent Changed(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub AddRange(items As IEnumerable(Of T))
            BeginUpdate()
            For Each it In items
                Add(it)
            Next
            EndUpdate()
        End Sub
    End Class

    ''' <summary>Items of a ComboBoxEdit (any objects; their text is shown).</summary>
    Public Class ComboBoxItemCollection
        Inherits ItemCollectionBase(Of Object)

        Public Overloads Sub AddRange(items As Object())
            MyBase.AddRange(items)
        End Sub

        Public Overloads Sub AddRange(items As ICollection)
            BeginUpdate()
            For Each it In items
                Add(it)
            Next
            EndUpdate()
        End Sub
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ItemCollectionBase(Of ImageComboBoxItem)

        Public Overloads Sub AddRange(items As ImageComboBoxItem())
            MyBase.AddRange(items)
        End Sub

        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub

        ''' <summary>The item whose Value equals the value, or Nothing.</summary>
        Public Function GetItem(value As Object) As ImageComboBoxItem
            For Each it In Me
                If ValuesEqual(it.Value, value) Then Return it
            Next
            Return Nothing
        End Function

        Public Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            Try
                If TypeOf a Is IConvertible AndAlso TypeOf b Is IConvertible AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then
                    Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
                End If
            Catch ex As Exception
            End Try
            Return False
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits ItemCollectionBase(Of RadioGroupItem)

        Public Overloads Sub AddRange(items As RadioGroupItem())
            MyBase.AddRange(items)
        End Sub

        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If ImageComboBoxItemCollection.ValuesEqual(Item(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits ItemCollectionBase(Of CheckedListBoxItem)

        Public Overloads Sub AddRange(items As CheckedListBoxItem())
            MyBase.AddRange(items)
        End Sub

        Public Overloads Function Add(value As Object) As Integer
            Dim it = TryCast(value, CheckedListBoxItem)
            If it Is Nothing Then it = New CheckedListBoxItem(value)
            MyBase.Add(it)
            Return Count - 1
        End Function

        Public Overloads Function Add(value As Object, isChecked As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, isChecked))
            Return Count - 1
        End Function
    End Class

    ''' <summary>A column of a LookUpEdit popup.</summary>
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
        End Sub
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits ItemCollectionBase(Of LookUpColumnInfo)

        Public Overloads Sub AddRange(items As LookUpColumnInfo())
            MyBase.AddRange(items)
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

    End Class

    ' ---- event arguments ----

    ''' <summary>A value about to change: a handler may replace NewValue or cancel.</summary>
    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public Sub New(oldValue As Object, newValue As Object, cancel As Boolean)
            MyBase.New(cancel)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    ''' <summary>The text an editor is about to show for its value; a handler may replace it.</summary>
    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(value As Object, displayText As String)
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

    Public Class ItemCheckingEventArgs
        Inherits CancelEventArgs

        Public Sub New(index As Integer, newValue As CheckState, oldValue As CheckState)
            Me.Index = index
            Me.NewValue = newValue
            Me.OldValue = oldValue
        End Sub

        Public ReadOnly Property Index As Integer
        Public Property NewValue As CheckState
        Public ReadOnly Property OldValue As CheckState
    End Class

    Public Delegate Sub ItemCheckingEventHandler(sender As Object, e As ItemCheckingEventArgs)

    ''' <summary>Closing of a popup: the value it would accept.</summary>
    Public Class CloseUpEventArgs
        Inherits EventArgs

        Public Sub New(value As Object, acceptValue As Boolean)
            Me.Value = value
            Me.AcceptValue = acceptValue
        End Sub

        Public Property Value As Object
        Public Property AcceptValue As Boolean
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)

    Public Class OpenLinkEventArgs
        Inherits EventArgs

        Public Sub New(editValue As Object)
            Me.EditValue = editValue
        End Sub

        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

End Namespace
