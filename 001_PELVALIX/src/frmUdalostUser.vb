' Edits one user event (MSG_UDALOST): its fields, the users subscribed to it, the clients and
' workers it concerns, and its attached documents. The ID setter opens the data context and loads
' or creates the event, so it must run before Load; Load dereferences both the context and the
' event. Load builds the subscriber list from the OBEDies users and binds the controls through
' bsData, bsInvolve, bsOdbery and bsMyOdber. Subscriber choices stay in a separate
' msgUzivatelOdber list while the form is open and are written back to MSG_ODBERs only in
' prepareToSave. Client and worker links are edited directly in the event's MSG_INVOLVEs
' collection, and the document and export buttons save first so the event has a database ID.
Imports System.Data.Linq

Public Class frmUdalostUser
    Inherits frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' The event being edited; it is Nothing until ID is set, and the ID getter then reports 0.
    ''' </summary>
    Private tatoEntita As MSG_UDALOST = Nothing
    ''' <summary>
    ''' Every user from OBEDies as a selectable row, with only the logged-in user preselected;
    ''' NactiOdber joins the event's subscriptions against this list by name.
    ''' </summary>
    Private aktivniUzivatele As List(Of msgUzivatelOdber)

    Public Sub New()
        InitializeComponent()
        AddHandler grdInvolveView.CustomDrawGroupRow, AddressOf grdInvolveView_CustomDrawGroupRow
    End Sub

    Public Overrides Property ID As Integer Implements IEditForm.ID
        Set(value As Integer)
            ' Each assignment opens a context, and the event, the FindByID lookups and the queries
            ' and deletions in the handlers below all go through it.
            myContext = GetContext(True)
            myKonfigurace = clsKonfiguraceUser.GetSingleton
            ' Zero means a new event: it is created unsaved with ORIGIN set and keeps ID 0 until
            ' saved; any other value is looked up in the context.
            If value = 0 Then
                tatoEntita = New MSG_UDALOST
                tatoEntita.ORIGIN = True
            Else
                tatoEntita = FindByID(Of MSG_UDALOST)(value, myContext)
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
    'tzv. kopie, ktera musi pouzit filtr na neco, ale nema ID udalostem odindexovana
    Public JeKopie As Boolean = False
    ''' <summary>
    ''' Login name captured in Load. Only mujOdber is matched to it case-insensitively; every other
    ''' comparison with it is exact.
    ''' </summary>
    Private RealUser As String

    ''' <summary>
    ''' Document storage helper built in Load from table and stored procedure names; the closing,
    ''' open and delete handlers call it.
    ''' </summary>
    Private dokument As Dokumenty
    Private myKonfigurace As clsKonfiguraceUser

    Private Sub frmUdalostUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RealUser = UserName()
        ' Users are identified by NAZEV alone, so the joins and comparisons below treat equal
        ' names as the same user.
        aktivniUzivatele = (From uz In myContext.OBEDies Select New msgUzivatelOdber With {.JMENO = uz.NAZEV, .VYBRAN = If(uz.NAZEV = RealUser, True, False)}).ToList

        ' Must follow the two assignments above, because it joins against aktivniUzivatele and
        ' marks RealUser.
        NactiOdber()

        PripojCombo(cmbSkupina1, myContext.VwMsgUdalostiSkupina1s, "SKUPINA1", "SKUPINA1", bsData, "Skupina1")
        PripojCombo(cmbSkupina2, myContext.VwMsgUdalostiSkupina2s, "SKUPINA2", "SKUPINA2", bsData, "Skupina2")
        PripojCombo(cmbDulezitost, CreateKontrolaDulezitostDictionary(False), "key", "value", bsData, "ZAVAZNOST")
        ' Bound to bsMyOdber, the logged-in user's own subscriber row, so the reminder time edits
        ' mujOdber and not the event itself.
        PripojLookUpEdit(cmbNotifikace, CreateMsgNotifikaceDictionary(), "Key", "Value", bsMyOdber, "NOTIFIKACE", "Čas připomenutí")

        ' Mono's BindingSource drops the designer's DataMember of bsInvolve while bsData is still
        ' initialising: bsInvolve is bound to the event's links again once bsData holds the event.
        bsInvolve.DataSource = Nothing
        bsData.DataSource = tatoEntita
        ' NameOf yields the plain property name MSG_INVOLVEs, the member the grid lists once
        ' bsData is attached as its source.
        bsInvolve.DataMember = NameOf(tatoEntita.MSG_INVOLVEs)
        bsInvolve.DataSource = bsData

        dokument = New Dokumenty(myContext, "DOKUMENTYUDALOST", "SpLoadDokumentUdalost", "SpSaveDokumentUdalost")

        NastavMaxLength(Me)
    End Sub

    Private Sub frmUdalostUser_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        'ikdyby byla udalost zpetne zakazana, jeji vytvorila nelze zpetne zakazat
        If tatoEntita.ID > 0 And JeKopie = False Then
            NastavReadOnly(tabData, UzivatelPrava.READ_ONLY)
            btnInvolveOtevrit.Enabled = True
            btnExport.Enabled = True
            cmbNotifikace.Enabled = True
            If tatoEntita.IsOriginatorLogin Then NastavReadOnly(grdTabulka, UzivatelPrava.READ_WRITE)
        End If

        ' The Integer ID converts to Boolean, so any nonzero ID titles the form with the event's
        ' text and a new event keeps the default caption.
        If tatoEntita.ID Then Text = tatoEntita.ToString
    End Sub

    ''' <summary>
    ''' Runs on tab change and on every activation, so the document list reloads after returning
    ''' from a document window while that tab is open.
    ''' </summary>
    Private Sub frmUdalostUser_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabData.SelectedIndexChanged, Me.Activated
        Dim namePage As String = tabData.SelectedTab.Name

        Select Case namePage
            Case "tabDokumenty"
                NatahniDokumenty()
        End Select
    End Sub

    Private Sub frmUdalostUser_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        dokument.KontrolaDokumentu()
    End Sub

    Protected Overrides Function prepareToSave() As Boolean
        ' Validate and EndEdit push pending control edits into the entity before the subscriptions
        ' are synchronised; the method always returns True.
        Me.Validate()
        bsData.EndEdit()
        '5.6.2015: Located here to have all data.
        NastavOdbery()
        Return True
    End Function

    Private Sub txtPredmetUdalosti_Enter(sender As Object, e As EventArgs) Handles txtPredmetUdalosti.Enter
        ' Clears the placeholder subject only on an unsaved event and only while it still equals
        ' the placeholder, so typed text is kept.
        If (tatoEntita.ID <= 0) AndAlso tatoEntita.PREDMET = "Předmět události" Then tatoEntita.PREDMET = ""
    End Sub

    Private Sub txtBody_Enter(sender As Object, e As EventArgs) Handles txtBody.Enter
        If (tatoEntita.ID <= 0) AndAlso tatoEntita.BODY = "(doplňte text)" Then tatoEntita.BODY = ""
    End Sub

    Private exportMessenger As Messenger
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' Saving first gives a new event its database ID, which the iCal export takes; the
        ' Messenger is created on first use and reused afterwards.
        If SaveData(False) Then
            If exportMessenger Is Nothing Then exportMessenger = New Messenger()
            exportMessenger.ExportDoiCal(New List(Of Integer) From {tatoEntita.ID})
        End If
    End Sub

    Private mujOdber As msgUzivatelOdber
    ''' <summary>
    ''' Builds the subscriber grid list. First come the event's non-deleted subscriptions of known
    ''' users, selected and carrying severity, read state and reminder, with a null reminder turned
    ''' into -1 for the lookup. Then every other known user follows unselected, except the logged-in
    ''' user, who is selected. A subscription whose user is missing from aktivniUzivatele is dropped
    ''' by the inner join. Example: users A, B and me with a live subscription for B give B
    ''' selected, A unselected, me selected.
    ''' </summary>
    Private Sub NactiOdber()
        '1' dej mi jmena uzivatelu, kteri maji odber udalosti, joma propojeni s jejich  notifikaci
        Dim odberate As List(Of msgUzivatelOdber) = (From o In tatoEntita.MSG_ODBERs Where Not o.DELETED Join u In aktivniUzivatele On o.UZIVATEL Equals u.JMENO
                                                        Select New msgUzivatelOdber With {.JMENO = u.JMENO, .VYBRAN = True, .SEVERITY = o.SEVERITY, .PRECTENO = o.PRECTENO, .PRECTENO_KDY = o.PRECTENO_KDY, .NOTIFIKACE = If(o.NOTIFIKACE, -1)}).ToList
        '2' obrace msgUzivatele na msgUzivateleOdber a pridam do odberate. Toto je prvni priprava seznamu do tabulky
        Dim odbery As List(Of msgUzivatelOdber)
        odbery = odberate.Concat(From u In aktivniUzivatele Where Not odberate.Select(Function(f) f.JMENO).Contains(u.JMENO)
                             Select New msgUzivatelOdber With {.JMENO = u.JMENO, .VYBRAN = If(u.JMENO = RealUser, True, False)}).ToList

        bsOdbery.DataSource = odbery
        'nastaveni objektu nad odbery a uzivatelem na me
        mujOdber = odbery.Where(Function(u) u.JMENO.ToLower = RealUser.ToLower).FirstOrDefault
        bsMyOdber.DataSource = mujOdber
    End Sub

    ''' <summary>
    ''' Writes the grid selection back to MSG_ODBERs: each selected user gets a subscription created
    ''' or revived with the grid's severity, and existing subscriptions of unselected users are
    ''' flagged DELETED, not removed.
    ''' </summary>
    Private Sub NastavOdbery()
        '5.6.2015:
        Dim myData As List(Of msgUzivatelOdber) = bsOdbery.DataSource
        'nacti zmeny v odberech
        myContext.Refresh(System.Data.Linq.RefreshMode.KeepChanges, tatoEntita.MSG_ODBERs)
        Dim odbery As New List(Of msgUzivatelOdber)(From u In myData Where u.VYBRAN)
        ' Computed before the loop adds rows, so it holds only previously existing subscriptions
        ' whose user is no longer selected.
        Dim smazaneOdbery As List(Of MSG_ODBER) = (From o In tatoEntita.MSG_ODBERs Where Not odbery.Any(Function(f) f.JMENO = o.UZIVATEL)).ToList
        Dim msgOdber As MSG_ODBER

        For Each odber In odbery
            msgOdber = tatoEntita.MSG_ODBERs.FirstOrDefault(Function(f) f.UZIVATEL = odber.JMENO)
            If msgOdber Is Nothing Then
                msgOdber = New MSG_ODBER
                With msgOdber
                    .UZIVATEL = odber.JMENO
                    .SEVERITY = odber.SEVERITY
                    If Not mujOdber Is Nothing Then
                        .NOTIFIKACE = mujOdber.NOTIFIKACE
                        ' -1 from the lookup means no reminder and is stored as Nothing.
                        If .NOTIFIKACE = -1 Then .NOTIFIKACE = Nothing
                    End If
                End With
                tatoEntita.MSG_ODBERs.Add(msgOdber)
            Else
                msgOdber.SEVERITY = odber.SEVERITY
                msgOdber.DELETED = False
            End If
            'Notifikace bude vzdy jen pro prihlaseneho uzivatele (md.UserName())
            If msgOdber.UZIVATEL = RealUser Then
                If Not mujOdber Is Nothing Then
                    msgOdber.NOTIFIKACE = mujOdber.NOTIFIKACE
                    If msgOdber.NOTIFIKACE = -1 Then msgOdber.NOTIFIKACE = Nothing
                End If
            End If

        Next

        'končí odebírat 
        For Each smazane In smazaneOdbery
            ' Soft delete: the row stays with DELETED set, which NactiOdber filters out and a
            ' later reselection clears again.
            smazane.DELETED = True
        Next

    End Sub

    Private Sub btnFiltrovat_Click(sender As Object, e As EventArgs) Handles btnFiltrovat.Click
        If grdTabulkaView.IsFindPanelVisible Then
            grdTabulkaView.HideFindPanel()
        Else
            grdTabulkaView.ShowFindPanel()
        End If
    End Sub

    Private oznacit As Boolean = True   'pokud zacnu tlacit Filter, mam tam naopak
    Private Sub btnOznacitVse_Click(sender As Object, e As EventArgs) Handles btnOznacitVse.Click
        OznacitRadky(True)
        oznacit = False
    End Sub

    Private Sub btnOznacitViditelne_Click(sender As Object, e As EventArgs) Handles btnOznacitViditelne.Click
        OznacitRadky(True, True)
    End Sub

    Private Sub btnOdznacitVse_Click(sender As Object, e As EventArgs) Handles btnOdznacitVse.Click
        OznacitRadky(False)
        oznacit = True
    End Sub

    Private Sub btnOdznacitViditelne_Click(sender As Object, e As EventArgs) Handles btnOdznacitViditelne.Click
        OznacitRadky(False, True)
    End Sub

    Private Sub grdTabulkaView_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles grdTabulkaView.ShowingEditor
        'ikdyz nemohu prenastavit readonly pro sloupek, v ktarem potrbju disable,
        'pouzil jsem tento event, ktery se vyvola, pokud bude Focus na dany sloupec
        'a lze vratit e = False, pokud nechci, aby se otevrel editor

        Dim v As DevExpress.XtraGrid.Views.Grid.GridView = sender
        ' Cancels the editor only for the VYBRAN cell on the logged-in user's row, so the user
        ' cannot unsubscribe themselves in the grid; other cells edit normally.
        Dim jmeno As String = v.GetRowCellValue(v.FocusedRowHandle, colJMENO)
        'Pokud je ukazatel v **SLOUPCI** VYBRAN a je fokus na nazvu me
        'Neni to jen focusRow, muze byt jiny radek a fokus netkne.

        If v.FocusedColumn Is colVYBRAN AndAlso jmeno = RealUser Then e.Cancel = True

    End Sub

    ''' <summary>
    ''' Sets VYBRAN on each row of the view, or with visibleOnly only on rows the view reports as
    ''' fully Visible, partially visible ones excluded. The logged-in user's row is always skipped,
    ''' matching the ShowingEditor guard.
    ''' </summary>
    Private Sub OznacitRadky(ByVal vybrat As Boolean, Optional visibleOnly As Boolean = False)
        'OBRACENY PRISTUP: vynech sebe, pokud jsem zacal v grdView, jinak  je chyba
        Dim obj As msgUzivatelOdber
        For i = 0 To grdTabulkaView.RowCount - 1

            'radek je skryty a jsou jen tedy viditelne
            If grdTabulkaView.IsRowVisible(i) = DevExpress.XtraGrid.Views.Grid.RowVisibleState.Visible Or Not visibleOnly Then
                obj = grdTabulkaView.GetRow(i)
                'a neni to muj odber
                If Not obj Is Nothing AndAlso obj.JMENO <> RealUser Then
                    grdTabulkaView.SetRowCellValue(i, "VYBRAN", vybrat)
                End If
            End If
        Next
        bsData.ResetBindings(False)
    End Sub

    '========= U T E C H Y ==============================
    Private dicKlienti As Dictionary(Of Integer, String) = Nothing
    ''' <summary>
    ''' Name lookups for the involved grid, like dicKlienti above: built on first use and then kept
    ''' for the form's lifetime.
    ''' </summary>
    Private dicPracovnici As Dictionary(Of Integer, String) = Nothing

    Private Sub grdInvolveView_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles grdInvolveView.CustomColumnDisplayText
        ' ENTITA holds the type names KLIENT or PRACOVNIK, shown as plural Czech labels; any other
        ' value keeps its text.
        If e.Column.Equals(colENTITA) Then
            Dim s As String = e.Value
            Select Case s
                Case "KLIENT"
                    e.DisplayText = "Klienti"
                Case "PRACOVNIK"
                    e.DisplayText = "Pracovníci"
            End Select
        ElseIf e.Column.Equals(colInvolveJmeno) Then
            Dim j As MSG_INVOLVE = grdInvolveView.GetRow(e.RowHandle)
            ' The name column has no stored text: it is looked up by ENTITA_ID in the matching
            ' dictionary, which must contain that ID because Item throws KeyNotFoundException
            ' otherwise.
            Select Case j.ENTITA.ToUpper
                Case "KLIENT"
                    If dicKlienti Is Nothing Then dicKlienti = CreateKlientiDictionary()
                    e.DisplayText = dicKlienti.Item(j.ENTITA_ID)
                Case "PRACOVNIK"
                    If dicPracovnici Is Nothing Then dicPracovnici = CreatePracovniciDictionary()
                    e.DisplayText = dicPracovnici.Item(j.ENTITA_ID)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Rows grouped by Skupina (ENTITA) get the same plural labels as its cells, e.g. "Skupina:
    ''' Klienti" instead of "Skupina: KLIENT".
    ''' </summary>
    Private Sub grdInvolveView_CustomDrawGroupRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo = TryCast(e.Info, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridGroupRowInfo)
        ' Only group rows of the ENTITA column are relabelled; grouping by any other column keeps
        ' the grid's own text.
        If info Is Nothing OrElse Not colENTITA.Equals(info.Column) Then Return
        Select Case CStr(info.EditValue)
            Case "KLIENT"
                info.GroupText = colENTITA.Caption & ": Klienti"
            Case "PRACOVNIK"
                info.GroupText = colENTITA.Caption & ": Pracovníci"
        End Select
    End Sub

    Private Sub btnInvolvePridatKlienta_Click(sender As Object, e As EventArgs) Handles btnInvolvePridatKlienta.Click
        Dim sf As frmSearchKlient2Filtr = New frmSearchKlient2Filtr
        sf.ShowDialog("Zvolte klienta, kterého se bude týkat událost")

        ' Only Cancel aborts; any other result passes Vysledek to FindByID as a client ID.
        If sf.DialogResult = DialogResult.Cancel Then Return
        PridatInvolve(sender, FindByID(Of KLIENT)(sf.Vysledek, myContext))
    End Sub

    Private Sub btnInvolvePridatPrac_Click(sender As Object, e As EventArgs) Handles btnInvolvePridatPrac.Click
        Dim sf As frmSearchKlient2 = New frmSearchKlient2
        ' The generic search form is reused for workers by replacing its data source with
        ' VsechnyPecovatelkyList.
        sf.VlastniDataSource = VsechnyPecovatelkyList
        sf.ShowDialog("Zvolte pracovníka, kterého se bude týkat událost")

        If sf.DialogResult = DialogResult.Cancel Then Return
        PridatInvolve(sender, FindByID(Of PRACOVNIK)(sf.Vysledek, myContext))

    End Sub

    Private Sub btnInvolveOtevrit_Click(sender As Object, e As EventArgs) Handles btnInvolveOtevrit.Click, grdInvolveView.DoubleClick
        Dim bufId As Integer = GetFocusedRowID(grdInvolveView, "ID")
        Dim inv As MSG_INVOLVE
        ' Links not yet saved have ID 0, so >= 0 still opens them; only a negative result skips.
        If bufId >= 0 Then
            inv = grdInvolveView.GetFocusedRow

            Select Case inv.ENTITA.ToUpper
                Case "KLIENT"
                    Dim ko As frmKlient = New frmKlient
                    ' A client card opens only with the Klienti right, otherwise an error message
                    ' is shown; worker cards open without a check.
                    If JePravo(PravaEnum.Klienti, "") = True Then
                        ko.ID = inv.ENTITA_ID
                        ko.Show()
                    Else
                        JePravoChyboveHlaseni(PravaEnum.Klienti)
                    End If
                Case "PRACOVNIK"
                    Dim po As frmPracovnik = New frmPracovnik
                    po.ID = inv.ENTITA_ID
                    po.Show()
            End Select
        End If
    End Sub

    Private Sub btnInvolveOdebrat_Click(sender As Object, e As EventArgs) Handles btnInvolveOdebrat.Click
        Dim bufId As Integer = GetFocusedRowID(grdInvolveView, "ID")

        If bufId >= 0 Then
            Dim io As MSG_INVOLVE = grdInvolveView.GetFocusedRow
            '5. 4. 2014 - smazu z DB i kolekce
            tatoEntita.MSG_INVOLVEs.Remove(io)
            If io.ID > 0 Then myContext.MSG_INVOLVEs.DeleteOnSubmit(io)
            bsData.ResetBindings(False)

            '5.4.2014 Kvuli zrusen bsInvolve (stejne jako j.),
            ' pokud je prvek ulozeny v DB, smazu ho, ale budou mit stale vazbu na tatoEntitu.
            ' Z toho duvodu bych to jinak nedostala do grd.
            If tatoEntita.ID = 0 Then
                ' For an unsaved event the involve list is rebound through a fresh BindingSource
                ' so the grid shows the removal.
                Dim bs As BindingSource = New BindingSource
                bs.DataSource = tatoEntita
                bsInvolve.DataSource = bs
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds a client or worker link, called by both add buttons and public for other forms. ENTITA
    ''' is the runtime type name, KLIENT or PRACOVNIK, which the display handlers translate; any
    ''' other type is added with ENTITA_ID 0. Passing Nothing adds nothing.
    ''' </summary>
    Public Sub PridatInvolve(sender As Object, e As Object)
        Dim pridejID As Integer

        If Not e Is Nothing Then
            Dim pridejString As String = e.GetType.Name

            If TypeOf e Is KLIENT Then
                pridejID = DirectCast(e, KLIENT).ID
            ElseIf TypeOf e Is PRACOVNIK Then
                pridejID = DirectCast(e, PRACOVNIK).ID
            End If
            'Do seznamu se muze zapsat jen jedno jmeno po udalosti
            'Takze test delam bez ohledu na datum ukonceni
            Dim m As New MSG_INVOLVE With {.ENTITA_ID = pridejID, .ENTITA = pridejString}
            ' A pair of type name and ID already present is refused with a message and focus moves
            ' to the add-client button.
            If tatoEntita.MSG_INVOLVEs.Any(Function(f) f.ENTITA = m.ENTITA And f.ENTITA_ID = m.ENTITA_ID) Then

                btnInvolvePridatKlienta.Focus()
                ChyboveHlaseni("Do seznamu 'Týká se' nelze vkládat duplicitní záznamy.")
                Return
            End If
            tatoEntita.MSG_INVOLVEs.Add(m)
            bsData.ResetBindings(False)

            '5.4.2014 Kvuli zrusen bsInvolve (stejne jako j.), pokud je prvek ulozeny v DB, smazu ho, ale budou mit stale vazbu na tatoEntitu. Z toho duvodu bych to jinak nedostala do grd.
            If tatoEntita.ID = 0 Then
                Dim bs As BindingSource = New BindingSource
                bs.DataSource = tatoEntita
                ' From a client's or worker's card this runs before Load, while bsInvolve still lacks the DataMember
                ' Mono's BindingSource drops (see Load).
                bsInvolve.DataSource = Nothing
                bsInvolve.DataMember = NameOf(tatoEntita.MSG_INVOLVEs)
                bsInvolve.DataSource = bs
            End If

            grdInvolveView.ExpandAllGroups()
        End If
    End Sub

    Private Sub grdInvolveView_DataSourceChanged(sender As Object, e As EventArgs) Handles grdInvolveView.DataSourceChanged
        ' The rebinding in the add and remove handlers replaces the data source, so groups are
        ' reopened each time.
        grdInvolveView.ExpandAllGroups()
    End Sub

    Private Sub grdInvolveView_GroupLevelStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.GroupLevelStyleEventArgs) Handles grdInvolveView.GroupLevelStyle
        ' Alternates group background by nesting depth: even levels light blue, odd levels light
        ' gray.
        If e.Level Mod 2 = 0 Then
            e.LevelAppearance.BackColor = Color.LightBlue
        Else
            e.LevelAppearance.BackColor = Color.LightGray
        End If
    End Sub

    Private Sub grdInvolveView_GroupRowCollapsing(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grdInvolveView.GroupRowCollapsing
        ' Collapsing is refused, so together with ExpandAllGroups every link stays in view.
        e.Allow = False
    End Sub

    '========== D O K U M E N T Y ===========================

    Private Sub NatahniDokumenty()
        BeginInitDXGrid(grdDokumenty)
        ' Reloads the grid from the stored procedure for this event's ID, which is 0 for an
        ' unsaved event.
        Dim dr As ISingleResult(Of SpSeznamDokumentyUdalostResult) = myContext.SpSeznamDokumentyUdalost(tatoEntita.ID)
        NatahniDataDXGrid(grdDokumenty, dr, myKonfigurace, Nothing, False, Nothing, False)
        EndInitDXGrid(grdDokumenty)

    End Sub

    Private Sub btnPridatDokument_Click(sender As Object, e As EventArgs) Handles btnPridatDokument.Click
        ' The document form needs the event's database ID, so the event is saved first and a
        ' failed save opens nothing; this local dokument hides the helper field of the same name.
        If SaveData(False) Then
            Dim dokument As frmDokumentyUdalost = New frmDokumentyUdalost
            dokument.ID = 0
            dokument.Udalost = tatoEntita.ID
            dokument.Show()
        End If
    End Sub

    Private Sub btnVlastnostiDokument_Click(sender As Object, e As EventArgs) Handles btnVlastnostiDokument.Click
        If btnVlastnostiDokument.Enabled = False Then Return
        If SaveData(False) = False Then Return

        Dim bufId As Integer = GetFocusedRowID(grdDokumentyView, "ID")
        ' Only a saved document (ID above 0) opens its properties, after the event itself has been
        ' saved.
        If bufId > 0 Then
            Dim dokumentForm As frmDokumentyUdalost = New frmDokumentyUdalost
            dokumentForm.ID = bufId
            dokumentForm.Show()
        End If
    End Sub

    Private Sub btnOtevritDokument_Click(sender As Object, e As EventArgs) Handles btnOtevritDokument.Click, grdDokumentyView.DoubleClick
        ' prvne data vyresa, aby se nekdo nekoho nezekal, a ulozi do DB. 
        ' Pokud v dialogu udela neco, na navratu se to probere (Activate)
        If Not SaveData(False) Then Exit Sub

        Dim bufId As Integer = GetFocusedRowID(grdDokumentyView, "ID")

        If bufId > 0 Then
            Dim d As DOKUMENTYUDALOST = Nothing
            d = FindByID(Of DOKUMENTYUDALOST)(bufId, myContext)
            Dim p As New DownloadDokumentParam(d.ID, d.SOUBOR, d.S3)
            ' The file is fetched through the helper using the record's ID, SOUBOR and S3 values
            ' and opened with the shell's default program; Nothing from the download opens
            ' nothing.
            Dim f As IO.FileInfo = dokument.DownloadDokument(p)
            If Not f Is Nothing Then Process.Start(f.FullName)
        End If
    End Sub

    Private Sub btnOdstranitDokument_Click(sender As Object, e As EventArgs) Handles btnOdstranitDokument.Click
        Dim bufId As Integer = GetFocusedRowID(grdDokumentyView, "ID")

        If bufId > 0 AndAlso DotazovaciHlaseni("Opravdu chcete odstranit tento dokument?") = MsgBoxResult.Yes Then
            Dim d As DOKUMENTYUDALOST = FindByID(Of DOKUMENTYUDALOST)(bufId, myContext)
            Dim p As New DeleteDokumentParam(d.ID, d.SOUBOR)
            ' The stored file is deleted first; only when that succeeds is the record removed,
            ' committed and the list reloaded.
            If dokument.DeleteDokument(p) Then
                myContext.DOKUMENTYUDALOSTs.DeleteOnSubmit(d)
                SaveToDB(myContext, True, False)
                NatahniDokumenty()
            End If
        End If
    End Sub

    Protected Overrides Sub HelpRequest(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs)
        ' F1 opens the help topic for user events.
        Napoveda("Uzivatelska_udalost")
    End Sub
End Class
