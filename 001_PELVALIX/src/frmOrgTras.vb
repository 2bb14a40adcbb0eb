' Lets the user assign KLIENT records to routes and put them in order, for two independent route
' sets: routes with VIKENDOVA false (columns TRASAVS/PORADIVS, lists lstKlienti and lstTrasyVs)
' and routes with VIKENDOVA true (TRASANE/PORADINE, lstKlienti2 and lstTrasyNe). Each list box
' holds KLIENT objects queried from the one shared context, myContext, and edits are made on those
' objects, followed by SaveToDB on the same context. Choosing a route in a combo first writes the
' order of the list currently shown, then reloads the list for the new route. Up/down buttons only
' reorder list items, and the ZapsatPoradi methods turn list positions into order numbers before
' reports, maps, route switches and closing. The last chosen routes are restored from user config
' on Shown and stored back on FormClosed.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Friend Class frmOrgTras
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Single context for the whole form: every KLIENT shown in any list comes from it, so property
    ''' changes made here are saved by the later SaveToDB(myContext, ...) calls.
    ''' </summary>
    Private myContext As DDataContext = Nothing
    Private myConfig As clsKonfiguraceUser
    ''' <summary>
    ''' ID of the route last chosen in cmbTrasyVs2, saved to config on close; it stays 0 if no
    ''' selection ever fired the handler.
    ''' </summary>
    Private VybranaTrasaVS As Integer
    Private VybranaTrasaSoNe As Integer
    Private mapa As clsMapa

#Region "Inicializace"

    ''' <summary>
    ''' True until InitializeComponent has finished, so the handlers guarded by it ignore events
    ''' raised while the designer sets up controls.
    ''' </summary>
    Dim IsInitializing As Boolean = True
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        IsInitializing = False

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmStart
        frmStart.Show()
    End Sub

    Private Function CreateTrasyDictionary(ByVal DB As DDataContext, ByVal vikendova As Boolean) As Dictionary(Of Integer, String)
        ' Maps route ID to name for one route set, sorted by NAZEV, using the same filter and
        ' order as CreateTrasyImageList so the combo entries and their icons line up.
        Return (From o In DB.TRASies Where o.VIKENDOVA = vikendova Order By o.NAZEV Select o.ID, o.NAZEV).ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
    End Function

    Private Function CreateTrasyImageList(ByVal DB As DDataContext, ByVal vikendova As Boolean) As ImageList
        ' Each image is keyed by the route name, one per route in NAZEV order.
        Dim sData = From o In DB.TRASies Where o.VIKENDOVA = vikendova Order By o.NAZEV Select o.NAZEV, o.BARVA
        Dim myList As New ImageList With {.ImageSize = New Size(16, 16), .ColorDepth = ColorDepth.Depth16Bit}
        For Each rs In sData
            If rs.BARVA.HasValue Then
                ' OR with &HFF000000 sets the alpha byte to 255, so a stored colour without alpha
                ' becomes opaque; for example BARVA 255 (&H000000FF) becomes &HFF0000FF, opaque
                ' blue.
                myList.Images.Add(rs.NAZEV, modBarvy.VytvorBarevnyAuto(Color.FromArgb(rs.BARVA.Value Or &HFF000000)))
            Else
                ' Routes without a colour get the void16x16 placeholder so every route still has
                ' an icon.
                myList.Images.Add(rs.NAZEV, My.Resources.void16x16)
            End If
        Next
        Return myList
    End Function

    Private Sub frmOrgTras_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myConfig = clsKonfiguraceUser.GetSingleton
        myContext = GetAnotherContext()
        mapa = New clsMapa
        ' Fills both combos, the first with routes where VIKENDOVA is false and the second with
        ' those where it is true.
        PripojComboImage(cmbTrasyVs2, CreateTrasyDictionary(myContext, False), Nothing, "", CreateTrasyImageList(myContext, False), True)
        PripojComboImage(cmbTrasyNe2, CreateTrasyDictionary(myContext, True), Nothing, "", CreateTrasyImageList(myContext, True), True)
        ' The unassigned lists are loaded before any route is selected; they do not depend on the
        ' combos.
        NactiVsedni()
        NactiSoNeSv()
        ' Setting SelectedIndex fires the SelectedIndexChanged handlers, which load each route's
        ' list. Any exception is swallowed, and if the first assignment throws, the second is
        ' skipped.
        Try
            cmbTrasyVs2.SelectedIndex = 0
            cmbTrasyNe2.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmOrgTras_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'postavení comba na posledně vybranou trasu
        For Each vit As ImageComboBoxItem In cmbTrasyVs2.Properties.Items
            If CInt(vit.Value) = myConfig.OrganizatorTrasaVsedni Then
                cmbTrasyVs2.SelectedItem = vit
                Exit For
            End If
        Next
        For Each nit As ImageComboBoxItem In cmbTrasyNe2.Properties.Items
            If CInt(nit.Value) = myConfig.OrganizatorTrasaSoNe Then
                cmbTrasyNe2.SelectedItem = nit
                Exit For
            End If
        Next
    End Sub

#End Region

    Private Sub frmOrgTras_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim cancel As Boolean = eventArgs.Cancel
        ' Only user-initiated closes write the route order; other close reasons skip it, but
        ' FormClosed still saves the selected routes.
        If eventArgs.CloseReason = CloseReason.UserClosing Then
            ZapsatPoradiVs()
            ZapsatPoradiNe()
        End If
        ' Restores Cancel to the value it had on entry, so the order writes cannot change whether
        ' the form closes.
        eventArgs.Cancel = cancel

    End Sub

    Private Sub frmOrgTras_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        myConfig.OrganizatorTrasaVsedni = VybranaTrasaVS
        myConfig.OrganizatorTrasaSoNe = VybranaTrasaSoNe
        myConfig.Save()
    End Sub

    Public Sub NactiSoNeSv()

        ' Lists clients with no TRASANE route, sorted by PRAJM and shown through their PRAJMULICE
        ' property.
        lstKlienti2.Items.Clear()

        Dim sData = From kl In myContext.KLIENTs _
        Where kl.TRASANE Is Nothing _
        Order By kl.PRAJM _
        Select kl

        For Each klient In sData
            lstKlienti2.Items.Add(klient)
        Next

        lstKlienti2.DisplayMember = "PRAJMULICE"

    End Sub

    Public Sub NactiVsedni()

        ' Same as NactiSoNeSv but for clients with no TRASAVS route.
        lstKlienti.Items.Clear()

        Dim sData = From kl In myContext.KLIENTs _
        Where kl.TRASAVS Is Nothing _
        Order By kl.PRAJM _
        Select kl

        For Each klient In sData
            lstKlienti.Items.Add(klient)
        Next

        lstKlienti.DisplayMember = "PRAJMULICE"
    End Sub

#Region "Comboboxes"

    'uloží aktualní pořadí do DB
    Public Sub ZapsatPoradiNe()

        ' Order numbers start at 1 and follow list position; a list of three clients gets PORADINE
        ' 1, 2, 3. With an empty list, no numbers are written but SaveToDB still runs.
        For i As Integer = 0 To lstTrasyNe.Items.Count - 1
            CType(lstTrasyNe.Items.Item(i), KLIENT).PORADINE = i + 1
        Next
        SaveToDB(myContext, True, False)
    End Sub

    Public Sub ZapsatPoradiVs()

        For i As Integer = 0 To lstTrasyVs.Items.Count - 1
            CType(lstTrasyVs.Items.Item(i), KLIENT).PORADIVS = i + 1
        Next
        SaveToDB(myContext, True, False)
    End Sub
    Private Sub cmbTrasyNe2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTrasyNe2.SelectedIndexChanged
        ' SelectedItem can be Nothing while the combo is being cleared or filled, so nothing is
        ' reloaded then.
        If (Not IsInitializing) AndAlso (Not cmbTrasyNe2.SelectedItem Is Nothing) Then
            Dim IT As ImageComboBoxItem = CType(cmbTrasyNe2.SelectedItem, ImageComboBoxItem)
            Dim dataNe = CInt(IT.Value)
            VybranaTrasaSoNe = dataNe
            ' Runs while lstTrasyNe still holds the previous route's clients, so their order is
            ' saved before the list is replaced. On the first selection the list is empty.
            ZapsatPoradiNe()
            lstTrasyNe.Items.Clear()
            ' Loads the chosen route's clients in their saved PORADINE order, which is the order
            ' ZapsatPoradiNe last wrote.
            Dim sData = From kl In myContext.KLIENTs _
                        Where kl.TRASANE = dataNe _
                        Order By kl.PORADINE _
                        Select kl
            For Each klient In sData
                lstTrasyNe.Items.Add(klient)
            Next
            lstTrasyNe.DisplayMember = "PRAJMULICE"
            ' The reloaded list has no selection, so removing is disabled until the user picks a
            ' client.
            _cmdAdd_3.Enabled = False
        End If
    End Sub
    Private Sub cmbTrasyVs2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTrasyVs2.SelectedIndexChanged
        If (Not IsInitializing) AndAlso (Not cmbTrasyVs2.SelectedItem Is Nothing) Then
            Dim IT As ImageComboBoxItem = CType(cmbTrasyVs2.SelectedItem, ImageComboBoxItem)
            Dim dataVs = CInt(IT.Value)
            VybranaTrasaVS = dataVs
            ZapsatPoradiVs()
            lstTrasyVs.Items.Clear()
            Dim sData = From kl In myContext.KLIENTs _
                        Where kl.TRASAVS = dataVs _
                        Order By kl.PORADIVS _
                        Select kl
            For Each klient In sData
                lstTrasyVs.Items.Add(klient)
            Next
            lstTrasyVs.DisplayMember = "PRAJMULICE"
            _cmdAdd_1.Enabled = False
        End If
    End Sub

#End Region

#Region "Buttony"

    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdAdd_0.Click, _cmdAdd_1.Click, _cmdAdd_2.Click, _cmdAdd_3.Click
        ' Dispatches on the button's Name, so the Case strings must match the designer names
        ' exactly.
        Dim Index As String = CType(eventSender, DevExpress.XtraEditors.SimpleButton).Name
        Select Case Index

            Case "_cmdAdd_0"  'přidání klienta do trasy
                If lstKlienti.SelectedItem Is Nothing Then Exit Sub
                Dim k As KLIENT = CType(lstKlienti.SelectedItem, KLIENT)
                ' Requires a route to be selected in cmbTrasyVs2, since its value becomes the
                ' client's TRASAVS.
                Dim IT As ImageComboBoxItem = CType(cmbTrasyVs2.SelectedItem, ImageComboBoxItem)
                k.TRASAVS = CInt(IT.Value)
                ' The client goes to the end of the route. Selecting it there fires
                ' lstTrasyVs_SelectedIndexChanged, which enables removal and disables adding.
                lstTrasyVs.Items.Add(lstKlienti.SelectedItem)
                lstKlienti.Items.Remove(k)
                lstTrasyVs.SelectedIndex = lstTrasyVs.Items.Count - 1
            Case "_cmdAdd_1"    'odebrání klienta z trasy
                If lstTrasyVs.SelectedItem Is Nothing Then Exit Sub
                ' Clearing TRASAVS unassigns the client. It is appended to the end of lstKlienti,
                ' not placed in PRAJM order, until the list is reloaded.
                CType(lstTrasyVs.SelectedItem, KLIENT).TRASAVS = Nothing
                lstKlienti.Items.Add(lstTrasyVs.SelectedItem)
                lstTrasyVs.Items.RemoveAt(lstTrasyVs.SelectedIndex)
                _cmdAdd_1.Enabled = False

            Case "_cmdAdd_2"  'přidání klienta do trasy
                If lstKlienti2.SelectedItem Is Nothing Then Exit Sub
                Dim k As KLIENT = CType(lstKlienti2.SelectedItem, KLIENT)
                Dim IT As ImageComboBoxItem = CType(cmbTrasyNe2.SelectedItem, ImageComboBoxItem)
                k.TRASANE = CInt(IT.Value)
                lstTrasyNe.Items.Add(lstKlienti2.SelectedItem)
                lstKlienti2.Items.Remove(k)
                lstTrasyNe.SelectedIndex = lstTrasyNe.Items.Count - 1
            Case "_cmdAdd_3"    'odebrání klienta z trasy
                If lstTrasyNe.SelectedItem Is Nothing Then Exit Sub
                CType(lstTrasyNe.SelectedItem, KLIENT).TRASANE = Nothing
                lstKlienti2.Items.Add(lstTrasyNe.SelectedItem)
                lstTrasyNe.Items.RemoveAt(lstTrasyNe.SelectedIndex)
                _cmdAdd_3.Enabled = False

        End Select
        ' Saves after each successful add or remove; the Exit Sub guards return before this when
        ' nothing is selected.
        SaveToDB(myContext, True, False)
    End Sub

    Private Sub cmdNe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdNe_0.Click, _cmdNe_1.Click, _cmdNe_2.Click
        Dim index As String = CType(eventSender, DevExpress.XtraEditors.SimpleButton).Name
        Select Case index
            Case "_cmdNe_0"
                With lstTrasyNe
                    Dim CurrentIndex As Short = .SelectedIndex
                    ' Covers both no selection (-1) and the first item (0). Moving up from index 2
                    ' removes the client and reinserts it at 1, with the selection following it.
                    ' Only the list changes here; PORADINE is written later by ZapsatPoradiNe.
                    If CurrentIndex < 1 Then Exit Sub
                    Dim itm As KLIENT = CType(lstTrasyNe.Items.Item(CurrentIndex), KLIENT)
                    .Items.RemoveAt(CurrentIndex)
                    .Items.Insert(CurrentIndex - 1, itm)
                    .SelectedIndex = CurrentIndex - 1
                    .Refresh()
                End With

            Case "_cmdNe_1"
                With lstTrasyNe
                    Dim CurrentIndex As Short = .SelectedIndex
                    ' Nothing to do when the last item or no item is selected.
                    If CurrentIndex = .Items.Count - 1 Or CurrentIndex = -1 Then Exit Sub
                    Dim itm As KLIENT = CType(lstTrasyNe.Items.Item(CurrentIndex), KLIENT)
                    .Items.RemoveAt(CurrentIndex)
                    .Items.Insert(CurrentIndex + 1, itm)
                    .SelectedIndex = CurrentIndex + 1
                    .Refresh()
                End With

            Case "_cmdNe_2"
                If cmbTrasyNe2.SelectedIndex <> -1 Then
                    ' Writes the current order before the report runs, so the report reflects the
                    ' order on screen.
                    ZapsatPoradiNe()
                    Dim r As New rptTrasy(cmbTrasyNe2.Text)
                    Dim IT As ImageComboBoxItem = CType(cmbTrasyNe2.SelectedItem, ImageComboBoxItem)
                    ZobrazReport(r, "spTrasaVikend @TrasaID = " & CInt(IT.Value))
                End If
        End Select
    End Sub

    Private Sub cmdVs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _cmdVs_0.Click, _cmdVs_1.Click, _cmdVs_2.Click
        Dim index As String = CType(eventSender, DevExpress.XtraEditors.SimpleButton).Name
        Select Case index
            Case "_cmdVs_0"
                With lstTrasyVs
                    Dim AktualniPosice As Short = .SelectedIndex
                    Dim CurProp As KLIENT
                    ' AktualniPosice < 1 already covers -1.
                    If AktualniPosice < 1 Or AktualniPosice = -1 Then Exit Sub
                    CurProp = CType(lstTrasyVs.Items.Item(AktualniPosice), KLIENT)
                    .Items.RemoveAt(AktualniPosice)
                    .Items.Insert(AktualniPosice - 1, CurProp)
                    .SelectedIndex = AktualniPosice - 1
                    .Refresh()
                End With

            Case "_cmdVs_1"
                With lstTrasyVs
                    Dim AktualniPosice As Short = .SelectedIndex
                    Dim CurProp As KLIENT
                    If AktualniPosice = .Items.Count - 1 Or AktualniPosice = -1 Then Exit Sub
                    CurProp = CType(lstTrasyVs.Items.Item(AktualniPosice), KLIENT)
                    .Items.RemoveAt(AktualniPosice)
                    .Items.Insert(AktualniPosice + 1, CurProp)
                    .SelectedIndex = AktualniPosice + 1
                    .Refresh()
                End With

            Case "_cmdVs_2"
                If cmbTrasyVs2.SelectedIndex <> -1 Then
                    ZapsatPoradiVs()
                    Dim r As New rptTrasy(cmbTrasyVs2.Text)
                    Dim IT As ImageComboBoxItem = CType(cmbTrasyVs2.SelectedItem, ImageComboBoxItem)
                    ZobrazReport(r, "spTrasa @TrasaID = " & CInt(IT.Value))
                End If

        End Select
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Writes both orders and saves, then closes. A user close through FormClosing writes the
        ' orders again.
        ZapsatPoradiVs()
        ZapsatPoradiNe()
        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Napoveda("trasy")
    End Sub

#End Region

#Region "ControlEvent"

    ''' <summary>
    ''' The add and remove buttons for one route set are toggled so only the one matching the list
    ''' with the latest selection is enabled.
    ''' </summary>
    Private Sub lstKlienti_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstKlienti.SelectedIndexChanged
        If Not IsInitializing Then
            _cmdAdd_0.Enabled = True
            _cmdAdd_1.Enabled = False
        End If
    End Sub

    Private Sub lstKlienti2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstKlienti2.SelectedIndexChanged
        If Not IsInitializing Then
            _cmdAdd_2.Enabled = True
            _cmdAdd_3.Enabled = False
        End If
    End Sub

    Private Sub lstTrasyNe_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrasyNe.SelectedIndexChanged
        If Not IsInitializing Then
            _cmdAdd_3.Enabled = True
            _cmdAdd_2.Enabled = False
        End If
    End Sub

    Private Sub lstTrasyNe_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrasyNe.DoubleClick
    End Sub

    Private Sub lstTrasyNe_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lstTrasyNe.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        ' Integer division by &H10000 moves the modifier bits down: Shift gives 1, Control gives
        ' 2, Alt gives 4. So Shift = 2 means Control alone. For example, Ctrl+Up has KeyData
        ' &H20026, and dividing gives 2.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Ctrl+Up and Ctrl+Down reuse the move up/down button logic for the selected client.
        If KeyCode = System.Windows.Forms.Keys.Up And Shift = 2 Then
            eventArgs.Handled = True
            cmdNe_Click(_cmdNe_0, New System.EventArgs())
        End If
        If KeyCode = System.Windows.Forms.Keys.Down And Shift = 2 Then
            eventArgs.Handled = True
            cmdNe_Click(_cmdNe_1, New System.EventArgs())
        End If

    End Sub

    Private Sub lstTrasyVs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrasyVs.SelectedIndexChanged
        If Not IsInitializing Then
            _cmdAdd_1.Enabled = True
            _cmdAdd_0.Enabled = False
        End If

    End Sub

    Private Sub lstTrasyVs_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTrasyVs.DoubleClick
        Dim klient As KLIENT = CType(lstTrasyVs.SelectedItem, KLIENT)
        If klient Is Nothing Then Exit Sub
        ' InputBox returns an empty string on Cancel, so cancelling clears the note. The change is
        ' stored only by the next SaveToDB call.
        klient.POZNAMKA2 = InputBox("Zadejte, prosím, poznámku ke klientovi.", klient.PRAJM, klient.POZNAMKA2)

    End Sub

    Private Sub lstTrasyVs_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles lstTrasyVs.KeyDown
        Dim KeyCode As Short = CShort(eventArgs.KeyCode)
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Up And Shift = 2 Then
            eventArgs.Handled = True
            cmdVs_Click(_cmdVs_0, New System.EventArgs())
        End If
        If KeyCode = System.Windows.Forms.Keys.Down And Shift = 2 Then
            eventArgs.Handled = True
            cmdVs_Click(_cmdVs_1, New System.EventArgs())
        End If

    End Sub

#End Region

#Region "Hledani"

    Private Sub txtHledej_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHledej.TextChanged
        If IsInitializing Then Exit Sub
        ' An empty box leaves the current selection alone.
        If txtHledej.Text = "" Then Exit Sub
        Dim iPos As Integer
        For iPos = 0 To lstKlienti.Items.Count - 1
            ' Case-insensitive prefix match on PRAJM that selects the first hit in list order. For
            ' example, "nov" matches "Novák". Selecting it fires lstKlienti_SelectedIndexChanged,
            ' which enables the add button.
            If LCase(CType(lstKlienti.Items(iPos), KLIENT).PRAJM).StartsWith(LCase(Me.txtHledej.Text), StringComparison.Ordinal) Then
                lstKlienti.SelectedIndex = iPos
                Exit For
            End If
        Next iPos
    End Sub

    Private Sub txtHledej2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHledej2.TextChanged
        If IsInitializing Then Exit Sub
        If txtHledej2.Text = "" Then Exit Sub
        Dim iPos As Integer
        For iPos = 0 To lstKlienti2.Items.Count - 1
            If LCase(CType(lstKlienti2.Items(iPos), KLIENT).PRAJM).StartsWith(LCase(Me.txtHledej2.Text), StringComparison.Ordinal) Then
                lstKlienti2.SelectedIndex = iPos
                Exit For
            End If
        Next iPos
    End Sub

#End Region

    Private Sub btnMapaVs_Click(sender As Object, e As EventArgs) Handles btnMapaVs.Click
        ' The order is written first so SpTrasa is queried with the order currently shown. A route
        ' must be selected in cmbTrasyVs2.
        ZapsatPoradiVs()
        Dim IT As ImageComboBoxItem = CType(cmbTrasyVs2.SelectedItem, ImageComboBoxItem)

        Dim spData = myContext.SpTrasa(CInt(IT.Value)).ToArray
        Dim Lokace As New List(Of clsAdresa)
        For Each spResult In spData
            ' Each result row becomes one address from ULICEX, MESTOX and PSCX, kept in the row
            ' order returned by SpTrasa.
            Dim Adr As New clsAdresa(spResult.ULICEX, spResult.MESTOX, spResult.PSCX)
            Lokace.Add(Adr)
        Next


        mapa.ZobrazTrasu(Lokace, True)
    End Sub

    Private Sub btnMapaNe_Click(sender As Object, e As EventArgs) Handles btnMapaNe.Click
        ' Same as btnMapaVs_Click but for the route chosen in cmbTrasyNe2, using SpTrasaVikend.
        ZapsatPoradiNe()

        Dim IT As ImageComboBoxItem = CType(cmbTrasyNe2.SelectedItem, ImageComboBoxItem)
        Dim spData = myContext.SpTrasaVikend(CInt(IT.Value)).ToArray

        Dim Lokace As New List(Of clsAdresa)
        For Each spResult In spData
            Dim Adr As New clsAdresa(spResult.ULICEX, spResult.MESTOX, spResult.PSCX)
            Lokace.Add(Adr)
        Next

        mapa.ZobrazTrasu(Lokace, True)
    End Sub

End Class
