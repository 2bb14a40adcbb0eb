' Edits one KSS record bound through bsData and, beside it, shows a three-level tree of areas,
' topics and needs built from the SpKSSOblasti procedure, with used and total detail counts.
' Focusing a need loads its detail items into grdTabulka and enables the table buttons. Focusing
' an area or topic shows panRight instead. Context menus, double-clicks and buttons open
' frmKSSPolozka or frmKSSPotreba. Item-related actions first call SaveData(False) so the KSS has a
' stored ID. The tree is rebuilt on every activation, restoring expanded and focused nodes, and
' window geometry round-trips through the per-user configuration singleton.
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Menu
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils.Menu
Imports PELVALIX.psj.data

Public Class frmKSS : Implements IEditForm

    ''' <summary>
    ''' Load and Shown dereference this entity, so ID must be assigned before the form is displayed.
    ''' </summary>
    Private tatoEntita As KSS = Nothing
    
    ''' <summary>
    ''' Assigning 0 creates a new KSS whose service comes from the configuration record, falling
    ''' back to 4 when there is no record or it has no service; any other value loads that KSS. The
    ''' getter reports 0 until an entity exists.
    ''' </summary>
    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            myContext = GetContext(True)
            If value = 0 Then
                tatoEntita = New KSS
                Dim myZENTETRO As ZENTETRO = ZentetroKONFIGURACE(myContext)
                If myZENTETRO Is Nothing Then
                    tatoEntita.OKPSLUZBA = 4
                Else
                    If myZENTETRO.OKPSLUZBA Is Nothing Then
                        tatoEntita.OKPSLUZBA = 4
                    Else
                        tatoEntita.OKPSLUZBA = ZentetroKONFIGURACE(myContext).OKPSLUZBA
                    End If
                End If
            Else
                tatoEntita = FindByID(Of KSS)(value, myContext)
            End If
        End Set
        Get
            If tatoEntita Is Nothing Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
    End Property
    ''' <summary>
    ''' Per-user settings for geometry, splitter position and row colours. They are read on Load and
    ''' written back on FormClosing.
    ''' </summary>
    Private myConfig As clsKonfiguraceUser

    ''' <summary>
    ''' Client ID supplied by the opener; Shown applies it only when it is positive and the KSS has
    ''' no client yet.
    ''' </summary>
    Public Property Klient As Integer = 0
    
    Private Sub frmKSS_Load(sender As Object, e As EventArgs) Handles Me.Load
        myConfig = clsKonfiguraceUser.GetSingleton()
        Me.Location = New Point(myConfig.KSSLeft, myConfig.KSSTop)
        Me.Size = New Size(myConfig.KSSWidth, myConfig.KSSHeight)
        ' The tree is filled before binding. For a new record tatoEntita.ID is still 0 when
        ' InitTreeData passes it to the procedure.
        NactiTreeList()
        bsData.DataSource = tatoEntita
        mod9.NastavMaxLength(Me)
        Me.MdiParent = frmStart
        ' The service name is kept for the window caption built in TreeList_FocusedNodeChanged.
        ' The lookup result is dereferenced directly, so the service ID must exist.
        zentetroSluzba = FindByID(Of OKPSLUZBY)(tatoEntita.OKPSLUZBA, myContext).NAZEV
    End Sub

    ''' <summary>
    ''' Applies row colours, fills the client if needed, and expands nodes through
    ''' TreeListExpandPouziteOperation. It then focuses the first root node, which runs
    ''' FocusedNodeChanged and so sets the caption and grid.
    ''' </summary>
    Private Sub frmKSS_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.SplitContainer.SplitterDistance = myConfig.KSSSplitterDistance
        NastavTransflueci()
        If tatoEntita.KLIENTKLIENT Is Nothing And Me.Klient > 0 Then
            tatoEntita.KLIENTKLIENT = FindByID(Of KLIENT)(Me.Klient, myContext)
        End If
        Me.TreeList.NodesIterator.DoOperation(New TreeListExpandPouziteOperation)
        TreeList.FocusedNode = TreeList.Nodes(0)
    End Sub

    ''' <summary>
    ''' Rebuilding on every activation lets counts changed in child forms appear as soon as the user
    ''' returns to this window.
    ''' </summary>
    Private Sub frmKSS_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        NactiTreeList()
    End Sub

    Private Sub frmKSS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Minimized size and position are not stored, so the next opening does not restore a
        ' minimized geometry. The splitter distance is stored in every case.
        If Me.WindowState <> FormWindowState.Minimized Then
            myConfig.KSSHeight = Me.Size.Height
            myConfig.KSSWidth = Me.Size.Width
            myConfig.KSSLeft = Me.Left
            myConfig.KSSTop = Me.Top
        End If
        myConfig.KSSSplitterDistance = Me.SplitContainer.SplitterDistance
        myConfig.Save()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Select Case Me.TabControl1.SelectedTab.Name
            Case "tabPokyny"
                Me.txtZakladniPokyny.Focus()
            Case "tabPrani"
                Me.txtZakladniPrani.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Validate commits the value of the editor being edited, then EndEdit pushes bound values into
    ''' tatoEntita. The function always returns True, so it never blocks a save.
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        Me.bsData.EndEdit()
        Return True
    End Function

    ''' <summary>
    ''' The level and ID of the last focused node. NactiDetailyPotreby and cmdNovy_Click read them.
    ''' </summary>
    Private selectedTyp As TypKSS
    Private selectedID As Integer
    ''' <summary>
    ''' Service name shown in parentheses in the caption, resolved once on Load.
    ''' </summary>
    Private zentetroSluzba As String

    Private Sub TreeList_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs) Handles TreeList.FocusedNodeChanged
        If e.Node Is Nothing Then Exit Sub

        ' Every selected node is expanded, not only the focused one.
        For i = 0 To Me.TreeList.Selection.Count - 1
            Me.TreeList.Selection(i).Expanded = True
        Next
        Dim vlastni As String = CStr(e.Node.GetValue("NAZEV"))
        Dim typT As TypKSS = DirectCast(e.Node.GetValue("TYP"), TypKSS)
        Dim id As Integer = CInt(e.Node.GetValue("ID"))
        Me.selectedTyp = typT
        Me.selectedID = id
        ' For example, entity text "K", node name "N" and service "S" give the caption "K - N (S)"
        ' on a need, or "K (S)" on an area or topic.
        Select Case typT
            Case TypKSS.POTREBA, TypKSS.POTREBA_CUSTOMIZED
                NastavTlacitkaTabulky(True)
                Me.panRight.Visible = False
                Me.Text = String.Format("{0} - {1} ({2})", tatoEntita.ToString, vlastni, zentetroSluzba)
            Case Else
                NastavTlacitkaTabulky(False)
                Me.panRight.Visible = True
                Me.Text = String.Format("{0} ({1})", tatoEntita.ToString, zentetroSluzba)
        End Select
        NactiDetailyPotreby()
    End Sub
    ''' <summary>
    ''' The new, open and delete buttons are always enabled or disabled together.
    ''' </summary>
    Private Sub NastavTlacitkaTabulky(eneabled As Boolean)
        Me.cmdNovy.Enabled = eneabled
        Me.cmdOtevrit.Enabled = eneabled
        Me.cmdOdstranit.Enabled = eneabled
    End Sub
    ''' <summary>
    ''' Selected and hide-selection rows share one colour and alpha from the configuration, and the
    ''' focused row has its own. FromArgb(alpha, colour) keeps the RGB and replaces the alpha.
    ''' </summary>
    Private Sub NastavTransflueci()
        If Me.myConfig Is Nothing Then
            myConfig = clsKonfiguraceUser.GetSingleton()
        End If
        Me.TreeList.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(Me.myConfig.AlphaOznacenyRadekTab, Integer), CType(Me.myConfig.BarvaOznacenyRadekTab, System.Drawing.Color))
        Me.TreeList.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(Me.myConfig.AlphaAktivniRadekTab, Integer), CType(Me.myConfig.BarvaAktivniRadekTab, System.Drawing.Color))
        Me.TreeList.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(Me.myConfig.AlphaOznacenyRadekTab, Integer), CType(Me.myConfig.BarvaOznacenyRadekTab, System.Drawing.Color))
    End Sub
    ''' <summary>
    ''' Rebuilds the tree from the database while keeping the user's view. It remembers the first
    ''' selected node's ID and type and the expanded nodes, rebinds, re-expands what it can still
    ''' find, and refocuses the matching node.
    ''' </summary>
    Private Sub NactiTreeList()
        Dim idFocused As Integer, typFocused As TypKSS
        ' With nothing selected, idFocused stays 0 and typFocused keeps its default value.
        If Me.TreeList.Selection.Count > 0 Then
            idFocused = CInt(Me.TreeList.Selection(0).GetValue("ID"))
            typFocused = DirectCast(Me.TreeList.Selection(0).GetValue("TYP"), TypKSS)
        End If

        Dim t = New TreeListExpandedOperation
        Me.TreeList.NodesIterator.DoOperation(t)
        Dim idExpanded = t.GetNodes
        Me.TreeList.DataSource = InitTreeData()
        Me.TreeList.BestFitColumns()
        For Each idE As Integer In idExpanded
            ' Nodes that no longer exist after rebinding are skipped instead of failing.
            If Me.TreeList.FindNodeByID(idE) IsNot Nothing Then
                Me.TreeList.FindNodeByID(idE).Expanded = True
            End If
        Next
        ' All three levels put their own IDs in the ID column. Matching on type as well keeps, for
        ' example, topic 7 and need 7 apart.
        Dim o As New TreeListFindNodeOperation(idFocused, typFocused)
        Me.TreeList.NodesIterator.DoOperation(o)
        Dim node = o.GetNode
        If node IsNot Nothing Then
            ' The parent is expanded so the refocused node is visible.
            If node.ParentNode IsNot Nothing Then node.ParentNode.Expanded = True
            TreeList.SetFocusedNode(node)
        End If
    End Sub
    ''' <summary>
    ''' SpKSSOblasti returns flat rows, one per need, carrying area and topic columns. The method
    ''' groups them into distinct areas, topics within each area, and needs within each topic,
    ''' hanging each node under its parent in the constructor.
    ''' </summary>
    Private Function InitTreeData() As KSSTreeData
        Dim oblasti = myContext.SpKSSOblasti(tatoEntita.OKPSLUZBA, Me.tatoEntita.ID).ToArray

        Dim rootTree As New KSSTreeData(Nothing, Nothing)

        For Each o In (From r In oblasti Select New With {Key r.OBLAST_ID, Key r.OBLAST, Key r.OBLAST_PORADI}).Distinct
            Dim potrebyOblasti = (From r In oblasti Where r.OBLAST_ID = o.OBLAST_ID)
            ' Nullable Sum skips nulls and returns 0 for all-null input, so .Value does not fail.
            ' For example, needs with 2 and 3 used details give an area caption such as "1. Name
            ' (5)".
            Dim dpo = potrebyOblasti.Sum(Function(k) k.DETAILU_POUZITO).Value
            Dim dco = potrebyOblasti.Sum(Function(k) k.DETAILU_CELKEM).Value
            Dim oblast As New KSSTreeData(rootTree,
                                                String.Format("{0}. {1} ({2})", o.OBLAST_PORADI, o.OBLAST, dpo),
                                                o.OBLAST_ID,
                                                TypKSS.OBLAST,
                                                dpo, dco)

            For Each t In (From r In oblasti Where r.OBLAST_ID = o.OBLAST_ID Select New With {Key r.TEMA_ID, Key r.TEMA}).Distinct
                ' This filter uses TEMA_ID alone, so topic totals include every row carrying that
                ' topic ID, whatever its area.
                Dim potrebyTematu = (From r In oblasti Where r.TEMA_ID = t.TEMA_ID)
                Dim dpt = potrebyTematu.Sum(Function(k) k.DETAILU_POUZITO).Value
                Dim dct = potrebyTematu.Sum(Function(k) k.DETAILU_CELKEM).Value

                Dim temaNode As New KSSTreeData(oblast,
                                                    String.Format("{0} ({1})", t.TEMA, dpt), t.TEMA_ID,
                                                    TypKSS.TEMA,
                                                    dpt, dct)

                ' Rows are not made distinct here, so each returned row becomes its own need node.
                For Each p In (From r In oblasti Where r.TEMA_ID = t.TEMA_ID Select New With {r.POTREBA_ID, r.POTREBA, r.POTREBA_CUSTOMIZED, r.DETAILU_POUZITO, r.DETAILU_CELKEM})
                    ' A null customized flag counts as a standard need.
                    Dim dp = If(p.POTREBA_CUSTOMIZED.GetValueOrDefault, TypKSS.POTREBA_CUSTOMIZED, TypKSS.POTREBA)
                    Dim potrebaNode As New KSSTreeData(temaNode,
                                                        String.Format("{0} ({1})", p.POTREBA, p.DETAILU_POUZITO), p.POTREBA_ID,
                                                        dp,
                                                        p.DETAILU_POUZITO, p.DETAILU_CELKEM)

                Next
            Next
        Next
        Return rootTree
    End Function

    ''' <summary>
    ''' Picks the tree icon by node level; other types keep the default image index.
    ''' </summary>
    Private Sub TreeList_GetStateImage(sender As Object, e As GetStateImageEventArgs) Handles TreeList.GetStateImage

        Select Case DirectCast(e.Node.GetValue("TYP"), TypKSS)
            Case TypKSS.OBLAST
                e.NodeImageIndex = 0
            Case TypKSS.TEMA
                e.NodeImageIndex = 1
            Case TypKSS.POTREBA
                e.NodeImageIndex = 2
            Case TypKSS.POTREBA_CUSTOMIZED
                e.NodeImageIndex = 4
        End Select
    End Sub

    Private Sub TreeList_DoubleClick(sender As Object, e As EventArgs) Handles TreeList.DoubleClick
        Dim tree As TreeList = CType(sender, TreeList)
        Dim info As TreeListHitInfo = tree.CalcHitInfo(tree.PointToClient(MousePosition))
        If info.Node IsNot Nothing Then
            Dim typT As TypKSS = DirectCast(info.Node.GetValue("TYP"), TypKSS)
            Dim id As Integer = CInt(info.Node.GetValue("ID"))
            ' Double-click opens the detail chooser only for needs that have no used details yet.
            ' Needs that already have details are handled through the grid buttons.
            If (typT = TypKSS.POTREBA Or typT = TypKSS.POTREBA_CUSTOMIZED) AndAlso
               CInt(info.Node.GetValue("DetailuPouzito")) = 0 Then
                NovaDetailPotreba(id)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a new ContextMenuStrip for each right-click. The clicked node is focused first, so
    ''' the grid and caption follow the menu target. Topics get only "create custom need". Needs get
    ''' the available detail needs, a separator and "create custom need". Customized needs also get
    ''' move, edit and delete.
    ''' </summary>
    Private Sub TreeList_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles TreeList.PopupMenuShowing

        Dim tree As TreeList = CType(sender, TreeList)
        Dim info As TreeListHitInfo = tree.CalcHitInfo(tree.PointToClient(MousePosition))
        If info.Node IsNot Nothing Then
            Dim typT As TypKSS = DirectCast(info.Node.GetValue("TYP"), TypKSS)
            Dim id As Integer = CInt(info.Node.GetValue("ID"))
            Dim oblast As TreeListNode = info.Node.ParentNode

            If typT = TypKSS.TEMA Then
                tree.FocusedNode = info.Node
                Dim menu As New ContextMenuStrip
                Dim it As ToolStripMenuItem = New ToolStripMenuItem
                With it
                    .Text = "Vytvořit vlastní potřebu"
                    ' The Tag carries the topic ID, which mnuPridatVlastniPotrebu_Click passes to
                    ' frmKSSPotreba.Tema.
                    .Tag = id
                    .ToolTipText = String.Format("Vytvořit vlastní potřebu do číselníku")
                    .Image = My.Resources.plugin_zluty16x16
                End With
                AddHandler it.Click, AddressOf mnuPridatVlastniPotrebu_Click
                menu.Items.Add(it)
                ' Disposal is posted with BeginInvoke instead of running inside Closed, so the
                ' menu still exists while the closing event and a pending item click finish.
                AddHandler menu.Closed, Sub() Me.BeginInvoke(New Action(AddressOf menu.Dispose))
                menu.Show(tree, e.Point)
            ElseIf typT = TypKSS.POTREBA Or typT = TypKSS.POTREBA_CUSTOMIZED Then
                tree.FocusedNode = info.Node
                Dim menu As New ContextMenuStrip

                ' Each row is stored whole in its item's Tag and read back as
                ' SpKSSPotrebaDetailyResult by mnuPridatDetailniPotrebu_Click.
                Dim novePotrebyDetail = NovePotrebyDetailSQL(id)
                For Each p In novePotrebyDetail
                    Dim it As ToolStripMenuItem = New ToolStripMenuItem
                    With it
                        .Text = p.NAZEV
                        .Tag = p
                        .ToolTipText = String.Format("Přidat detailní potřebu: '{0}'", p.NAZEV)
                        .Image = If(p.CUSTOMIZED, My.Resources.tick_custom16x16, My.Resources.tick16x16)
                    End With
                    AddHandler it.Click, AddressOf mnuPridatDetailniPotrebu_Click
                    menu.Items.Add(it)
                Next
                menu.Items.Add(New ToolStripSeparator)

                Dim it2 As ToolStripMenuItem = New ToolStripMenuItem
                With it2
                    .Text = "Vytvořit vlastní potřebu"
                    ' A need's parent node is its topic, so despite the variable name this Tag is
                    ' a topic ID, the same as in the topic menu.
                    .Tag = CInt(oblast.GetValue("ID"))
                    .ToolTipText = String.Format("Vytvořit vlastní potřebu do číselníku")
                    .Image = My.Resources.plugin_zluty16x16
                End With
                AddHandler it2.Click, AddressOf mnuPridatVlastniPotrebu_Click
                menu.Items.Add(it2)

                If typT = TypKSS.POTREBA_CUSTOMIZED Then

                    Dim it4 As ToolStripMenuItem = New ToolStripMenuItem
                    With it4
                        .Text = "Posunout nahoru"
                        .Tag = id
                        .ToolTipText = String.Format("Posunout vlastní potřebu výše")
                        .Image = My.Resources.nahoru16x16
                    End With
                    AddHandler it4.Click, AddressOf mnuPosunoutNahoruVlastniPotrebu_Click
                    menu.Items.Add(it4)

                    Dim it3 As ToolStripMenuItem = New ToolStripMenuItem
                    With it3
                        .Text = "Upravit vlastní potřebu"
                        .Tag = id
                        .ToolTipText = String.Format("Upravit vlastní potřebu")
                        .Image = My.Resources.open16x16
                    End With
                    AddHandler it3.Click, AddressOf mnuEditovatVlastniPotrebu_Click
                    menu.Items.Add(it3)

                    Dim it As ToolStripMenuItem = New ToolStripMenuItem
                    With it
                        .Text = "Odebrat vlastní potřebu"
                        .Tag = id
                        .ToolTipText = String.Format("Odebrat vlastní potřebu z číselníku")
                        .Image = My.Resources.delete16x16
                    End With
                    AddHandler it.Click, AddressOf mnuOdebratVlastniPotrebu_Click
                    menu.Items.Add(it)

                    Dim it5 As ToolStripMenuItem = New ToolStripMenuItem
                    With it5
                        .Text = "Posunout dolu"
                        .Tag = id
                        .ToolTipText = String.Format("Posunout vlastní potřebu níže")
                        .Image = My.Resources.dolu16x16
                    End With
                    AddHandler it5.Click, AddressOf mnuPosunoutDoluVlastniPotrebu_Click
                    menu.Items.Add(it5)

                End If

                AddHandler menu.Closed, Sub() Me.BeginInvoke(New Action(AddressOf menu.Dispose))
                menu.Show(tree, e.Point)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saving first gives a new KSS a stored ID before it is linked to the new item. The item form
    ''' is modeless, and the counts refresh on the next activation.
    ''' </summary>
    Private Sub mnuPridatDetailniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idPotrebaDetail As Integer = CType(CType(sender, ToolStripMenuItem).Tag, SpKSSPotrebaDetailyResult).ID.Value

        If SaveData(False) Then
            Dim frm = New frmKSSPolozka
            frm.ID = 0
            frm.KSS = tatoEntita.ID
            frm.Detail = idPotrebaDetail
            frm.Show()
        End If
    End Sub

#Region "Tabulka detailních položek"
    Private Sub NactiDetailyPotreby()
        ' A zero type or ID means nothing has been focused yet, so there is nothing to load.
        If selectedTyp = 0 Or selectedID = 0 Then Exit Sub
        Select Case Me.selectedTyp
            Case TypKSS.POTREBA, TypKSS.POTREBA_CUSTOMIZED
                ' Begin and end calls bracket the reload of the need's items into the grid.
                modDevExpress.BeginInitDXGrid(Me.grdTabulka)
                Dim spPolozky = Me.myContext.SpSeznamKSSPolozkyDlePotreby(Me.tatoEntita.ID, Me.selectedID)
                'načti data
                modDevExpress.NatahniDataDXGrid(Me.grdTabulka, spPolozky, myConfig, Nothing, False, Nothing, False)
                modDevExpress.EndInitDXGrid(Me.grdTabulka)

            Case Else
                ' Data and columns are both cleared, so no layout from the previous need is left
                ' on an area or topic.
                Me.grdTabulka.DataSource = Nothing
                Me.grdTabulkaView.Columns.Clear()

        End Select
    End Sub

    ''' <summary>
    ''' Saves, then offers the same detail-need list as the context menu in a dialog. Cancel or a
    ''' zero result stops before any item form opens.
    ''' </summary>
    Private Sub NovaDetailPotreba(idPotreba As Integer)
        If Me.SaveData(False) Then
            Dim f = New frmSearchKlient2
            f.VlastniDataSource = NovePotrebyDetailSQL(idPotreba)
            f.ShowDialog("Zvolte detailní potřebu")
            If f.DialogResult = DialogResult.Cancel OrElse f.Vysledek = 0 Then Exit Sub
            Dim formular As New frmKSSPolozka
            formular.ID = 0
            formular.KSS = tatoEntita.ID
            formular.Detail = f.Vysledek
            formular.Show()
        End If
    End Sub

    ''' <summary>
    ''' ToList runs the procedure for this need and this KSS at once, so the result can be
    ''' enumerated for the menu or bound to the dialog.
    ''' </summary>
    Private Function NovePotrebyDetailSQL(idPotreba As Integer) As List(Of SpKSSPotrebaDetailyResult)

        Return Me.myContext.SpKSSPotrebaDetaily(idPotreba, Me.tatoEntita.ID).ToList
    End Function

    Private Sub cmdNovy_Click(sender As Object, e As EventArgs) Handles cmdNovy.Click
        ' Repeats the button-state rule in case the handler runs while a non-need node is
        ' selected.
        If Not (Me.selectedTyp = TypKSS.POTREBA Or Me.selectedTyp = TypKSS.POTREBA_CUSTOMIZED) Then Exit Sub
        NovaDetailPotreba(Me.selectedID)
    End Sub

    ''' <summary>
    ''' Also handles grid double-click. GetFocusedRowID returning 0 means no row is focused, and
    ''' nothing opens.
    ''' </summary>
    Private Sub cmdOtevrit_Click(sender As Object, e As EventArgs) Handles cmdOtevrit.Click, grdTabulka.DoubleClick
        If Not Me.SaveData(False) Then Exit Sub
        Dim id = modDevExpress.GetFocusedRowID(Me.grdTabulkaView, "ID")
        If id = 0 Then Exit Sub
        Dim formular As New frmKSSPolozka
        formular.ID = id
        formular.Show()
    End Sub

    Private Sub cmdOdstranit_Click(sender As Object, e As EventArgs) Handles cmdOdstranit.Click
        If Not Me.SaveData(False) Then Exit Sub
        Dim id = modDevExpress.GetFocusedRowID(Me.grdTabulkaView, "ID")
        If id = 0 Then Exit Sub
        Dim tatoPolozka = FindByID(Of KSSPOLOZKY)(id, Me.myContext)
        ' Deletion goes ahead only on an explicit Yes. The tree is then rebuilt so the used counts
        ' drop.
        If mod9.DotazovaciHlaseni($"Opravdu chcete smazat: {tatoPolozka}?") <> MsgBoxResult.Yes Then Exit Sub
        Me.myContext.KSSPOLOZKies.DeleteOnSubmit(tatoPolozka)
        mod9.SaveToDB(Me.myContext, True, False)
        NactiTreeList()
    End Sub
#End Region

#Region "Tabulka KSS Potreby"
    ''' <summary>
    ''' The Tag is a topic ID in both menus that add this item. No save is done first because the
    ''' new need is not linked to this KSS.
    ''' </summary>
    Private Sub mnuPridatVlastniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idTema As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        Dim formular As New frmKSSPotreba
        formular.ID = 0
        formular.Tema = idTema
        formular.Show()
    End Sub


    Private Sub mnuEditovatVlastniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idPotreba As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        Dim formular As New frmKSSPotreba
        formular.ID = idPotreba
        formular.Show()
    End Sub

    Private Sub mnuOdebratVlastniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idPotreba As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        ' The custom need is deleted as soon as the item is clicked, with no confirmation, and the
        ' tree is rebuilt.
        Me.myContext.KSSPOTREBAs.DeleteOnSubmit(FindByID(Of KSSPOTREBA)(idPotreba, Me.myContext))
        mod9.SaveToDB(Me.myContext, True, False)
        NactiTreeList()
    End Sub

    Private Sub mnuPosunoutNahoruVlastniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idPotreba As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        ' -1 moves the need up and 1 moves it down. The procedure acts on the database directly,
        ' so the tree is simply reloaded to show the new order.
        myContext.SpKSSPotrebaNovePoradi(idPotreba, -1)
        NactiTreeList()
    End Sub

    Private Sub mnuPosunoutDoluVlastniPotrebu_Click(sender As Object, e As EventArgs)
        Dim idPotreba As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        myContext.SpKSSPotrebaNovePoradi(idPotreba, 1)
        NactiTreeList()
    End Sub
#End Region


    Private Sub lblZobrazitAktualniIPP_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblZobrazitAktualniIPP.LinkClicked
        ' Picks the newest revision of the same client dated on or before the KSS date, comparing
        ' only the revision's date part. 0 means none was found and nothing opens.
        Dim idRevize = (From r In myContext.Revizes
               Where r.KLIENT = Me.tatoEntita.KLIENT And r.DATUM.Date <= Me.tatoEntita.DATUM
               Order By r.DATUM Descending
               Select r.ID).FirstOrDefault
        If idRevize = 0 Then Exit Sub
        Dim f As New frmIPP2
        f.ID = idRevize
        f.MdiParent = frmStart
        f.Show()
    End Sub

    Private Sub frmKSS_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        ' Opens the help topic for KSS records.
        Napoveda("Evidence_KSS")
    End Sub
End Class
