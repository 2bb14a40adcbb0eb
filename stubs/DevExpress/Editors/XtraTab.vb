' Stand-in for DevExpress XtraTab (XtraTabControl, XtraTabPage, page events, hit info): a plain replacement built on the WinForms TabControl, with only the members the programs call.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>Appearances of a page's header (in its states) and client area.</summary>
    Public Class PageAppearance
        ''' <summary>
        ''' Only PageClient is applied, and only its BackColor and Font when the matching Use
        ''' options are set; the header appearances are stored but change nothing on the WinForms
        ''' tabs here, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Enum ClosePageButtonShowMode
        [Default] = 0
        InActiveTabPageHeader = 1
        InAllTabPageHeaders = 2
        InTabControlHeader = 3
    End Enum

    ''' <summary>A page of an XtraTabControl; PageVisible hides its header, PageEnabled disables it.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Private fPageVisible As Boolean = True
        Private fPageEnabled As Boolean = True
        Private ReadOnly fAppearance As New PageAppearance
        Friend Owner As XtraTabControl

        Public Sub New()
            UseVisualStyleBackColor = True
            AddHandler fAppearance.PageClient.Changed, AddressOf PageClient_Changed
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public ReadOnly Property Appearance As PageAppearance
            Get
                Return fAppearance
            End Get
        End Property

        Private Sub PageClient_Changed(sender As Object, e As EventArgs)
            Dim pc = fAppearance.PageClient
            If pc.Options.UseBackColor AndAlso Not pc.BackColor.IsEmpty Then
                UseVisualStyleBackColor = False
                BackColor = pc.BackColor
            End If
            If pc.Options.UseFont AndAlso pc.HasFont Then Font = pc.Font
        End Sub

        Public Property PageVisible As Boolean
            Get
                Return fPageVisible
            End Get
            Set(value As Boolean)
                If fPageVisible = value Then Return
                fPageVisible = value
                If Owner IsNot Nothing Then Owner.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return fPageEnabled
            End Get
            Set(value As Boolean)
                fPageEnabled = value
                Enabled = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return Owner
            End Get
        End Property

        ''' <summary>
        ''' Image and ShowCloseButton are stored only: headers show no image and no close button in
        ''' this stub, whereas DevExpress draws both in the page header.
        ''' </summary>
        Public Property Image As Image
        Public Property ShowCloseButton As DefaultBoolean
    End Class

    ''' <summary>All pages of a tab control in their order (hidden ones included).</summary>
    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)

        Private ReadOnly fOwner As XtraTabControl

        Public Sub New(owner As XtraTabControl)
            fOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = fOwner
            fOwner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Items(index)
            MyBase.RemoveItem(index)
            p.Owner = Nothing
            fOwner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each p In Items
                p.Owner = Nothing
            Next
            MyBase.ClearItems()
            fOwner.SyncPages()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As XtraTabPage)
            MyBase.SetItem(index, item)
            item.Owner = fOwner
            fOwner.SyncPages()
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            fOwner.BeginUpdate()
            For Each p In pages
                If Not Contains(p) Then Add(p)
            Next
            fOwner.EndUpdate()
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage(text)
            Add(p)
            Return p
        End Function

        ''' <summary>Puts the page at the index (as it is after taking it out).</summary>
        Public Sub Move(newPosition As Integer, page As XtraTabPage)
            Dim old = IndexOf(page)
            If old < 0 Then Return
            fOwner.BeginUpdate()
            MyBase.RemoveItem(old)
            If newPosition > old Then newPosition -= 1
            newPosition = Math.Max(0, Math.Min(Count, newPosition))
            MyBase.InsertItem(newPosition, page)
            fOwner.EndUpdate()
        End Sub
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub

        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class TabPageCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(page As XtraTabPage, pageIndex As Integer)
            Me.Page = page
            Me.PageIndex = pageIndex
        End Sub

        Public ReadOnly Property Page As XtraTabPage
        Public ReadOnly Property PageIndex As Integer
    End Class

    Public Delegate Sub TabPageCancelEventHandler(sender As Object, e As TabPageCancelEventArgs)

    ''' <summary>
    ''' A tab control over the WinForms TabControl: TabPages holds all pages, the WinForms tabs show
    ''' the visible ones in that order. SelectedPageChanging can cancel a change.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly fPages As XtraTabPageCollection
        Private fUpdate As Integer
        Private fSyncing As Boolean
        Private fPendingSelected As XtraTabPage
        Private fLastSelected As XtraTabPage

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public Shadows Event Deselecting As TabPageCancelEventHandler
        Public Shadows Event Selecting As TabPageCancelEventHandler

        Public Sub New()
            fPages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return fPages
            End Get
        End Property

        ''' <summary>
        ''' These are stored only; look and feel, close-button mode, border style and the image list
        ''' do not change how this stub draws, unlike DevExpress.
        ''' </summary>
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property Images As Object

        ''' <summary>The shown page; a page set before it is added is selected once it is.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing Then Return
                If MyBase.TabPages.Contains(value) Then
                    SelectedTab = value
                Else
                    fPendingSelected = value
                End If
            End Set
        End Property

        ''' <summary>Index of the shown page in TabPages.</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Return fPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < fPages.Count Then SelectedTabPage = fPages(value)
            End Set
        End Property

        Public Sub BeginUpdate()
            fUpdate += 1
            SuspendLayout()
        End Sub

        Public Sub EndUpdate()
            If fUpdate > 0 Then fUpdate -= 1
            ResumeLayout()
            If fUpdate = 0 Then SyncPages()
        End Sub

        ''' <summary>Makes the WinForms tabs the visible pages in TabPages order, keeping the selected page.</summary>
        Friend Sub SyncPages()
            If fUpdate > 0 OrElse fSyncing Then Return
            Dim wanted = fPages.Where(Function(p) p.PageVisible).ToList()
            Dim current = MyBase.TabPages.Cast(Of TabPage).ToList()
            Dim same = wanted.Count = current.Count
            If same Then
                For i = 0 To wanted.Count - 1
                    If wanted(i) IsNot current(i) Then same = False : Exit For
                Next
            End If
            If Not same Then
                Dim sel = If(fPendingSelected, TryCast(SelectedTab, XtraTabPage))
                fSyncing = True
                Try
                    SuspendLayout()
                    For Each p In current
                        If Not wanted.Contains(p) Then MyBase.TabPages.Remove(p)
                    Next
                    For i = 0 To wanted.Count - 1
                        Dim p = wanted(i)
                        Dim at = MyBase.TabPages.IndexOf(p)
                        If at = i Then Continue For
                        If at >= 0 Then MyBase.TabPages.Remove(p)
                        MyBase.TabPages.Insert(i, p)
                    Next
                    ResumeLayout()
                    If sel IsNot Nothing AndAlso wanted.Contains(sel) Then
                        SelectedTab = sel
                        If sel Is fPendingSelected Then fPendingSelected = Nothing
                    End If
                Finally
                    fSyncing = False
                End Try
            ElseIf fPendingSelected IsNot Nothing AndAlso wanted.Contains(fPendingSelected) Then
                SelectedTab = fPendingSelected
                fPendingSelected = Nothing
            End If
            CheckSelectionChanged()
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If fSyncing Then Return
            Dim page = TryCast(e.TabPage, XtraTabPage)
            If page IsNot Nothing AndAlso Not page.PageEnabled Then e.Cancel = True : Return
            Dim ce As New TabPageChangingEventArgs(fLastSelected, page)
            RaiseEvent SelectedPageChanging(Me, ce)
            If ce.Cancel Then e.Cancel = True : Return
            Dim se As New TabPageCancelEventArgs(page, fPages.IndexOf(page))
            RaiseEvent Selecting(Me, se)
            If se.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnDeselecting(e As TabControlCancelEventArgs)
            MyBase.OnDeselecting(e)
            If fSyncing Then Return
            Dim page = TryCast(e.TabPage, XtraTabPage)
            Dim de As New TabPageCancelEventArgs(page, fPages.IndexOf(page))
            RaiseEvent Deselecting(Me, de)
            If de.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If fSyncing Then Return
            CheckSelectionChanged()
        End Sub

        ''' <summary>Raises SelectedPageChanged when the shown page changed (not for the first page shown, nor while the designer code runs).</summary>
        Private Sub CheckSelectionChanged()
            Dim now = TryCast(SelectedTab, XtraTabPage)
            If now Is fLastSelected Then Return
            Dim prev = fLastSelected
            fLastSelected = now
            If prev Is Nothing OrElse fInitializing Then Return
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, now))
        End Sub

        Private fInitializing As Boolean

        ''' <summary>What is at the point (control coordinates): a page header or the page.</summary>
        Public Function CalcHitInfo(point As Point) As DevExpress.XtraTab.ViewInfo.XtraTabHitInfo
            Dim hi As New DevExpress.XtraTab.ViewInfo.XtraTabHitInfo With {.HitPoint = point}
            For i = 0 To MyBase.TabPages.Count - 1
                If GetTabRect(i).Contains(point) Then
                    hi.Page = TryCast(MyBase.TabPages(i), XtraTabPage)
                    hi.HitTest = DevExpress.XtraTab.ViewInfo.XtraTabHitTest.PageHeader
                    Return hi
                End If
            Next
            If DisplayRectangle.Contains(point) Then
                hi.Page = SelectedTabPage
                hi.HitTest = DevExpress.XtraTab.ViewInfo.XtraTabHitTest.PageClient
            End If
            Return hi
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            fInitializing = True
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
            fInitializing = False
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab.ViewInfo

    Public Enum XtraTabHitTest
        None = 0
        PageHeader = 1
        ''' <summary>
        ''' CalcHitInfo in this stub never returns PageHeaderButtons, since it draws no header
        ''' buttons; a header, the page client or None are the only results.
        ''' </summary>
        PageHeaderButtons = 2
        PageClient = 3
    End Enum

    ''' <summary>What lies at a point of a tab control.</summary>
    Public Class XtraTabHitInfo
        Public Property HitTest As XtraTabHitTest
        Public Property Page As XtraTabPage
        Public Property HitPoint As Point

        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> XtraTabHitTest.None
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTab.Customization

    Public Enum TabPageCustomizationMode
        [Default] = 0
    End Enum

End Namespace
