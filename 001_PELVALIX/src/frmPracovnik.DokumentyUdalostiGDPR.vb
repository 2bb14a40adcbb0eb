' Manages the worker form's documents grid, its events grid and its GDPR panel, and picks a help
' topic from the selected tab. Most handlers first call SaveData(False) and stop if it returns
' False. They then read the focused row's ID or ODBER_ID through GetFocusedRowID, where a value of
' zero or less means nothing is done. Changes made through the messenger or directly in the
' database are followed by a reload of the grid with NatahniDokumenty or NatahniUdalosti. The form
' fields myContext and tatoEntita, and the lazily created messenger and gdpr helpers, are shared
' across these handlers.
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraTab
Imports Ical.Net
Imports Minio.DataModel

Partial Friend Class frmPracovnik
    Inherits PELVALIX.frmBasicEdit
    Implements IEditForm


    'navazne casti

#Region "DOKUMENTY"

    ''' <summary>
    ''' Rebuilds the documents grid from the stored procedure result for the current worker's ID.
    ''' The saved layout is loaded between the Begin and End init calls, so the grid is refreshed
    ''' once with both data and layout applied.
    ''' </summary>
    Private Sub NatahniDokumenty()
        modDevExpress.BeginInitDXGrid(grdDokumenty)

        Dim zdroj = myContext.SpSeznamDokumentyPracovnik(tatoEntita.ID)

        modDevExpress.NatahniDataDXGrid(grdDokumenty, zdroj, myuserSettings)

        modDevExpress.LoadLayout(grdDokumentyView, TypAgendy.Pracovnici_Dokumenty)

        modDevExpress.EndInitDXGrid(grdDokumenty)
    End Sub
    Private Sub btnPridatDokument_Click(sender As System.Object, e As System.EventArgs) Handles btnPridatDokument.Click
        If SaveData(False) = False Then Exit Sub

        ' ID 0 is passed together with the worker's ID, whereas the properties button passes an
        ' existing row ID and no worker.
        Dim frm As New frmDokumentyPracovnik
        frm.ID = 0
        frm.Pracovnik = tatoEntita.ID
        frm.Show()
    End Sub

    Private Sub btnVlastnostiDokument_Click(sender As System.Object, e As System.EventArgs) Handles btnVlastnostiDokument.Click
        If SaveData(False) = False Then Exit Sub

        Dim IDdokument As Integer = modDevExpress.GetFocusedRowID(grdDokumentyView, "ID")
        If IDdokument > 0 Then
            Dim frm As New frmDokumentyPracovnik
            frm.ID = IDdokument
            frm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Also bound to double-click on the grid. Unlike the other document buttons, it opens the file
    ''' without calling SaveData first.
    ''' </summary>
    Private Sub btnOtevritDokument_Click(sender As System.Object, e As System.EventArgs) Handles btnOtevritDokument.Click, grdDokumentyView.DoubleClick
        Dim IDdokument As Integer = modDevExpress.GetFocusedRowID(grdDokumentyView, "ID")
        If IDdokument > 0 Then
            Dim cle As DOKUMENTYPRACOVNIK = mod9.FindDokumentPracovnik(IDdokument, myContext)
            Dim item As New DownloadDokumentParam(cle.ID, cle.SOUBOR, cle.S3)
            ' DownloadDokument returns Nothing when no file is produced, and in that case nothing
            ' is started. Otherwise Process.Start hands the local path to the shell, which opens
            ' it with the associated program.
            Dim fiSoubor As FileInfo = dokument.DownloadDokument(item)
            If Not fiSoubor Is Nothing Then
                Process.Start(fiSoubor.FullName)
            End If
        End If
    End Sub

    Private Sub btnOdstranitDokument_Click(sender As System.Object, e As System.EventArgs) Handles btnOdstranitDokument.Click
        If SaveData(False) = False Then Exit Sub

        Dim IDdokument As Integer = modDevExpress.GetFocusedRowID(grdDokumentyView, "ID")
        If IDdokument > 0 Then
            If DotazovaciHlaseni("Opravdu chcete odstranit tento dokument?") = MsgBoxResult.Yes Then
                Dim cle = mod9.FindDokumentPracovnik(IDdokument, myContext)
                Dim item As New DeleteDokumentParam(cle.ID, cle.SOUBOR)
                ' The database row is deleted only when the stored file's deletion returns True.
                ' If deleting the file fails, the record stays in the grid.
                Dim bDeleted As Boolean = dokument.DeleteDokument(item)
                If bDeleted = True Then
                    myContext.DOKUMENTYPRACOVNIKs.DeleteOnSubmit(cle)
                    ' The delete is submitted right away through SaveToDB, before the grid is
                    ' reloaded, so the refreshed list no longer shows the row.
                    mod9.SaveToDB(myContext, True)
                    NatahniDokumenty()
                End If
            End If
        End If
    End Sub

#End Region

#Region "MSG REGION"

    Private Sub NatahniUdalosti()
        modDevExpress.BeginInitDXGrid(grdUdalosti)

        ' The list depends on the real user, the worker and the filter value VybranyFiltrMsg,
        ' which cmbMsgFiltr sets. Changing any of these requires calling this method again.
        Dim zdroj = myContext.SpMsgUdalostiPracovnik(RealUser, tatoEntita.ID, VybranyFiltrMsg)

        modDevExpress.NatahniDataDXGrid(grdUdalosti, zdroj, myuserSettings, {"ODBER_ID", "ZAVAZNOST", "ORIGINATOR"})
        ' PRECTENO and HVEZDICKA are shown as fixed 25-pixel, caption-less image columns using
        ' image indexes 0 and 1.
        With grdUdalostiView.Columns("PRECTENO")
            .ImageIndex = 0
            .MinWidth = 25
            .MaxWidth = 25
            .OptionsColumn.ShowCaption = False
            .ImageAlignment = StringAlignment.Center
        End With
        With grdUdalostiView.Columns("HVEZDICKA")
            .ImageIndex = 1
            .MinWidth = 25
            .MaxWidth = 25
            .OptionsColumn.ShowCaption = False
            .ImageAlignment = StringAlignment.Center
        End With

        NastavBarvickyUdalosti()

        modDevExpress.CreateGridColumnSchrankaPrecteno(grdUdalostiView, "PRECTENO")
        modDevExpress.CreateGridColumnSchrankaHvezdicka(grdUdalostiView, "HVEZDICKA")
        modDevExpress.CreateGridColumnSchrankaZavaznost(grdUdalostiView, "ZáVažNost")

        grdUdalostiView.BestFitColumns()

        ' The layout is loaded after BestFitColumns, so a stored layout is applied last over the
        ' fitted widths.
        modDevExpress.LoadLayout(grdUdalostiView, TypAgendy.Pracovnici_Udalosti)

        modDevExpress.EndInitDXGrid(grdUdalosti)

    End Sub

    Private Sub cmbMsgFiltr_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbMsgFiltr.SelectedValueChanged
        ' Skips the reload while the form is still initializing, so setting the combo's initial
        ' value does not query events early.
        If IsInitializing = True Then Exit Sub

        ' The chosen value is kept in VybranyFiltrMsg because NatahniUdalosti reads it from that
        ' field rather than from the combo.
        VybranyFiltrMsg = CType(cmbMsgFiltr.SelectedValue, Integer)
        NatahniUdalosti()
    End Sub

    Private Sub grdUdalostiView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdUdalostiView.PopupMenuShowing
        ' The context menu appears only for right-clicks on a data row, not on headers or empty
        ' space.
        If e.MenuType = GridMenuType.Row Then
            conUdalosti.Show(grdUdalosti, e.Point)
        End If
    End Sub

    Private Sub JakoPřečtenéToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JakoPřečtenéToolStripMenuItem.Click
        OznacJakoPrecteny(True)
    End Sub

    Private Sub JakoNepřečtenéToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JakoNepřečtenéToolStripMenuItem.Click
        OznacJakoPrecteny(False)
    End Sub

    Private Sub DůležitéToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DůležitéToolStripMenuItem.Click
        OznacJakoDulezity(True)
    End Sub

    Private Sub NedůležitéToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NedůležitéToolStripMenuItem.Click
        OznacJakoDulezity(False)
    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KopírovatToolStripMenuItem.Click
        KopirovatUdalost()
    End Sub

    Private Sub SmazatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SmazatToolStripMenuItem.Click
        btnMsgSmazat_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Sends the focused row's subscription ID, not the event ID, and the flag to the messenger,
    ''' then reloads the grid so the bold formatting for PRECTENO updates.
    ''' </summary>
    Private Sub OznacJakoPrecteny(zobrazeno As Boolean)
        Dim odberID As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberID > 0 Then
            ' The messenger is created on first use and reused by all the event handlers in this
            ' form.
            If messenger Is Nothing Then messenger = New Messenger
            messenger.OdberPrecteno(odberID, zobrazeno)

            NatahniUdalosti()
        End If
    End Sub

    Private Sub OznacJakoDulezity(dulezite As Boolean)
        Dim odberID As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberID > 0 Then
            If messenger Is Nothing Then messenger = New Messenger
            messenger.OdberHvezdicka(odberID, dulezite)

            NatahniUdalosti()
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused event through a separate context from GetAnotherContext, so myContext is
    ''' not touched. An edit form is opened for the copy's ID when VytvorKopii returns zero or more.
    ''' </summary>
    Private Sub KopirovatUdalost()
        Dim vzorId As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ID")
        If vzorId > 0 Then
            Dim by As DDataContext = GetAnotherContext()
            Dim IDkopie = FindByID(Of MSG_UDALOST)(vzorId, by).VytvorKopii(by)

            If IDkopie >= 0 Then
                Dim frm As New frmUdalostUser
                frm.ID = IDkopie
                frm.JeKopie = True
                frm.Show()
            End If
        End If
    End Sub

    Private Sub btnMsgNova_Click(sender As System.Object, e As System.EventArgs) Handles btnMsgNova.Click
        If SaveData(False) = False Then Exit Sub

        Dim frm As New frmUdalostUser
        frm.ID = 0
        ' The new event form receives the sender and this worker through PridatInvolve before it
        ' is shown.
        frm.PridatInvolve(sender, tatoEntita)
        frm.Show()
    End Sub

    Private Sub btnMsgOtevrit_Click(sender As System.Object, e As System.EventArgs) Handles btnMsgOtevrit.Click, grdUdalostiView.DoubleClick
        If SaveData(False) = False Then Exit Sub

        Dim udalostId As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ID")
        ' Both IDs come from the same focused row. The event ID opens the form, and the
        ' subscription ID is then sent to OdberPrecteno with True.
        Dim odberID As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ODBER_ID")

        If udalostId > 0 Then
            Dim frm As New frmUdalostUser
            frm.ID = udalostId
            frm.Show()

            If messenger Is Nothing Then messenger = New Messenger
            messenger.OdberPrecteno(odberID, True)
        End If

    End Sub

    Private Sub btnMsgUdalosti_Click(sender As System.Object, e As System.EventArgs) Handles btnMsgUdalosti.Click
        Dim frm As New frmSchranka
        frm.Show()
    End Sub

    Private Sub btnMsgSmazat_Click(sender As System.Object, e As System.EventArgs) Handles btnMsgSmazat.Click
        If SaveData(False) = False Then Exit Sub
        If messenger Is Nothing Then messenger = New Messenger

        Dim odberID As Integer = modDevExpress.GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberID > 0 Then
            Dim cleUdalosti = CType(grdUdalostiView.GetFocusedRow, SpMsgUdalostiPracovnikResult)
            If cleUdalosti Is Nothing Then Exit Sub

            ' If the current user is the event's ORIGINATOR, the whole event is deleted for every
            ' subscriber. Otherwise only this user's subscription row is removed.
            If cleUdalosti.ORIGINATOR = RealUser Then
                'je uživatel tvurce==>může smazat událost i naprázdno
                Dim by As DDataContext = GetAnotherContext()

                ' Subscriptions to the event are counted in two queries, read and unread, on a
                ' separate context. For example, 3 read and 2 unread give a total of 5, with 3
                ' read and 2 still unread shown in the prompt.
                Dim pocetOdberu = (From o In by.MSG_ODBERs
                                    Where o.UDALOST = cleUdalosti.ID And o.PRECTENO = True
                                    Select o.ID).Count

                Dim pocetNeprectenoOdberu = (From o In by.MSG_ODBERs
                                    Where o.UDALOST = cleUdalosti.ID And o.PRECTENO = False
                                    Select o.ID).Count

                If DotazovaciHlaseni("Událost odebírají i ostatní uživatelé. Chcete událost '{0}' opravdu smazat? Bude smazána všem uživatelům. (Počet odběrů události: {1}, počet přečtení: {2}, ještě nepřečetlo událost: {3})", {cleUdalosti.PřEdměT, pocetOdberu + pocetNeprectenoOdberu, pocetOdberu, pocetNeprectenoOdberu}) = Windows.Forms.DialogResult.Yes Then
                    messenger.UdalostSmazat(cleUdalosti.ID)
                Else
                    ' Answering No leaves before NatahniUdalosti, so the grid is not reloaded.
                    Exit Sub
                End If
            Else
                'není tvůrce, může smazat pouze odběr události
                If DotazovaciHlaseni("Opravdu chcete tuto událost '{0}' odstranit?", {cleUdalosti.PřEdměT}) = Windows.Forms.DialogResult.Yes Then
                    messenger.OdberSmazat(odberID)
                Else
                    Exit Sub
                End If
            End If

            NatahniUdalosti()
        End If

    End Sub

    Private Sub NastavBarvickyUdalosti()
        ' Rows whose PRECTENO value is False are drawn in bold.
        modDevExpress.VytvorFormatCondition(grdUdalostiView, "[PRECTENO] == False", "", Drawing.FontStyle.Bold, , , , False)
    End Sub

#End Region

#Region "GDPR"


    ''' <summary>
    ''' The anonymization runs on a fresh context from GetContext(True), with the worker loaded into
    ''' it. The form's own myContext is then replaced and tatoEntita is loaded again, because a LINQ
    ''' to SQL context keeps the entity it already loaded. The binding source is then pointed at the
    ''' new object and reset, so the fields show the changed values.
    ''' </summary>
    Private Sub btnAnonymizovat_Click() Handles GdprPanel.Anonymizovat
        If SaveData(False) = False Then Exit Sub

        Dim by As DDataContext = mod9.GetContext(True)

        Dim pracovnik = mod9.FindByID(Of PRACOVNIK)(tatoEntita.ID, by)

        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniAnonymizovatEntitu(pracovnik, by)

        myContext = GetContext(True)
        tatoEntita = FindByID(Of PRACOVNIK)(tatoEntita.ID, myContext)
        Me.bsPracovnik.DataSource = tatoEntita
        Me.bsPracovnik.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Follows the same save, act in a separate context, reload and rebind sequence as
    ''' btnAnonymizovat_Click, but calls ZacniPseudomizovatEntitu.
    ''' </summary>
    Private Sub btnPseudomizace_Click() Handles GdprPanel.Pseudomizovat
        If SaveData(False) = False Then Exit Sub

        Dim by As DDataContext = mod9.GetContext(True)

        Dim pracovnik = mod9.FindByID(Of PRACOVNIK)(tatoEntita.ID, by)

        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniPseudomizovatEntitu(pracovnik, by)

        myContext = GetContext(True)
        tatoEntita = FindByID(Of PRACOVNIK)(tatoEntita.ID, myContext)
        Me.bsPracovnik.DataSource = tatoEntita
        Me.bsPracovnik.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Follows the same sequence again, calling ZacniDeanonymizovatEntitu, so the form shows the
    ''' worker as stored after the change.
    ''' </summary>
    Private Sub btnDeanonymizovat_Click() Handles GdprPanel.Deanonymizovat
        If SaveData(False) = False Then Exit Sub

        Dim by As DDataContext = mod9.GetContext(True)

        Dim pracovnik = mod9.FindByID(Of PRACOVNIK)(tatoEntita.ID, by)

        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZacniDeanonymizovatEntitu(pracovnik, by)

        myContext = GetContext(True)
        tatoEntita = FindByID(Of PRACOVNIK)(tatoEntita.ID, myContext)
        Me.bsPracovnik.DataSource = tatoEntita
        Me.bsPracovnik.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Only displays data. It passes the form's current tatoEntita and does not reload the context
    ''' afterwards.
    ''' </summary>
    Private Sub btnOsobniData_Click() Handles GdprPanel.ZobrazitOsobniData
        If SaveData(False) = False Then Exit Sub

        If gdpr Is Nothing Then gdpr = New clsGDPR
        gdpr.ZobrazOsobniData(tatoEntita)
    End Sub

#End Region

    ''' <summary>
    ''' Picks the help topic from the selected tab page. Any tab not listed, including the events
    ''' and GDPR pages, falls back to the "pracovnici" topic.
    ''' </summary>
    Protected Overrides Sub HelpRequest(sender As Object, hlpevent As HelpEventArgs)
        If Me.SSTab1.SelectedTabPage Is Me.tabUdaje Then
            mod9.Napoveda("Pridani_noveho_pracovnika")
        ElseIf Me.SSTab1.SelectedTabPage Is Me.tabObedy Then
            mod9.Napoveda("Obedy_zamestnancu")
        ElseIf Me.SSTab1.SelectedTabPage Is Me.tabVzdelavani Then
            mod9.Napoveda("Vzdelavaci_aktivity")
        ElseIf Me.SSTab1.SelectedTabPage Is Me.tabDokumenty Then
            mod9.Napoveda("Dokumenty")
        ElseIf Me.SSTab1.SelectedTabPage Is Me.tabNeodpracovano Then
            mod9.Napoveda("Neodpracovano")
        Else
            mod9.Napoveda("pracovnici")
        End If
    End Sub

End Class
