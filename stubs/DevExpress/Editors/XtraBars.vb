' Stand-in for DevExpress XtraBars (bar items, RibbonControl and its pages and groups, AlertControl): a plain replacement built on WinForms tool strips, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' Items, their links and the ribbon's pages and groups are linked collections: adding a link
    ''' also records it in its item's Links, and inserting groups and pages gives each link
    ''' collection the RibbonControl. Clicks then reach both the item's and the ribbon's ItemClick.
    ''' Any change to links, group text, page text, pages, header mode or the selected page makes
    ''' the ribbon dispose its tool strips and build new ones, unless BeginInit calls are still
    ''' open; EndInit does the pending rebuild. AlertControl makes one AlertForm for each Show call,
    ''' stacks the open ones from a screen corner, and passes their clicks on as its own events.
    ''' </summary>
    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command of a bar, ribbon or popup menu; shown through the tool strip items it makes.</summary>
    Public Class BarItem
        Inherits Component

        Private fCaption As String = ""
        Private fGlyph As Image
        Private fEnabled As Boolean = True
        Private fVisibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly fLinks As New List(Of BarItemLink)

        Public Event ItemClick As ItemClickEventHandler
        Public Event Changed As EventHandler

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Nothing in this file handles Changed, so a tool strip item that already exists keeps its
        ''' old caption, glyph, enabled and visible state until the ribbon rebuilds for some other
        ''' reason; DevExpress updates a shown item as soon as one of these properties changes.
        ''' </summary>
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Caption As String
            Get
                Return fCaption
            End Get
            Set(value As String)
                fCaption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return fGlyph
            End Get
            Set(value As Image)
                fGlyph = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return fEnabled
            End Get
            Set(value As Boolean)
                fEnabled = value
                OnChanged()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return fVisibility
            End Get
            Set(value As BarItemVisibility)
                fVisibility = value
                OnChanged()
            End Set
        End Property

        Public Property Id As Integer = -1
        Public Property Name As String = ""
        ''' <summary>
        ''' LargeGlyph, ImageIndex and LargeImageIndex are only stored, because the tool strip items
        ''' use Glyph alone; DevExpress can take an item's image from the Images collection by index
        ''' and shows LargeGlyph on large ribbon buttons.
        ''' </summary>
        Public Property LargeGlyph As Image
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property Hint As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' SuperTip is never shown, and only Hint becomes a tool tip; DevExpress shows the SuperTip
        ''' when the pointer rests on the item.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
        Public Property Description As String = ""
        Public Property RibbonStyle As Integer

        Public ReadOnly Property Links As IList(Of BarItemLink)
            Get
                Return fLinks
            End Get
        End Property

        Public ReadOnly Property IsVisible As Boolean
            Get
                Return fVisibility = BarItemVisibility.Always OrElse fVisibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Acts as a click on the item.</summary>
        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Protected Overridable Sub OnClick(link As BarItemLink)
            If Not fEnabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If link IsNot Nothing AndAlso link.Ribbon IsNot Nothing Then link.Ribbon.RaiseItemClick(e)
        End Sub

        Friend Sub ClickFrom(link As BarItemLink)
            OnClick(link)
        End Sub

        ''' <summary>A tool strip item showing this item for a link (a button by default).</summary>
        Public Overridable Function CreateToolStripItem(link As BarItemLink) As ToolStripItem
            Dim b As New ToolStripButton(fCaption, fGlyph) With {.Enabled = fEnabled, .Visible = IsVisible, .ToolTipText = Hint, .Tag = link}
            b.DisplayStyle = If(fGlyph Is Nothing, ToolStripItemDisplayStyle.Text, If(fCaption = "", ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText))
            AddHandler b.Click, Sub() OnClick(link)
            Return b
        End Function

        ''' <summary>A menu item showing this item (for popup menus).</summary>
        Public Overridable Function CreateMenuItem(link As BarItemLink) As ToolStripItem
            Dim mi As New ToolStripMenuItem(fCaption, fGlyph) With {.Enabled = fEnabled, .Visible = IsVisible, .Tag = link}
            AddHandler mi.Click, Sub() OnClick(link)
            Return mi
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property ButtonStyle As BarButtonStyle
        Public Property AllowAllUp As Boolean

        ''' <summary>Buttons with the same GroupIndex (above 0) and Check style act as radio buttons.</summary>
        Public Property GroupIndex As Integer

        Private fDown As Boolean
        Public Event DownChanged As ItemClickEventHandler

        ''' <summary>
        ''' Down changes only when code sets it. BarButtonItem does not override OnClick, so a click
        ''' never toggles Down and GroupIndex is never read. In DevExpress, a click on a Check-style
        ''' button toggles Down and releases the other buttons of the same group.
        ''' </summary>
        Public Property Down As Boolean
            Get
                Return fDown
            End Get
            Set(value As Boolean)
                If fDown = value Then Return
                fDown = value
                OnChanged()
                RaiseEvent DownChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
    End Class

    ''' <summary>A button that stays checked; items with the same GroupIndex (above 0) exclude each other.</summary>
    Public Class BarCheckItem
        Inherits BarItem

        Private fChecked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property GroupIndex As Integer
        Public Property AllowAllUp As Boolean

        Public Property Checked As Boolean
            Get
                Return fChecked
            End Get
            Set(value As Boolean)
                If fChecked = value Then Return
                fChecked = value
                If value AndAlso GroupIndex > 0 Then
                    For Each l In fLinks
                        If l.Owner Is Nothing Then Continue For
                        For Each other In l.Owner.Select(Function(x) x.Item).OfType(Of BarCheckItem)()
                            If other IsNot Me AndAlso other.GroupIndex = GroupIndex Then other.Checked = False
                        Next
                    Next
                End If
                OnChanged()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Protected Overrides Sub OnClick(link As BarItemLink)
            If GroupIndex > 0 Then
                If Not fChecked OrElse AllowAllUp Then Checked = Not fChecked
            Else
                Checked = Not fChecked
            End If
            MyBase.OnClick(link)
        End Sub

        Public Overrides Function CreateToolStripItem(link As BarItemLink) As ToolStripItem
            Dim b = DirectCast(MyBase.CreateToolStripItem(link), ToolStripButton)
            b.Checked = fChecked
            Return b
        End Function
    End Class

    ''' <summary>An editor in a bar: Edit is the repository item it uses; EditValue is the editor's value.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private fEdit As RepositoryItem
        Private fEditValue As Object
        Private ReadOnly fEditors As New List(Of DevExpress.XtraEditors.BaseEdit)
        Private fSyncing As Boolean

        Public Event EditValueChanged As EventHandler
        ''' <summary>
        ''' ShowingEditor, ShownEditor and HiddenEditor are never raised, because every link hosts a
        ''' live editor all the time; DevExpress paints the value and raises these events as it
        ''' opens and closes an in-place editor.
        ''' </summary>
        Public Event ShowingEditor As ItemClickEventHandler
        Public Event ShownEditor As ItemClickEventHandler
        Public Event HiddenEditor As ItemClickEventHandler

        Public Property Edit As RepositoryItem
            Get
                Return fEdit
            End Get
            Set(value As RepositoryItem)
                fEdit = value
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer = 100
        Public Property EditWidth As Integer

        ''' <summary>The value; setting it sets the shown editors and raises EditValueChanged.</summary>
        Public Property EditValue As Object
            Get
                Return fEditValue
            End Get
            Set(value As Object)
                If Object.Equals(fEditValue, value) Then Return
                fEditValue = value
                fSyncing = True
                Try
                    For Each ed In fEditors
                        ed.EditValue = value
                    Next
                Finally
                    fSyncing = False
                End Try
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The editors shown for this item now.</summary>
        Public ReadOnly Property Editors As IList(Of DevExpress.XtraEditors.BaseEdit)
            Get
                Return fEditors
            End Get
        End Property

        Private Sub Editor_EditValueChanged(sender As Object, e As EventArgs)
            If fSyncing Then Return
            EditValue = DirectCast(sender, DevExpress.XtraEditors.BaseEdit).EditValue
        End Sub

        Public Overrides Function CreateToolStripItem(link As BarItemLink) As ToolStripItem
            Dim editor As DevExpress.XtraEditors.BaseEdit = If(fEdit Is Nothing, New DevExpress.XtraEditors.TextEdit, fEdit.CreateEditor())
            editor.Width = If(EditWidth > 0, EditWidth, Width)
            editor.EditValue = fEditValue
            AddHandler editor.EditValueChanged, AddressOf Editor_EditValueChanged
            AddHandler editor.Disposed, Sub() fEditors.Remove(editor)
            fEditors.Add(editor)
            Dim host As New ToolStripControlHost(editor) With {.AutoSize = False, .Size = New Size(editor.Width, editor.Height), .Enabled = Enabled, .Visible = IsVisible, .Tag = link}
            Return host
        End Function

        Public Overrides Function CreateMenuItem(link As BarItemLink) As ToolStripItem
            Return CreateToolStripItem(link)
        End Function
    End Class

    ''' <summary>A place where an item is shown (in a group, bar or menu).</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem, owner As BarItemLinkCollection)
            Me.Item = item
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Owner As BarItemLinkCollection
        Public Property BeginGroup As Boolean
        Public Property Visible As Boolean = True
        Public Property UserCaption As String

        Public ReadOnly Property Caption As String
            Get
                Return If(String.IsNullOrEmpty(UserCaption), Item.Caption, UserCaption)
            End Get
        End Property

        Friend ReadOnly Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
            Get
                If Owner Is Nothing Then Return Nothing
                Return Owner.Ribbon
            End Get
        End Property
    End Class

    ''' <summary>The links of a group, bar or menu; raises Changed.</summary>
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Friend Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Private ReadOnly fOwner As Object

        Public Event Changed As EventHandler

        Public Sub New(owner As Object)
            fOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            item.Item.fLinks.Add(item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Item.fLinks.Remove(Items(index))
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each l In Items
                l.Item.fLinks.Remove(l)
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item, Me)
            MyBase.Add(l)
            Return l
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function

        Public Sub AddRange(items As BarItem())
            For Each it In items
                Add(it)
            Next
        End Sub

        Public Overloads Sub Remove(item As BarItem)
            For i = Count - 1 To 0 Step -1
                If Items(i).Item Is item Then RemoveAt(i)
            Next
        End Sub

        ''' <summary>Adds the links as tool strip items (separators before BeginGroup links).</summary>
        Public Sub AddToolStripItems(target As ToolStripItemCollection)
            For Each l In Me
                If Not l.Visible Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                target.Add(l.Item.CreateToolStripItem(l))
            Next
        End Sub

    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each it In items
                If Not Contains(it) Then Add(it)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                For Each it In Me
                    If it.Name = name Then Return it
                Next
                Return Nothing
            End Get
        End Property

    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        ShowOnMultiplePages = 2
        Hide = 3
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
    End Enum

    ''' <summary>A group of item links on a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits Component

        Private ReadOnly fItemLinks As New BarItemLinkCollection(Me)
        Private fText As String = ""
        Friend Page As RibbonPage

        Public Sub New()
            AddHandler fItemLinks.Changed, Sub() OnChanged()
        End Sub

        Public Sub New(text As String)
            Me.New()
            fText = text
        End Sub

        Private Sub OnChanged()
            If Page IsNot Nothing AndAlso Page.Ribbon IsNot Nothing Then Page.Ribbon.RequestRebuild()
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return fItemLinks
            End Get
        End Property

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Glyph As Image
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)

        Private ReadOnly fPage As RibbonPage

        Public Sub New(page As RibbonPage)
            fPage = page
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Page = fPage
            fPage.OnGroupsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Page = Nothing
            MyBase.RemoveItem(index)
            fPage.OnGroupsChanged()
        End Sub

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPageGroup
            Get
                For Each g In Me
                    If g.Text = text OrElse g.Name = text Then Return g
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>A page of a ribbon: its groups.</summary>
    Public Class RibbonPage
        Inherits Component

        Private ReadOnly fGroups As RibbonPageGroupCollection
        Private fText As String = ""
        Friend Ribbon As RibbonControl

        Public Sub New()
            fGroups = New RibbonPageGroupCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            fText = text
        End Sub

        Friend Sub OnGroupsChanged()
            If Ribbon IsNot Nothing Then
                For Each g In fGroups
                    g.ItemLinks.Ribbon = Ribbon
                Next
                Ribbon.RequestRebuild()
            End If
        End Sub

        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return fGroups
            End Get
        End Property

        Public Property Text As String
            Get
                Return fText
            End Get
            Set(value As String)
                fText = If(value, "")
                If Ribbon IsNot Nothing Then Ribbon.RequestRebuild()
            End Set
        End Property

        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Image As Image
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)

        Private ReadOnly fRibbon As RibbonControl

        Public Sub New(ribbon As RibbonControl)
            fRibbon = ribbon
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            item.Ribbon = fRibbon
            item.OnGroupsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Ribbon = Nothing
            MyBase.RemoveItem(index)
            fRibbon.RequestRebuild()
        End Sub

        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                For Each p In Me
                    If p.Text = text OrElse p.Name = text Then Return p
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection(Me)
    End Class

    ''' <summary>
    ''' A ribbon over WinForms tool strips: page headers (when shown) switch the page, each group is a
    ''' tool strip of its item links with the group text as a label.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager

        Private ReadOnly fPages As RibbonPageCollection
        Private ReadOnly fItems As New BarItems
        Private ReadOnly fHeaders As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .RenderMode = ToolStripRenderMode.System}
        Private ReadOnly fGroupsPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = False}
        Private ReadOnly fExpandCollapse As New BarButtonItem
        Private fSelectedPage As RibbonPage
        Private fInit As Integer
        Private fShowMode As ShowPageHeadersMode = ShowPageHeadersMode.Default

        Public Event ItemClick As ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            fPages = New RibbonPageCollection(Me)
            Controls.Add(fGroupsPanel)
            Controls.Add(fHeaders)
            Dock = DockStyle.Top
            Height = 120
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return fPages
            End Get
        End Property

        Public ReadOnly Property Items As BarItems
            Get
                Return fItems
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        ''' <summary>
        ''' The quick access toolbar's links and ExpandCollapseItem are never put on a tool strip,
        ''' so neither appears; DevExpress shows both on the ribbon.
        ''' </summary>
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar

        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
            Get
                Return fExpandCollapse
            End Get
        End Property

        Public Property MaxItemId As Integer
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property RibbonStyle As RibbonControlStyle
        Public Property Images As Object
        Public Property LargeImages As Object
        ''' <summary>
        ''' Minimized, RibbonStyle and StatusBar are only stored and change nothing on screen; in
        ''' DevExpress a minimized ribbon shows only its page headers.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Property StatusBar As Object

        Public Property ShowPageHeadersMode As ShowPageHeadersMode
            Get
                Return fShowMode
            End Get
            Set(value As ShowPageHeadersMode)
                fShowMode = value
                RequestRebuild()
            End Set
        End Property

        Public Property SelectedPage As RibbonPage
            Get
                If fSelectedPage Is Nothing AndAlso fPages.Count > 0 Then Return fPages(0)
                Return fSelectedPage
            End Get
            Set(value As RibbonPage)
                If fSelectedPage Is value Then Return
                fSelectedPage = value
                RequestRebuild()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Sub RequestRebuild()
            If fInit > 0 Then Return
            Rebuild()
        End Sub

        ''' <summary>Builds the headers of the visible pages and the groups of the selected page.</summary>
        Private Sub Rebuild()
            fHeaders.Items.Clear()
            Dim visiblePages = fPages.Where(Function(p) p.Visible).ToList()
            Dim showHeaders = fShowMode = ShowPageHeadersMode.Show OrElse fShowMode = ShowPageHeadersMode.Default OrElse (fShowMode = ShowPageHeadersMode.ShowOnMultiplePages AndAlso visiblePages.Count > 1)
            For Each p In visiblePages
                Dim page = p
                Dim b As New ToolStripButton(p.Text) With {.Checked = p Is SelectedPage}
                AddHandler b.Click, Sub() SelectedPage = page
                fHeaders.Items.Add(b)
            Next
            fHeaders.Visible = showHeaders
            fGroupsPanel.SuspendLayout()
            For Each c As Control In fGroupsPanel.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            fGroupsPanel.Controls.Clear()
            Dim sel = SelectedPage
            If sel IsNot Nothing Then
                For Each g In sel.Groups
                    If Not g.Visible Then Continue For
                    g.ItemLinks.Ribbon = Me
                    Dim box As New Panel With {.Height = Math.Max(40, fGroupsPanel.Height - 6), .Margin = New Padding(2), .BorderStyle = BorderStyle.FixedSingle}
                    Dim strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Fill, .LayoutStyle = ToolStripLayoutStyle.Flow, .RenderMode = ToolStripRenderMode.System, .CanOverflow = False}
                    g.ItemLinks.AddToolStripItems(strip.Items)
                    Dim caption As New Label With {.Text = g.Text, .Dock = DockStyle.Bottom, .TextAlign = ContentAlignment.MiddleCenter, .Height = Font.Height + 2, .ForeColor = SystemColors.GrayText}
                    box.Controls.Add(strip)
                    box.Controls.Add(caption)
                    box.Width = Math.Max(TextRenderer.MeasureText(g.Text, Font).Width + 10, Math.Min(600, strip.PreferredSize.Width + 6))
                    fGroupsPanel.Controls.Add(box)
                Next
            End If
            fGroupsPanel.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            If fInit = 0 Then Rebuild()
        End Sub

        Public Sub ShowPopupMenu(menu As DevExpress.Utils.Menu.DXPopupMenu, control As Control, pos As Point) Implements DevExpress.Utils.Menu.IDXMenuManager.ShowPopupMenu
            menu.ShowPopup(control, pos)
        End Sub

        Public Sub ForceInitialize()
            Rebuild()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertFormLocation
        TopLeft = 0
        TopRight = 1
        BottomLeft = 2
        BottomRight = 3
    End Enum

    Public Enum AlertButtonStyle
        Button = 0
        CheckButton = 1
    End Enum

    ''' <summary>What an alert window shows: caption, text, image, and a Tag for the handlers.</summary>
    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption
            Me.Text = text
        End Sub

        Public Sub New(caption As String, text As String, image As Image)
            Me.New(caption, text)
            Me.Image = image
        End Sub

        Public Sub New(caption As String, text As String, hotTrackedText As String)
            Me.New(caption, text)
            Me.HotTrackedText = hotTrackedText
        End Sub

        Public Property Caption As String
        Public Property Text As String
        Public Property Image As Image
        Public Property HotTrackedText As String
        Public Property Tag As Object
    End Class

    ''' <summary>A button on the alert windows.</summary>
    Public Class AlertButton
        Public Sub New()
        End Sub

        Public Sub New(image As Image)
            Me.Image = image
        End Sub

        Public Sub New(image As Image, style As AlertButtonStyle)
            Me.Image = image
            Me.Style = style
        End Sub

        Public Property Image As Image
        Public Property Name As String = ""
        Public Property Hint As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Style As AlertButtonStyle
        Public Property Down As Boolean
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class AlertButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of AlertButton)

        Default Public Overloads ReadOnly Property Item(name As String) As AlertButton
            Get
                For Each b In Me
                    If b.Name = name Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(buttons As AlertButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>The small window an alert is shown in (top-most, in a screen corner, closing itself after a delay).</summary>
    Public Class AlertForm
        Inherits Form

        Private ReadOnly fOwnerControl As AlertControl
        Private ReadOnly fInfo As AlertInfo
        Private ReadOnly fTimer As New Timer
        Private fOpacityLevel As Double = 1

        Public Sub New(owner As AlertControl, info As AlertInfo)
            fOwnerControl = owner
            fInfo = info
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            Text = If(info.Caption, "")
            Size = New Size(320, 110)
            BackColor = SystemColors.Info

            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 26, .FlowDirection = FlowDirection.RightToLeft}
            For Each ab In owner.Buttons
                If Not ab.Visible Then Continue For
                Dim b As New Button With {.Image = ab.Image, .Size = New Size(24, 22), .Enabled = ab.Enabled, .Tag = ab, .FlatStyle = FlatStyle.Flat}
                If ab.Image Is Nothing Then b.Text = ab.Name
                If ab.Hint <> "" Then
                    Dim tt As New ToolTip
                    tt.SetToolTip(b, ab.Hint)
                End If
                AddHandler b.Click, Sub(s, e) fOwnerControl.RaiseButtonClick(Me, DirectCast(DirectCast(s, Button).Tag, AlertButton), fInfo)
                buttons.Controls.Add(b)
            Next
            Dim pic As New PictureBox With {.Dock = DockStyle.Left, .Width = If(info.Image Is Nothing, 0, info.Image.Width + 8), .Image = info.Image, .SizeMode = PictureBoxSizeMode.CenterImage}
            Dim lbl As New Label With {.Dock = DockStyle.Fill, .Text = ToolTipController.StripHtml(If(info.Text, "")), .Padding = New Padding(4), .Cursor = Cursors.Hand}
            AddHandler lbl.Click, Sub() fOwnerControl.RaiseAlertClick(Me, fInfo)
            Dim link As New LinkLabel With {.Dock = DockStyle.Bottom, .Text = If(info.HotTrackedText, ""), .Visible = Not String.IsNullOrEmpty(info.HotTrackedText), .Height = 18}
            AddHandler link.LinkClicked, Sub() fOwnerControl.RaiseAlertClick(Me, fInfo)
            Controls.Add(lbl)
            Controls.Add(link)
            Controls.Add(pic)
            Controls.Add(buttons)
            If owner.AutoFormDelay > 0 Then
                fTimer.Interval = owner.AutoFormDelay
                AddHandler fTimer.Tick, Sub()
                                            fTimer.Stop()
                                            Close()
                                        End Sub
            End If
        End Sub

        Public ReadOnly Property Info As AlertInfo
            Get
                Return fInfo
            End Get
        End Property

        ''' <summary>The opacity the window ends at (0..1).</summary>
        Public Property OpacityLevel As Double
            Get
                Return fOpacityLevel
            End Get
            Set(value As Double)
                fOpacityLevel = value
                Try
                    Opacity = Math.Max(0.1, Math.Min(1, value))
                Catch ex As Exception
                End Try
            End Set
        End Property

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If fTimer.Interval > 0 AndAlso fOwnerControl.AutoFormDelay > 0 Then fTimer.Start()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            fTimer.Dispose()
            fOwnerControl.FormClosed(Me)
            MyBase.OnFormClosed(e)
        End Sub
    End Class

    Public Class AlertFormEventArgs
        Inherits EventArgs

        Public Sub New(alertForm As AlertForm)
            Me.AlertForm = alertForm
        End Sub

        Public ReadOnly Property AlertForm As AlertForm
    End Class

    Public Delegate Sub AlertFormEventHandler(sender As Object, e As AlertFormEventArgs)

    Public Class AlertClickEventArgs
        Inherits EventArgs

        Public Sub New(info As AlertInfo, alertForm As AlertForm)
            Me.Info = info
            Me.AlertForm = alertForm
        End Sub

        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As AlertForm
    End Class

    Public Delegate Sub AlertClickEventHandler(sender As Object, e As AlertClickEventArgs)

    Public Class AlertButtonClickEventArgs
        Inherits AlertClickEventArgs

        Public Sub New(button As AlertButton, info As AlertInfo, alertForm As AlertForm)
            MyBase.New(info, alertForm)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As AlertButton

        Public ReadOnly Property ButtonName As String
            Get
                Return Button.Name
            End Get
        End Property
    End Class

    Public Delegate Sub AlertButtonClickEventHandler(sender As Object, e As AlertButtonClickEventArgs)

    ''' <summary>Shows alert windows stacked in a screen corner (at most FormMaxCount at a time).</summary>
    Public Class AlertControl
        Inherits Component

        Private ReadOnly fButtons As New AlertButtonCollection
        Private ReadOnly fForms As New List(Of AlertForm)

        Public Event AlertClick As AlertClickEventHandler
        Public Event ButtonClick As AlertButtonClickEventHandler
        Public Event BeforeFormShow As AlertFormEventHandler
        Public Event FormClosing As AlertFormEventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Buttons As AlertButtonCollection
            Get
                Return fButtons
            End Get
        End Property

        Public Property AutoFormDelay As Integer = 7000
        ''' <summary>
        ''' AutoHeight is not read, and every alert window is 320 by 110; DevExpress sizes the
        ''' window to fit its content when AutoHeight is set.
        ''' </summary>
        Public Property AutoHeight As Boolean
        Public Property FormLocation As AlertFormLocation = AlertFormLocation.BottomRight
        Public Property FormMaxCount As Integer
        Public Property Images As Object
        ''' <summary>
        ''' ShowPinButton and ShowCloseButton are not read, so the window has only the tool window's
        ''' close box and the Buttons; DevExpress adds its own pin and close buttons to the alert
        ''' when these are true.
        ''' </summary>
        Public Property ShowPinButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        ''' <summary>
        ''' AllowHtmlText is not read, so the text always goes through ToolTipController.StripHtml;
        ''' DevExpress renders supported HTML tags in the alert text when this is true.
        ''' </summary>
        Public Property AllowHtmlText As Boolean
        Public Property AppearanceCaption As New AppearanceObject
        Public Property AppearanceText As New AppearanceObject

        Public Sub Show(owner As Form, info As AlertInfo)
            If FormMaxCount > 0 AndAlso fForms.Count >= FormMaxCount Then fForms(0).Close()
            Dim f As New AlertForm(Me, info)
            RaiseEvent BeforeFormShow(Me, New AlertFormEventArgs(f))
            fForms.Add(f)
            PlaceForms()
            f.Show()
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, New AlertInfo(caption, text))
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Show(owner, New AlertInfo(caption, text, image))
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, hotTrackedText As String)
            Show(owner, New AlertInfo(caption, text, hotTrackedText))
        End Sub

        Private Sub PlaceForms()
            Dim wa = Screen.PrimaryScreen.WorkingArea
            Dim y = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.TopRight, wa.Top, wa.Bottom)
            For Each f In fForms
                Dim x = If(FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.BottomLeft, wa.Left, wa.Right - f.Width)
                If FormLocation = AlertFormLocation.TopLeft OrElse FormLocation = AlertFormLocation.TopRight Then
                    f.Location = New Point(x, y)
                    y += f.Height
                Else
                    y -= f.Height
                    f.Location = New Point(x, y)
                End If
            Next
        End Sub

        Friend Sub FormClosed(f As AlertForm)
            fForms.Remove(f)
            RaiseEvent FormClosing(Me, New AlertFormEventArgs(f))
        End Sub

        Friend Sub RaiseAlertClick(f As AlertForm, info As AlertInfo)
            RaiseEvent AlertClick(Me, New AlertClickEventArgs(info, f))
        End Sub

        Friend Sub RaiseButtonClick(f As AlertForm, b As AlertButton, info As AlertInfo)
            RaiseEvent ButtonClick(Me, New AlertButtonClickEventArgs(b, info, f))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each f In fForms.ToList()
                    f.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
