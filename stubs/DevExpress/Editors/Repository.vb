' Stand-in for DevExpress.XtraEditors.Repository and .Mask: repository items are the settings objects an editor (its Properties) or a grid column (ColumnEdit) uses; only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    ''' <summary>Input mask: a .NET numeric or date format (or a pattern) the typed text follows.</summary>
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property AutoComplete As AutoCompleteType
        ''' <summary>
        ''' This stub never reads Culture: FormatWith passes no format provider and the date
        ''' formatting calls DateTime.ToString with a format alone, so text always follows the
        ''' current culture, whereas a DevExpress mask formats and parses with this culture when it
        ''' is set.
        ''' </summary>
        Public Property Culture As Globalization.CultureInfo

        Public Sub Assign(m As MaskProperties)
            If m Is Nothing Then Return
            ' Only EditMask, MaskType and UseMaskAsDisplayFormat are copied, so AutoComplete and
            ' Culture keep this object's own values, whereas the DevExpress mask settings' Assign
            ' copies those as well.
            EditMask = m.EditMask : MaskType = m.MaskType : UseMaskAsDisplayFormat = m.UseMaskAsDisplayFormat
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' Settings shared by an editor kind: appearance, formats, null handling and the editor events.
    ''' An editor raises its events here too (sender = the editor), so handlers on a grid column's
    ''' repository item see the in-place editor's changes.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private fOwnerEdit As BaseEdit
        Private fReadOnly As Boolean
        Private ReadOnly fAppearance As New AppearanceObject
        Private ReadOnly fDisplayFormat As New FormatInfo
        Private ReadOnly fEditFormat As New FormatInfo

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event Validating As CancelEventHandler
        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler

        ''' <summary>Raised when a setting changes that the owning editor shows.</summary>
        Public Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler fAppearance.Changed, AddressOf OnPropertiesChanged
            AddHandler fDisplayFormat.Changed, AddressOf OnPropertiesChanged
        End Sub

        Protected Sub OnPropertiesChanged(sender As Object, e As EventArgs)
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default
        Public Property Tag As Object
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Private fBorderStyle As BorderStyles = BorderStyles.Default
        Public Property BorderStyle As BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As BorderStyles)
                fBorderStyle = value : OnPropertiesChanged()
            End Set
        End Property

        Private fNullText As String = ""
        ''' <summary>Text shown when the value is Nothing or DBNull.</summary>
        Public Property NullText As String
            Get
                Return fNullText
            End Get
            Set(value As String)
                fNullText = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return fReadOnly
            End Get
            Set(value As Boolean)
                fReadOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return fDisplayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As FormatInfo
            Get
                Return fEditFormat
            End Get
        End Property

        ''' <summary>The editor these settings belong to (Nothing for a grid column's item).</summary>
        Public ReadOnly Property OwnerEdit As BaseEdit
            Get
                Return fOwnerEdit
            End Get
        End Property

        Friend Sub SetOwnerEdit(edit As BaseEdit)
            fOwnerEdit = edit
        End Sub

        ''' <summary>True when the value counts as empty (Nothing, DBNull).</summary>
        Public Shared Function IsNullValue(value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        ''' <summary>The text shown for a value under DisplayFormat (NullText for an empty value), after CustomDisplayText handlers.</summary>
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return GetDisplayText(fDisplayFormat, editValue)
        End Function

        Public Overridable Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim text As String
            If IsNullValue(editValue) Then
                text = fNullText
            Else
                text = FormatValue(format, editValue)
            End If
            Return RaiseCustomDisplayText(If(fOwnerEdit, CObj(Me)), editValue, text)
        End Function

        Protected Overridable Function FormatValue(format As FormatInfo, value As Object) As String
            If format IsNot Nothing AndAlso Not format.IsEmpty Then Return format.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function

        Friend Function RaiseCustomDisplayText(sender As Object, value As Object, text As String) As String
            Dim e As New CustomDisplayTextEventArgs(value, text)
            RaiseEvent CustomDisplayText(sender, e)
            If fOwnerEdit IsNot Nothing Then fOwnerEdit.RaiseOwnCustomDisplayText(e)
            Return e.DisplayText
        End Function

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub

        Friend Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub

        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        ''' <summary>A new editor that uses these settings (for in-place editing in grids and bars).</summary>
        Public Overridable Function CreateEditor() As BaseEdit
            Return New TextEdit(Me)
        End Function

        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing Then Return
            AutoHeight = item.AutoHeight
            fReadOnly = item.ReadOnly
            fNullText = item.NullText
            fBorderStyle = item.BorderStyle
            fAppearance.Assign(item.Appearance)
            fDisplayFormat.Assign(item.DisplayFormat)
            fEditFormat.Assign(item.EditFormat)
        End Sub

        Private fLoading As Integer

        ''' <summary>True between BeginInit and EndInit (the designer code runs): editors then set values without raising events.</summary>
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return fLoading > 0
            End Get
        End Property

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            fLoading += 1
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            If fLoading > 0 Then fLoading -= 1
            If fLoading = 0 Then OnPropertiesChanged()
        End Sub

        ''' <summary>
        ''' This stub's BeginUpdate has an empty body, so each setting changed before EndUpdate
        ''' still raises PropertiesChanged at once, and EndUpdate raises it one more time. In
        ''' DevExpress, BeginUpdate holds change notifications back until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>The repository items a grid, tree or ribbon holds.</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each it In items
                Add(it)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As RepositoryItem
            Get
                For Each it In Me
                    If it.Name = name Then Return it
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly fMask As New DevExpress.XtraEditors.Mask.MaskProperties
        Private fAllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Private fMaxLength As Integer

        Public ReadOnly Property Mask As DevExpress.XtraEditors.Mask.MaskProperties
            Get
                Return fMask
            End Get
        End Property

        ''' <summary>Whether Ctrl+Delete / clearing the text gives a null value.</summary>
        Public Property AllowNullInput As DefaultBoolean
            Get
                Return fAllowNullInput
            End Get
            Set(value As DefaultBoolean)
                fAllowNullInput = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return fMaxLength
            End Get
            Set(value As Integer)
                fMaxLength = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property CharacterCasing As CharacterCasing = CharacterCasing.Normal
        Public Property PasswordChar As Char = Nothing
        Public Property UseSystemPasswordChar As Boolean
        Public Property HideSelection As Boolean = True
        Public Property AutoSize As Boolean

        ''' <summary>The format used while the text is edited: the mask when it is a .NET format, else EditFormat.</summary>
        Public Function GetEditFormatString() As String
            If fMask.EditMask <> "" AndAlso IsNetFormat(fMask.EditMask) Then Return fMask.EditMask
            If Not EditFormat.IsEmpty Then Return EditFormat.FormatString
            Return ""
        End Function

        Protected Overrides Function FormatValue(format As FormatInfo, value As Object) As String
            If format Is DisplayFormat AndAlso format.IsEmpty AndAlso fMask.UseMaskAsDisplayFormat AndAlso fMask.EditMask <> "" Then
                Return FormatWith(fMask.EditMask, value)
            End If
            If format IsNot Nothing AndAlso format.IsEmpty AndAlso fMask.EditMask <> "" AndAlso IsNetFormat(fMask.EditMask) AndAlso (TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Single) Then
                Return FormatWith(fMask.EditMask, value)
            End If
            Return MyBase.FormatValue(format, value)
        End Function

        Friend Shared Function FormatWith(fmt As String, value As Object) As String
            Try
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(NormalizeFormat(fmt), Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function

        ''' <summary>".NET" numeric formats written with a width ("N00" = N0).</summary>
        Friend Shared Function NormalizeFormat(fmt As String) As String
            If fmt Is Nothing Then Return ""
            Dim m = Global.System.Text.RegularExpressions.Regex.Match(fmt, "^([NnCcDdFfPp])(\d+)$")
            If m.Success Then Return m.Groups(1).Value & CInt(m.Groups(2).Value).ToString
            Return fmt
        End Function

        Friend Shared Function IsNetFormat(fmt As String) As Boolean
            Return Global.System.Text.RegularExpressions.Regex.IsMatch(fmt, "^[NnCcDdFfPpGg]\d*$") OrElse fmt.IndexOfAny("yMdHhms#0".ToCharArray) >= 0 AndAlso fmt.IndexOfAny("[]\\()|".ToCharArray) < 0
        End Function

        ''' <summary>True when the mask reads numbers (then the value is a Decimal).</summary>
        Friend Function IsNumericMask() As Boolean
            If fMask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric Then Return True
            Return Global.System.Text.RegularExpressions.Regex.IsMatch(fMask.EditMask, "^[NnCcFfPpDd]\d*$") OrElse Global.System.Text.RegularExpressions.Regex.IsMatch(fMask.EditMask, "^[#0,.]+$")
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New TextEdit(Me)
        End Function

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim t = TryCast(item, RepositoryItemTextEdit)
            If t Is Nothing Then Return
            fMask.Assign(t.Mask)
            fAllowNullInput = t.AllowNullInput
            fMaxLength = t.MaxLength
            NullValuePrompt = t.NullValuePrompt
        End Sub
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly fButtons As New EditorButtonCollection
        Private fTextEditStyle As TextEditStyles = TextEditStyles.Standard

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            Dim b = CreateDefaultButton()
            If b IsNot Nothing Then fButtons.AddDefault(b)
            AddHandler fButtons.Changed, AddressOf OnPropertiesChanged
        End Sub

        ''' <summary>The button this editor kind has until the designer's buttons replace it.</summary>
        Protected Overridable Function CreateDefaultButton() As EditorButton
            Return New EditorButton(ButtonPredefines.Ellipsis)
        End Function

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return fButtons
            End Get
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return fTextEditStyle
            End Get
            Set(value As TextEditStyles)
                fTextEditStyle = value : OnPropertiesChanged()
            End Set
        End Property

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New ButtonEdit(Me)
        End Function
    End Class

    ''' <summary>Settings of editors with a drop-down.</summary>
    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Event Popup As EventHandler
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As EventHandler

        Protected Overrides Function CreateDefaultButton() As EditorButton
            Return New EditorButton(ButtonPredefines.Combo)
        End Function

        Public Property AppearanceDropDown As New AppearanceObject
        Public Property PopupFormMinSize As Size
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick

        Friend Sub RaisePopup(sender As Object, e As EventArgs)
            RaiseEvent Popup(sender, e)
        End Sub

        Friend Sub RaiseQueryPopUp(sender As Object, e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub

        Friend Sub RaiseQueryCloseUp(sender As Object, e As CancelEventArgs)
            RaiseEvent QueryCloseUp(sender, e)
        End Sub

        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub

        Friend Sub RaiseClosed(sender As Object, e As EventArgs)
            RaiseEvent Closed(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private ReadOnly fItems As New ComboBoxItemCollection

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            AddHandler fItems.Changed, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return fItems
            End Get
        End Property

        ''' <summary>The item settings themselves (a combo's repository item reads as its own properties).</summary>
        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return Me
            End Get
        End Property

        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property UseCtrlScroll As Boolean
        Public Property HighlightedItemStyle As Integer

        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
            RaiseEvent SelectedValueChanged(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New ComboBoxEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox

        Private ReadOnly fImageItems As New ImageComboBoxItemCollection

        Public Sub New()
            AddHandler fImageItems.Changed, AddressOf OnPropertiesChanged
        End Sub

        Public Shadows ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                Return fImageItems
            End Get
        End Property

        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Default

        ''' <summary>The description of the item whose value equals the value (else the value's text).</summary>
        Protected Overrides Function FormatValue(format As FormatInfo, value As Object) As String
            Dim it = fImageItems.GetItem(value)
            If it IsNot Nothing Then Return it.Description
            Return MyBase.FormatValue(format, value)
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim it = fImageItems.GetItem(editValue)
            If it IsNot Nothing Then Return RaiseCustomDisplayText(If(OwnerEdit, CObj(Me)), editValue, it.Description)
            Return MyBase.GetDisplayText(editValue)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New ImageComboBoxEdit(Me)
        End Function
    End Class

    ''' <summary>Settings of a date editor; VistaTimeProperties are the settings of its time part.</summary>
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Private ReadOnly fTime As New RepositoryItemTimeEdit

        Public ReadOnly Property VistaTimeProperties As RepositoryItemTimeEdit
            Get
                Return fTime
            End Get
        End Property

        Public Property VistaDisplayMode As DefaultBoolean = DefaultBoolean.Default
        Public Property VistaEditTime As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowToday As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public Property MinValue As DateTime = DateTime.MinValue
        Public Property MaxValue As DateTime = DateTime.MinValue

        ''' <summary>The date format used for display: DisplayFormat, else the mask, else the short date.</summary>
        Public Function GetDateFormat() As String
            If Not DisplayFormat.IsEmpty Then Return DisplayFormat.FormatString
            If Mask.EditMask <> "" Then Return NormalizeFormat(Mask.EditMask)
            If VistaEditTime = DefaultBoolean.True Then Return "g"
            Return "d"
        End Function

        Protected Overrides Function FormatValue(format As FormatInfo, value As Object) As String
            If TypeOf value Is DateTime Then
                Dim d = DirectCast(value, DateTime)
                If format IsNot Nothing AndAlso Not format.IsEmpty Then Return format.GetDisplayText(d)
                Return d.ToString(GetDateFormat())
            End If
            Return MyBase.FormatValue(format, value)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New DateEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit

        Protected Overrides Function CreateDefaultButton() As EditorButton
            Return New EditorButton(ButtonPredefines.SpinUp)
        End Function

        Protected Overrides Function FormatValue(format As FormatInfo, value As Object) As String
            If TypeOf value Is DateTime Then
                Dim d = DirectCast(value, DateTime)
                If format IsNot Nothing AndAlso Not format.IsEmpty Then Return format.GetDisplayText(d)
                If Mask.EditMask <> "" Then Return d.ToString(NormalizeFormat(Mask.EditMask))
                Return d.ToString("T")
            End If
            Return MyBase.FormatValue(format, value)
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New TimeEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Protected Overrides Function CreateDefaultButton() As EditorButton
            Return New EditorButton(ButtonPredefines.SpinUp)
        End Function

        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True

        ''' <summary>The value kept between MinValue and MaxValue (no limits when both are 0).</summary>
        Public Function CheckRange(value As Decimal) As Decimal
            If MinValue = 0D AndAlso MaxValue = 0D Then Return value
            If value < MinValue Then Return MinValue
            If value > MaxValue Then Return MaxValue
            Return value
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Return New SpinEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit

        Public Event OpenLink As OpenLinkEventHandler

        Protected Overrides Function CreateDefaultButton() As EditorButton
            Return Nothing
        End Function

        Public Property Caption As String = ""
        Public Property SingleClick As Boolean

        Friend Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New HyperLinkEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private fCaption As String = ""
        Private fCheckStyle As CheckStyles = CheckStyles.Standard

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property CheckStyle As CheckStyles
            Get
                Return fCheckStyle
            End Get
            Set(value As CheckStyles)
                fCheckStyle = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>CheckEdits with the same index above -1 act as radio buttons of one group.</summary>
        Public Property RadioGroupIndex As Integer = -1
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property AutoWidth As Boolean
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Default

        Public Sub New()
            fCaption = "Check"
        End Sub

        ''' <summary>The check state a value stands for.</summary>
        Public Function GetCheckState(value As Object) As CheckState
            If ImageComboBoxItemCollection.ValuesEqual(value, ValueChecked) Then Return CheckState.Checked
            If ImageComboBoxItemCollection.ValuesEqual(value, ValueUnchecked) Then Return CheckState.Unchecked
            If IsNullValue(value) Then Return If(AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            If TypeOf value Is CheckState Then Return DirectCast(value, CheckState)
            Return If(AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
        End Function

        ''' <summary>The value a check state stands for.</summary>
        Public Function GetValueByState(state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Unchecked : Return ValueUnchecked
                Case Else : Return ValueGrayed
            End Select
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim s = GetCheckState(editValue)
            Return RaiseCustomDisplayText(If(OwnerEdit, CObj(Me)), editValue, If(s = CheckState.Checked, "Checked", If(s = CheckState.Unchecked, "Unchecked", "Indeterminate")))
        End Function

        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New CheckEdit(Me)
        End Function
    End Class

    ''' <summary>Settings of a list lookup: its rows (DataSource), the field shown and the field used as value.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private fDataSource As Object
        Private fDisplayMember As String = ""
        Private fValueMember As String = ""

        Public Property DataSource As Object
            Get
                Return fDataSource
            End Get
            Set(value As Object)
                fDataSource = value : OnDataSourceChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return fDisplayMember
            End Get
            Set(value As String)
                fDisplayMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return fValueMember
            End Get
            Set(value As String)
                fValueMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Property BestFitMode As BestFitMode = BestFitMode.None
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True
        Public Property ImmediatePopup As Boolean
        Public Property AutoComplete As Boolean = True

        Protected Overridable Sub OnDataSourceChanged()
            OnPropertiesChanged()
        End Sub

        ''' <summary>The rows of DataSource (a list, a BindingSource, a DataTable/DataView or any IEnumerable).</summary>
        Public Function GetRows() As IList
            Return ListHelper.GetList(fDataSource)
        End Function

        ''' <summary>The value of a field of a row (a property, a DataRowView column or a dictionary entry).</summary>
        Public Shared Function GetFieldValue(row As Object, field As String) As Object
            Return ListHelper.GetFieldValue(row, field)
        End Function

        ''' <summary>The value of a row: its ValueMember field, or the row itself when there is none.</summary>
        Public Function GetRowValue(row As Object) As Object
            If fValueMember = "" Then Return row
            Return GetFieldValue(row, fValueMember)
        End Function

        ''' <summary>The text of a row: its DisplayMember field, or the row's text.</summary>
        Public Function GetRowDisplayText(row As Object) As String
            If row Is Nothing Then Return ""
            If fDisplayMember = "" Then Return Convert.ToString(row)
            Return Convert.ToString(GetFieldValue(row, fDisplayMember))
        End Function

        ''' <summary>The row whose value equals keyValue, or Nothing.</summary>
        Public Function GetRowByKeyValue(keyValue As Object) As Object
            If IsNullValue(keyValue) Then Return Nothing
            Dim rows = GetRows()
            If rows Is Nothing Then Return Nothing
            For Each r In rows
                If ImageComboBoxItemCollection.ValuesEqual(GetRowValue(r), keyValue) Then Return r
            Next
            Return Nothing
        End Function

        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            Dim rows = GetRows()
            If rows Is Nothing OrElse IsNullValue(keyValue) Then Return -1
            For i = 0 To rows.Count - 1
                If ImageComboBoxItemCollection.ValuesEqual(GetRowValue(rows(i)), keyValue) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The shown text of the row with this value (the value's own text when no row has it).</summary>
        Public Function GetDisplayTextByKeyValue(keyValue As Object) As String
            If IsNullValue(keyValue) Then Return NullText
            Dim r = GetRowByKeyValue(keyValue)
            If r Is Nothing Then Return Convert.ToString(keyValue)
            Return GetRowDisplayText(r)
        End Function

        Public Function GetKeyValueByDisplayText(displayText As String) As Object
            Dim rows = GetRows()
            If rows Is Nothing Then Return Nothing
            For Each r In rows
                If String.Equals(GetRowDisplayText(r), displayText, StringComparison.CurrentCultureIgnoreCase) Then Return GetRowValue(r)
            Next
            Return Nothing
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim text As String
            If IsNullValue(editValue) Then
                text = NullText
            Else
                Dim r = GetRowByKeyValue(editValue)
                text = If(r Is Nothing, Convert.ToString(editValue), GetRowDisplayText(r))
            End If
            Return RaiseCustomDisplayText(If(OwnerEdit, CObj(Me)), editValue, text)
        End Function

    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Private ReadOnly fColumns As New LookUpColumnInfoCollection

        Public ReadOnly Property Columns As LookUpColumnInfoCollection
            Get
                Return fColumns
            End Get
        End Property

        Public Property DropDownRows As Integer = 7
        Public Property AutoSearchColumnIndex As Integer
        Public Property SearchMode As SearchMode = SearchMode.AutoFilter

        ''' <summary>The value of the row shown now (the owning editor's value).</summary>
        Public ReadOnly Property KeyValue As Object
            Get
                If OwnerEdit Is Nothing Then Return Nothing
                Return OwnerEdit.EditValue
            End Get
        End Property

        ''' <summary>One column per public property (or DataTable column) of the rows.</summary>
        Public Sub PopulateColumns()
            fColumns.BeginUpdate()
            fColumns.Clear()
            For Each f In ListHelper.GetFieldNames(DataSource)
                fColumns.Add(New LookUpColumnInfo(f, f))
            Next
            fColumns.EndUpdate()
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New LookUpEdit(Me)
        End Function
    End Class

    ''' <summary>Settings of lookups whose popup is a grid view.</summary>
    ''' <remarks>
    ''' The grid part (stubs/DevExpress/Views) adds, in a Partial of this class or of
    ''' RepositoryItemSearchLookUpEdit: View As DevExpress.XtraGrid.Views.Grid.GridView and
    ''' PopulateViewColumns(); and it implements the partial methods of
    ''' DevExpress.XtraGrid.Editors.SearchEditLookUpPopup (ListEditors.vb) to show that view in the popup.
    ''' </remarks>
    Partial Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase

        Public Property ShowClearButton As Boolean = True
    End Class

    Partial Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase

        Public Overrides Function CreateEditor() As BaseEdit
            Return New GridLookUpEdit(Me)
        End Function
    End Class

    Partial Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase

        ''' <summary>The item settings themselves (a lookup's repository item reads as its own properties).</summary>
        Public ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return Me
            End Get
        End Property

        Public Property ShowFindPanel As Boolean = True

        Public Overrides Function CreateEditor() As BaseEdit
            Return New SearchLookUpEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Property SizeMode As PictureSizeMode = PictureSizeMode.Clip
        Public Property ShowMenu As Boolean = True
        Public Property ShowScrollBars As Boolean
        Public Property ShowZoomSubMenu As DefaultBoolean = DefaultBoolean.Default
        Public Property InitialImage As Image
        Public Property ErrorImage As Image
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        Public Overrides Function CreateEditor() As BaseEdit
            Return New PictureEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly fItems As New RadioGroupItemCollection

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler fItems.Changed, AddressOf OnPropertiesChanged
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Property Columns As Integer
        Public Property GlyphAlignment As HorzAlignment

        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim i = fItems.GetItemIndexByValue(editValue)
            If i >= 0 Then Return RaiseCustomDisplayText(If(OwnerEdit, CObj(Me)), editValue, fItems(i).Description)
            Return MyBase.GetDisplayText(editValue)
        End Function

        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New RadioGroup(Me)
        End Function
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property TickFrequency As Integer = 1
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public Property Orientation As Orientation = Orientation.Horizontal

        Public Overrides Function CreateEditor() As BaseEdit
            Return New TrackBarControl(Me)
        End Function
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem

        Public Property ShowTitle As Boolean
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressViewStyle As ProgressViewStyle
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar

        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True

        Public Overrides Function CreateEditor() As BaseEdit
            Return New ProgressBarControl(Me)
        End Function
    End Class

End Namespace
