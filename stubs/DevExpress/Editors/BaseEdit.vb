' Stand-in for the DevExpress XtraEditors base controls (BaseControl, BaseEdit, TextEdit, ButtonEdit, PopupBaseEdit): plain replacements built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Reads rows and fields of the data sources editors and grids are bound to.</summary>
    Friend NotInheritable Class ListHelper

        ''' <summary>The rows of a data source: an IList, an IListSource (DataTable), a BindingSource or any IEnumerable.</summary>
        Public Shared Function GetList(source As Object) As IList
            If source Is Nothing Then Return Nothing
            Dim ls = TryCast(source, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Dim l = TryCast(source, IList)
            If l IsNot Nothing Then Return l
            Dim en = TryCast(source, IEnumerable)
            If en IsNot Nothing Then
                Dim result As New ArrayList
                For Each o In en
                    result.Add(o)
                Next
                Return result
            End If
            Return Nothing
        End Function

        ''' <summary>The value of a field of a row (property, DataRowView column, dictionary key, KeyValuePair part).</summary>
        Public Shared Function GetFieldValue(row As Object, field As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Dim ctd = TryCast(row, ICustomTypeDescriptor)
            If ctd IsNot Nothing Then
                Dim pd = ctd.GetProperties().Find(field, True)
                If pd IsNot Nothing Then Return pd.GetValue(row)
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            If p IsNot Nothing Then Return p.GetValue(row)
            Dim d = TryCast(row, IDictionary)
            If d IsNot Nothing AndAlso d.Contains(field) Then Return d(field)
            Return Nothing
        End Function

        ''' <summary>The fields of the rows of a data source, in declaration order.</summary>
        Public Shared Function GetFieldNames(source As Object) As List(Of String)
            Dim names As New List(Of String)
            Dim props As PropertyDescriptorCollection = Nothing
            Dim tl = TryCast(GetListSourceObject(source), ITypedList)
            If tl IsNot Nothing Then
                props = tl.GetItemProperties(Nothing)
            Else
                Dim l = GetList(source)
                Dim t = GetItemType(source)
                If t IsNot Nothing AndAlso t IsNot GetType(Object) Then
                    props = TypeDescriptor.GetProperties(t)
                ElseIf l IsNot Nothing AndAlso l.Count > 0 AndAlso l(0) IsNot Nothing Then
                    props = TypeDescriptor.GetProperties(l(0))
                End If
            End If
            If props Is Nothing Then Return names
            For Each pd As PropertyDescriptor In props
                If Not pd.IsBrowsable Then Continue For
                If GetType(IList).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(String) AndAlso pd.PropertyType IsNot GetType(Byte()) Then Continue For
                names.Add(pd.Name)
            Next
            Return names
        End Function

        Private Shared Function GetListSourceObject(source As Object) As Object
            Dim ls = TryCast(source, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Return source
        End Function

        ''' <summary>The element type of a data source (from its generic interface or indexer), or Nothing.</summary>
        Public Shared Function GetItemType(source As Object) As Type
            If source Is Nothing Then Return Nothing
            Dim bs = TryCast(source, BindingSource)
            If bs IsNot Nothing Then
                If bs.DataSource IsNot Nothing AndAlso Not TypeOf bs.DataSource Is Type Then
                    Dim inner = GetItemType(bs.DataSource)
                    If inner IsNot Nothing Then Return inner
                End If
                If bs.Count > 0 AndAlso bs(0) IsNot Nothing Then Return bs(0).GetType
                Return Nothing
            End If
            Dim t = source.GetType
            For Each i In t.GetInterfaces
                If i.IsGenericType AndAlso i.GetGenericTypeDefinition Is GetType(IEnumerable(Of )) Then Return i.GetGenericArguments(0)
            Next
            Dim pi = t.GetProperty("Item", New Type() {GetType(Integer)})
            If pi IsNot Nothing AndAlso pi.PropertyType IsNot GetType(Object) Then Return pi.PropertyType
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Base of the DevExpress controls: a WinForms control that may host an inner control and
    ''' forwards its mouse and key events, with tool tips (text, title, super tip or a controller).
    ''' </summary>
    Public Class BaseControl
        Inherits Control

        Private Shared ReadOnly fSharedTip As New ToolTip With {.ShowAlways = True}
        Private fInner As Control
        Private fToolTip As String = ""
        Private fToolTipTitle As String = ""
        Private fSuperTip As SuperToolTip
        Private fToolTipController As ToolTipController

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>The WinForms control doing the work inside (Nothing when the control paints itself).</summary>
        Protected ReadOnly Property InnerControl As Control
            Get
                Return fInner
            End Get
        End Property

        ''' <summary>Puts the working control inside (docked to fill) and forwards its events as this control's.</summary>
        Protected Sub SetInnerControl(c As Control)
            fInner = c
            MyBase.TabStop = False
            c.TabStop = fTabStop
            c.Dock = DockStyle.Fill
            Controls.Add(c)
            HookChild(c)
            UpdateToolTip()
        End Sub

        ''' <summary>Forwards mouse, key and click events of a child control as this control's.</summary>
        Protected Sub HookChild(c As Control)
            AddHandler c.Click, AddressOf Inner_Click
            AddHandler c.DoubleClick, AddressOf Inner_DoubleClick
            AddHandler c.MouseDown, AddressOf Inner_MouseDown
            AddHandler c.MouseUp, AddressOf Inner_MouseUp
            AddHandler c.MouseMove, AddressOf Inner_MouseMove
            AddHandler c.MouseEnter, AddressOf Inner_MouseEnter
            AddHandler c.MouseLeave, AddressOf Inner_MouseLeave
            AddHandler c.MouseWheel, AddressOf Inner_MouseWheel
            AddHandler c.KeyDown, AddressOf Inner_KeyDown
            AddHandler c.KeyUp, AddressOf Inner_KeyUp
            AddHandler c.KeyPress, AddressOf Inner_KeyPress
        End Sub

        Private Function ToMine(sender As Object, e As MouseEventArgs) As MouseEventArgs
            Dim c = DirectCast(sender, Control)
            Dim p = PointToClient(c.PointToScreen(e.Location))
            Return New DXMouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Protected Overridable Sub Inner_Click(sender As Object, e As EventArgs)
            OnClick(e)
        End Sub

        Private Sub Inner_DoubleClick(sender As Object, e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Private Sub Inner_MouseDown(sender As Object, e As MouseEventArgs)
            OnMouseDown(ToMine(sender, e))
        End Sub

        Private Sub Inner_MouseUp(sender As Object, e As MouseEventArgs)
            ' A click that closes the form (e.g. a wizard's Finish) has disposed the inner control by now.
            If DirectCast(sender, Control).IsDisposed Then Return
            OnMouseUp(ToMine(sender, e))
        End Sub

        Private Sub Inner_MouseMove(sender As Object, e As MouseEventArgs)
            OnMouseMove(ToMine(sender, e))
        End Sub

        Private Sub Inner_MouseWheel(sender As Object, e As MouseEventArgs)
            OnMouseWheel(ToMine(sender, e))
        End Sub

        Private Sub Inner_MouseEnter(sender As Object, e As EventArgs)
            OnMouseEnter(e)
        End Sub

        Private Sub Inner_MouseLeave(sender As Object, e As EventArgs)
            OnMouseLeave(e)
        End Sub

        Private Sub Inner_KeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Private Sub Inner_KeyUp(sender As Object, e As KeyEventArgs)
            OnKeyUp(e)
        End Sub

        Private Sub Inner_KeyPress(sender As Object, e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub

        Private fTabStop As Boolean = True

        ''' <summary>Whether Tab stops at the control (at its inner control, so there is one stop).</summary>
        Public Shadows Property TabStop As Boolean
            Get
                Return fTabStop
            End Get
            Set(value As Boolean)
                fTabStop = value
                If fInner IsNot Nothing Then fInner.TabStop = value Else MyBase.TabStop = value
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If fInner IsNot Nothing AndAlso fInner.CanFocus Then fInner.Focus()
        End Sub

        Public Property ToolTip As String
            Get
                Return fToolTip
            End Get
            Set(value As String)
                fToolTip = If(value, "")
                UpdateToolTip()
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return fToolTipTitle
            End Get
            Set(value As String)
                fToolTipTitle = If(value, "")
                UpdateToolTip()
            End Set
        End Property

        ''' <summary>
        ''' ToolTipIconType is only stored here, and UpdateToolTip never reads it, so no icon is
        ''' shown; in DevExpress this property picks the predefined icon drawn in the regular
        ''' tooltip.
        ''' </summary>
        Public Property ToolTipIconType As ToolTipIconType

        Public Property SuperTip As SuperToolTip
            Get
                Return fSuperTip
            End Get
            Set(value As SuperToolTip)
                fSuperTip = value
                UpdateToolTip()
            End Set
        End Property

        ''' <summary>The controller that shows this control's tips (and asks its GetActiveObjectInfo handlers).</summary>
        Public Property ToolTipController As ToolTipController
            Get
                Return fToolTipController
            End Get
            Set(value As ToolTipController)
                If fToolTipController IsNot Nothing Then fToolTipController.RemoveClientControl(Me)
                fToolTipController = value
                UpdateToolTip()
            End Set
        End Property

        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Private Sub UpdateToolTip()
            Dim target As Control = If(fInner, CType(Me, Control))
            If fToolTipController IsNot Nothing Then
                fSharedTip.SetToolTip(target, Nothing)
                fToolTipController.AddClientControl(Me)
                If fSuperTip IsNot Nothing Then
                    fToolTipController.SetSuperTip(Me, fSuperTip)
                Else
                    fToolTipController.SetToolTip(Me, fToolTip)
                    fToolTipController.SetTitle(Me, fToolTipTitle)
                End If
                Return
            End If
            ' When there is no controller, a SuperToolTip is flattened here into plain text: its
            ' title, then a line break, then its text, shown in one shared WinForms ToolTip.
            ' DevExpress instead draws the super tip's items in its own formatted tooltip window.
            Dim text As String = fToolTip
            If fSuperTip IsNot Nothing Then
                text = fSuperTip.GetTitle()
                Dim body = fSuperTip.GetText()
                If body <> "" Then text = If(text = "", body, text & vbCrLf & body)
            ElseIf fToolTipTitle <> "" Then
                text = fToolTipTitle & If(text <> "", vbCrLf & text, "")
            End If
            fSharedTip.SetToolTip(target, If(text = "", Nothing, text))
            If target IsNot Me Then fSharedTip.SetToolTip(Me, If(text = "", Nothing, text))
        End Sub
    End Class

    ''' <summary>
    ''' Base editor: holds EditValue, raises EditValueChanging (cancelable, NewValue replaceable) and
    ''' EditValueChanged, shows the value through its Properties (a repository item).
    ''' </summary>
    Public Class BaseEdit
        Inherits BaseControl

        Private fProperties As RepositoryItem
        Private fEditValue As Object
        Private fUpdating As Integer
        Private fModified As Boolean
        Private fAppearanceBinder As ControlAppearanceBinder

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event Modified As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        ''' <summary>An editor that uses the given settings (a new item of its kind when Nothing).</summary>
        Public Sub New(item As RepositoryItem)
            fProperties = If(item, CreateRepositoryItem())
            If item Is Nothing Then fProperties.SetOwnerEdit(Me)
            AddHandler fProperties.PropertiesChanged, AddressOf Properties_Changed
            fAppearanceBinder = New ControlAppearanceBinder(Me, fProperties.Appearance)
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return fProperties
            End Get
        End Property

        Private Sub Properties_Changed(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        ''' <summary>Settings changed: show the value again.</summary>
        Protected Overridable Sub OnPropertiesChanged()
            UpdateDisplay()
        End Sub

        ''' <summary>The editor's value; setting it raises EditValueChanging and EditValueChanged.</summary>
        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                SetEditValue(value)
            End Set
        End Property

        ''' <summary>Stores a new value (unless a Changing handler cancels) and raises the events. Returns False when cancelled.</summary>
        Protected Function SetEditValue(value As Object) As Boolean
            If SameValue(fEditValue, value) Then
                UpdateDisplay()
                Return True
            End If
            If fProperties.IsLoading Then
                fEditValue = value
                UpdateDisplay()
                OnEditValueLoaded()
                Return True
            End If
            Dim e As New ChangingEventArgs(fEditValue, value)
            RaiseEvent EditValueChanging(Me, e)
            fProperties.RaiseEditValueChanging(Me, e)
            If e.Cancel Then
                UpdateDisplay()
                Return False
            End If
            fEditValue = e.NewValue
            fModified = True
            UpdateDisplay()
            OnEditValueChanged()
            Return True
        End Function

        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            Return a.GetType Is b.GetType AndAlso a.Equals(b)
        End Function

        ''' <summary>The value was set while the designer code ran (no events): keep derived state in step.</summary>
        Protected Overridable Sub OnEditValueLoaded()
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            fProperties.RaiseEditValueChanged(Me, EventArgs.Empty)
            RaiseEvent Modified(Me, EventArgs.Empty)
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>True while the editor itself writes to its inner control (its change events are then ignored).</summary>
        Protected ReadOnly Property IsUpdatingDisplay As Boolean
            Get
                Return fUpdating > 0
            End Get
        End Property

        ''' <summary>Shows the value in the inner control.</summary>
        Protected Sub UpdateDisplay()
            fUpdating += 1
            Try
                UpdateDisplayCore()
            Finally
                fUpdating -= 1
            End Try
        End Sub

        Protected Overridable Sub UpdateDisplayCore()
            Invalidate()
        End Sub

        ''' <summary>The text shown for the value (through DisplayFormat, NullText and CustomDisplayText handlers).</summary>
        Public Overridable Function GetDisplayText() As String
            Return fProperties.GetDisplayText(fEditValue)
        End Function

        Friend Sub RaiseOwnCustomDisplayText(e As CustomDisplayTextEventArgs)
            RaiseEvent CustomDisplayText(Me, e)
        End Sub

        ''' <summary>The shown text; setting it sets the value.</summary>
        <Bindable(True)>
        Public Overrides Property Text As String
            Get
                Return GetDisplayText()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Property IsModified As Boolean
            Get
                Return fModified
            End Get
            Set(value As Boolean)
                fModified = value
            End Set
        End Property

        ''' <summary>
        ''' ErrorText is only stored here, and nothing displays it; in DevExpress a non-empty
        ''' ErrorText shows an error icon on the editor, with this text as the icon's tip.
        ''' </summary>
        Public Property ErrorText As String = ""

        ''' <summary>Takes the text the user typed as the value.</summary>
        Protected Overridable Sub CommitText()
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            CommitText()
            MyBase.OnValidating(e)
            fProperties.RaiseValidating(Me, e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            fProperties.RaiseClick(Me, e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            fProperties.RaiseKeyDown(Me, e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            fProperties.RaiseKeyPress(Me, e)
        End Sub

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub

        Public Overridable Sub SelectAll()
        End Sub

        ''' <summary>
        ''' ForceInitialize has an empty body in this stub; in DevExpress it makes the editor finish
        ''' its initialization at once.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing here, so nothing is deferred between them; in
        ''' DevExpress the editor and its Properties hold back updates until EndInit. This stub
        ''' instead checks Properties.IsLoading in SetEditValue.
        ''' </summary>
        Public Sub BeginInit()
        End Sub

        Public Sub EndInit()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return fProperties.ReadOnly
            End Get
            Set(value As Boolean)
                fProperties.ReadOnly = value
            End Set
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            If InnerControl IsNot Nothing Then InnerControl.Font = Font
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            UpdateDisplay()
        End Sub
    End Class

    ''' <summary>A one-line text editor over a TextBox: shows the value formatted when it has no focus, edits it under the mask when it has.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Private ReadOnly fBox As TextBox
        Private fEditing As Boolean

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fBox = CreateTextBox()
            fBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler fBox.TextChanged, AddressOf Box_TextChanged
            AddHandler fBox.Enter, AddressOf Box_Enter
            AddHandler fBox.Leave, AddressOf Box_Leave
            AddHandler fBox.KeyDown, AddressOf Box_KeyDown
            AddHandler fBox.KeyPress, AddressOf Box_KeyPress
            AddTextHost(fBox)
            UpdateDisplay()
        End Sub

        Protected Overridable Function CreateTextBox() As TextBox
            Return New TextBox
        End Function

        ''' <summary>Places the text box (ButtonEdit puts it beside its buttons).</summary>
        Protected Overridable Sub AddTextHost(box As TextBox)
            SetInnerControl(box)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        ''' <summary>The inner text box.</summary>
        Public ReadOnly Property MaskBox As TextBox
            Get
                Return fBox
            End Get
        End Property

        Public Property SelectionStart As Integer
            Get
                Return fBox.SelectionStart
            End Get
            Set(value As Integer)
                fBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return fBox.SelectionLength
            End Get
            Set(value As Integer)
                fBox.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return fBox.SelectedText
            End Get
            Set(value As String)
                fBox.SelectedText = value
            End Set
        End Property

        Public Overrides Sub SelectAll()
            fBox.SelectAll()
        End Sub

        Public Sub [Select](start As Integer, length As Integer)
            fBox.Select(start, length)
        End Sub

        Public Sub DeselectAll()
            fBox.DeselectAll()
        End Sub

        Public Sub ScrollToCaret()
            fBox.ScrollToCaret()
        End Sub

        Public Sub Paste()
            fBox.Paste()
        End Sub

        Public Sub Copy()
            fBox.Copy()
        End Sub

        Public Sub Cut()
            fBox.Cut()
        End Sub

        Public Sub Undo()
            fBox.Undo()
        End Sub

        ''' <summary>The text in the box (as typed while editing).</summary>
        Public Overrides Property Text As String
            Get
                Return fBox.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        ''' <summary>True when the typed text cannot be changed (read-only or no text editing).</summary>
        Protected Overridable ReadOnly Property TextReadOnly As Boolean
            Get
                Return Properties.ReadOnly
            End Get
        End Property

        Protected Overrides Sub UpdateDisplayCore()
            If fBox Is Nothing Then Return
            fBox.ReadOnly = TextReadOnly
            ' A MaxLength of zero turns into the TextBox's 32767-character limit here; in
            ' DevExpress, zero leaves the length unlimited.
            fBox.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            fBox.CharacterCasing = Properties.CharacterCasing
            If Properties.UseSystemPasswordChar Then fBox.UseSystemPasswordChar = True
            If Properties.PasswordChar <> Nothing Then fBox.PasswordChar = Properties.PasswordChar
            If Properties.Appearance.Options.UseTextOptions Then fBox.TextAlign = Properties.Appearance.TextOptions.ToHorizontalAlignment()
            Dim back = Properties.Appearance.BackColor
            fBox.BackColor = If(Properties.Appearance.Options.UseBackColor AndAlso Not back.IsEmpty AndAlso back.A = 255, back, SystemColors.Window)
            Dim t As String = If(fEditing, GetEditText(), GetDisplayText())
            If fBox.Text <> t AndAlso Not fTyping Then fBox.Text = t
            If Not fEditing AndAlso RepositoryItem.IsNullValue(EditValue) AndAlso Properties.NullValuePrompt <> "" AndAlso t = "" Then
                fBox.ForeColor = SystemColors.GrayText
                fBox.Text = Properties.NullValuePrompt
            Else
                fBox.ForeColor = If(Properties.Appearance.Options.UseForeColor AndAlso Not Properties.Appearance.ForeColor.IsEmpty, Properties.Appearance.ForeColor, SystemColors.WindowText)
            End If
            MyBase.UpdateDisplayCore()
        End Sub

        ''' <summary>The text shown while the value is edited (the mask or EditFormat applied).</summary>
        Protected Overridable Function GetEditText() As String
            Dim v = EditValue
            If RepositoryItem.IsNullValue(v) Then Return ""
            Dim f = Properties.GetEditFormatString()
            If f <> "" Then Return RepositoryItemTextEdit.FormatWith(f, v)
            Return Convert.ToString(v)
        End Function

        ''' <summary>The value the typed text stands for.</summary>
        Protected Overridable Function ParseEditText(text As String) As Object
            If text = "" Then
                If Properties.AllowNullInput = DefaultBoolean.False Then Return If(Properties.IsNumericMask(), CObj(0D), "")
                Return If(RepositoryItem.IsNullValue(EditValue) OrElse Properties.IsNumericMask(), Nothing, CObj(""))
            End If
            If Properties.IsNumericMask() Then
                Dim d As Decimal
                Dim clean = text.Replace(Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol, "").Replace(Globalization.NumberFormatInfo.CurrentInfo.PercentSymbol, "").Trim()
                If Decimal.TryParse(clean, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                Return EditValue
            End If
            Return text
        End Function

        ''' <summary>True when each typed character sets the value (plain text); else the text is taken on Enter or leaving.</summary>
        Protected Overridable ReadOnly Property CommitWhileTyping As Boolean
            Get
                Return Not Properties.IsNumericMask()
            End Get
        End Property

        Private fTyping As Boolean

        Private Sub Box_TextChanged(sender As Object, e As EventArgs)
            If IsUpdatingDisplay Then Return
            If Not fEditing Then Return
            If Not CommitWhileTyping Then
                OnTextChanged(EventArgs.Empty)
                Return
            End If
            fTyping = True
            Try
                CommitTextCore()
            Finally
                fTyping = False
            End Try
        End Sub

        Private Sub CommitTextCore()
            Dim v = ParseEditText(fBox.Text)
            SetEditValue(v)
        End Sub

        Protected Overrides Sub CommitText()
            If fEditing AndAlso Not TextReadOnly Then CommitTextCore()
        End Sub

        Private Sub Box_Enter(sender As Object, e As EventArgs)
            fEditing = True
            UpdateDisplay()
        End Sub

        Private Sub Box_Leave(sender As Object, e As EventArgs)
            CommitText()
            fEditing = False
            UpdateDisplay()
        End Sub

        Protected ReadOnly Property IsEditing As Boolean
            Get
                Return fEditing
            End Get
        End Property

        Private Sub Box_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso Not CommitWhileTyping Then CommitText()
            If e.KeyCode = Keys.Delete AndAlso e.Control AndAlso Properties.AllowNullInput <> DefaultBoolean.False AndAlso Not TextReadOnly Then
                SetEditValue(Nothing)
                e.Handled = True
            End If
        End Sub

        Private Sub Box_KeyPress(sender As Object, e As KeyPressEventArgs)
            ' Numeric masks are not applied as patterns here. Keys are only filtered to digits,
            ' minus, the current decimal separator, '.' and ','. DevExpress masks also hold the
            ' text to the mask's format, for example its number of decimals. Text that fails to
            ' parse keeps the previous value through ParseEditText.
            If Properties.IsNumericMask() AndAlso Not Char.IsControl(e.KeyChar) Then
                Dim nfi = Globalization.NumberFormatInfo.CurrentInfo
                If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c OrElse nfi.NumberDecimalSeparator.Contains(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = ","c) Then e.Handled = True
            End If
        End Sub
    End Class

    ''' <summary>A text editor with buttons beside the text (its Properties.Buttons); clicking one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private fButtonPanel As Panel
        Private fLeftPanel As Panel
        Private ReadOnly fButtonControls As New List(Of Button)

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            RebuildButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Sub AddTextHost(box As TextBox)
            fButtonPanel = New Panel With {.Dock = DockStyle.Right, .Width = 0}
            fLeftPanel = New Panel With {.Dock = DockStyle.Left, .Width = 0}
            SetInnerControl(box)
            Controls.Add(fButtonPanel)
            Controls.Add(fLeftPanel)
            box.BringToFront()
        End Sub

        Protected Overrides ReadOnly Property TextReadOnly As Boolean
            Get
                Return Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
            End Get
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            RebuildButtons()
            MyBase.OnPropertiesChanged()
        End Sub

        ''' <summary>One small WinForms button per visible editor button, on its side.</summary>
        Private Sub RebuildButtons()
            If fButtonPanel Is Nothing Then Return
            For Each b In fButtonControls
                b.Dispose()
            Next
            fButtonControls.Clear()
            fButtonPanel.Controls.Clear()
            fLeftPanel.Controls.Clear()
            Dim rightWidth = 0, leftWidth = 0
            Dim h = Math.Max(16, Height)
            For i = Properties.Buttons.Count - 1 To 0 Step -1
                Dim eb = Properties.Buttons(i)
                If Not eb.Visible Then Continue For
                If IsSpinButton(eb, i) Then
                    Dim spin = CreateSpinButtons(eb)
                    If eb.IsLeft Then
                        fLeftPanel.Controls.Add(spin)
                        leftWidth += spin.Width
                    Else
                        fButtonPanel.Controls.Add(spin)
                        rightWidth += spin.Width
                    End If
                    Continue For
                End If
                Dim b As New Button With {.Dock = DockStyle.Left, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Tag = eb, .Enabled = eb.Enabled AndAlso Enabled}
                b.FlatAppearance.BorderSize = 0
                If eb.Image IsNot Nothing Then
                    b.Image = eb.Image
                    b.Width = Math.Max(18, eb.Image.Width + 4)
                Else
                    b.Text = eb.GetDisplayCaption()
                    b.Font = New Font(Control.DefaultFont.FontFamily, 7)
                    b.Width = If(eb.Width > 0, eb.Width, If(b.Text.Length > 2, TextRenderer.MeasureText(b.Text, Font).Width + 6, 18))
                End If
                If eb.ToolTip <> "" Then
                    Dim tt As New ToolTip
                    tt.SetToolTip(b, eb.ToolTip)
                End If
                AddHandler b.Click, AddressOf EditorButton_Click
                fButtonControls.Add(b)
                If eb.IsLeft Then
                    fLeftPanel.Controls.Add(b)
                    leftWidth += b.Width
                Else
                    fButtonPanel.Controls.Add(b)
                    rightWidth += b.Width
                End If
            Next
            fButtonPanel.Width = rightWidth
            fLeftPanel.Width = leftWidth
        End Sub

        ''' <summary>True when the button is shown as an up/down pair (a SpinUp button; spin editors' first button).</summary>
        Protected Overridable Function IsSpinButton(button As EditorButton, index As Integer) As Boolean
            Return button.Kind = ButtonPredefines.SpinUp AndAlso button.Image Is Nothing
        End Function

        ''' <summary>An up/down pair for a spin button (the halves act as SpinUp and SpinDown buttons).</summary>
        Private Function CreateSpinButtons(eb As EditorButton) As Control
            Dim host As New Panel With {.Dock = DockStyle.Left, .Width = 16}
            Dim up As New Button With {.Dock = DockStyle.Top, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Tag = New EditorButton(ButtonPredefines.SpinUp), .Text = "▴", .Font = New Font(Control.DefaultFont.FontFamily, 6), .Enabled = eb.Enabled AndAlso Enabled}
            Dim down As New Button With {.Dock = DockStyle.Fill, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Tag = New EditorButton(ButtonPredefines.SpinDown), .Text = "▾", .Font = up.Font, .Enabled = up.Enabled}
            up.FlatAppearance.BorderSize = 0
            down.FlatAppearance.BorderSize = 0
            up.Height = Math.Max(8, Height \ 2)
            AddHandler up.Click, AddressOf EditorButton_Click
            AddHandler down.Click, AddressOf EditorButton_Click
            host.Controls.Add(down)
            host.Controls.Add(up)
            fButtonControls.Add(up)
            fButtonControls.Add(down)
            AddHandler host.Resize, Sub() up.Height = Math.Max(8, host.Height \ 2)
            Return host
        End Function

        Private Sub EditorButton_Click(sender As Object, e As EventArgs)
            Dim eb = DirectCast(DirectCast(sender, Button).Tag, EditorButton)
            PerformClick(eb)
        End Sub

        ''' <summary>Acts as if the button were clicked.</summary>
        Public Overridable Sub PerformClick(button As EditorButton)
            If Not Enabled Then Return
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
            OnEditorButtonClick(button)
        End Sub

        ''' <summary>What the editor itself does for a button (drop-downs open their popup, spin buttons step).</summary>
        Protected Overridable Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Delete OrElse button.Kind = ButtonPredefines.Clear Then
                If Not Properties.ReadOnly Then EditValue = Nothing
            End If
        End Sub
    End Class

    ''' <summary>A ButtonEdit with a drop-down: Popup, QueryPopUp, QueryCloseUp, CloseUp and Closed events around a popup window.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Implements DevExpress.Utils.Win.IPopupControl
        Implements IMessageFilter

        Private fPopupForm As DevExpress.XtraEditors.Popup.PopupBaseForm
        Private fClosing As Boolean

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler MaskBox.Click, AddressOf Box_Click
            AddHandler MaskBox.KeyDown, AddressOf Box_PopupKeyDown
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return fPopupForm IsNot Nothing AndAlso fPopupForm.Visible
            End Get
        End Property

        ''' <summary>The open popup window (Nothing while closed).</summary>
        Public ReadOnly Property PopupWindow As Control Implements DevExpress.Utils.Win.IPopupControl.PopupWindow
            Get
                Return fPopupForm
            End Get
        End Property

        Private Sub IPopupControl_ClosePopup() Implements DevExpress.Utils.Win.IPopupControl.ClosePopup
            ClosePopup()
        End Sub

        Private Sub Box_Click(sender As Object, e As EventArgs)
            If TextReadOnly AndAlso Properties.ShowDropDown = ShowDropDown.SingleClick AndAlso Not Properties.ReadOnly Then ShowPopup()
        End Sub

        Private Sub Box_PopupKeyDown(sender As Object, e As KeyEventArgs)
            If (e.KeyCode = Keys.Down AndAlso e.Alt) OrElse e.KeyCode = Keys.F4 Then
                ShowPopup()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Escape AndAlso IsPopupOpen Then
                CancelPopup()
            End If
        End Sub

        Protected Overrides Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown OrElse button.Kind = ButtonPredefines.Down Then
                If IsPopupOpen Then CancelPopup() Else ShowPopup()
                Return
            End If
            MyBase.OnEditorButtonClick(button)
        End Sub

        ''' <summary>The control shown in the popup (made for each opening).</summary>
        Protected Overridable Function CreatePopupContent() As Control
            Return Nothing
        End Function

        ''' <summary>The popup window (by default a plain popup form around CreatePopupContent).</summary>
        Protected Overridable Function CreatePopupForm() As DevExpress.XtraEditors.Popup.PopupBaseForm
            Dim content = CreatePopupContent()
            If content Is Nothing Then Return Nothing
            Dim f As New DevExpress.XtraEditors.Popup.PopupBaseForm(Me)
            f.ClientSize = content.Size
            content.Dock = DockStyle.Fill
            f.Controls.Add(content)
            Return f
        End Function

        ''' <summary>The value the popup has picked (read when it closes with acceptance).</summary>
        Protected Overridable Function GetPopupValue() As Object
            Return EditValue
        End Function

        Public Overridable Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled OrElse IsPopupOpen Then Return
            Dim q As New CancelEventArgs
            RaiseEvent QueryPopUp(Me, q)
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then Return
            Dim f = CreatePopupForm()
            If f Is Nothing Then Return
            Dim minSize = Properties.PopupFormMinSize
            f.Width = Math.Max(Math.Max(Width, f.Width), minSize.Width)
            f.Height = Math.Max(f.Height, minSize.Height)
            Dim p = PointToScreen(New Point(0, Height))
            Dim wa = Screen.FromControl(Me).WorkingArea
            If p.Y + f.Height > wa.Bottom Then p.Y = Math.Max(wa.Top, PointToScreen(Point.Empty).Y - f.Height)
            If p.X + f.Width > wa.Right Then p.X = Math.Max(wa.Left, wa.Right - f.Width)
            f.Location = p
            fPopupForm = f
            AddHandler f.Deactivate, AddressOf PopupForm_Deactivate
            Application.AddMessageFilter(Me)
            f.Show(FindForm())
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me, EventArgs.Empty)
            f.Activate()
            f.FocusContent()
        End Sub

        Private Sub PopupForm_Deactivate(sender As Object, e As EventArgs)
            If Not fClosing Then ClosePopupCore(False)
        End Sub

        ''' <summary>As a drop-down does, the open popup closes without its value when a mouse button goes down outside it
        ''' and this editor (where no window manager moves the focus, no Deactivate comes).</summary>
        Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            If m.Msg = &H201 OrElse m.Msg = &H204 OrElse m.Msg = &H207 OrElse m.Msg = &HA1 OrElse m.Msg = &HA4 OrElse m.Msg = &HA7 Then
                Dim c = Control.FromChildHandle(m.HWnd)
                If c Is Nothing OrElse (c.TopLevelControl IsNot fPopupForm AndAlso c IsNot Me AndAlso Not Contains(c)) Then CancelPopup()
            End If
            Return False
        End Function

        ''' <summary>Closes the popup taking its value.</summary>
        Public Sub ClosePopup()
            ClosePopupCore(True)
        End Sub

        ''' <summary>Closes the popup without taking its value.</summary>
        Public Sub CancelPopup()
            ClosePopupCore(False)
        End Sub

        Private Sub ClosePopupCore(accept As Boolean)
            If fPopupForm Is Nothing OrElse fClosing Then Return
            Dim q As New CancelEventArgs
            RaiseEvent QueryCloseUp(Me, q)
            Properties.RaiseQueryCloseUp(Me, q)
            If q.Cancel Then Return
            fClosing = True
            Try
                Dim value = If(accept, GetPopupValue(), EditValue)
                Dim f = fPopupForm
                Application.RemoveMessageFilter(Me)
                f.Hide()
                Dim ce As New CloseUpEventArgs(value, accept)
                RaiseEvent CloseUp(Me, ce)
                Properties.RaiseCloseUp(Me, ce)
                If ce.AcceptValue Then SetEditValue(ce.Value)
                fPopupForm = Nothing
                RaiseEvent Closed(Me, EventArgs.Empty)
                Properties.RaiseClosed(Me, EventArgs.Empty)
                f.Dispose()
                If MaskBox.CanFocus Then MaskBox.Focus()
            Finally
                fClosing = False
            End Try
        End Sub
    End Class

End Namespace
