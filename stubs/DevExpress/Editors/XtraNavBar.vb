' Stand-in for DevExpress XtraNavBar (NavBarControl, groups, items and links) and the XtraSplashScreen namespace: a plain replacement built on WinForms controls, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraNavBar

    ''' <summary>A command of a navigation bar.</summary>
    Public Class NavBarItem
        Inherits Component

        Public Event LinkClicked As NavBarLinkEventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub

        Public Property Caption As String = ""
        Public Property Name As String = ""
        ''' <summary>
        ''' Only SmallImage is drawn, beside the link caption; LargeImage and LargeImageIndex are
        ''' stored and ignored in this stub, while DevExpress shows them in large-icon group views.
        ''' </summary>
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Hint As String = ""
        Public Property Tag As Object

        Friend Sub RaiseLinkClicked(e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    ''' <summary>The place where an item is shown in a group.</summary>
    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class NavLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)

        Public Event Changed As EventHandler

        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub

        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
    End Class

    ''' <summary>A group of links with a caption.</summary>
    Public Class NavBarGroup
        Inherits Component

        Private ReadOnly fItemLinks As New NavLinkCollection
        Friend Owner As NavBarControl

        Public Sub New()
            AddHandler fItemLinks.Changed, Sub()
                                               For Each l In fItemLinks
                                                   l.Group = Me
                                               Next
                                               If Owner IsNot Nothing Then Owner.Rebuild()
                                           End Sub
        End Sub

        Public Sub New(caption As String)
            Me.New()
            Me.Caption = caption
        End Sub

        Public ReadOnly Property ItemLinks As NavLinkCollection
            Get
                Return fItemLinks
            End Get
        End Property

        Public Property Caption As String = ""
        Public Property Name As String = ""
        ''' <summary>
        ''' Setting Expanded, Caption or Visible from code does not redraw the bar in this stub;
        ''' only a header click, a resize, EndInit or a change to the group or link lists calls
        ''' Rebuild, whereas DevExpress updates the bar at once.
        ''' </summary>
        Public Property Expanded As Boolean = True
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property Visible As Boolean = True
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)

        Private ReadOnly fOwner As NavBarControl

        Public Sub New(owner As NavBarControl)
            fOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            MyBase.InsertItem(index, item)
            item.Owner = fOwner
            fOwner.Rebuild()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index).Owner = Nothing
            MyBase.RemoveItem(index)
            fOwner.Rebuild()
        End Sub

        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)

        Public Sub AddRange(items As NavBarItem())
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>A navigation bar: each group is a caption followed by its links; clicking a link raises LinkClicked.</summary>
    Public Class NavBarControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly fGroups As NavBarGroupCollection
        Private ReadOnly fItems As New NavBarItemCollection
        Private ReadOnly fPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private fInit As Integer

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Event ActiveGroupChanged As EventHandler

        Public Sub New()
            fGroups = New NavBarGroupCollection(Me)
            Controls.Add(fPanel)
            Size = New Size(140, 300)
        End Sub

        Public ReadOnly Property Groups As NavBarGroupCollection
            Get
                Return fGroups
            End Get
        End Property

        Public ReadOnly Property Items As NavBarItemCollection
            Get
                Return fItems
            End Get
        End Property

        ''' <summary>
        ''' These members are stored and never read by Rebuild, so the pane width, look and feel,
        ''' image lists and paint style have no effect here, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property PaintStyleName As String

        Private fActiveGroup As NavBarGroup
        Public Property ActiveGroup As NavBarGroup
            Get
                Return fActiveGroup
            End Get
            Set(value As NavBarGroup)
                fActiveGroup = value
                RaiseEvent ActiveGroupChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Shows the groups and their links again.</summary>
        Friend Sub Rebuild()
            If fInit > 0 Then Return
            fPanel.SuspendLayout()
            For Each c As Control In fPanel.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            Dim w = Math.Max(50, fPanel.ClientSize.Width - SystemInformation.VerticalScrollBarWidth)
            For Each g In fGroups
                If Not g.Visible Then Continue For
                Dim header As New Label With {.Text = g.Caption, .Image = g.SmallImage, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleLeft, .Width = w, .Height = 22, .BackColor = SystemColors.ControlDark, .ForeColor = SystemColors.ControlLightLight, .Padding = New Padding(If(g.SmallImage Is Nothing, 2, g.SmallImage.Width + 4), 0, 0, 0), .Font = New Font(Font, FontStyle.Bold)}
                Dim grp = g
                AddHandler header.Click, Sub()
                                             grp.Expanded = Not grp.Expanded
                                             Rebuild()
                                         End Sub
                fPanel.Controls.Add(header)
                If Not g.Expanded Then Continue For
                For Each l In g.ItemLinks
                    If Not l.Item.Visible Then Continue For
                    Dim link = l
                    Dim ll As New LinkLabel With {.Text = l.Item.Caption, .Width = w - 8, .Height = 20, .Enabled = l.Item.Enabled, .Margin = New Padding(11, 2, 3, 0), .Image = l.Item.SmallImage, .ImageAlign = ContentAlignment.MiddleLeft}
                    If l.Item.SmallImage IsNot Nothing Then ll.Padding = New Padding(l.Item.SmallImage.Width + 10, 2, 0, 0)
                    AddHandler ll.LinkClicked, Sub() PerformLinkClick(link)
                    fPanel.Controls.Add(ll)
                Next
            Next
            fPanel.ResumeLayout()
        End Sub

        ''' <summary>Acts as a click on the link.</summary>
        Public Sub PerformLinkClick(link As NavBarItemLink)
            Dim e As New NavBarLinkEventArgs(link)
            ' LinkPressed is raised only on a click, just before LinkClicked, while DevExpress
            ' raises it when the mouse button goes down on the link.
            RaiseEvent LinkPressed(Me, e)
            link.Item.RaiseLinkClicked(e)
            RaiseEvent LinkClicked(Me, e)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInit += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If fInit > 0 Then fInit -= 1
            Rebuild()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ''' <summary>The splash screen manager (the programs only import its namespace).</summary>
    Public Class SplashScreenManager
        Inherits Component
    End Class

End Namespace
