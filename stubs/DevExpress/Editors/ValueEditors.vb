' Stand-in for the DevExpress XtraEditors value editors (DateEdit, TimeEdit, SpinEdit, HyperLinkEdit, CheckEdit, PictureEdit, RadioGroup, TrackBarControl, ProgressBarControl): plain replacements built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A date editor: typed text is read as a date, the drop-down shows a calendar. The value is a DateTime or Nothing.</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit

        Private fCalendar As MonthCalendar

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler MaskBox.KeyPress, AddressOf Box_MaskKeyPress
        End Sub

        ''' <summary>Under a mask, typing overwrites the date in place: a digit replaces the digit at the caret, a separator steps over the
        ''' same one in the text, dropping the digits before it (typing "1." in "15." leaves "1.").</summary>
        Private Sub Box_MaskKeyPress(sender As Object, e As KeyPressEventArgs)
            Dim box = MaskBox
            If Properties.Mask.EditMask = "" OrElse Char.IsControl(e.KeyChar) OrElse box.SelectionLength > 0 OrElse box.SelectionStart >= box.TextLength Then Return
            Dim at = box.SelectionStart
            If Char.IsDigit(e.KeyChar) Then
                If Char.IsDigit(box.Text(at)) Then box.SelectionLength = 1
                Return
            End If
            Dim sep = box.Text.IndexOf(e.KeyChar, at)
            If sep < 0 OrElse box.Text.Substring(at, sep - at).Any(Function(c) Not Char.IsDigit(c)) Then Return
            box.Text = box.Text.Remove(at, sep - at)
            box.SelectionStart = at + 1
            e.Handled = True
        End Sub

        Protected Overrides ReadOnly Property CommitWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        ''' <summary>The value as a date (DateTime.MinValue when empty); setting it sets the value.</summary>
        Public Property DateTime As DateTime
            Get
                If TypeOf EditValue Is DateTime Then Return DirectCast(EditValue, DateTime)
                Return DateTime.MinValue
            End Get
            Set(value As DateTime)
                EditValue = value
            End Set
        End Property

        Public Property DateTimeOffset As DateTimeOffset
            Get
                Return New DateTimeOffset(Me.DateTime)
            End Get
            Set(value As DateTimeOffset)
                EditValue = value.DateTime
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As DateTime
                    If DateTime.TryParse(CStr(value), d) Then value = d Else value = Nothing
                ElseIf TypeOf value Is DateTimeOffset Then
                    value = DirectCast(value, DateTimeOffset).DateTime
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Function GetEditText() As String
            If TypeOf EditValue Is DateTime Then
                Dim d = DirectCast(EditValue, DateTime)
                If Not Properties.EditFormat.IsEmpty AndAlso Properties.Mask.EditMask = "" Then Return Properties.EditFormat.GetDisplayText(d)
                Return d.ToString(Properties.GetDateFormat())
            End If
            Return MyBase.GetEditText()
        End Function

        Protected Overrides Function ParseEditText(text As String) As Object
            If text.Trim = "" AndAlso Properties.AllowNullInput <> DefaultBoolean.False Then Return Nothing
            Dim d As DateTime
            Dim fmt = Properties.GetDateFormat()
            If fmt <> "" AndAlso DateTime.TryParseExact(text, fmt, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If DateTime.TryParse(text, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.AllowWhiteSpaces, d) Then
                If Properties.VistaEditTime <> DefaultBoolean.True AndAlso fmt.IndexOfAny("Hhmst".ToCharArray) < 0 AndAlso TypeOf EditValue Is DateTime Then
                    d = d.Date + DirectCast(EditValue, DateTime).TimeOfDay
                End If
                Return d
            End If
            Return EditValue
        End Function

        ''' <summary>
        ''' The drop-down is a WinForms MonthCalendar in a panel, not the DevExpress calendar
        ''' control. Of its options, only ShowToday, ShowWeekNumbers and the MinValue/MaxValue range
        ''' carry over.
        ''' </summary>
        Protected Overrides Function CreatePopupContent() As Control
            fCalendar = New MonthCalendar With {.MaxSelectionCount = 1, .ShowToday = Properties.ShowToday, .ShowWeekNumbers = Properties.ShowWeekNumbers}
            If Properties.MinValue <> DateTime.MinValue Then fCalendar.MinDate = Properties.MinValue
            If Properties.MaxValue <> DateTime.MinValue AndAlso Properties.MaxValue > fCalendar.MinDate Then fCalendar.MaxDate = Properties.MaxValue
            If TypeOf EditValue Is DateTime Then
                Dim d = DirectCast(EditValue, DateTime)
                If d >= fCalendar.MinDate AndAlso d <= fCalendar.MaxDate Then fCalendar.SetDate(d)
            End If
            AddHandler fCalendar.DateSelected, Sub() ClosePopup()
            AddHandler fCalendar.KeyDown, Sub(s, e)
                                              If e.KeyCode = Keys.Enter Then ClosePopup()
                                              If e.KeyCode = Keys.Delete AndAlso Properties.AllowNullInput <> DefaultBoolean.False Then
                                                  EditValue = Nothing
                                                  CancelPopup()
                                              End If
                                          End Sub
            Dim host As New Panel With {.Size = fCalendar.Size, .BackColor = SystemColors.Window}
            fCalendar.Location = Point.Empty
            host.Controls.Add(fCalendar)
            Return host
        End Function

        Protected Overrides Function GetPopupValue() As Object
            If fCalendar Is Nothing Then Return EditValue
            Dim d = fCalendar.SelectionStart.Date
            If TypeOf EditValue Is DateTime Then d = d + DirectCast(EditValue, DateTime).TimeOfDay
            Return d
        End Function
    End Class

    ''' <summary>Base of the editors whose value Up/Down and the spin button step (TimeEdit, SpinEdit); the text is committed on Enter or leaving.</summary>
    Public MustInherit Class StepButtonEdit
        Inherits ButtonEdit

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler MaskBox.KeyDown, AddressOf Box_StepKeyDown
        End Sub

        Protected Overrides ReadOnly Property CommitWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function IsSpinButton(button As EditorButton, index As Integer) As Boolean
            Return index = 0 AndAlso button.Image Is Nothing AndAlso (button.Kind = ButtonPredefines.SpinUp OrElse button.Kind = ButtonPredefines.Ellipsis)
        End Function

        ''' <summary>Steps the value once up (1) or down (-1).</summary>
        Protected MustOverride Sub StepBy(sign As Integer)

        Private Sub Box_StepKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Up Then StepBy(1) : e.Handled = True
            If e.KeyCode = Keys.Down Then StepBy(-1) : e.Handled = True
        End Sub
    End Class

    ''' <summary>A time editor: the value is a DateTime whose time part is edited (Up/Down step the minutes).</summary>
    Public Class TimeEdit
        Inherits StepButtonEdit

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Public Property Time As DateTime
            Get
                If TypeOf EditValue Is DateTime Then Return DirectCast(EditValue, DateTime)
                If TypeOf EditValue Is TimeSpan Then Return DateTime.MinValue + DirectCast(EditValue, TimeSpan)
                Return DateTime.MinValue
            End Get
            Set(value As DateTime)
                EditValue = value
            End Set
        End Property

        Private Function TimeFormat() As String
            If Not Properties.EditFormat.IsEmpty Then Return Properties.EditFormat.FormatString
            If Properties.Mask.EditMask <> "" Then Return RepositoryItemTextEdit.NormalizeFormat(Properties.Mask.EditMask)
            Return "T"
        End Function

        Protected Overrides Function GetEditText() As String
            If TypeOf EditValue Is DateTime Then Return DirectCast(EditValue, DateTime).ToString(TimeFormat())
            Return MyBase.GetEditText()
        End Function

        Protected Overrides Function ParseEditText(text As String) As Object
            If text.Trim = "" Then Return Nothing
            Dim d As DateTime
            If DateTime.TryParseExact(text, TimeFormat(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.AllowWhiteSpaces Or Globalization.DateTimeStyles.NoCurrentDateDefault, d) OrElse DateTime.TryParse(text, d) Then
                Dim baseDate = If(TypeOf EditValue Is DateTime, DirectCast(EditValue, DateTime).Date, DateTime.MinValue.Date)
                Return baseDate + d.TimeOfDay
            End If
            Return EditValue
        End Function

        ''' <summary>
        ''' Each step moves the time by whole minutes wherever the caret is. The DevExpress TimeEdit
        ''' instead spins the hour, minute or second part under the caret.
        ''' </summary>
        Protected Overrides Sub StepBy(minutes As Integer)
            If Properties.ReadOnly Then Return
            EditValue = Time.AddMinutes(minutes)
        End Sub

        Protected Overrides Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.SpinUp OrElse button.Kind = ButtonPredefines.Up Then StepBy(1) : Return
            If button.Kind = ButtonPredefines.SpinDown OrElse button.Kind = ButtonPredefines.Down Then StepBy(-1) : Return
            MyBase.OnEditorButtonClick(button)
        End Sub
    End Class

    ''' <summary>A number editor: the value is a Decimal kept within MinValue..MaxValue; Up/Down and the spin button step by Increment.</summary>
    Public Class SpinEdit
        Inherits StepButtonEdit

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            AddHandler MaskBox.MouseWheel, AddressOf Box_Wheel
            If MyBase.EditValue Is Nothing Then SetEditValue(0D)
            IsModified = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(CStr(value), d) Then value = d Else value = Nothing
                End If
                MyBase.EditValue = ConvertedValue(value, Function(v) Convert.ToDecimal(v))
            End Set
        End Property

        ''' <summary>The value as a number (0 when empty).</summary>
        Public Property Value As Decimal
            Get
                If RepositoryItem.IsNullValue(EditValue) Then Return 0D
                Return Convert.ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = Properties.CheckRange(value)
            End Set
        End Property

        Protected Overrides Function ParseEditText(text As String) As Object
            If text.Trim = "" Then
                If Properties.AllowNullInput = DefaultBoolean.True Then Return Nothing
                Return 0D
            End If
            Dim d As Decimal
            Dim clean = text.Replace(Globalization.NumberFormatInfo.CurrentInfo.CurrencySymbol, "").Replace(Globalization.NumberFormatInfo.CurrentInfo.PercentSymbol, "").Trim()
            If Decimal.TryParse(clean, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then
                If Not Properties.IsFloatValue Then d = Math.Round(d)
                Return Properties.CheckRange(d)
            End If
            Return EditValue
        End Function

        Protected Overrides Sub StepBy(sign As Integer)
            If Properties.ReadOnly Then Return
            Value = Value + sign * Properties.Increment
        End Sub

        Private Sub Box_Wheel(sender As Object, e As MouseEventArgs)
            If MaskBox.Focused Then StepBy(If(e.Delta > 0, 1, -1))
        End Sub

        Protected Overrides Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.SpinUp OrElse button.Kind = ButtonPredefines.Up OrElse button.Kind = ButtonPredefines.Plus Then StepBy(1) : Return
            If button.Kind = ButtonPredefines.SpinDown OrElse button.Kind = ButtonPredefines.Down OrElse button.Kind = ButtonPredefines.Minus Then StepBy(-1) : Return
            MyBase.OnEditorButtonClick(button)
        End Sub
    End Class

    ''' <summary>A text editor showing its value as a link; Ctrl+click or the button opens it (OpenLink, then the shell).</summary>
    Public Class HyperLinkEdit
        Inherits ButtonEdit

        Public Event OpenLink As OpenLinkEventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            MaskBox.ForeColor = Color.Blue
            AddHandler MaskBox.MouseClick, AddressOf Box_MouseClick
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property

        Private Sub Box_MouseClick(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left AndAlso (Properties.SingleClick OrElse (ModifierKeys And Keys.Control) <> 0) Then ShowBrowser()
        End Sub

        ''' <summary>Raises OpenLink and, unless handled, opens the link with the shell.</summary>
        Public Sub ShowBrowser()
            Dim e As New OpenLinkEventArgs(EditValue)
            RaiseEvent OpenLink(Me, e)
            Properties.RaiseOpenLink(Me, e)
            If e.Handled OrElse RepositoryItem.IsNullValue(e.EditValue) Then Return
            Try
                Process.Start(Convert.ToString(e.EditValue))
            Catch ex As Exception
            End Try
        End Sub

        Protected Overrides Sub OnEditorButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Ellipsis Then ShowBrowser() : Return
            MyBase.OnEditorButtonClick(button)
        End Sub
    End Class

    ''' <summary>
    ''' A check box (or a radio button when CheckStyle is Radio): the value is ValueChecked/ValueUnchecked
    ''' (True/False by default). CheckEdits of one parent with the same RadioGroupIndex exclude each other.
    ''' </summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Private ReadOnly fBox As CheckBox
        Private fLastState As CheckState = CheckState.Unchecked

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fBox = New CheckBox With {.AutoCheck = False, .AutoEllipsis = True}
            AddHandler fBox.Click, AddressOf Box_Click
            AddHandler fBox.KeyDown, AddressOf Box_KeyDown
            SetInnerControl(fBox)
            SetEditValue(Properties.ValueUnchecked)
            IsModified = False
            UpdateDisplay()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        <Bindable(True)>
        Public Property CheckState As CheckState
            Get
                Return Properties.GetCheckState(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = Properties.GetValueByState(value)
            End Set
        End Property

        <Bindable(True)>
        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Private Sub Box_Click(sender As Object, e As EventArgs)
            Toggle()
        End Sub

        Private Sub Box_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Space Then
                Toggle()
                e.Handled = True
            End If
        End Sub

        ''' <summary>Changes the state as a click does (a radio-style edit only checks itself).</summary>
        Public Sub Toggle()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            If IsRadio() Then
                Checked = True
                Return
            End If
            Select Case CheckState
                Case CheckState.Unchecked : CheckState = CheckState.Checked
                Case CheckState.Checked : CheckState = If(Properties.AllowGrayed, CheckState.Indeterminate, CheckState.Unchecked)
                Case Else : CheckState = CheckState.Unchecked
            End Select
        End Sub

        Private Function IsRadio() As Boolean
            Return Properties.CheckStyle = CheckStyles.Radio OrElse Properties.RadioGroupIndex >= 0
        End Function

        Protected Overrides Sub OnEditValueLoaded()
            fLastState = CheckState
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim s = CheckState
            If s <> fLastState Then
                fLastState = s
                If s = CheckState.Checked AndAlso Properties.RadioGroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, CheckEdit)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.Properties.RadioGroupIndex = Properties.RadioGroupIndex Then other.Checked = False
                    Next
                End If
                RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                Properties.RaiseCheckedChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub UpdateDisplayCore()
            If fBox Is Nothing Then Return
            fBox.Appearance = Appearance.Normal
            fBox.Text = Properties.Caption
            fBox.CheckState = CheckState
            If Properties.Appearance.Options.UseTextOptions Then fBox.TextAlign = Properties.Appearance.TextOptions.ToContentAlignment()
            If Properties.GlyphAlignment = HorzAlignment.Far Then fBox.CheckAlign = ContentAlignment.MiddleRight
            If Properties.GlyphAlignment = HorzAlignment.Center Then fBox.CheckAlign = ContentAlignment.MiddleCenter
            If Properties.AutoWidth AndAlso fBox.Text <> "" Then Width = TextRenderer.MeasureText(fBox.Text, Font).Width + 24
            fBox.Invalidate()
        End Sub

    End Class

    ''' <summary>A picture editor over a PictureBox: the value is an Image (or the bytes of one).</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Private ReadOnly fBox As PictureBox
        Private fImage As Image

        Public Event ImageChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fBox = New PictureBox With {.BackColor = Color.Transparent}
            SetInnerControl(fBox)
            UpdateDisplay()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        ''' <summary>The shown image; setting it sets the value and raises ImageChanged.</summary>
        Public Property Image As Image
            Get
                Return fImage
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            Dim v = EditValue
            Dim img As Image = Nothing
            If TypeOf v Is Image Then
                img = DirectCast(v, Image)
            ElseIf TypeOf v Is Byte() Then
                Try
                    img = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As Exception
                End Try
            End If
            fImage = img
            UpdateDisplay()
            MyBase.OnEditValueChanged()
            RaiseEvent ImageChanged(Me, EventArgs.Empty)
        End Sub

        Public Overrides Property BackgroundImage As Image
            Get
                Return MyBase.BackgroundImage
            End Get
            Set(value As Image)
                MyBase.BackgroundImage = value
                If fBox IsNot Nothing Then fBox.BackgroundImage = value
            End Set
        End Property

        Public Overrides Property BackgroundImageLayout As ImageLayout
            Get
                Return MyBase.BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                MyBase.BackgroundImageLayout = value
                If fBox IsNot Nothing Then fBox.BackgroundImageLayout = value
            End Set
        End Property

        Protected Overrides Sub UpdateDisplayCore()
            If fBox Is Nothing Then Return
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch : fBox.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : fBox.SizeMode = PictureBoxSizeMode.Zoom
                Case Else : fBox.SizeMode = PictureBoxSizeMode.CenterImage
            End Select
            If Properties.SizeMode = PictureSizeMode.Squeeze AndAlso fImage IsNot Nothing AndAlso fImage.Width <= fBox.Width AndAlso fImage.Height <= fBox.Height Then fBox.SizeMode = PictureBoxSizeMode.CenterImage
            fBox.Image = If(fImage, Properties.InitialImage)
            If Properties.Appearance.Options.UseBackColor AndAlso Not Properties.Appearance.BackColor.IsEmpty Then fBox.BackColor = Properties.Appearance.BackColor
            fBox.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items: the value is the checked item's Value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly fPanel As FlowLayoutPanel
        Private fRebuilding As Boolean

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fPanel = New FlowLayoutPanel With {.FlowDirection = FlowDirection.LeftToRight, .WrapContents = True}
            SetInnerControl(fPanel)
            Rebuild()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then EditValue = Nothing Else EditValue = Properties.Items(value).Value
            End Set
        End Property

        Protected Overrides Sub OnPropertiesChanged()
            Rebuild()
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub Rebuild()
            If fPanel Is Nothing OrElse fRebuilding Then Return
            fRebuilding = True
            fPanel.Controls.Clear()
            ' Properties.Columns is only read into cols and never used, so the buttons are placed
            ' by the FlowLayoutPanel, which wraps them by width. In DevExpress, Columns sets how
            ' many columns the group shows.
            Dim cols = If(Properties.Columns > 0, Properties.Columns, Math.Max(1, Properties.Items.Count))
            For i = 0 To Properties.Items.Count - 1
                Dim it = Properties.Items(i)
                Dim rb As New RadioButton With {.Text = it.Description, .Tag = i, .AutoSize = True, .Enabled = it.Enabled, .AutoCheck = False}
                AddHandler rb.Click, AddressOf Radio_Click
                fPanel.Controls.Add(rb)
            Next
            fRebuilding = False
            UpdateDisplay()
        End Sub

        Private Sub Radio_Click(sender As Object, e As EventArgs)
            If Properties.ReadOnly Then Return
            SelectedIndex = CInt(DirectCast(sender, RadioButton).Tag)
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub UpdateDisplayCore()
            If fPanel Is Nothing Then Return
            Dim sel = SelectedIndex
            For Each rb As RadioButton In fPanel.Controls
                rb.Checked = CInt(rb.Tag) = sel
            Next
        End Sub
    End Class

    ''' <summary>A track bar: the value is an Integer between Minimum and Maximum.</summary>
    Public Class TrackBarControl
        Inherits BaseEdit
        Implements ISupportInitialize

        ''' <summary>Designer code brackets the setup with these; the bar takes its values as they come.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly fBar As TrackBar

        Public Event ValueChanged As EventHandler
        Public Event Scroll As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            fBar = New TrackBar
            AddHandler fBar.ValueChanged, AddressOf Bar_ValueChanged
            AddHandler fBar.Scroll, Sub(s, e) RaiseEvent Scroll(Me, e)
            SetInnerControl(fBar)
            SetEditValue(0)
            IsModified = False
            UpdateDisplay()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTrackBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property

        Public Property Value As Integer
            Get
                If RepositoryItem.IsNullValue(EditValue) Then Return 0
                Return Convert.ToInt32(EditValue)
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                MyBase.EditValue = ConvertedValue(value, Function(v) Convert.ToInt32(v))
            End Set
        End Property

        Private Sub Bar_ValueChanged(sender As Object, e As EventArgs)
            If IsUpdatingDisplay Then Return
            Value = fBar.Value
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub UpdateDisplayCore()
            If fBar Is Nothing Then Return
            fBar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            fBar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            fBar.SmallChange = Properties.SmallChange
            fBar.LargeChange = Properties.LargeChange
            fBar.TickFrequency = Math.Max(1, Properties.TickFrequency)
            fBar.TickStyle = Properties.TickStyle
            fBar.Orientation = Properties.Orientation
            fBar.Enabled = Not Properties.ReadOnly
            fBar.Value = Math.Max(fBar.Minimum, Math.Min(fBar.Maximum, Value))
        End Sub
    End Class

    ''' <summary>Base of the progress bars: paints the bar itself.</summary>
    Public Class BaseProgressBarControl
        Inherits BaseEdit

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemBaseProgressBar
        End Function

        Protected Sub PaintBar(g As Graphics, fraction As Double, text As String)
            Dim r = ClientRectangle
            Using back As New SolidBrush(SystemColors.Control)
                g.FillRectangle(back, r)
            End Using
            Dim p = DirectCast(MyBase.Properties, RepositoryItemBaseProgressBar)
            Dim w = CInt(Math.Max(0, Math.Min(1, fraction)) * (r.Width - 2))
            If w > 0 Then
                Dim c1 = If(p.StartColor.IsEmpty, SystemColors.Highlight, p.StartColor)
                Dim c2 = If(p.EndColor.IsEmpty, c1, p.EndColor)
                Dim bar As New Rectangle(r.X + 1, r.Y + 1, w, r.Height - 2)
                Using b As New Drawing2D.LinearGradientBrush(New Rectangle(r.X + 1, r.Y + 1, Math.Max(1, r.Width - 2), Math.Max(1, r.Height - 2)), c1, c2, Drawing2D.LinearGradientMode.Horizontal)
                    If p.ProgressViewStyle = ProgressViewStyle.Broken Then
                        Dim x = bar.X
                        While x < bar.Right
                            g.FillRectangle(b, New Rectangle(x, bar.Y, Math.Min(8, bar.Right - x), bar.Height))
                            x += 10
                        End While
                    Else
                        g.FillRectangle(b, bar)
                    End If
                End Using
            End If
            ControlPaint.DrawBorder(g, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            If p.ShowTitle AndAlso text <> "" Then
                TextRenderer.DrawText(g, text, If(p.Appearance.HasFont, p.Appearance.Font, Font), r, If(p.Appearance.ForeColor.IsEmpty, SystemColors.ControlText, p.Appearance.ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ''' <summary>A progress bar: the value (Position) is an Integer between Minimum and Maximum.</summary>
    Public Class ProgressBarControl
        Inherits BaseProgressBarControl

        Public Event PositionChanged As EventHandler

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(item As RepositoryItem)
            MyBase.New(item)
            SetEditValue(0)
            IsModified = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Public Property Position As Integer
            Get
                If RepositoryItem.IsNullValue(EditValue) Then Return Properties.Minimum
                Return Convert.ToInt32(EditValue)
            End Get
            Set(value As Integer)
                EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                MyBase.EditValue = ConvertedValue(value, Function(v) Convert.ToInt32(v))
            End Set
        End Property

        Public Sub Increment(value As Integer)
            Position += value
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent PositionChanged(Me, EventArgs.Empty)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim range = Properties.Maximum - Properties.Minimum
            Dim fraction = If(range <= 0, 0.0, (Position - Properties.Minimum) / CDbl(range))
            Dim text = If(Properties.PercentView, CInt(fraction * 100).ToString & "%", Position.ToString)
            PaintBar(e.Graphics, fraction, text)
        End Sub
    End Class

    ''' <summary>Shared by the value editors' EditValue setters.</summary>
    Friend Module EditValueConversion
        ''' <summary>The value converted to T; Nothing, DBNull, a T already and a value that does not convert are given back as they are.</summary>
        Friend Function ConvertedValue(Of T)(value As Object, convert As Func(Of Object, T)) As Object
            If value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Not TypeOf value Is T Then
                Try
                    value = convert(value)
                Catch ex As Exception
                End Try
            End If
            Return value
        End Function
    End Module

End Namespace
