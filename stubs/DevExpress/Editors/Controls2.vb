' Stand-in for the DevExpress XtraEditors plain controls (SimpleButton, CheckButton, LabelControl, SplitContainerControl, XtraScrollableControl) and the DXErrorProvider namespace: plain replacements built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>Base of the controls with one Appearance that applies to their font and colours.</summary>
    Public Class BaseStyleControl
        Inherits BaseControl

        Private ReadOnly fAppearance As New AppearanceObject
        Private ReadOnly fBinder As ControlAppearanceBinder

        Public Sub New()
            fBinder = New ControlAppearanceBinder(Me, fAppearance)
            AddHandler fAppearance.Changed, AddressOf Appearance_Changed
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Private Sub Appearance_Changed(sender As Object, e As EventArgs)
            OnAppearanceChanged()
        End Sub

        Protected Overridable Sub OnAppearanceChanged()
            Invalidate()
        End Sub

        ''' <summary>
        ''' Only stored and used to trigger a repaint; nothing here draws a border from it, unlike
        ''' DevExpress, which paints the control's border in the chosen style.
        ''' </summary>
        Private fBorderStyle As BorderStyles = BorderStyles.Default
        Public Property BorderStyle As BorderStyles
            Get
                Return fBorderStyle
            End Get
            Set(value As BorderStyles)
                fBorderStyle = value
                Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>A push button over a WinForms Button: Image with ImageLocation, DialogResult, Appearance (font, colour, alignment).</summary>
    Public Class SimpleButton
        Inherits BaseStyleControl
        Implements IButtonControl

        Private ReadOnly fButton As ButtonBase
        Private fImageLocation As ImageLocation = ImageLocation.Default
        Private fDialogResult As DialogResult = DialogResult.None
        Private fAllowFocus As Boolean = True

        Public Sub New()
            fButton = CreateButton()
            fButton.UseVisualStyleBackColor = True
            fButton.UseMnemonic = True
            SetInnerControl(fButton)
            Size = New Size(75, 23)
        End Sub

        Protected Overridable Function CreateButton() As ButtonBase
            Return New Button
        End Function

        Protected ReadOnly Property Button As ButtonBase
            Get
                Return fButton
            End Get
        End Property

        <Bindable(True)>
        Public Overrides Property Text As String
            Get
                Return fButton.Text
            End Get
            Set(value As String)
                fButton.Text = value
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property Image As Image
            Get
                Return fButton.Image
            End Get
            Set(value As Image)
                fButton.Image = value
                UpdateLayout()
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return fButton.ImageIndex
            End Get
            Set(value As Integer)
                fButton.ImageIndex = value
                UpdateLayout()
            End Set
        End Property

        Private fImageList As Object
        ''' <summary>An ImageList or ImageCollection the ImageIndex points into.</summary>
        Public Property ImageList As Object
            Get
                Return fImageList
            End Get
            Set(value As Object)
                fImageList = value
                Dim ic = TryCast(value, ImageCollection)
                fButton.ImageList = If(ic IsNot Nothing, ic.ToImageList(), TryCast(value, ImageList))
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return fImageLocation
            End Get
            Set(value As ImageLocation)
                fImageLocation = value
                UpdateLayout()
            End Set
        End Property

        ''' <summary>
        ''' These three are only stored and never reach the inner button. In DevExpress,
        ''' ImageAlignment places the image, ButtonStyle changes the border painting and
        ''' AllowHtmlDraw renders html tags in the caption.
        ''' </summary>
        Public Property ImageAlignment As HorzAlignment
        Public Property ButtonStyle As BorderStyles
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default

        Public Property AllowFocus As Boolean
            Get
                Return fAllowFocus
            End Get
            Set(value As Boolean)
                fAllowFocus = value
                fButton.TabStop = value
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            UpdateLayout()
        End Sub

        Private Sub UpdateLayout()
            Dim opts = Appearance.TextOptions
            Dim textAlign = ContentAlignment.MiddleCenter
            If Appearance.Options.UseTextOptions Then
                ' Only the horizontal text alignment is mapped, and the text always stays
                ' vertically centred; DevExpress also honours the vertical alignment from
                ' TextOptions.
                If opts.HAlignment = HorzAlignment.Near Then textAlign = ContentAlignment.MiddleLeft
                If opts.HAlignment = HorzAlignment.Far Then textAlign = ContentAlignment.MiddleRight
            End If
            fButton.TextAlign = textAlign
            Select Case fImageLocation
                Case ImageLocation.MiddleCenter
                    fButton.ImageAlign = ContentAlignment.MiddleCenter
                    fButton.TextImageRelation = If(fButton.Text = "", TextImageRelation.Overlay, TextImageRelation.ImageBeforeText)
                Case ImageLocation.MiddleRight
                    fButton.ImageAlign = ContentAlignment.MiddleRight
                    fButton.TextImageRelation = TextImageRelation.TextBeforeImage
                Case ImageLocation.TopCenter
                    fButton.ImageAlign = ContentAlignment.TopCenter
                    fButton.TextImageRelation = TextImageRelation.ImageAboveText
                Case ImageLocation.BottomCenter
                    fButton.ImageAlign = ContentAlignment.BottomCenter
                    fButton.TextImageRelation = TextImageRelation.TextAboveImage
                Case Else
                    fButton.ImageAlign = ContentAlignment.MiddleLeft
                    fButton.TextImageRelation = TextImageRelation.ImageBeforeText
            End Select
        End Sub

        Public Property DialogResult As DialogResult Implements IButtonControl.DialogResult
            Get
                Return fDialogResult
            End Get
            Set(value As DialogResult)
                fDialogResult = value
                Dim b = TryCast(fButton, Button)
                If b IsNot Nothing Then b.DialogResult = value
            End Set
        End Property

        Public Sub NotifyDefault(value As Boolean) Implements IButtonControl.NotifyDefault
            Dim b = TryCast(fButton, Button)
            If b IsNot Nothing Then b.NotifyDefault(value)
        End Sub

        ''' <summary>Clicks the button (as Enter on a form whose AcceptButton it is does).</summary>
        Public Sub PerformClick() Implements IButtonControl.PerformClick
            If Not CanSelect AndAlso Not (Enabled AndAlso Visible) Then Return
            OnClick(EventArgs.Empty)
            If fDialogResult <> DialogResult.None Then
                Dim f = FindForm()
                If f IsNot Nothing Then f.DialogResult = fDialogResult
            End If
        End Sub
    End Class

    ''' <summary>A toggle button: Checked flips on click; buttons of one parent with the same GroupIndex (above -1) exclude each other.</summary>
    Public Class CheckButton
        Inherits SimpleButton

        Private fChecked As Boolean
        Private fGroupIndex As Integer = -1

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            AddHandler Button.Click, AddressOf Box_Click
        End Sub

        Protected Overrides Function CreateButton() As ButtonBase
            Return New CheckBox With {.Appearance = System.Windows.Forms.Appearance.Button, .AutoCheck = False, .TextAlign = ContentAlignment.MiddleCenter}
        End Function

        <Bindable(True)>
        Public Property Checked As Boolean
            Get
                Return fChecked
            End Get
            Set(value As Boolean)
                If fChecked = value Then Return
                fChecked = value
                DirectCast(Button, CheckBox).Checked = value
                If value AndAlso fGroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, CheckButton)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.GroupIndex = fGroupIndex Then other.Checked = False
                    Next
                End If
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return fGroupIndex
            End Get
            Set(value As Integer)
                fGroupIndex = value
            End Set
        End Property

        Public Property AllowAllUnchecked As Boolean

        Private Sub Box_Click(sender As Object, e As EventArgs)
            If fGroupIndex >= 0 AndAlso fChecked AndAlso Not AllowAllUnchecked Then Return
            Checked = Not fChecked
        End Sub
    End Class

    ''' <summary>A text label over a WinForms Label: Appearance (font, colours, alignment, wrap), AutoSizeMode, html tags shown as plain text.</summary>
    Public Class LabelControl
        Inherits BaseStyleControl

        Private ReadOnly fLabel As Label
        Private fText As String = ""
        Private fAutoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private fAllowHtml As Boolean

        Public Event HyperlinkClick As HyperlinkClickEventHandler

        Public Sub New()
            fLabel = New LinkLabel With {.BackColor = Color.Transparent, .AutoEllipsis = False, .UseMnemonic = True}
            AddHandler CType(fLabel, LinkLabel).LinkClicked, Sub(s, e) RaiseEvent HyperlinkClick(Me, New HyperlinkClickEventArgs With {.Link = CStr(e.Link.LinkData), .Text = fLabel.Text.Substring(e.Link.Start, e.Link.Length)})
            SetInnerControl(fLabel)
            BackColor = Color.Transparent
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
        End Sub

        <Bindable(True)>
        Public Overrides Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                ShowText()
                OnTextChanged(EventArgs.Empty)
                FitSize()
            End Set
        End Property

        Public Property AllowHtmlString As Boolean
            Get
                Return fAllowHtml
            End Get
            Set(value As Boolean)
                fAllowHtml = value
                Text = fText
            End Set
        End Property

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return fAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                fAutoSizeMode = value
                FitSize()
            End Set
        End Property

        ''' <summary>
        ''' Only stored; no line is drawn, unlike DevExpress, where a visible line is painted beside
        ''' the label's text.
        ''' </summary>
        Public Property LineVisible As Boolean

        Public Property Image As Image
            Get
                Return fLabel.Image
            End Get
            Set(value As Image)
                fLabel.Image = value
            End Set
        End Property

        ''' <summary>
        ''' Both are only stored and no image is taken from the list, unlike DevExpress, where the
        ''' label shows the indexed image.
        ''' </summary>
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            Dim o = Appearance.TextOptions
            fLabel.TextAlign = o.ToContentAlignment()
            If Appearance.Options.UseBackColor OrElse Not Appearance.BackColor.IsEmpty Then fLabel.BackColor = Appearance.BackColor
            FitSize()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            FitSize()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If fAutoSizeMode = LabelAutoSizeMode.Vertical Then FitSize()
        End Sub

        Private fFitting As Boolean

        ''' <summary>Grows or shrinks to the text: the width by default and in Horizontal mode, the height (wrapping at the width) in Vertical mode.</summary>
        Private Sub FitSize()
            If fLabel Is Nothing OrElse fFitting Then Return
            ' Default sizes to the text like Horizontal (a designer sets None for a fixed size), unless the label is docked.
            If Not AutoSize AndAlso fAutoSizeMode <> LabelAutoSizeMode.Vertical AndAlso fAutoSizeMode <> LabelAutoSizeMode.Horizontal AndAlso
                Not (fAutoSizeMode = LabelAutoSizeMode.Default AndAlso Dock = DockStyle.None) Then Return
            fFitting = True
            Try
                Dim t = fLabel.Text
                Select Case fAutoSizeMode
                    Case LabelAutoSizeMode.Vertical
                        Dim s = TextRenderer.MeasureText(If(t = "", " ", t), Font, New Size(Math.Max(1, Width), Integer.MaxValue), TextFormatFlags.WordBreak)
                        Height = s.Height + 2
                    Case LabelAutoSizeMode.None
                    Case Else
                        Dim s = TextRenderer.MeasureText(If(t = "", " ", t), Font)
                        Size = New Size(s.Width + 2, s.Height + 2)
                End Select
            Finally
                fFitting = False
            End Try
        End Sub

        Public Overrides Property AutoSize As Boolean
            Get
                Return MyBase.AutoSize
            End Get
            Set(value As Boolean)
                MyBase.AutoSize = value
                FitSize()
            End Set
        End Property

        ''' <summary>Shows the text; with html allowed, each &lt;link=value&gt;text&lt;/link&gt; becomes a clickable link carrying its value.</summary>
        Private Sub ShowText()
            Dim ll = CType(fLabel, LinkLabel)
            ll.Links.Clear()
            If Not fAllowHtml Then
                ll.Text = fText
                ll.LinkArea = New LinkArea(0, 0)
                Return
            End If
            Dim linkTag As New Global.System.Text.RegularExpressions.Regex("<link=([^>]*)>(.*?)</link>", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase Or Global.System.Text.RegularExpressions.RegexOptions.Singleline)
            Dim shown As New Global.System.Text.StringBuilder
            Dim links As New List(Of LinkLabel.Link)
            Dim rest = fText
            Dim m = linkTag.Match(rest)
            While m.Success
                ' Tags other than link are removed rather than rendered, so bold, italic or colour
                ' tags have no effect, unlike DevExpress, which draws them.
                shown.Append(ToolTipController.StripHtml(rest.Substring(0, m.Index)))
                Dim caption = ToolTipController.StripHtml(m.Groups(2).Value)
                links.Add(New LinkLabel.Link(shown.Length, caption.Length, m.Groups(1).Value))
                shown.Append(caption)
                rest = rest.Substring(m.Index + m.Length)
                m = linkTag.Match(rest)
            End While
            shown.Append(ToolTipController.StripHtml(rest))
            ll.Text = shown.ToString
            If links.Count = 0 Then ll.LinkArea = New LinkArea(0, 0)
            For Each l In links
                ll.Links.Add(l)
            Next
        End Sub
    End Class

    ''' <summary>A scrolling panel (AutoScroll on).</summary>
    Public Class XtraScrollableControl
        Inherits ScrollableControl

        Private ReadOnly fAppearance As New AppearanceObject
        Private ReadOnly fBinder As ControlAppearanceBinder

        Public Sub New()
            AutoScroll = True
            fBinder = New ControlAppearanceBinder(Me, fAppearance)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        ''' <summary>
        ''' Only holds the settings; the panel is painted by WinForms whatever style or skin is set.
        ''' </summary>
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    ''' <summary>A panel of a SplitContainerControl (its Text is the caption the panel would show).</summary>
    Public Class SplitGroupPanel
        Inherits XtraScrollableControl

        Public Sub New()
            AutoScroll = False
            Dock = DockStyle.Fill
        End Sub

        ''' <summary>
        ''' Both are only stored and no caption bar is shown, unlike DevExpress, where a panel with
        ''' ShowCaption on draws its Text as a header.
        ''' </summary>
        Public Property ShowCaption As Boolean
        Public Property AppearanceCaption As New AppearanceObject
    End Class

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ''' <summary>Two panels with a movable splitter, over a WinForms SplitContainer. Horizontal = panels side by side.</summary>
    Public Class SplitContainerControl
        Inherits BaseControl
        Implements ISupportInitialize

        Private ReadOnly fSplit As SplitContainer
        Private ReadOnly fPanel1 As New SplitGroupPanel
        Private ReadOnly fPanel2 As New SplitGroupPanel
        Private fHorizontal As Boolean = True
        Private fSplitterPosition As Integer = 100
        Private fFixedPanel As SplitFixedPanel = SplitFixedPanel.Panel1

        Public Event SplitterPositionChanged As EventHandler
        Public Event SplitterMoved As EventHandler

        Public Sub New()
            fSplit = New SplitContainer With {.Orientation = Orientation.Vertical}
            fSplit.Panel1.Controls.Add(fPanel1)
            fSplit.Panel2.Controls.Add(fPanel2)
            SetInnerControl(fSplit)
            fSplit.TabStop = False
            AddHandler fSplit.SplitterMoved, AddressOf Split_Moved
            Size = New Size(300, 200)
        End Sub

        Public ReadOnly Property Panel1 As SplitGroupPanel
            Get
                Return fPanel1
            End Get
        End Property

        Public ReadOnly Property Panel2 As SplitGroupPanel
            Get
                Return fPanel2
            End Get
        End Property

        Public Property Horizontal As Boolean
            Get
                Return fHorizontal
            End Get
            Set(value As Boolean)
                fHorizontal = value
                fSplit.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        ''' <summary>Size of the fixed panel (Panel1 unless FixedPanel says Panel2).</summary>
        Public Property SplitterPosition As Integer
            Get
                Return fSplitterPosition
            End Get
            Set(value As Integer)
                fSplitterPosition = value
                ApplyPosition()
                RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FixedPanel As SplitFixedPanel
            Get
                Return fFixedPanel
            End Get
            Set(value As SplitFixedPanel)
                fFixedPanel = value
                fSplit.FixedPanel = If(value = SplitFixedPanel.Panel2, System.Windows.Forms.FixedPanel.Panel2, If(value = SplitFixedPanel.Panel1, System.Windows.Forms.FixedPanel.Panel1, System.Windows.Forms.FixedPanel.None))
                ApplyPosition()
            End Set
        End Property

        Public Property IsSplitterFixed As Boolean
            Get
                Return fSplit.IsSplitterFixed
            End Get
            Set(value As Boolean)
                fSplit.IsSplitterFixed = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored; neither panel gets a caption from these settings.
        ''' </summary>
        Public Property ShowCaption As Boolean
        Public Property AppearanceCaption As New AppearanceObject

        Private fApplying As Boolean

        Private Sub ApplyPosition()
            If fApplying Then Return
            fApplying = True
            Try
                Dim total = If(fSplit.Orientation = Orientation.Vertical, fSplit.Width, fSplit.Height)
                Dim d = If(fFixedPanel = SplitFixedPanel.Panel2, total - fSplitterPosition - fSplit.SplitterWidth, fSplitterPosition)
                d = Math.Max(fSplit.Panel1MinSize, Math.Min(d, total - fSplit.Panel2MinSize - fSplit.SplitterWidth))
                If d > 0 AndAlso d <> fSplit.SplitterDistance Then fSplit.SplitterDistance = d
            Catch ex As InvalidOperationException
            Catch ex As ArgumentException
            Finally
                fApplying = False
            End Try
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplyPosition()
        End Sub

        Private Sub Split_Moved(sender As Object, e As SplitterEventArgs)
            If fApplying Then Return
            Dim total = If(fSplit.Orientation = Orientation.Vertical, fSplit.Width, fSplit.Height)
            fSplitterPosition = If(fFixedPanel = SplitFixedPanel.Panel2, total - fSplit.SplitterDistance - fSplit.SplitterWidth, fSplit.SplitterDistance)
            RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
            RaiseEvent SplitterMoved(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class

    ''' <summary>A form of the XtraEditors family; LookAndFeel follows a parent's look when one is set.</summary>
    Public Class XtraForm
        Inherits Form

        ''' <summary>
        ''' Only holds the settings; the title bar and borders are drawn by WinForms, unlike
        ''' DevExpress, where XtraForm paints them in the chosen skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    ''' <summary>Kinds of error marks (the programs only import this namespace).</summary>
    Public Enum ErrorType
        ''' <summary>
        ''' DevExpress also defines the user kinds User1 to User9, which this enum lacks.
        ''' </summary>
        None = 0
        [Default] = 1
        Information = 2
        Warning = 3
        Critical = 4
    End Enum

End Namespace
