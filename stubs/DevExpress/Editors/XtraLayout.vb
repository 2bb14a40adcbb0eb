' Stand-in for DevExpress XtraLayout (LayoutControl, its groups and items): a plain replacement that stacks the items' controls with their captions, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Enum InsertType
        Left = 0
        Right = 1
        Top = 2
        Bottom = 3
    End Enum

    Public Enum LayoutVisibility
        Always = 0
        Never = 1
        OnlyInCustomization = 2
        OnlyInRuntime = 3
    End Enum

    ''' <summary>Inner spacing of a layout item or group.</summary>
    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer

        Public Property All As Integer
            Get
                If Left = Right AndAlso Left = Top AndAlso Left = Bottom Then Return Left
                Return -1
            End Get
            Set(value As Integer)
                Left = value : Right = value : Top = value : Bottom = value
            End Set
        End Property

        Public ReadOnly Property Width As Integer
            Get
                Return Left + Right
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return Top + Bottom
            End Get
        End Property

        Public Shared ReadOnly Property Empty As Padding
            Get
                Return New Padding(0)
            End Get
        End Property
    End Structure

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions = 0
        AutoSize = 1
        CustomSize = 2
        AutoSizeAndWordWrap = 3
    End Enum

    ''' <summary>Base of the items of a layout: text, size limits, the group it is in.</summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component

        Private fText As String = ""
        Friend fParent As LayoutControlGroup

        Public Property Name As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As New DevExpress.XtraLayout.Utils.Padding(5)
        Public Property AppearanceItemCaption As New AppearanceObject
        Public Property Tag As Object
        Public Property Visibility As DevExpress.XtraLayout.Utils.LayoutVisibility

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                RequestLayout()
            End Set
        End Property

        Public ReadOnly Property Parent As LayoutControlGroup
            Get
                Return fParent
            End Get
        End Property

        Public Overridable ReadOnly Property Owner As LayoutControl
            Get
                If fParent Is Nothing Then Return Nothing
                Return fParent.Owner
            End Get
        End Property

        Protected Sub RequestLayout()
            Dim o = Owner
            If o IsNot Nothing Then o.RequestLayout()
        End Sub

        ''' <summary>Puts this item next to another item of the same group (Bottom/Right after it, Top/Left before it).</summary>
        Public Sub Move(target As BaseLayoutItem, insertType As DevExpress.XtraLayout.Utils.InsertType)
            ' Left and Right only change the order here, so the item still lands above or below
            ' the target in the single column, whereas DevExpress places it beside the target.
            If target Is Nothing OrElse target.fParent Is Nothing Then Return
            If fParent IsNot Nothing Then fParent.Items.RemoveItemOnly(Me)
            Dim g = target.fParent
            Dim at = g.Items.IndexOf(target)
            If insertType = DevExpress.XtraLayout.Utils.InsertType.Bottom OrElse insertType = DevExpress.XtraLayout.Utils.InsertType.Right Then at += 1
            g.Items.Insert(Math.Min(at, g.Items.Count), Me)
            RequestLayout()
        End Sub
    End Class

    ''' <summary>A control with its caption in a layout.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Private fControl As Control
        Private fTextVisible As Boolean = True
        Private fCaption As Label

        Public Property TextLocation As Locations = Locations.Default
        Public Property TextAlignMode As TextAlignModeItem
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property MinSize As Size
        Public Property MaxSize As Size

        Public Property TextVisible As Boolean
            Get
                Return fTextVisible
            End Get
            Set(value As Boolean)
                fTextVisible = value
                RequestLayout()
            End Set
        End Property

        ''' <summary>The control shown by the item (added to the layout control).</summary>
        Public Property Control As Control
            Get
                Return fControl
            End Get
            Set(value As Control)
                If fControl Is value Then Return
                Dim o = Owner
                If fControl IsNot Nothing AndAlso o IsNot Nothing AndAlso Not fControl.IsDisposed AndAlso fControl.Parent Is o Then o.Controls.Remove(fControl)
                fControl = value
                Attach()
                RequestLayout()
            End Set
        End Property

        ''' <summary>Puts the control and the caption into the layout control.</summary>
        Friend Sub Attach()
            Dim o = Owner
            If o Is Nothing Then Return
            If fControl IsNot Nothing AndAlso Not fControl.IsDisposed AndAlso fControl.Parent IsNot o Then o.Controls.Add(fControl)
            If fCaption Is Nothing Then
                fCaption = New Label With {.AutoSize = False, .AutoEllipsis = True, .BackColor = Color.Transparent}
            End If
            If fCaption.Parent IsNot o Then o.Controls.Add(fCaption)
        End Sub

        Friend Sub Detach()
            Dim o = If(fCaption IsNot Nothing, fCaption.Parent, Nothing)
            If fCaption IsNot Nothing Then
                fCaption.Dispose()
                fCaption = Nothing
            End If
            If fControl IsNot Nothing AndAlso Not fControl.IsDisposed AndAlso o IsNot Nothing AndAlso fControl.Parent Is o Then o.Controls.Remove(fControl)
        End Sub

        ''' <summary>Lays the caption and the control out from y in the given width; returns the height used.</summary>
        Friend Function Arrange(x As Integer, y As Integer, width As Integer, captionFont As Font) As Integer
            Attach()
            Dim h As Integer = 0
            Dim controlX = x, controlY = y, controlW = width
            If fCaption IsNot Nothing Then
                fCaption.Visible = fTextVisible AndAlso Text <> ""
                fCaption.Text = Text
                fCaption.Font = If(AppearanceItemCaption.HasFont, AppearanceItemCaption.Font, captionFont)
            End If
            If fTextVisible AndAlso Text <> "" AndAlso fCaption IsNot Nothing Then
                Dim ts = TextRenderer.MeasureText(Text, fCaption.Font)
                If TextLocation = Locations.Top Then
                    fCaption.SetBounds(x, y, width, ts.Height + 2)
                    controlY = y + ts.Height + 2
                    h = ts.Height + 2
                Else
                    Dim tw = If(TextAlignMode = TextAlignModeItem.CustomSize AndAlso TextSize.Width > 0, TextSize.Width, ts.Width + 2)
                    fCaption.SetBounds(x, y, tw, ts.Height + 2)
                    controlX = x + tw + TextToControlDistance
                    controlW = Math.Max(10, width - tw - TextToControlDistance)
                End If
            End If
            Dim ch As Integer = 20
            If fControl IsNot Nothing AndAlso Not fControl.IsDisposed Then
                If SizeConstraintsType = SizeConstraintsType.Custom AndAlso MaxSize.Height > 0 Then
                    ch = MaxSize.Height - (controlY - y)
                    If MinSize.Height > 0 Then ch = Math.Max(ch, MinSize.Height - (controlY - y))
                ElseIf fControl.AutoSize Then
                    ch = fControl.GetPreferredSize(New Size(controlW, 0)).Height
                Else
                    ch = fControl.Height
                End If
                ch = Math.Max(ch, 16)
                fControl.SetBounds(controlX, controlY, controlW, ch)
                fControl.Visible = Visibility <> DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            Return Math.Max(h + ch, If(fCaption IsNot Nothing AndAlso fCaption.Visible, fCaption.Bottom - y, 0))
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                If fParent IsNot Nothing Then fParent.Items.Remove(Me)
                Detach()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The items of a group.</summary>
    Public Class LayoutGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)

        Private ReadOnly fGroup As LayoutControlGroup

        Public Sub New(group As LayoutControlGroup)
            fGroup = group
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            item.fParent = fGroup
            Dim lci = TryCast(item, LayoutControlItem)
            If lci IsNot Nothing Then lci.Attach()
            fGroup.RequestLayoutFromItems()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Items(index)
            MyBase.RemoveItem(index)
            Dim lci = TryCast(item, LayoutControlItem)
            If lci IsNot Nothing Then lci.Detach()
            item.fParent = Nothing
            fGroup.RequestLayoutFromItems()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it In Items.ToList()
                Dim lci = TryCast(it, LayoutControlItem)
                If lci IsNot Nothing Then lci.Detach()
                it.fParent = Nothing
            Next
            MyBase.ClearItems()
            fGroup.RequestLayoutFromItems()
        End Sub

        ''' <summary>Takes the item out without detaching its control (for moves).</summary>
        Friend Sub RemoveItemOnly(item As BaseLayoutItem)
            Dim i = IndexOf(item)
            If i >= 0 Then MyBase.RemoveItem(i)
        End Sub

        Public Function ConvertToTypedList() As List(Of BaseLayoutItem)
            Return New List(Of BaseLayoutItem)(Me)
        End Function

        Public Sub AddRange(items As BaseLayoutItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    ''' <summary>A group of layout items shown one under another below the group text.</summary>
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Implements ISupportInitialize

        Private ReadOnly fItems As LayoutGroupItemCollection
        Friend fOwner As LayoutControl

        Public Sub New()
            fItems = New LayoutGroupItemCollection(Me)
        End Sub

        Public ReadOnly Property Items As LayoutGroupItemCollection
            Get
                Return fItems
            End Get
        End Property

        Public Overrides ReadOnly Property Owner As LayoutControl
            Get
                If fOwner IsNot Nothing Then Return fOwner
                Return MyBase.Owner
            End Get
        End Property

        Public Property AppearanceGroup As New AppearanceObject
        Public Property AppearanceTabPage As New DevExpress.XtraTab.PageAppearance
        Public Property GroupBordersVisible As Boolean = True
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations

        Friend Sub RequestLayoutFromItems()
            RequestLayout()
        End Sub

        ''' <summary>Adds a new item at the bottom of the group.</summary>
        Public Function AddItem() As LayoutControlItem
            Dim item As New LayoutControlItem
            fItems.Add(item)
            Return item
        End Function

        Public Function AddItem(text As String) As LayoutControlItem
            Dim item = AddItem()
            item.Text = text
            Return item
        End Function

        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim item = AddItem(text)
            item.Control = control
            Return item
        End Function

        Public Function AddItem(item As BaseLayoutItem) As BaseLayoutItem
            fItems.Add(item)
            Return item
        End Function

        Public Sub Remove(item As BaseLayoutItem)
            fItems.Remove(item)
        End Sub

        Public Sub Clear()
            fItems.Clear()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RequestLayout()
        End Sub

        ''' <summary>Lays the items out under the group text inside the bounds.</summary>
        Friend Sub Arrange(bounds As Rectangle, font As Font, g As Graphics)
            Dim y = bounds.Y + Padding.Top
            Dim capFont = If(AppearanceItemCaption.HasFont, AppearanceItemCaption.Font, font)
            ' Only direct LayoutControlItems get space, one under another at the full width, with
            ' their Location and Size ignored; nested groups are skipped along with everything in
            ' them, unlike DevExpress, which lays out nested groups and places items side by side.
            For Each it In fItems
                Dim lci = TryCast(it, LayoutControlItem)
                If lci Is Nothing Then Continue For
                ' Only Never hides an item here, so OnlyInCustomization items still show at
                ' runtime, unlike DevExpress, which hides them outside customization mode.
                If lci.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then Continue For
                Dim used = lci.Arrange(bounds.X + Padding.Left + 2, y + 2, Math.Max(10, bounds.Width - Padding.Width - 4), capFont)
                y += used + 4
            Next
        End Sub
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    ''' <summary>A control that lays its Root group's items out (captions and controls stacked) under the group text.</summary>
    Public Class LayoutControl
        Inherits Control
        Implements ISupportInitialize

        Private fRoot As LayoutControlGroup
        Private fUpdate As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            Root = New LayoutControlGroup With {.Name = "Root"}
        End Sub

        Public Property Root As LayoutControlGroup
            Get
                Return fRoot
            End Get
            Set(value As LayoutControlGroup)
                If fRoot IsNot Nothing Then fRoot.fOwner = Nothing
                fRoot = value
                If value IsNot Nothing Then
                    value.fOwner = Me
                    For Each it In value.Items.OfType(Of LayoutControlItem)()
                        it.Attach()
                    Next
                End If
                RequestLayout()
            End Set
        End Property

        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        ''' <summary>
        ''' Gives a fresh copy of the Root group's direct items only, whereas DevExpress returns
        ''' every item of the layout, including those inside nested groups.
        ''' </summary>
        Public ReadOnly Property Items As List(Of BaseLayoutItem)
            Get
                If fRoot Is Nothing Then Return New List(Of BaseLayoutItem)
                Return fRoot.Items.ConvertToTypedList()
            End Get
        End Property

        Public Sub BeginUpdate()
            fUpdate += 1
            SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            If fUpdate > 0 Then fUpdate -= 1
            ResumeLayout(False)
            If fUpdate = 0 Then ArrangeItems()
        End Sub

        Friend Sub RequestLayout()
            If fUpdate > 0 Then Return
            ArrangeItems()
        End Sub

        Private ReadOnly Property GroupCaptionHeight As Integer
            Get
                If fRoot Is Nothing OrElse Not fRoot.TextVisible OrElse fRoot.Text = "" Then Return 0
                Return GroupFont.Height + 6
            End Get
        End Property

        Private ReadOnly Property GroupFont As Font
            Get
                If fRoot IsNot Nothing AndAlso fRoot.AppearanceGroup.HasFont Then Return fRoot.AppearanceGroup.Font
                Return Font
            End Get
        End Property

        Private Sub ArrangeItems()
            If fRoot Is Nothing Then Return
            Dim top = GroupCaptionHeight
            fRoot.Arrange(New Rectangle(0, top, ClientSize.Width, Math.Max(0, ClientSize.Height - top)), Font, Nothing)
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            RequestLayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If fRoot Is Nothing Then Return
            Dim h = GroupCaptionHeight
            If h > 0 Then
                Using b As New SolidBrush(SystemColors.ControlLight)
                    e.Graphics.FillRectangle(b, 0, 0, Width, h)
                End Using
                TextRenderer.DrawText(e.Graphics, fRoot.Text, GroupFont, New Rectangle(4, 0, Width - 8, h), SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            If fRoot.GroupBordersVisible Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraLayout.Customization

    Public Enum CustomizationModes
        [Default] = 0
        Quick = 1
    End Enum

End Namespace
