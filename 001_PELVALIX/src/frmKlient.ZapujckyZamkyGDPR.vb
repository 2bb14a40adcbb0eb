' These handlers belong to the client edit form and cover several of its tabs: deleting message
' events or subscriptions, listing loans and printing a loan receipt, listing, creating, deleting
' and printing client locks, the GDPR actions, grid colouring, and help topics chosen by tab. Most
' actions first call SaveData(False) and stop if it returns False, so unsaved edits to the client
' are stored before anything else runs. The loan context menu passes the document number to its
' click handler through the menu item's Tag. The GDPR handlers work on a fresh context, then
' replace myContext and tatoEntita and rebind bsKlient so the form shows the changed record.
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraGauges

Partial Friend Class frmKlient
    Inherits frmBasicEdit
    Implements IEditForm


#Region "Promenné"

    ' Konfigurace uživatele

#End Region

#Region "Tab UDALOSTI"


#End Region


    ''' <summary>
    ''' If the focused event was created by the current user, the event itself is deleted for every
    ''' subscriber after a warning with counts; otherwise only this user's subscription to it is
    ''' removed.
    ''' </summary>
    Private Sub btnMsgSmazat_Click(sender As System.Object, e As System.EventArgs) Handles btnMsgSmazat.Click

        If Not SaveData(False) Then Exit Sub

        ' The messenger is created on first use and reused afterwards.
        If messenger Is Nothing Then
            messenger = New Messenger()
        End If
        ' A focused ID of zero or less does nothing, so the handler needs a row with a positive
        ' ODBER_ID.
        Dim odberId = GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberId > 0 Then
            Dim udalost = DirectCast(grdUdalostiView.GetFocusedRow, SpMsgUdalostiKlientResult)
            If udalost IsNot Nothing Then
                If udalost.ORIGINATOR = RealUser Then
                    'This is my
                    Dim Context As DDataContext = GetContext(True)
                    ' PocetOdberu counts read subscriptions and PocetNepreteno unread ones; the
                    ' prompt shows their sum as the total, so 3 read and 2 unread show as total 5,
                    ' read 3, not yet read 2.
                    Dim PocetOdberu As Integer = Context.MSG_ODBERs.Where(Function(o) o.UDALOST = udalost.ID AndAlso o.PRECTENO = True).Select(Function(o) o.ID).Count
                    Dim PocetNepreteno As Integer = Context.MSG_ODBERs.Where(Function(o) o.UDALOST = udalost.ID AndAlso o.PRECTENO = False).Select(Function(o) o.ID).Count

                    If DotazovaciHlaseni("Událost odebírají i ostatní uživatelé. Chcete událost '{0}' opravdu smazat? Bude smazána všem uživatelům. (Počet odběrů události: {1}, počet přečtení: {2}, ještě nepřečetlo událost: {3})", udalost.PřEdměT, PocetOdberu + PocetNepreteno, PocetOdberu, PocetNepreteno) <> MsgBoxResult.Yes Then Exit Sub
                    messenger.UdalostSmazat(udalost.ID)
                Else
                    If DotazovaciHlaseni("Opravdu chcete tuto událost '{0}' odstranit?", udalost.PřEdměT) <> MsgBoxResult.Yes Then Exit Sub
                    messenger.OdberSmazat(odberId)
                End If
                ' The event list is reloaded after either kind of deletion.
                NatahniUdalosti()
            End If
        End If
    End Sub

#Region "Tab ZAPUJCKY"

    ''' <summary>
    ''' Holds the last menu built so it can be disposed before a new one replaces it.
    ''' </summary>
    Private zapujckyMenu As ContextMenuStrip

    ''' <summary>
    ''' Fills the loans grid for the current client from a stored procedure and applies the saved
    ''' layout before the grid initialisation is closed.
    ''' </summary>
    Private Sub NactiZapujcky()

        BeginInitDXGrid(grdZapujcky)

        Dim query = myContext.SpSeznamZapujcenychVeciKlient(tatoEntita.ID)
        NatahniDataDXGrid(grdZapujcky, query, myUserSettings, Nothing, False, Nothing, False)

        LoadLayout(grdZapujckyView, TypAgendy.Klienti_Zapujcky)

        EndInitDXGrid(grdZapujcky)

    End Sub

    ''' <summary>
    ''' Only row menus are handled, and a row with no Doklad value gets no menu.
    ''' </summary>
    Private Sub grdZapujckyView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdZapujckyView.PopupMenuShowing

        If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Row Then

            Dim doklad = GetFocusedRowValue(grdZapujckyView, "Doklad")

            If doklad Is Nothing Then Exit Sub



            ' The previous menu is disposed so that each right-click does not leave an earlier
            ' menu behind.
            If zapujckyMenu IsNot Nothing Then zapujckyMenu.Dispose()
            Dim contextMenu As New ContextMenuStrip()
            zapujckyMenu = contextMenu
            Dim item As ToolStripMenuItem

            item = New ToolStripMenuItem
            item.Text = "Stvrzenka k zápůjčce"
            ' The document number travels in the Tag and is read back by mnuTiskZapujcky_Click.
            item.Tag = doklad
            contextMenu.Items.Add(item)
            AddHandler item.Click, AddressOf mnuTiskZapujcky_Click
            contextMenu.Show(grdZapujcky, e.Point)


        End If

    End Sub

    Private Sub mnuTiskZapujcky_Click(sender As Object, e As EventArgs)

        Dim clickedItem As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim doklad = CStr(clickedItem.Tag)
        Dim dialog = New frmReportDialog2()
        dialog.AddReport("Stvrzenka k zápůjčce", TypKategorie.Zakladni, PozadujeKalendar.JedenMesic, Nothing, Nothing, Nothing, False)
        dialog.ShowDialog()

        If dialog.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The chosen start date becomes a four-character month-year text, two digits of month
        ' followed by two digits of year, which the query returns as the mesicrok column.
        Dim mesicrok = dialog.DatumOd.ToString("MMyy")

        ' The query text is built by concatenation; single quotes in doklad are doubled so the
        ' value stays inside its string literal.
        Dim sql = "select klient.id, klient.prajm, klient.titul, klient.oscis, klient.ulice, klient.psc, klient.mesto, '" & mesicrok & "' as mesicrok, " &
         "vwPrevodky.Půjčovné as budeplatit " &
        "from klient join vwPrevodky on klient.id = vwPrevodky.id where vwPrevodky.doklad = '" & Replace(doklad, "'", "''") & "'"

        LoadDBConfig(myContext)

        ' The report receives the dialog's date range and takes its name from the report selected
        ' in the dialog.
        ZobrazReport(New rptStvrzenky2(TypAgendy.Zapujcky, dialog.DatumOd, dialog.DatumDo, 0, Today, False, False) With {.ReportName = dialog.SelectedReport}, sql)

    End Sub
#End Region

#Region "Tab ZÁMKY"

    ''' <summary>
    ''' Fills the locks grid for the current client and fits the column widths before the saved
    ''' layout is loaded.
    ''' </summary>
    Private Sub NactiZamky()

        BeginInitDXGrid(grdZamky)

        Dim query = myContext.SpSeznamZamkuKlient(tatoEntita.ID)

        NatahniDataDXGrid(grdZamky, query, myUserSettings, Nothing, False, Nothing, False)

        grdZamkyView.BestFitColumns()


        LoadLayout(grdZamkyView, TypAgendy.Klienti_Zamky)


        EndInitDXGrid(grdZamky)
    End Sub

    ''' <summary>
    ''' Requires the ZamkyKlient right; ID 0 together with the client ID opens the lock form for a
    ''' new lock, shown non-modally, and this grid is not reloaded here.
    ''' </summary>
    Private Sub btnZamekNovy_Click(sender As Object, e As EventArgs) Handles btnZamekNovy.Click

        If Not SaveData(False) Then Exit Sub

        Dim pravo = PravaEnum.ZamkyKlient

        If JePravo(pravo, "") Then
            Dim pano = New frmZamekKlient()
            pano.ID = 0
            pano.Klient = tatoEntita.ID
            pano.Show()
        Else
            JePravoChyboveHlaseni(pravo)
        End If

    End Sub

    Private Sub btnZamekSmazat_Click(sender As Object, e As EventArgs) Handles btnZamekSmazat.Click

        If Not SaveData(False) Then Exit Sub

        Dim id = GetFocusedRowID(grdZamkyView, "ID")
        ' Without a focused lock with a positive ID nothing happens.
        If id <= 0 Then Exit Sub

        Dim pravo = PravaEnum.ZamkyKlient

        If JePravo(pravo, "") Then
            Dim pano = FindByID(Of LOCK_KLIENT)(id, myContext)
            ' The answer is stored in the form's Message member, and only Yes queues the delete.
            Message = DotazovaciHlaseni($"Opravdu chcete odstranit: {pano}?")
            If Message = MsgBoxResult.Yes Then
                myContext.LOCK_KLIENTs.DeleteOnSubmit(pano)
            End If
            ' The save and the grid reload run whatever the answer was; after No there is nothing
            ' queued to delete.
            SaveToDB(myContext, True, False)
            NactiZamky()
        Else
            JePravoChyboveHlaseni(pravo)
        End If

    End Sub

    ''' <summary>
    ''' Offers a single report; the Select Case runs it only when the dialog returns that same name.
    ''' </summary>
    Private Sub btnZamekTisk_Click(sender As System.Object, e As System.EventArgs) Handles btnZamekTisk.Click

        If Not SaveData(False) Then Exit Sub

        Dim dialog = New frmReportDialog2
        dialog.AddReport("Historie zamykání záznamů", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)

        dialog.ShowDialog()

        If dialog.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        Select Case dialog.SelectedReport
            Case "Historie zamykání záznamů"
                Dim rpt = New rptLockKlientHistory()
                ' The stored procedure receives the dialog's start date, end date and the client
                ' ID, in that order.
                rpt.SetDataSourceSQL("spPrintZamkyKlient {0}, {1}, {2}", dialog.SQLDatumOd, dialog.SQLDatumDo, tatoEntita.ID)
                rpt.ReportName = dialog.SelectedReport
                ZobrazReport(rpt, True)
        End Select
    End Sub

#Region "Tab GDPR Anonym"

    ''' <summary>
    ''' Each GDPR handler loads the client into a separate context, creates the gdpr helper on first
    ''' use and runs its operation on that entity and context.
    ''' </summary>
    Private Sub btnAnonymizovat_Click() Handles GdprPanel.Anonymizovat
        If Not SaveData(False) Then Exit Sub
        Dim ctx = GetContext(True)
        Dim k = FindByID(Of KLIENT)(tatoEntita.ID, ctx)
        If gdpr Is Nothing Then gdpr = New clsGDPR()
        gdpr.ZacniAnonymizovatEntitu(k, ctx)
        ' The form's old entity belongs to the previous context, so both are replaced and the
        ' binding source is reset to show the values the operation changed.
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KLIENT)(tatoEntita.ID, myContext)
        bsKlient.DataSource = tatoEntita
        bsKlient.ResetBindings(False)
    End Sub

    Private Sub btnPseudomizace_Click() Handles GdprPanel.Pseudomizovat
        If Not SaveData(False) Then Exit Sub
        Dim ctx = GetContext(True)
        Dim k = FindByID(Of KLIENT)(tatoEntita.ID, ctx)
        If gdpr Is Nothing Then gdpr = New clsGDPR()
        gdpr.ZacniPseudomizovatEntitu(k, ctx)
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KLIENT)(tatoEntita.ID, myContext)
        bsKlient.DataSource = tatoEntita
        bsKlient.ResetBindings(False)
    End Sub

    Private Sub btnDeanonymizovat_Click() Handles GdprPanel.Deanonymizovat
        If Not SaveData(False) Then Exit Sub
        Dim ctx = GetContext(True)
        Dim k = FindByID(Of KLIENT)(tatoEntita.ID, ctx)
        If gdpr Is Nothing Then gdpr = New clsGDPR()
        gdpr.ZacniDeanonymizovatEntitu(k, ctx)
        myContext = GetContext(True)
        tatoEntita = FindByID(Of KLIENT)(tatoEntita.ID, myContext)
        bsKlient.DataSource = tatoEntita
        bsKlient.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Unlike the other GDPR actions, this one does not save first and passes the entity currently
    ''' held by the form.
    ''' </summary>
    Private Sub btnOsobniData_Click() Handles GdprPanel.ZobrazitOsobniData
        If gdpr Is Nothing Then gdpr = New clsGDPR()
        gdpr.ZobrazOsobniData(tatoEntita)
    End Sub

#End Region
#End Region

    ''' <summary>
    ''' Contact rows are coloured by INFORMOVAT, and anonymised rows get a separate colour depending
    ''' on whether PSEUDO is also set.
    ''' </summary>
    Private Sub NastavBarvickyKontakty()

        VytvorFormatCondition(grdKontaktyView, "[INFORMOVAT] == True", "", System.Drawing.FontStyle.Regular, KontaktInformovatBackcolor, Nothing, Nothing, False)
        VytvorFormatCondition(grdKontaktyView, "[INFORMOVAT] == False", "", System.Drawing.FontStyle.Regular, KontaktInformovatOmezeneBackcolor, Nothing, Nothing, False)

        VytvorFormatCondition(grdKontaktyView, "[ANONYM] == True And [PSEUDO] == False", "", System.Drawing.FontStyle.Regular, AnonymBackcolor, Nothing, AnonymForecolor, True)
        VytvorFormatCondition(grdKontaktyView, "[ANONYM] == True And [PSEUDO] == True", "", System.Drawing.FontStyle.Regular, PseudoAnonymBackcolor, Nothing, AnonymForecolor, True)

    End Sub


    Private Sub NastavBarvickyUdalosti()
        ' Unread events are shown in bold.
        VytvorFormatCondition(grdUdalostiView, "[PRECTENO] == False", "", System.Drawing.FontStyle.Bold, Nothing, Nothing, Nothing, False)
    End Sub


    ''' <summary>
    ''' Picks the help topic from the selected tab; the contracts and lunches tabs share one topic,
    ''' and any other tab falls back to the general client topic.
    ''' </summary>
    Protected Overrides Sub HelpRequest(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs)

        If SSTabKlient.SelectedTabPage Is tabUdaje Then
            Napoveda("Karta_klienta")
        ElseIf SSTabKlient.SelectedTabPage Is tabUkony Then
            Napoveda("Zadavani_ukonu")
        ElseIf SSTabKlient.SelectedTabPage Is tabSmlouvy Then
            Napoveda("Pridani_nove_smlouvy")
        ElseIf SSTabKlient.SelectedTabPage Is tabObedy Then
            Napoveda("Pridani_nove_smlouvy")
        ElseIf SSTabKlient.SelectedTabPage Is tabDokumenty Then
            Napoveda("Dokumenty")
        ElseIf SSTabKlient.SelectedTabPage Is tabUdalosti Then
            Napoveda("Uzivatelska_udalost")
        ElseIf SSTabKlient.SelectedTabPage Is tabStandardy Then
            Napoveda("Evidence_IPP")
        ElseIf SSTabKlient.SelectedTabPage Is tabZamky Then
            Napoveda("Zamky_klienta")
        Else
            Napoveda("klienti")
        End If

    End Sub

    Private Sub cmdUpravitCile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        UpravOsobniCile()

    End Sub

    Private Sub lblPartner_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        ' The partner link only acts for clients marked as a pair that have a partner ID, and
        ' opens that partner's card only when the partner is found.
        If Not tatoEntita.DVOJICE Then Exit Sub

        If tatoEntita.PARTNER IsNot Nothing Then
            Dim partner = FindKlient(tatoEntita.PARTNER.Value, myContext)
            If partner IsNot Nothing Then
                ZobrazKartuKlienta(partner)
            End If
        End If

    End Sub


End Class
