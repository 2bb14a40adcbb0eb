' Lets the user reorder tabs of an XtraTabControl by dragging, hide them, and pick them in a
' dialog, and keeps their order and visibility in per-user configuration. Each page has a Zalozka
' record, and the records are kept in the pages' original order. The constructor loads the stored
' settings into these records and applies them to the control through LoadLayout. SaveLayout reads
' the control back into the records, and SaveKonfigurace then writes them to the configuration, so
' SaveKonfigurace is the call to make before the settings are persisted. Dragging works through
' the MouseDown, MouseMove and DragOver handlers, which share the fields lc_point and lc_page.
Imports System.Xml.Serialization
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.Customization
Imports DevExpress.XtraTab.ViewInfo
Imports System.Drawing.Design

Public Class clsXtraTabControl

    Private _form As Form
    Private _tabControl As XtraTabControl
    ''' <summary>
    ''' One record per tab page, built by InitZalozky in the control's page order, so
    ''' zalozky(i).Index equals i. The configuration arrays and the dialog result are matched to
    ''' this list by position.
    ''' </summary>
    Private zalozky As List(Of Zalozka)
    Private konfigurace As clsKonfiguraceUserDB

    Private Const lc_hidden As Decimal = -1D
    ''' <summary>
    ''' Where the left button went down on a page header. Point.Empty means no drag may start.
    ''' </summary>
    Private lc_point As Point = Point.Empty
    ''' <summary>
    ''' The page under the last mouse press. DragOver moves this page.
    ''' </summary>
    Private lc_page As XtraTabPage = Nothing

    ''' <summary>
    ''' The context menu is built once, on the first right-click, and then reused.
    ''' </summary>
    Private conTabControl As ContextMenuStrip
    Private mnuTabControlSchovat As ToolStripMenuItem
    Private mnuTabControlVyber As ToolStripMenuItem
    Private mnuTabControlObnovit As ToolStripMenuItem

    Sub New(ByRef form As Form, ByRef tabControl As XtraTabControl)
        _form = form
        _tabControl = tabControl

        'aby nemohl byt drzen stisknuty PageVisible
        'https://www.devexpress.com/Support/Center/Question/Details/Q100876/runtime-tab-hide-show-experience-is-not-good-for-a-mouse-click-and-hold
        _tabControl.AllowDrop = True
        ' If loading fails, the constructor returns before the mouse handlers are attached, so the
        ' tabs can't be dragged and have no context menu.
        Try
            LoadKonfigurace()
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Exit Sub
        End Try

        Try
            LoadLayout()
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Exit Sub
        End Try

        AddHandler tabControl.MouseDown, AddressOf TabControl_MouseDown
        AddHandler tabControl.MouseMove, AddressOf TabControl_MouseMove
        AddHandler tabControl.DragOver, AddressOf TabControl_DragOver
        AddHandler tabControl.MouseClick, AddressOf TabControl_MouseClick
    End Sub

    Private Sub LoadKonfigurace()
        ' The stored arrays are chosen by form type. For any form other than frmKlient or
        ' frmPracovnik, zalozkyKonfig stays Nothing and the defaults are used.
        konfigurace = clsKonfiguraceUserDB.GetSingleton(False)
        If zalozky Is Nothing Then
            InitZalozky()
        End If

        'z konfigurace - posunu ty, ktere jsou ulozene
        Dim zalozkyKonfig As ZalozkaKonfig() = Nothing
        If TypeOf _form Is frmKlient Then
            zalozkyKonfig = konfigurace.ZalozkyKlient
        ElseIf TypeOf _form Is frmPracovnik Then
            zalozkyKonfig = konfigurace.ZalozkyPracovnik
        End If

        ' A missing configuration, or one saved for a different number of tabs, can't be matched
        ' by position, so the records are rebuilt from the control's current pages.
        If zalozkyKonfig Is Nothing OrElse zalozkyKonfig.Count <> zalozky.Count Then
            InitZalozky()
            Exit Sub
        End If

        ' Entry i of the configuration applies to zalozky(i), that is, to the page originally at
        ' position i.
        For i = 0 To zalozkyKonfig.Count - 1
            Dim myZalozka As Zalozka = zalozky(i)
            Dim myKonfig As ZalozkaKonfig = zalozkyKonfig(i)
            myZalozka.Poradi = myKonfig.Poradi
            myZalozka.Visible = myKonfig.Visible
        Next
    End Sub

    Public Sub SaveKonfigurace()
        ' SaveLayout runs first so the saved values reflect the control as the user left it,
        ' including pages moved by dragging or hidden from the menu.
        SaveLayout()
        If zalozky Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("SaveKonfigurace: Me.zalozky Is Nothing")
            Exit Sub
        ElseIf zalozky.Count = 0 Then
            If IsIDE() Then ChyboveHlaseni("SaveKonfigurace: Me.zalozky.Count = 0")
            Exit Sub
        Else
            'ulozeni
            Dim konfig As List(Of ZalozkaKonfig) = New List(Of ZalozkaKonfig)
            For Each myZalozka As Zalozka In zalozky
                konfig.Add(New ZalozkaKonfig With {.Poradi = myZalozka.Poradi, .Visible = myZalozka.Visible})
            Next

            If TypeOf _form Is frmKlient Then
                konfigurace.ZalozkyKlient = konfig.ToArray
            ElseIf TypeOf _form Is frmPracovnik Then
                konfigurace.ZalozkyPracovnik = konfig.ToArray
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides a page and marks it as not permitted. The Obnovit menu item then leaves it hidden.
    ''' </summary>
    Public Sub NemamPravoNaZalozku(tabPage As XtraTabPage)
        Dim myZalozka As Zalozka = (From pg As Zalozka In zalozky Where pg.TabPage Is tabPage).FirstOrDefault
        If myZalozka Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("NemamPravoNaZalozku; myZalozka Is Nothing")
            Exit Sub
        End If

        tabPage.PageVisible = False
        myZalozka.Visible = False
        myZalozka.MamPravoNaZalozku = False
    End Sub

    Private Sub TabControl_MouseDown(sender As Object, e As MouseEventArgs)
        Dim tabControl As XtraTabControl = TryCast(sender, XtraTabControl)
        If tabControl IsNot Nothing Then
            ' A press is remembered only when it lands on a page header. Otherwise lc_point is
            ' cleared, so MouseMove won't start a drag.
            lc_point = New Point(e.X, e.Y)
            Dim hi As XtraTabHitInfo = tabControl.CalcHitInfo(lc_point)
            lc_page = hi.Page
            If hi.Page Is Nothing Then
                lc_point = Point.Empty
            End If
        End If
    End Sub

    Private Sub TabControl_MouseMove(sender As Object, e As MouseEventArgs)
        Dim tabControl As XtraTabControl = TryCast(sender, XtraTabControl)
        If tabControl IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
            If lc_point = Point.Empty Then
                Return
            End If
            ' A drag starts only after the pointer moves beyond the system drag rectangle, so an
            ' ordinary click still just selects the tab.
            If Math.Abs(e.X - lc_point.X) > SystemInformation.DragSize.Width OrElse Math.Abs(e.Y - lc_point.Y) > SystemInformation.DragSize.Height Then
                tabControl.DoDragDrop(sender, DragDropEffects.Move)
            End If
        End If
    End Sub

    Private Sub TabControl_DragOver(sender As Object, e As DragEventArgs)
        'https://docs.devexpress.com/WindowsForms/DevExpress.XtraTab.XtraTabControl.MovePage(System.Int32,DevExpress.XtraTab.XtraTabPage)
        Dim tabControl As XtraTabControl = TryCast(sender, XtraTabControl)
        If tabControl Is Nothing Then
            Return
        End If

        ' DragEventArgs gives screen coordinates, so they are converted to client coordinates
        ' before the hit test.
        Dim hi As XtraTabHitInfo = tabControl.CalcHitInfo(tabControl.PointToClient(New Point(e.X, e.Y)))
        If hi.Page IsNot Nothing Then
            If hi.Page IsNot lc_page Then
                ' The dragged page takes the hovered page's slot when it moves left, or the slot
                ' just past it when it moves right. For example, dragging C over A in A,B,C calls
                ' Move(0, C) and gives C,A,B.
                If tabControl.TabPages.IndexOf(hi.Page) < tabControl.TabPages.IndexOf(lc_page) Then
                    tabControl.TabPages.Move(tabControl.TabPages.IndexOf(hi.Page), lc_page)
                Else
                    tabControl.TabPages.Move(tabControl.TabPages.IndexOf(hi.Page) + 1, lc_page)
                End If
            End If
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Public Sub LoadLayout()
        Dim myPage As XtraTabPage
        If zalozky Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("LoadLayout: Me.zalozky Is Nothing")
            Exit Sub
        ElseIf zalozky.Count = 0 Then
            If IsIDE() Then ChyboveHlaseni("LoadLayout: Me.zalozky.Count = 0")
            Exit Sub
        Else
            ' BeginUpdate and EndUpdate group the page moves and visibility changes into one
            ' update of the control.
            _tabControl.BeginUpdate()

            If IsIDE() Then modul.TimerInit()
            Dim zalozkySort As List(Of Zalozka) = ReorderZalozky()
            If IsIDE() Then DebugTimer("ReorderZalozky")
            For Each myZalozka As Zalozka In zalozkySort
                myPage = myZalozka.TabPage
                ' Pages are moved in ascending AbsPoradi, so each page goes into its final slot
                ' and later moves only affect slots after it.
                _tabControl.TabPages.Move(myZalozka.AbsPoradi, myPage)

                ' The page originally first (Index 0) is always shown, even if the configuration
                ' says hidden.
                If myZalozka.Index = 0 And Not myZalozka.Visible Then
                    myZalozka.Visible = True
                    myPage.PageVisible = True           'Kontakty nikdy nesmi byt schovany
                Else
                    myPage.PageVisible = myZalozka.Visible
                End If
            Next

            _tabControl.EndUpdate()
        End If
    End Sub

    Public Sub SaveLayout()
        Dim myPage As XtraTabPage
        If zalozky Is Nothing Then
            If IsIDE() Then ChyboveHlaseni("SaveLayout: Me.zalozky Is Nothing")
            Exit Sub
        ElseIf zalozky.Count = 0 Then
            If IsIDE() Then ChyboveHlaseni("SaveLayout: Me.zalozky.Count = 0")
            Exit Sub
        Else
            For Each myZalozka As Zalozka In zalozky
                myPage = myZalozka.TabPage
                ' Poradi becomes the page's actual position, which makes the values a gap-free
                ' sequence from 0.
                myZalozka.Poradi = _tabControl.TabPages.IndexOf(myPage)
                myZalozka.Visible = myPage.PageVisible
            Next
        End If
    End Sub

    Private Sub TabControl_MouseClick(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            Dim tabControl As XtraTabControl = TryCast(sender, XtraTabControl)
            If tabControl IsNot Nothing Then
                'menu
                If conTabControl Is Nothing Then
                    conTabControl = New ContextMenuStrip
                    mnuTabControlSchovat = New ToolStripMenuItem With {.Text = "Schovat záložku"}
                    mnuTabControlVyber = New ToolStripMenuItem With {.Text = "Vybrat záložky..."}
                    mnuTabControlObnovit = New ToolStripMenuItem With {.Text = "Obnovit výchozí nastavení", .Image = My.Resources.refresh16x16}

                    AddHandler mnuTabControlSchovat.Click, AddressOf mnuTabControlSchovat_Click
                    AddHandler mnuTabControlVyber.Click, AddressOf mnuTabControlVyber_Click
                    AddHandler mnuTabControlObnovit.Click, AddressOf mnuTabControlObnovit_Click

                    conTabControl.Items.Add(mnuTabControlSchovat)
                    conTabControl.Items.Add(mnuTabControlVyber)
                    conTabControl.Items.Add(mnuTabControlObnovit)
                End If

                Dim hitInfo As XtraTabHitInfo = tabControl.CalcHitInfo(e.Location)
                ' The menu opens only on a page header. Clicks elsewhere on the control show
                ' nothing.
                If hitInfo.HitTest = XtraTabHitTest.PageHeader Then
                    If hitInfo.Page IsNot Nothing Then
                        mnuTabControlSchovat.Tag = hitInfo.Page
                        Dim myZalozka As Zalozka = (From pg As Zalozka In zalozky Where pg.TabPage Is hitInfo.Page).FirstOrDefault
                        If myZalozka IsNot Nothing Then
                            ' The hide item is disabled for the Index 0 page, matching the rule in
                            ' LoadLayout.
                            mnuTabControlSchovat.Enabled = (myZalozka.Index > 0)    'Kontakty nikdy nesmi byt schovany
                        End If
                    End If

                    conTabControl.Show(tabControl, e.Location)
                End If
            End If
        End If
    End Sub

    Private Sub mnuTabControlSchovat_Click(sender As Object, e As EventArgs)
        Dim myMenu As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim myTabPage As XtraTabPage = DirectCast(myMenu.Tag, XtraTabPage)
        ' Only the page is hidden here. The Zalozka record picks up the change on the next
        ' SaveLayout.
        myTabPage.PageVisible = False
    End Sub

    Private Sub mnuTabControlVyber_Click(sender As Object, e As EventArgs)
        ShowFormKonfigurace()
    End Sub

    Private Sub mnuTabControlObnovit_Click(sender As Object, e As EventArgs)
        For Each myZalozka As Zalozka In zalozky
            ' Restores the original order and shows every page the user is permitted to see. Pages
            ' hidden by NemamPravoNaZalozku stay hidden.
            myZalozka.Poradi = myZalozka.Index
            If myZalozka.MamPravoNaZalozku Then
                myZalozka.Visible = True
            End If
        Next

        LoadLayout()
    End Sub

    Private Sub ShowFormKonfigurace()
        ' SaveLayout runs first so the dialog sees the current order and visibility, listed in
        ' Poradi order.
        SaveLayout()
        Dim zalozkySort As List(Of Zalozka) = (From z As Zalozka In zalozky Order By z.Poradi).ToList
        Using frm As New frmZalozky(zalozkySort)
        If frm.ShowDialog() = DialogResult.OK Then
            ' The dialog's records are sorted by Index so that element i lines up with zalozky(i).
            ' If the count differs, the result is discarded.
            Dim zalozkySort2 As List(Of Zalozka) = (From z As Zalozka In frm.GetZalozky Order By z.Index).ToList
            If zalozkySort2 Is Nothing OrElse zalozkySort2.Count <> zalozky.Count Then
                Exit Sub
            End If

            For i = 0 To zalozky.Count - 1
                Dim myZalozka As Zalozka = zalozky(i)
                Dim myZalozka2 As Zalozka = zalozkySort2(i)
                myZalozka.Poradi = myZalozka2.Poradi
                myZalozka.Visible = myZalozka2.Visible
            Next

            LoadLayout()
        End If
        End Using
    End Sub

    Private Sub InitZalozky()
        zalozky = New List(Of Zalozka)
        Dim poradi As Integer
        For Each z As DevExpress.XtraTab.XtraTabPage In _tabControl.TabPages
            poradi = _tabControl.TabPages.IndexOf(z)
            zalozky.Add(New Zalozka(poradi, poradi, z.Text, z.PageVisible, z))
        Next
    End Sub

    Private Function ReorderZalozky() As List(Of Zalozka)
        ' Sorting by Index first and then by Poradi breaks ties in Poradi by original position,
        ' because LINQ OrderBy is stable. For example, Poradi 2,0,0 for Index 0,1,2 gives the
        ' order Index 1, 2, 0 with AbsPoradi 0, 1, 2.
        Dim zalozkySort As List(Of Zalozka) = (From z As Zalozka In zalozky Order By z.Index).ToList
        Dim zalozkySort2 As List(Of Zalozka) = (From z As Zalozka In zalozkySort Order By z.Poradi).ToList

        Dim myPoradi As Integer = 0
        For Each myZalozka In zalozkySort2
            myZalozka.AbsPoradi = myPoradi
            myPoradi += 1
        Next

        Return zalozkySort2
    End Function

End Class

''' <summary>
''' Holds the state of one tab page. Index is its original position, Poradi is the stored order,
''' which may contain ties, and AbsPoradi is the consecutive position computed by ReorderZalozky.
''' </summary>
Public Class Zalozka
    Public Property Index As Integer
    Public Property Poradi As Integer
    Public Property AbsPoradi As Integer
    Public Property Label As String
    Public Property Visible As Boolean
    Public Property TabPage As XtraTabPage
    ''' <summary>
    ''' Set to False only by NemamPravoNaZalozku.
    ''' </summary>
    Public Property MamPravoNaZalozku As Boolean = True

    Public Sub New(index As Integer, poradi As Integer, label As String, visible As Boolean, tabPage As XtraTabPage)
        Me.Index = index
        Me.Poradi = poradi
        Me.Label = label
        Me.Visible = visible
        Me.TabPage = tabPage
    End Sub

    ''' <summary>
    ''' Returns the label, so lists that display Zalozka objects show the tab caption.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Label
    End Function

End Class
