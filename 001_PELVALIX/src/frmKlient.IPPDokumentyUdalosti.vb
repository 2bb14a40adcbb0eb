' Partial code of the client edit form that drives several of its tabs: chart export, the
' individual care plans (IPP) grid, the client documents grid and the events grid, plus address
' helpers for altitude and map links. Most actions first call SaveData(False) and continue only
' when it returns True. They then read the focused row's ID from a DevExpress grid view and either
' open a child form or change the record. After a change, the matching loader (NactiIPP,
' NatahniDokumenty or NatahniUdalosti) reloads its grid from a stored procedure keyed by
' tatoEntita.ID. The code shares the form's tatoEntita, myContext, a lazily created messenger and
' the VybranyFiltrMsg filter.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports DevExpress.XtraScheduler

Partial Friend Class frmKlient
    Inherits PELVALIX.frmBasicEdit
    Implements IEditForm

    ''' <summary>
    ''' Builds the caption used by every chart export. The start month is Now shifted back by
    ''' obdobi_id - 1 months, so the range covers obdobi_id calendar months including the current
    ''' one. For example, if the current month is M and obdobi_id is 3, the range runs from M-2 to
    ''' M.
    ''' </summary>
    Private Function GetGrafExportText() As String
        Dim vysledek As String
        ' Both combos hold KeyValuePair2 items (frmKlient_Load fills them), as in frmPracovnik.
        Dim grafy_id As modGrafy.GRAFY_KLIENT = CType(cmbGraf.SelectedValue, KeyValuePair2).Key
        Dim obdobi_id As Integer = CType(cmbGrafMesice.SelectedValue, KeyValuePair2).Key

        ' In each template, {2} is the client name (PRAJM), {0} the start month and {1} the
        ' current month, all formatted as "MMMM yyyy" in the current culture.
        Select Case grafy_id
            Case modGrafy.GRAFY_KLIENT.HODNOTA_PECE
                vysledek = String.Format("Hodnota péče klienta: {2} - {0:MMMM yyyy} až {1:MMMM yyyy}", DateAdd(DateInterval.Month, -1 * (obdobi_id - 1), Now), Now, tatoEntita.PRAJM)
            Case modGrafy.GRAFY_KLIENT.PECE_ZAKL_FAK
                vysledek = String.Format("Hodnota péče dle druhu: {2} - {0:MMMM yyyy} až {1:MMMM yyyy}", DateAdd(DateInterval.Month, -1 * (obdobi_id - 1), Now), Now, tatoEntita.PRAJM)
            Case modGrafy.GRAFY_KLIENT.ODEBRANE_UKONY
                vysledek = String.Format("Odebrané úkony klienta: {2} - {0:MMMM yyyy} do {1:MMMM yyyy}", DateAdd(DateInterval.Month, -1 * (obdobi_id - 1), Now), Now, tatoEntita.PRAJM)
            Case modGrafy.GRAFY_KLIENT.ZAKLADNI_FAKULTATIVNI
                vysledek = String.Format("Úkony klienta: {2} - {0:MMMM yyyy} do {1:MMMM yyyy}", DateAdd(DateInterval.Month, -1 * (obdobi_id - 1), Now), Now, tatoEntita.PRAJM)
            Case modGrafy.GRAFY_KLIENT.OBEDY
                vysledek = String.Format("Vydané obědy klienta: {2} - {0:MMMM yyyy} do {1:MMMM yyyy}", DateAdd(DateInterval.Month, -1 * (obdobi_id - 1), Now), Now, tatoEntita.PRAJM)
            ' For a chart value not listed above, the caption is empty, but the export still runs
            ' with it.
            Case Else
                vysledek = ""
        End Select

        Return vysledek

    End Function

    ''' <summary>
    ''' Only a right click opens the export menu, placed at the clicked point inside the chart.
    ''' Other buttons are ignored.
    ''' </summary>
    Private Sub chrMain_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chrMain.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            conGrafy.Show(chrMain, e.Location)
        End If
    End Sub

    Private Sub ExportovatDoPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportovatDoPDFToolStripMenuItem.Click
        ' The caption is computed at click time, so it always matches the chart and period
        ' selected at the moment of export.
        GrafExportovatDoPDF(chrMain, GetGrafExportText)
    End Sub

    Private Sub ExportovatDoWorduToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportovatDoWorduToolStripMenuItem.Click
        GrafExportovatDoWordu(chrMain, GetGrafExportText)
    End Sub

    Private Sub ExportovatDoPNGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportovatDoPNGToolStripMenuItem.Click
        GrafExportovatDoPNG(chrMain, GetGrafExportText)
    End Sub

    ''' <summary>
    ''' Loads the client's plans between BeginInitDXGrid and EndInitDXGrid, which must stay paired
    ''' around the load and the column setup.
    ''' </summary>
    Private Sub NactiIPP()
        Dim result As System.Data.Linq.ISingleResult(Of SpSeznamIPPKlientaResult)

        BeginInitDXGrid(grdIPP)

        result = myContext.SpSeznamIPPKlienta(tatoEntita.ID)
        NatahniDataDXGrid(grdIPP, result, myUserSettings)

        ' The caption is set before CreateGridColumnZamek3 configures the lock column, and before
        ' BestFitColumns so widths account for the new content.
        grdIPPView.Columns("ZAMEK").Caption = "Uzamknuto"
        CreateGridColumnZamek3(grdIPPView, "ZAMEK")
        grdIPPView.BestFitColumns()

        ' Format conditions are cleared first because this method runs again after every deletion;
        ' without the clear, the silver rule for locked rows would be added again on each reload.
        grdIPPView.FormatConditions.Clear()
        VytvorFormatCondition(grdIPPView, "[ZAMEK] == True", "", FontStyle.Regular, Color.Silver)

        ' The saved layout is applied last, so the user's stored widths and order override the
        ' best-fit sizing done above.
        LoadLayout(grdIPPView, TypAgendy.Klienti_IPP)

        EndInitDXGrid(grdIPP)

    End Sub

    Private Sub btnNovyPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNovyPlan.Click
        ' The client is saved first so the new plan refers to a persisted client ID. A new plan is
        ' opened with ID 0 plus Klient, whereas existing plans are opened by their ID alone.
        If SaveData(False) Then
            Dim frmIPP As New frmIPP2()
            frmIPP.Klient = tatoEntita.ID
            frmIPP.ID = 0
            frmIPP.Show()
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused plan inside a context from GetAnotherContext rather than the form's
    ''' myContext.
    ''' </summary>
    Private Sub btnKopirovatPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKopirovatPlan.Click
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdIPPView, "ID")
            If vizId > 0 Then
                Dim context As DDataContext = GetAnotherContext()
                Dim vizitka As Revize = FindByID(Of Revize)(vizId, context)
                ' VytvorKopii returns the ID of the copy; a negative value means no copy was made,
                ' and then no form opens.
                Dim vysledek As Integer = vizitka.VytvorKopii(context)
                If vysledek >= 0 Then
                    Dim frmIPP As New frmIPP2()
                    frmIPP.ID = vysledek
                    frmIPP.Show()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the focused plan for editing; a focused ID of 0 or less does nothing.
    ''' </summary>
    Private Sub grdIPPView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdIPPView.DoubleClick
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdIPPView, "ID")
            If vizId > 0 Then
                Dim frmViz As New frmIPP2()
                frmViz.ID = vizId
                frmViz.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The plan is loaded before the confirmation prompt, and nothing is marked for deletion unless
    ''' the answer is Yes.
    ''' </summary>
    Private Sub btnOdstraninPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOdstraninPlan.Click
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdIPPView, "ID")
            If vizId > 0 Then
                Dim context As DDataContext = GetAnotherContext()
                Dim vizitka As Revize = FindByID(Of Revize)(vizId, context)
                Message = DotazovaciHlaseni("Opravdu chcete tento IPP odstranit?")
                If Message = MsgBoxResult.Yes Then
                    context.Revizes.DeleteOnSubmit(vizitka)
                    ' A failed SubmitChanges only shows the error text. The grid is reloaded in
                    ' both cases, so it reflects whatever the database now holds.
                    Try
                        context.SubmitChanges()
                    Catch ex As Exception
                        ChyboveHlaseni("IPP se nepodařilo odstranit." & ControlChars.NewLine & ex.Message)
                    End Try
                    NactiIPP()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the plan through an office template. This handler does not call SaveData first.
    ''' </summary>
    Private Sub btnTiskIPPOffice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTiskIPPOffice.Click
        Dim vizId As Integer = GetFocusedRowID(grdIPPView, "ID")
        If vizId >= 0 Then
            Dim vizSestaven As Object = GetFocusedRowValue(grdIPPView, "Sestavení")
            ' The "Sestavení" cell must hold a Date. That date selects the contract valid for the
            ' client on it; without such a contract no document is produced.
            If TypeOf vizSestaven Is Date Then
                Dim platnaSmlouvaId As Integer? = PlatnaSmlouvaKeDni(tatoEntita.ID, CDate(vizSestaven), myContext)
                If platnaSmlouvaId.HasValue Then
                    ' SingleOrDefault yields Nothing when the procedure returns no row. The list
                    ' of úkony comes from the valid contract, not from the plan.
                    Dim TiskIPP As SpPS9TiskRevizeResult = myContext.SpPS9TiskRevize(vizId).SingleOrDefault
                    Dim seznamUkonu As List(Of SpSeznamUkonuOOOResult) = myContext.SpSeznamUkonuOOO(platnaSmlouvaId).ToList()
                    ' With the OpenOffice setting on, ipp.ott is used when it exists, otherwise
                    ' ipp.stw; with the setting off, ipp.dot is used. All three paths receive the
                    ' same data and never ask for a template.
                    If myUserSettings.kancelarskyBalikOOO Then
                        'generovani ODT
                        If FileExists(Path.Combine(myUserSettings.cestaksablonam, "ipp.ott")) Then
                            'odt šablona existuje
                            GenerujDokumentOO(clsKonfiguraceUser.AskForTemplateEnum.AFTNever, Path.Combine(myUserSettings.cestaksablonam, "ipp.ott"), TiskIPP, seznamUkonu)
                        Else
                            'resime stw
                            GenerujDokumentOO(clsKonfiguraceUser.AskForTemplateEnum.AFTNever, Path.Combine(myUserSettings.cestaksablonam, "ipp.stw"), TiskIPP, seznamUkonu)
                        End If
                    Else
                        GenerujDokumentWord(clsKonfiguraceUser.AskForTemplateEnum.AFTNever, Path.Combine(myUserSettings.cestaksablonam, "ipp.dot"), TiskIPP, seznamUkonu)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnTiskIPP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTiskIPP.Click
        Dim vizId As Integer = GetFocusedRowID(grdIPPView, "ID")
        ' Shows the built-in report instead of an office document. The plan ID is passed inside
        ' the stored-procedure call string, and ReportDD is reset to Nothing afterwards.
        If vizId > 0 Then
            If SaveData(False) Then
                ZobrazReport(New rptIPP(String.Format("Individuální plán péče - {0}", tatoEntita.PRAJM_TITUL)), String.Format("spps9TiskRevize {0}", vizId))
                ReportDD = Nothing
            End If
        End If
    End Sub

    Private Sub linkLabelUpravitSeznamCilu_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabelUpravitSeznamCilu.LinkClicked
        UpravOsobniCile()
    End Sub

    ''' <summary>
    ''' Rebuilds the menu on each click from VsechnyOsobniCile. Each item keeps its goal object in
    ''' Tag so the click handler can read its wording.
    ''' </summary>
    Private Sub linkLabelCasto_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLabelCasto.LinkClicked
        Dim mnu As New ContextMenuStrip
        Dim lbl As LinkLabel = DirectCast(sender, LinkLabel)
        For Each cil As OSOBNICILE In VsechnyOsobniCile
            Dim itm As New ToolStripMenuItem
            itm.Text = cil.NAZEV
            itm.Tag = cil
            mnu.Items.Add(itm)
            AddHandler itm.Click, AddressOf mnuOsobniCil_Click
        Next
        ' Passing x = lbl.Width and y = 0 opens the menu at the link label's top-right corner.
        mnu.Show(sender, lbl.Width, 0)

    End Sub

    Private Sub mnuOsobniCil_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim itm As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        ' Appends the chosen goal's ZNENI to OSCIL. In VB, Nothing = "" is True, so an unset OSCIL
        ' is treated as empty. For example, OSCIL "A" plus a goal "B" becomes "A", a newline, then
        ' "B".
        If tatoEntita.OSCIL = "" Then
            tatoEntita.OSCIL = DirectCast(itm.Tag, OSOBNICILE).ZNENI
        Else
            tatoEntita.OSCIL = tatoEntita.OSCIL & ControlChars.NewLine & DirectCast(itm.Tag, OSOBNICILE).ZNENI
        End If
    End Sub

    ''' <summary>
    ''' Finds the altitude in two steps: the address (street, city, postcode) is geocoded into a
    ''' position, and that position is then passed to the altitude lookup. NADMORSKA is written only
    ''' when both steps succeed.
    ''' </summary>
    Private Sub btnVyska_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVyska.Click
        Dim adr As New clsAdresa(tatoEntita.ULICE, tatoEntita.MESTO, tatoEntita.PSC)
        Dim finder As New clsAdresaCoordinates
        Dim pos As clsPoloha = finder.GetCoordinates(adr)
        If pos Is Nothing Then
            ' A failed geocode tells the user to correct the address; a failed altitude lookup
            ' after a found address tells them to try later.
            ChyboveHlaseni("Adresa nebyla nalezena. Upravte bydliště na kartě klienta.")
        Else
            Dim tyc As New clsAdresaAltitude
            Dim alte As clsPoloha = tyc.GetAltitude(pos)
            If Not alte Is Nothing Then
                tatoEntita.NADMORSKA = alte.Alt
            Else
                InformacniHlaseni("Adresa byla nalezena, ale nebyla určena nadmořská výška. Zkute to, prosím, později.")
            End If
        End If
    End Sub

    Private Sub lnkSeznam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSeznam.LinkClicked
        ' Only street and city are sent, URL-encoded by urlencode20. Process.Start opens the
        ' resulting map-search URL in the default browser.
        Dim adresa As String = String.Format("{0}, {1}", tatoEntita.ULICE, tatoEntita.MESTO)
        Process.Start(String.Format("http://www.mapy.cz/#mm=ZTtTcP@sa=s@st=s@ssq={0}", modul.urlencode20(adresa)))
    End Sub

    Private Sub lnkGoogle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGoogle.LinkClicked
        Dim adresa As String = String.Format("{0}, {1}", tatoEntita.ULICE, tatoEntita.MESTO)
        Process.Start(String.Format("http://maps.google.com/maps?hl=cs&q={0}", modul.urlencode20(adresa)))

    End Sub


    ''' <summary>
    ''' Loads the client's documents with the same Begin/End pairing; no column setup is needed
    ''' here, so the saved layout is applied directly.
    ''' </summary>
    Private Sub NatahniDokumenty()
        Dim result As System.Data.Linq.ISingleResult(Of SpSeznamDokumentyKlientResult)
        BeginInitDXGrid(grdDokumenty)
        result = myContext.SpSeznamDokumentyKlient(tatoEntita.ID)
        NatahniDataDXGrid(grdDokumenty, result, myUserSettings)
        LoadLayout(grdDokumentyView, TypAgendy.Klienti_Dokumenty)
        EndInitDXGrid(grdDokumenty)
    End Sub

    Private Sub btnPridatDokument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPridatDokument.Click
        ' Same pattern as a new plan: ID 0 together with the client's ID.
        If SaveData(False) Then
            Dim vizitkaFrm As New frmDokumentyKlient
            vizitkaFrm.ID = 0
            vizitkaFrm.Klient = tatoEntita.ID
            vizitkaFrm.Show()
        End If
    End Sub

    Private Sub btnVlastnostiDokument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVlastnostiDokument.Click
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If vizId > 0 Then
                'nacitani existujici Vizitky
                Dim vizitkaFrm As New frmDokumentyKlient
                vizitkaFrm.ID = vizId
                vizitkaFrm.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also bound to double click on the grid. The document row is looked up through myContext, and
    ''' its ID, SOUBOR and S3 values are handed to DownloadDokument.
    ''' </summary>
    Private Sub btnOtevritDokument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOtevritDokument.Click, grdDokumentyView.DoubleClick
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If vizId > 0 Then
                Dim dok As DOKUMENTYKLIENT = Nothing
                dok = FindDokumentKlient(vizId, myContext)
                Dim downloadParam As New DownloadDokumentParam(dok.ID, dok.SOUBOR, dok.S3)
                Dim f As FileInfo = dokument.DownloadDokument(downloadParam)
                ' A returned file is opened with the application associated with its type; when no
                ' file is returned, nothing happens.
                If f IsNot Nothing Then
                    Process.Start(f.FullName)
                End If
            End If
        End If
    End Sub

    Private Sub btnOdstranitDokument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOdstranitDokument.Click
        If SaveData(False) Then
            Dim vizId As Integer = GetFocusedRowID(grdDokumentyView, "ID")
            If vizId > 0 Then
                If DotazovaciHlaseni("Opravdu chcete odstranit tento dokument?") = MsgBoxResult.Yes Then
                    Dim dok As DOKUMENTYKLIENT = Nothing
                    dok = FindDokumentKlient(vizId, myContext)
                    Dim deleteParam As New DeleteDokumentParam(dok.ID, dok.SOUBOR)
                    ' The stored file is removed first. The database row is deleted, saved and the
                    ' grid reloaded only when that removal reports True, so a failed removal
                    ' leaves the record listed.
                    Dim result As Boolean = dokument.DeleteDokument(deleteParam)
                    If result Then
                        myContext.DOKUMENTYKLIENTs.DeleteOnSubmit(dok)
                        SaveToDB(myContext)
                        NatahniDokumenty()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads events for the current user, this client and the selected filter. Three column names
    ''' go to NatahniDataDXGrid as an extra argument; ODBER_ID is still read from the focused row
    ''' later.
    ''' </summary>
    Private Sub NatahniUdalosti()
        Dim result As System.Data.Linq.ISingleResult(Of SpMsgUdalostiKlientResult)
        BeginInitDXGrid(grdUdalosti)
        result = myContext.SpMsgUdalostiKlient(RealUser, tatoEntita.ID, VybranyFiltrMsg)
        NatahniDataDXGrid(grdUdalosti, result, myUserSettings, New String() {"ODBER_ID", "ZAVAZNOST", "ORIGINATOR"})

        ' The read and star columns are fixed at 25 pixels, with the caption replaced by image 0
        ' or 1 centred in the header.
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

        ' Colours and the icon editors are set after the columns exist and before BestFitColumns,
        ' and the saved layout again comes last.
        NastavBarvickyUdalosti()
        CreateGridColumnSchrankaPrecteno(grdUdalostiView, "PRECTENO")
        CreateGridColumnSchrankaHvezdicka(grdUdalostiView, "HVEZDICKA")
        CreateGridColumnSchrankaZavaznost(grdUdalostiView, "ZáVažNost")

        grdUdalostiView.BestFitColumns()
        LoadLayout(grdUdalostiView, TypAgendy.Klienti_Udalosti)
        EndInitDXGrid(grdUdalosti)
    End Sub

    Private Sub cmbMsgFiltr_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMsgFiltr.SelectedValueChanged
        ' The IsInitializing check stops the grid from loading while the form is still filling its
        ' combos. The stored filter is reused by every later reload, such as the one after marking
        ' an event read.
        If Not IsInitializing Then
            VybranyFiltrMsg = CInt(cmbMsgFiltr.SelectedValue)
            NatahniUdalosti()
        End If
    End Sub

    Private Sub grdUdalostiView_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdUdalostiView.PopupMenuShowing
        ' Only a right click on a row shows the event menu; other menu areas keep the grid's
        ' default behaviour.
        If e.MenuType = GridMenuType.Row Then
            conUdalosti.Show(grdUdalosti, e.Point)
        End If
    End Sub

    Private Sub JakoPřečtenéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JakoPřečtenéToolStripMenuItem.Click
        OznacJakoPrecteny(True)
    End Sub

    Private Sub JakoNepřečtenéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JakoNepřečtenéToolStripMenuItem.Click
        OznacJakoPrecteny(False)
    End Sub

    Private Sub DůležitéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DůležitéToolStripMenuItem.Click
        OznacJakoDulezity(True)
    End Sub

    Private Sub NedůležitéToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NedůležitéToolStripMenuItem.Click
        OznacJakoDulezity(False)
    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopírovatToolStripMenuItem.Click
        KopirovatUdalost()
    End Sub

    Private Sub SmazatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmazatToolStripMenuItem.Click
        ' Reuses the delete button handler so that deleting from the menu and from the button
        ' behaves the same.
        btnMsgSmazat_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Read and star flags belong to the subscription row (ODBER_ID), not to the event ID. The
    ''' messenger is created on first use and kept for later calls.
    ''' </summary>
    Private Sub OznacJakoPrecteny(ByVal zobrazeno As Boolean)
        Dim odberId As Integer = GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberId > 0 Then
            If messenger Is Nothing Then messenger = New Messenger
            messenger.OdberPrecteno(odberId, zobrazeno)
            ' The reload refreshes the read icon, which comes from the stored procedure.
            NatahniUdalosti()
        End If
    End Sub

    Private Sub OznacJakoDulezity(ByVal dulezite As Boolean)
        Dim odberId As Integer = GetFocusedRowID(grdUdalostiView, "ODBER_ID")
        If odberId > 0 Then
            If messenger Is Nothing Then messenger = New Messenger
            messenger.OdberHvezdicka(odberId, dulezite)
            NatahniUdalosti()
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused event in a context from GetContext(True). A non-negative result is the
    ''' copy's ID, which opens in the editor flagged with JeKopie.
    ''' </summary>
    Private Sub KopirovatUdalost()
        Dim udalostId As Integer = GetFocusedRowID(grdUdalostiView, "ID")
        If udalostId >= 0 Then
            Dim context As DDataContext = GetContext(True)
            Dim udalost As MSG_UDALOST = FindByID(Of MSG_UDALOST)(udalostId, context)
            Dim vysledek As Integer = udalost.VytvorKopii(context)
            If vysledek >= 0 Then
                Dim frmUdalostEdit As New frmUdalostUser
                frmUdalostEdit.ID = vysledek
                frmUdalostEdit.JeKopie = True
                frmUdalostEdit.Show()
            End If
        End If
    End Sub

    Private Sub btnMsgNova_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMsgNova.Click
        If SaveData(False) Then
            Dim frmUdalostEdit As New frmUdalostUser
            frmUdalostEdit.ID = 0
            ' PridatInvolve links this client to the new event before the editor is shown.
            frmUdalostEdit.PridatInvolve(sender, tatoEntita)
            frmUdalostEdit.Show()
        End If
    End Sub

    ''' <summary>
    ''' Also bound to double click on the grid. The editor is opened first, then the subscription is
    ''' marked as read.
    ''' </summary>
    Private Sub btnMsgOtevrit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMsgOtevrit.Click, grdUdalostiView.DoubleClick
        If SaveData(False) Then
            Dim udalostId As Integer = GetFocusedRowID(grdUdalostiView, "ID")
            Dim odberId As Integer = GetFocusedRowID(grdUdalostiView, "ODBER_ID")

            If udalostId > 0 Then
                Dim frmUdalostEdit As New frmUdalostUser
                frmUdalostEdit.ID = udalostId
                frmUdalostEdit.Show()
                If messenger Is Nothing Then messenger = New Messenger
                messenger.OdberPrecteno(odberId, True)
            End If
        End If
    End Sub

    Private Sub btnMsgUdalosti_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMsgUdalosti.Click
        ' Opens the general events inbox; no client data is saved first.
        Dim msgFrm As New frmSchranka
        msgFrm.Show()
    End Sub


End Class
