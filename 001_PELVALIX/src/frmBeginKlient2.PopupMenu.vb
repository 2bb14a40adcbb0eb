' Builds the grid's right-click menu on the fly, choosing row-specific actions by the form's
' current Agenda and then appending a shared block of export, reset, cash-desk, layout and colour
' items. It runs only when the click hits a data row. It reads the focused or clicked row,
' resolves related records through mod9 lookups or direct queries on myContext, and stores in each
' item's Tag whatever that item's click handler needs. Items are created up front as locals,
' filled and added only by the branch that uses them, and most Click handlers are wired in one
' block after the agenda switch. The finished menu is shown at the hit point and disposed once it
' has closed.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmBeginKlient2
    Inherits Form

    ''' <summary>
    ''' Zobrazení kontextového menu
    ''' </summary>
    Private Sub grdTabulkaView_PopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs) Handles grdTabulkaView.PopupMenuShowing
        ' A fresh ContextMenuStrip is built for every popup. Its Dispose is queued with
        ' BeginInvoke from the Closed event, so the closing sequence and any item click it
        ' triggers finish before the menu and its items are torn down.
        Dim mnu As New ContextMenuStrip
        AddHandler mnu.Closed, Sub(s, a) Me.BeginInvoke(New MethodInvoker(AddressOf mnu.Dispose))

        ' Every candidate item is instantiated on each popup, even when the current agenda never
        ' adds it. Text, Image, Tag and Enabled are set only inside the branch that shows the
        ' item, so elsewhere an item keeps its default empty state.
        Dim mnuExcel As New ToolStripMenuItem
        Dim mnuExcelVybrane As New ToolStripMenuItem
        Dim mnuHtml As New ToolStripMenuItem
        Dim mnuHtmlVybrane As ToolStripMenuItem = New ToolStripMenuItem
        Dim mnuOds As New ToolStripMenuItem
        Dim mnuOdsVybrane As New ToolStripMenuItem
        Dim mnuJson As New ToolStripMenuItem
        Dim mnuJsonVybrane As New ToolStripMenuItem
        Dim mnuXml As New ToolStripMenuItem
        Dim mnuXmlVybrane As New ToolStripMenuItem
        Dim mnuCsv As New ToolStripMenuItem
        Dim mnuCsvVybrane As New ToolStripMenuItem

        Dim mnuVynulovat As New ToolStripMenuItem

        Dim mnuSouvisejiciPredpisUkony As New ToolStripMenuItem
        Dim mnuSouvisejiciUhradaUkony As New ToolStripMenuItem
        Dim mnuSouvisejiciPredpisStravne As New ToolStripMenuItem
        Dim mnuSouvisejiciUhradaStravne As New ToolStripMenuItem

        Dim mnuImportFormatuABO As New ToolStripMenuItem
        Dim mnuExportFormatuABO As New ToolStripMenuItem

        Dim mnuZobrazKlienta As New ToolStripMenuItem
        Dim mnuZobrazSmlouvu As New ToolStripMenuItem
        Dim mnuZobrazSmlouva As New ToolStripMenuItem
        Dim mnuZobrazUkon As New ToolStripMenuItem

        Dim mnuZavazkyAPohledavky As New ToolStripMenuItem
        Dim mnuUhradaOznacenym As New ToolStripMenuItem
        Dim mnuPregenerovatVsechny As New ToolStripMenuItem

        Dim mnuKopieRevize As New ToolStripMenuItem
        Dim mnuZamkyIPP As New ToolStripMenuItem

        Dim mnuOdemknoutCelyMesic As New ToolStripMenuItem
        Dim mnuZamknoutCelyMesic As New ToolStripMenuItem

        Dim mnuZobrazKalendar As New ToolStripMenuItem
        Dim mnuVratit As New ToolStripMenuItem
        Dim mnuVlastnostiDokumentu As New ToolStripMenuItem

        Dim mnuZmenitCisloDokladu As New ToolStripMenuItem
        Dim mnuSmazatCisloDokladu As New ToolStripMenuItem

        Dim mnuOznacitDoklad As New ToolStripMenuItem
        Dim mnuOdznacitDoklad As New ToolStripMenuItem
        Dim mnuFakturyExportPDF As New ToolStripMenuItem

        Dim mnuZmenaHesla As New ToolStripMenuItem

        Dim mnuKopirovatSmenu As New ToolStripMenuItem
        Dim mnuKopirovatSmenuOznacene As New ToolStripMenuItem
        Dim mnuKopirovatSmenuOznaceneDny As New ToolStripMenuItem
        Dim mnuKopirovatSmenuPracovnici As New ToolStripMenuItem
        Dim mnuKartaPracovnika As New ToolStripMenuItem
        Dim mnuZamky As New ToolStripMenuItem

        Dim mnuKopirovatKontrolu As New ToolStripMenuItem
        Dim mnuOznacitVyresene As New ToolStripMenuItem
        Dim mnuOdznacitVyresene As New ToolStripMenuItem

        Dim mnuZobrazPeci As New ToolStripMenuItem

        Dim mnuZamknoutZa As New ToolStripMenuItem
        Dim mnuOdemknoutZa As New ToolStripMenuItem
        Dim mnuZamknoutOznacene As New ToolStripMenuItem
        Dim mnuOdemknoutOznacene As New ToolStripMenuItem

        ' Only a hit on a data row builds and shows this menu. Other grid menu types, such as
        ' column headers or footers, skip the whole block and leave the event arguments untouched.
        If e.MenuType = GridMenuType.Row Then

            Select Case Agenda
                Case TypAgendy.PlanKlienti

                    ' In the client plan agenda the filter is a PlanKlientiFiltr, and its DatumOd
                    ' is treated as day 1 of the plan columns.
                    Dim klf As PlanKlientiFiltr = Me.Filtr
                    Dim strFieldName As String = e.HitInfo.Column.FieldName

                    ' Only the display columns of the day grid qualify: the name must start with
                    ' "DEN", one digit, an underscore, a word part and "_TEXT". Any other column
                    ' adds nothing in this agenda.
                    Dim regexDen As System.Text.RegularExpressions.Regex = New Text.RegularExpressions.Regex("^DEN\d_\w+_TEXT")
                    If regexDen.IsMatch(strFieldName) Then

                        ' Worked example for the column "DEN3_A_TEXT": "\d+" takes the first
                        ' digits, so den = 3. Greedy "_\w+_" backtracks to "_A_", and removing the
                        ' underscores leaves smena = "A".
                        Dim den As Integer = CInt(New System.Text.RegularExpressions.Regex("\d+").Match(strFieldName).Value)
                        Dim smena As String = New System.Text.RegularExpressions.Regex("_\w+_").Match(strFieldName).Value
                        smena = Replace(smena, "_", "")

                        ' The day number is one-based, so den = 3 gives DatumOd plus 2 days. The
                        ' date then goes through PosledniSekundaDen before it is compared with the
                        ' shift day in the queries below.
                        Dim datum As Date = DateAdd(DateInterval.Day, den - 1, klf.DatumOd)
                        PosledniSekundaDen(datum)

                        ' The marker is read from the sibling column without "_TEXT" (for example
                        ' "DEN3_A") on the row under the cursor. The client ID below is taken from
                        ' the focused row instead.
                        Dim Hodnota = grdTabulkaView.GetRowCellValue(e.HitInfo.RowHandle, $"DEN{den}_{smena}")

                        Dim idKlient As Integer = modDevExpress.GetFocusedRowID(grdTabulkaView, "ID")

                        ' A missing or empty marker cell skips all shift items, so only the
                        ' separator is added for it.
                        If Not Hodnota Is Nothing AndAlso Not String.IsNullOrEmpty(Hodnota.ToString) Then

                            ' Lists every shift whose day equals the computed date, joined to its
                            ' worker and ordered by start time, then by worker name. The "R"
                            ' branch uses this list, and so does the "Otevřít směnu" submenu for
                            ' every non-empty marker.
                            Dim cmb = (From od In myContext.ODPRACs Join pr In myContext.PRACOVNIKs On od.PRACOVNIK Equals pr.ID
                                       Where od.DENOD = datum
                                       Order By od.DATUMOD, pr.PRAJM
                                       Select New With {od.ID, pr.PRAJM, od.DATUMOD, od.DATUMDO}).ToList

                            ' The marker decides which "add" actions appear. "R" offers all shifts
                            ' of the day, "Y" offers only the shifts not yet linked to this
                            ' client, and "G" adds nothing of its own, only the shared open-shift
                            ' submenu below.
                            Select Case Hodnota

                                Case "R"

                                    ' The "add to shift" parent is created only when at least one
                                    ' shift exists. The "create new shift" item is added in both
                                    ' branches regardless.
                                    If cmb.Count > 0 Then
                                        Dim tsiPridatSmenu As New ToolStripMenuItem
                                        tsiPridatSmenu.Image = My.Resources.novy16x16
                                        tsiPridatSmenu.Text = "Přidat klienta do směny"

                                        For Each z In cmb
                                            Dim mnu2 As New ToolStripMenuItem
                                            mnu2.Image = My.Resources.pracovnik16x16
                                            mnu2.Text = $"{z.PRAJM} ({z.DATUMOD:HH:mm}-{z.DATUMDO:HH:mm})"
                                            ' The Tag is an Object array of the shift ID and the
                                            ' shift code parsed from the column name.
                                            ' mnuPlanKlientiPridatDoSmeny_Click receives it in
                                            ' that order.
                                            mnu2.Tag = {z.ID, smena}
                                            AddHandler mnu2.Click, AddressOf mnuPlanKlientiPridatDoSmeny_Click
                                            tsiPridatSmenu.DropDownItems.Add(mnu2)
                                        Next
                                        mnu.Items.Add(tsiPridatSmenu)
                                    End If

                                    Dim mnu3 As New ToolStripMenuItem
                                    mnu3.Image = My.Resources.smeny16x16
                                    mnu3.Text = "Vytvořit novou směnu"
                                    ' Creating a new shift needs only the day, so the Tag carries
                                    ' the computed date rather than an ID.
                                    mnu3.Tag = datum
                                    AddHandler mnu3.Click, AddressOf mnuPlanKlientiPridatSmenu_Click
                                    mnu.Items.Add(mnu3)

                                Case "Y"

                                    ' Unlike cmb, this query drops every shift already present in
                                    ' ODPRAC_KLIENTs for this client, removes duplicates, and then
                                    ' sorts by start time and worker name.
                                    Dim cmb2 = (From od In myContext.ODPRACs Join pr In myContext.PRACOVNIKs On od.PRACOVNIK Equals pr.ID
                                                Where od.DENOD = datum And Not myContext.ODPRAC_KLIENTs.Where(Function(k) k.KLIENT = idKlient).Select(Function(k) k.ODPRAC).Contains(od.ID)
                                                Select New With {od.ID, pr.PRAJM, od.DATUMOD, od.DATUMDO} Distinct).OrderBy(Function(s) s.DATUMOD).ThenBy(Function(s) s.PRAJM).ToList

                                    If cmb2.Count > 0 Then
                                        Dim tsiPridatSmenu As New ToolStripMenuItem
                                        tsiPridatSmenu.Image = My.Resources.novy16x16
                                        tsiPridatSmenu.Text = "Přidat klienta do směny"

                                        For Each z In cmb2
                                            Dim mnu2 As New ToolStripMenuItem
                                            mnu2.Image = My.Resources.pracovnik16x16
                                            mnu2.Text = $"{z.PRAJM} ({z.DATUMOD:HH:mm}-{z.DATUMDO:HH:mm})"
                                            mnu2.Tag = {z.ID, smena}
                                            AddHandler mnu2.Click, AddressOf mnuPlanKlientiPridatDoSmeny_Click
                                            tsiPridatSmenu.DropDownItems.Add(mnu2)
                                        Next
                                        mnu.Items.Add(tsiPridatSmenu)
                                    End If

                                    Dim mnu3 As New ToolStripMenuItem
                                    mnu3.Image = My.Resources.smeny16x16
                                    mnu3.Text = "Vytvořit novou směnu"
                                    mnu3.Tag = datum
                                    AddHandler mnu3.Click, AddressOf mnuPlanKlientiPridatSmenu_Click
                                    mnu.Items.Add(mnu3)

                                Case "G"

                            End Select

                            ' The open-shift parent stays visible but disabled when the day has no
                            ' shifts. Each child carries the shift ID as an Integer for
                            ' mnuPlanKlientiOtevritSmenu_Click.
                            Dim mnuOtevrit As New ToolStripMenuItem
                            mnuOtevrit.Image = My.Resources.open16x16
                            mnuOtevrit.Text = "Otevřít směnu"
                            mnuOtevrit.Enabled = cmb.Count > 0
                            mnu.Items.Add(mnuOtevrit)

                            If cmb.Count > 0 Then
                                For Each s In cmb

                                    Dim mnu2 As New ToolStripMenuItem
                                    mnu2.Image = My.Resources.smeny16x16
                                    mnu2.Text = $"{s.PRAJM} ({s.DATUMOD:HH:mm}-{s.DATUMDO:HH:mm})"
                                    mnu2.Tag = s.ID
                                    AddHandler mnu2.Click, AddressOf mnuPlanKlientiOtevritSmenu_Click
                                    mnuOtevrit.DropDownItems.Add(mnu2)

                                Next
                            End If

                        End If

                        ' A separator follows any DEN cell, empty or not, so the shared export
                        ' block below always starts on its own group.
                        mnu.Items.Add(New ToolStripSeparator)

                    End If

                Case TypAgendy.Smeny

                    mnuKartaPracovnika.Image = My.Resources.pracovnik16x16
                    mnuKartaPracovnika.Text = "Otevřít kartu pracovníka"
                    ' The worker card opens for the worker of the focused row. The ID comes from
                    ' the PRACOVNIK_ID column, not from the shift's own ID.
                    mnuKartaPracovnika.Tag = modDevExpress.GetFocusedRowID(grdTabulkaView, "PRACOVNIK_ID")

                    mnu.Items.Add(mnuKartaPracovnika)

                    ' The start dates of the rows chosen by SeznamPole are cut to their date part,
                    ' so only the calendar day of each shift counts in the checks below.
                    Dim vybrane As Object() = modDevExpress.SeznamPole(grdTabulkaView, "DatumOd", MetodaVyberuEnum.ZvoleneNeboVsechny)
                    Dim DatumOd As Date() = vybrane.Select(Function(f) CDate(f).Date).ToArray

                    mnuKopirovatSmenu.Image = My.Resources.copy16x16
                    mnuKopirovatSmenu.Text = "Kopírovat směnu"

                    mnu.Items.Add(mnuKopirovatSmenu)

                    ' Copying marked shifts is enabled only when every chosen row starts on one
                    ' calendar day. For example, shifts at 08:00 and 14:00 on the same day give
                    ' one distinct date and enable the item, while shifts on two days give two
                    ' dates and disable it.
                    mnuKopirovatSmenuOznacene.Enabled = DatumOd.Distinct.Count = 1
                    mnuKopirovatSmenuOznacene.Image = My.Resources.copy16x16
                    mnuKopirovatSmenuOznacene.Text = $"Kopírovat OZNAČENÉ směny ({vybrane.Count})"

                    mnu.Items.Add(mnuKopirovatSmenuOznacene)

                    mnuKopirovatSmenuOznaceneDny.Enabled = DatumOd.Distinct.Count = 1
                    mnuKopirovatSmenuOznaceneDny.Image = My.Resources.copy16x16
                    mnuKopirovatSmenuOznaceneDny.Text = $"Kopírovat OZNAČENÉ směny ({vybrane.Count}) do více dnů"

                    mnu.Items.Add(mnuKopirovatSmenuOznaceneDny)

                    mnuKopirovatSmenuPracovnici.Image = My.Resources.copy16x16
                    mnuKopirovatSmenuPracovnici.Text = $"Kopírovat OZNAČENÉ směny ({vybrane.Count}) pracovníkům"

                    mnu.Items.Add(mnuKopirovatSmenuPracovnici)

                    mnuZamky.Image = My.Resources.zamek16x16
                    mnuZamky.Text = "Otevřít agendu zámků"

                    mnu.Items.Add(mnuZamky)

                    mnu.Items.Add(New ToolStripSeparator)

                Case TypAgendy.Uzivatele

                    ' For users the Tag and the label both use the ID_NAZEV text of the focused
                    ' row, and mnuZmenaHesla_Click gets that text.
                    Dim vp As String = CStr(GetFocusedRowValue(grdTabulkaView, "ID_NAZEV"))

                    mnuZmenaHesla.Image = My.Resources.zmenahesla16x16
                    mnuZmenaHesla.Text = $"Změnit heslo uživatele {vp}"
                    mnuZmenaHesla.Tag = vp
                    mnu.Items.Add(mnuZmenaHesla)

                Case TypAgendy.IPP

                    ' The grid row only holds the ID, so the full Revize record is loaded to reach
                    ' its client references. The client item gets KLIENTKLIENT, and the contract
                    ' item gets the KLIENT value.
                    Dim vp As Revize = mod9.FindByID(Of Revize)(DirectCast(grdTabulkaView.GetFocusedRow, SpSeznamIPPResult).ID, Me.myContext)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    mnuZobrazKlienta.Tag = vp.KLIENTKLIENT
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = vp.KLIENT
                    mnu.Items.Add(mnuZobrazSmlouvu)

                    mnuKopieRevize.Image = My.Resources.copy16x16
                    mnuKopieRevize.Text = "Vytvořit kopii plánu..."
                    mnuKopieRevize.Tag = vp.ID
                    ' Unlike most items, the IPP copy and lock items have their handlers attached
                    ' here, so only this branch wires them.
                    AddHandler mnuKopieRevize.Click, AddressOf mnuIPPKopie_Click
                    mnu.Items.Add(mnuKopieRevize)

                    mnuZamkyIPP.Image = My.Resources.zamek16x16
                    mnuZamkyIPP.Text = "Otevřít agendu zámků"
                    AddHandler mnuZamkyIPP.Click, AddressOf mnuZamkyIPP_Click
                    mnu.Items.Add(mnuZamkyIPP)

                    mnu.Items.Add(New ToolStripSeparator)

                Case TypAgendy.Dokumenty

                    mnuVlastnostiDokumentu.Text = "&Vlastnosti dokumentu..."
                    ' The Tag holds the whole focused result row, and mnuDokumentyVlastnosti_Click
                    ' works from that object rather than from an ID.
                    mnuVlastnostiDokumentu.Tag = DirectCast(grdTabulkaView.GetFocusedRow, SpSeznamDokumentuResult)
                    mnuVlastnostiDokumentu.Image = My.Resources.open16x16
                    mnu.Items.Add(mnuVlastnostiDokumentu)

                    mnu.Items.Add(New ToolStripSeparator)

                    AddHandler mnuVlastnostiDokumentu.Click, AddressOf mnuDokumentyVlastnosti_Click

                Case TypAgendy.Zapujcky

                    mnuVratit.Text = "&Vrátit zboží do skladu"
                    ' The return item passes the grid view that raised the event, so its handler
                    ' can read the current rows itself.
                    mnuVratit.Tag = sender
                    mnu.Items.Add(mnuVratit)
                    mnu.Items.Add(New ToolStripSeparator)

                    AddHandler mnuVratit.Click, AddressOf mnuVratit_Click

                Case TypAgendy.KSS

                    ' A KSS card is loaded by the row ID to reach its client. The copy item below
                    ' carries only that same row ID.
                    Dim vp As KSS = mod9.FindByID(Of KSS)(DirectCast(grdTabulkaView.GetFocusedRow, SpSeznamKSSResult).ID, Me.myContext)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    mnuZobrazKlienta.Tag = vp.KLIENTKLIENT
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = vp.KLIENT
                    mnu.Items.Add(mnuZobrazSmlouvu)

                    mnu.Items.Add(New ToolStripSeparator)

                    Dim mnuKopieKSS As New ToolStripMenuItem

                    mnuKopieKSS.Image = My.Resources.organizatortras16x16
                    mnuKopieKSS.Text = "Kopírovat kartu..."
                    mnuKopieKSS.Tag = DirectCast(grdTabulkaView.GetFocusedRow, SpSeznamKSSResult).ID

                    mnu.Items.Add(mnuKopieKSS)
                    mnu.Items.Add(New ToolStripSeparator)

                    AddHandler mnuKopieKSS.Click, AddressOf mnuKssKopirovat_Click

                Case TypAgendy.TestySobestacnosti

                    ' Self-sufficiency tests use a dedicated lookup, but they fill the client and
                    ' contract items the same way as IPP and KSS.
                    Dim vp As TEST_KLIENT = mod9.FindTestSobestacnosti(DirectCast(grdTabulkaView.GetFocusedRow, SpSeznamTestySobestacnostiResult).ID, Me.myContext)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    mnuZobrazKlienta.Tag = vp.KLIENTKLIENT
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = vp.KLIENT
                    mnu.Items.Add(mnuZobrazSmlouvu)

                    mnu.Items.Add(New ToolStripSeparator)

                Case TypAgendy.Pece2023

                    Dim radek = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginPece2014Result)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    ' In the care agenda the row ID is a client ID. FindKlient turns it into the
                    ' client for the card item, and the contract item gets the raw ID.
                    mnuZobrazKlienta.Tag = mod9.FindKlient(radek.ID, Me.myContext)
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = radek.ID
                    mnu.Items.Add(mnuZobrazSmlouvu)

                    mnu.Items.Add(New ToolStripSeparator)

                    mnuZobrazPeci.Image = My.Resources.pece16x16
                    mnuZobrazPeci.Text = "Zobrazit péči nad 80 hodin"
                    ' The over-80-hours view appears only when the filter month is on or after the
                    ' cut-off literal. The payment agendas apply the same check further down.
                    If CType(Me.Filtr, PeceFiltr).Mesic >= #1/1/2023# Then mnu.Items.Add(mnuZobrazPeci)

                    ' Regenerating all records is offered only when the care filter is narrowed to
                    ' one client.
                    If CType(Me.Filtr, PeceFiltr).KLIENT.HasValue Then

                        mnuPregenerovatVsechny.Text = "Přegenerovat všechny záznamy"
                        mnu.Items.Add(mnuPregenerovatVsechny)

                        mnu.Items.Add(New ToolStripSeparator)

                    End If

                    ' The whole-month lock actions need the ZamkyPece right. The month runs from
                    ' the filter's Mesic to mod9.Posledniho of it.
                    Dim uzivatelOprava As Boolean = modul.JePravo(PravaEnum.ZamkyPece, "")

                    If uzivatelOprava Then

                        ' The locked and unlocked checks are independent. If both are true for the
                        ' month, both the unlock and the lock items appear together.
                        Dim uzamceno As Boolean = modCtecky.IsLockedInterval(CType(Me.Filtr, PeceFiltr).Mesic, mod9.Posledniho(CType(Me.Filtr, PeceFiltr).Mesic), myContext)

                        If uzamceno Then
                            mnuOdemknoutCelyMesic.Image = My.Resources.zamek16x16
                            mnuOdemknoutCelyMesic.Text = $"Odemknout {CType(Me.Filtr, PeceFiltr).Mesic:MMMM yyyy}"
                            mnu.Items.Add(mnuOdemknoutCelyMesic)
                        End If

                        Dim odemceno As Boolean = modCtecky.IsUnlockedInterval(CType(Me.Filtr, PeceFiltr).Mesic, mod9.Posledniho(CType(Me.Filtr, PeceFiltr).Mesic), myContext)

                        If odemceno Then
                            mnuZamknoutCelyMesic.Image = My.Resources.zamek16x16
                            mnuZamknoutCelyMesic.Text = $"Zamknout {CType(Me.Filtr, PeceFiltr).Mesic:MMMM yyyy}"
                            mnu.Items.Add(mnuZamknoutCelyMesic)
                        End If

                    End If

                    ' Zamknout a odemknout klienta za daný měsíc

                    Dim vp As Integer = modDevExpress.GetFocusedRowID(grdTabulkaView, "ID")
                    ' The PRAJM value of the focused row is used only in the labels of the
                    ' per-client lock items.
                    Dim vp2 As String = GetFocusedRowValue(grdTabulkaView, "PRAJM").ToString

                    ' Per-client lock state is checked over the same month interval. As with the
                    ' whole month, each direction is offered on its own test.
                    Dim klientÚzamčen As Boolean = modCtecky.IsLockedKlientInterval(vp, CType(Me.Filtr, PeceFiltr).Mesic, mod9.Posledniho(CType(Me.Filtr, PeceFiltr).Mesic), myContext)

                    If klientÚzamčen Then

                        mnuOdemknoutZa.Image = My.Resources.lock_green16x16
                        mnuOdemknoutZa.Text = $"Odemknout klienta {vp2} za měsíc {CType(Me.Filtr, PeceFiltr).Mesic:MMMM yyyy}"

                        mnu.Items.Add(mnuOdemknoutZa)

                    End If

                    Dim klientOdemčen As Boolean = modCtecky.IsUnlockedKlientInterval(vp, CType(Me.Filtr, PeceFiltr).Mesic, mod9.Posledniho(CType(Me.Filtr, PeceFiltr).Mesic), myContext)

                    If klientOdemčen Then

                        mnuZamknoutZa.Image = My.Resources.lock_red16x16
                        mnuZamknoutZa.Text = $"Zamknout klienta {vp2} za měsíc {CType(Me.Filtr, PeceFiltr).Mesic:MMMM yyyy}"

                        mnu.Items.Add(mnuZamknoutZa)

                    End If

                    mnuZamknoutOznacene.Image = My.Resources.lock_red16x16
                    mnuZamknoutOznacene.Text = "Zamknout klienty (označené)"

                    mnu.Items.Add(mnuZamknoutOznacene)

                    mnuOdemknoutOznacene.Image = My.Resources.lock_green16x16
                    mnuOdemknoutOznacene.Text = "Odemknout klienty (označené)"

                    mnu.Items.Add(mnuOdemknoutOznacene)

                    ' Without the ZamkyKlient right, the per-client and marked-client lock items
                    ' stay visible but disabled.
                    If Not modul.JePravo(PravaEnum.ZamkyKlient, "") Then
                        mnuOdemknoutZa.Enabled = False
                        mnuZamknoutZa.Enabled = False
                        mnuZamknoutOznacene.Enabled = False
                        mnuOdemknoutOznacene.Enabled = False
                    End If

                ' The four payment agendas share one branch. Their grid rows have different result
                ' types, so the focused row is cast to the type that matches the current Agenda.
                Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"

                    ' Exactly one of these four lines runs, because Agenda is one of the four
                    ' values that led into this case. The client is then looked up again for the
                    ' calendar item.
                    If Agenda = TypAgendy.Platba_Klasicky Then mnuZobrazKlienta.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginPlatbaResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny Then mnuZobrazKlienta.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny_Dopredu Then mnuZobrazKlienta.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then mnuZobrazKlienta.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult).ID, Me.myContext)

                    mnuZobrazKalendar.Image = My.Resources.plachta16x16
                    mnuZobrazKalendar.Text = "Otevřít kalendář"

                    If Agenda = TypAgendy.Platba_Klasicky Then mnuZobrazKalendar.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginPlatbaResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny Then mnuZobrazKalendar.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny_Dopredu Then mnuZobrazKalendar.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult).ID, Me.myContext)
                    If Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then mnuZobrazKalendar.Tag = mod9.FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult).ID, Me.myContext)

                    mnuZobrazPeci.Image = My.Resources.pece16x16
                    mnuZobrazPeci.Text = "Zobrazit péči nad 80 hodin"

                    mnuZavazkyAPohledavky.Image = My.Resources.prachy16x16
                    mnuZavazkyAPohledavky.Text = "Zobrazit závazky a pohledávky"
                    ' Debts and receivables reuse the resolved client object. The contract item
                    ' below takes that client's ID, so both depend on the lookup having returned a
                    ' client.
                    mnuZavazkyAPohledavky.Tag = mnuZobrazKlienta.Tag

                    mnuImportFormatuABO.Image = My.Resources.autoupdate16x16
                    mnuImportFormatuABO.Text = "Import plateb z formátu ABO"

                    mnuExportFormatuABO.Image = My.Resources.autoupdate_zluta16x16
                    mnuExportFormatuABO.Text = "Export inkas do formátu ABO (označeným)"

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = CType(mnuZobrazKlienta.Tag, KLIENT).ID

                    mnu.Items.Add(mnuZobrazKlienta)
                    mnu.Items.Add(mnuZobrazSmlouvu)
                    mnu.Items.Add(mnuZobrazKalendar)
                    If CType(Me.Filtr, PlatbaFiltr).Mesic >= #1/1/2023# Then mnu.Items.Add(mnuZobrazPeci)

                    mnu.Items.Add(New ToolStripSeparator)

                    mnu.Items.Add(mnuZavazkyAPohledavky)

                    mnu.Items.Add(New ToolStripSeparator)

                    mnu.Items.Add(mnuImportFormatuABO)
                    mnu.Items.Add(mnuExportFormatuABO)

                    mnu.Items.Add(New ToolStripSeparator)

                    ' The filter month and client ID key both the document-number series and the
                    ' document lookups below.
                    Dim mesic As Date = CType(Me.Filtr, PlatbaFiltr).Mesic
                    Dim idKlient As Integer = CType(mnuZobrazKlienta.Tag, KLIENT).ID

                    ' A RADA row for this client and month gates the two document-number items.
                    ' Both show its CISLO and carry the same RADA object as Tag.
                    Dim radaDokladu As RADA = (From r In myContext.RADAs Where r.KLIENT = idKlient And r.DATUM = mesic Select r).FirstOrDefault

                    If Not radaDokladu Is Nothing Then

                        mnuZmenitCisloDokladu.Text = $"Změnit číslo dokladu ({radaDokladu.CISLO})"
                        mnuZmenitCisloDokladu.Tag = radaDokladu
                        mnu.Items.Add(mnuZmenitCisloDokladu)

                        mnuSmazatCisloDokladu.Text = $"Smazat číslo dokladu ({radaDokladu.CISLO})"
                        mnuSmazatCisloDokladu.Tag = radaDokladu
                        mnu.Items.Add(mnuSmazatCisloDokladu)

                    End If

                    mnu.Items.Add(New ToolStripSeparator)

                    ' Looks up the client's document for the month in the current agenda, which is
                    ' mapped to its stored integer. FirstOrDefault on an Integer column yields 0
                    ' when none exists.
                    Dim idDokladu As Integer = (From d In myContext.DOKLADs Where d.KLIENT = idKlient And d.DATUM = mesic And d.AGENDA = AgendaToInteger(Agenda) Select d.ID).FirstOrDefault

                    ' Exactly one item of the note pair is enabled. With no document (ID 0), "add"
                    ' is enabled with the client ID as Tag. With a document, "delete" is enabled
                    ' with the document ID as Tag.
                    If idDokladu = 0 Then

                        mnuOznacitDoklad.Text = "Přidat poznámku"
                        mnuOznacitDoklad.Image = My.Resources.novy16x16
                        mnuOznacitDoklad.Enabled = True
                        mnuOznacitDoklad.Tag = idKlient
                        mnu.Items.Add(mnuOznacitDoklad)

                        mnuOdznacitDoklad.Text = "Smazat poznámku"
                        mnuOdznacitDoklad.Image = My.Resources.delete16x16
                        mnuOdznacitDoklad.Enabled = False
                        mnu.Items.Add(mnuOdznacitDoklad)
                    Else
                        mnuOznacitDoklad.Text = "Přidat poznámku"
                        mnuOznacitDoklad.Image = My.Resources.novy16x16
                        mnuOznacitDoklad.Enabled = False
                        mnu.Items.Add(mnuOznacitDoklad)

                        mnuOdznacitDoklad.Text = "Smazat poznámku"
                        mnuOdznacitDoklad.Image = My.Resources.delete16x16
                        mnuOdznacitDoklad.Enabled = True
                        mnuOdznacitDoklad.Tag = idDokladu
                        mnu.Items.Add(mnuOdznacitDoklad)

                    End If

                    mnu.Items.Add(New ToolStripSeparator)

                    mnuFakturyExportPDF.Text = "Faktury zvlášť do PDF (vybraným)"
                    mnuFakturyExportPDF.Image = My.Resources.pdf16x16
                    mnuFakturyExportPDF.Enabled = True
                    mnu.Items.Add(mnuFakturyExportPDF)

                Case TypAgendy.Obedy

                    ' Lunch rows mix entity kinds, and client actions are added only for rows
                    ' whose ENTITA is "K". Other rows get no row-specific items.
                    Dim radek = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginObedNEWResult)

                    If radek.ENTITA = "K" Then

                        Dim vpKlient As KLIENT = mod9.FindKlient(radek.ID, Me.myContext)

                        mnuZobrazKlienta.Image = My.Resources.klienti16x16
                        mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                        mnuZobrazKlienta.Tag = vpKlient
                        mnu.Items.Add(mnuZobrazKlienta)

                        mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                        mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                        mnuZobrazSmlouvu.Tag = vpKlient.ID
                        mnu.Items.Add(mnuZobrazSmlouvu)

                        mnu.Items.Add(New ToolStripSeparator)

                        mnuZavazkyAPohledavky.Image = My.Resources.prachy16x16
                        mnuZavazkyAPohledavky.Text = "Zobrazit závazky a pohledávky"
                        mnuZavazkyAPohledavky.Tag = mod9.FindKlient(radek.ID, Me.myContext)

                        mnu.Items.Add(mnuZavazkyAPohledavky)

                        mnuImportFormatuABO.Image = My.Resources.autoupdate16x16
                        mnuImportFormatuABO.Text = "Import plateb z formátu ABO"
                        mnu.Items.Add(mnuImportFormatuABO)

                        mnuExportFormatuABO.Image = My.Resources.autoupdate_zluta16x16
                        mnuExportFormatuABO.Text = "Export inkas do formátu ABO (označeným)"
                        mnu.Items.Add(mnuExportFormatuABO)

                        mnu.Items.Add(New ToolStripSeparator)

                    End If

                Case TypAgendy.Smlouvy

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    ' For contracts the client is reached through the contract record, and no
                    ' contract item is added because the row already is one.
                    mnuZobrazKlienta.Tag = mod9.FindSmlouva(DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSmlouvaResult).ID, Me.myContext).KLIENTKLIENT
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnu.Items.Add(New ToolStripSeparator)

                Case TypAgendy.UkonySmlouvy

                    Dim radek = CType(grdTabulkaView.GetFocusedRow, SpPS9BeginSmlouvaUkonyResult)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    mnuZobrazKlienta.Tag = mod9.FindKlient(radek.KLIENT_ID, Me.myContext)
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouva.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouva.Text = "Otevřít smlouvu klienta"
                    ' This item uses the ROZHODNUTI_ID of the row and a separate handler,
                    ' mnuSmlouvaID_Click. mnuZobrazSmlouvu elsewhere carries a client ID instead.
                    mnuZobrazSmlouva.Tag = radek.ROZHODNUTI_ID
                    mnu.Items.Add(mnuZobrazSmlouva)

                    mnuZobrazUkon.Image = My.Resources.ukony16x16
                    mnuZobrazUkon.Text = "Otevřít úkon v číselníku"
                    mnuZobrazUkon.Tag = radek.UKON_ID
                    mnu.Items.Add(mnuZobrazUkon)

                    mnu.Items.Add(New ToolStripSeparator)

                Case TypAgendy.Kontroly

                    ' Checks use the 2024 list result. The read and unread items get their
                    ' handlers here, and the copy item carries the row ID.
                    Dim s02 = CType(grdTabulkaView.GetFocusedRow, SpPs9SeznamKontrolVse2024Result)

                    mnuOznacitVyresene.Image = My.Resources.oznacit16x16
                    mnuOznacitVyresene.Text = "Jako přečtené"
                    AddHandler mnuOznacitVyresene.Click, AddressOf mnuZaznamyPrecteno_Click
                    mnu.Items.Add(mnuOznacitVyresene)

                    mnuOdznacitVyresene.Image = My.Resources.vykricnik16x16
                    mnuOdznacitVyresene.Text = "Jako nepřečtené"
                    AddHandler mnuOdznacitVyresene.Click, AddressOf mnuZaznamNeprecteno_Click
                    mnu.Items.Add(mnuOdznacitVyresene)

                    mnuKopirovatKontrolu.Image = My.Resources.copy16x16
                    mnuKopirovatKontrolu.Text = "Vytvořit kopii záznamu..."
                    mnuKopirovatKontrolu.Tag = s02.ID
                    AddHandler mnuKopirovatKontrolu.Click, AddressOf mnuZaznamyKopie_Click
                    mnu.Items.Add(mnuKopirovatKontrolu)

                    mnuZobrazKlienta.Image = My.Resources.klienti16x16
                    mnuZobrazKlienta.Text = "Otevřít kartu klienta"
                    ' The client comes from the loaded Kontrola record, and the contract item then
                    ' reuses that client's ID, as in the payment agendas.
                    mnuZobrazKlienta.Tag = mod9.FindKontrola(s02.ID, Me.myContext).KLIENTKLIENT
                    mnu.Items.Add(mnuZobrazKlienta)

                    mnuZobrazSmlouvu.Image = My.Resources.smlouva16x16
                    mnuZobrazSmlouvu.Text = "Otevřít aktuální smlouvu"
                    mnuZobrazSmlouvu.Tag = CType(mnuZobrazKlienta.Tag, KLIENT).ID
                    mnu.Items.Add(mnuZobrazSmlouvu)

                    mnu.Items.Add(New ToolStripSeparator)

            End Select

            ' The export block is appended for every agenda, after any row-specific items. Most
            ' export items pass the grid view (sender) as their Tag.
            mnuExcel.Text = "&Export do MS Excel"
            mnuExcel.Tag = sender
            mnuExcel.Image = My.Resources.excel16x16

            mnu.Items.Add(mnuExcel)

            mnuExcelVybrane.Text = "Export do MS Excel (vybrané)"
            mnuExcelVybrane.Tag = sender
            mnuExcelVybrane.Image = My.Resources.excel16x16
            mnu.Items.Add(mnuExcelVybrane)

            mnuHtml.Text = "Exportovat do HTML"
            mnuHtml.Image = My.Resources.html16x16
            mnu.Items.Add(mnuHtml)

            mnuHtmlVybrane.Text = "Exportovat do HTML (vybrané)"
            mnuHtmlVybrane.Tag = sender
            mnuHtmlVybrane.Image = My.Resources.html16x16
            mnu.Items.Add(mnuHtmlVybrane)

            mnuOds.Text = "&Export do LibreOffice Calc"
            mnuOds.Tag = sender
            mnuOds.Image = My.Resources.oo_calc
            mnu.Items.Add(mnuOds)

            mnuOdsVybrane.Text = "Export do LibreOffice Calc (vybrané)"
            mnuOdsVybrane.Tag = sender
            mnuOdsVybrane.Image = My.Resources.oo_calc
            mnu.Items.Add(mnuOdsVybrane)

            mnuJson.Text = "&Export do JSON"
            mnuJson.Tag = sender
            ' The JSON, XML and CSV items switch their icon on Cloud.IsCloud, but they are added
            ' and wired the same way in both cases.
            mnuJson.Image = If(Cloud.IsCloud, My.Resources.json16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuJson)

            mnuJsonVybrane.Text = "&Export do JSON (vybrané)"
            mnuJsonVybrane.Tag = sender
            mnuJsonVybrane.Image = If(Cloud.IsCloud, My.Resources.json16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuJsonVybrane)

            mnuXml.Text = "&Export do XML"
            mnuXml.Tag = sender
            mnuXml.Image = If(Cloud.IsCloud, My.Resources.xml16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuXml)

            mnuXmlVybrane.Text = "&Export do XML (vybrané)"
            mnuXmlVybrane.Tag = sender
            mnuXmlVybrane.Image = If(Cloud.IsCloud, My.Resources.xml16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuXmlVybrane)

            mnuCsv.Text = "&Export do CSV"
            mnuCsv.Tag = sender
            mnuCsv.Image = If(Cloud.IsCloud, My.Resources.csv16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuCsv)

            mnuCsvVybrane.Text = "&Export do CSV (vybrané)"
            mnuCsvVybrane.Tag = sender
            mnuCsvVybrane.Image = If(Cloud.IsCloud, My.Resources.csv16x16, My.Resources.cloudX16x16)
            mnu.Items.Add(mnuCsvVybrane)

            ' The reset item is added only in the care and lunch agendas, though its handler,
            ' mnuVynulovatPeci_Click, is wired for every agenda below.
            If Me.Agenda = TypAgendy.Pece2023 Or Me.Agenda = TypAgendy.Obedy Then

                mnu.Items.Add(New ToolStripSeparator)

                mnuVynulovat.Text = "Vynulovat"
                mnuVynulovat.Tag = sender
                mnu.Items.Add(mnuVynulovat)

            End If

            ' Cash-desk items for services are labelled with the filter's prvniho month in "MMMM
            ' yyyy" form. The four payment agendas are the only ones that receive them.
            If Me.Agenda = TypAgendy.Platba_Klasicky Or Me.Agenda = TypAgendy.Platba_Spojeny Or Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then

                mnu.Items.Add(New ToolStripSeparator)

                mnuSouvisejiciPredpisUkony.Text = "Související PŘEDPIS v pokladně (úkony " & CType(Me.Filtr, PlatbaFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciPredpisUkony)

                mnuSouvisejiciUhradaUkony.Text = "Související ÚHRADA v pokladně (úkony " & CType(Me.Filtr, PlatbaFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciUhradaUkony)

            End If

            ' The meal-fee labels depend on the agenda. Combined payment uses the filter month,
            ' both forward variants use the following month (filter month m shows m+1), and
            ' lunches use the ObedFiltr month.
            If Me.Agenda = TypAgendy.Platba_Spojeny Then

                mnu.Items.Add(New ToolStripSeparator)

                mnuSouvisejiciPredpisStravne.Text = "Související PŘEDPIS v pokladně (stravné " & CType(Me.Filtr, PlatbaFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciPredpisStravne)

                mnuSouvisejiciUhradaStravne.Text = "Související ÚHRADA v pokladně (stravné " & CType(Me.Filtr, PlatbaFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciUhradaStravne)

            ElseIf Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Me.Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then

                mnu.Items.Add(New ToolStripSeparator)

                mnuSouvisejiciPredpisStravne.Text = "Související PŘEDPIS v pokladně (stravné " & DateAdd(DateInterval.Month, 1, CType(Me.Filtr, PlatbaFiltr).prvniho).ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciPredpisStravne)

                mnuSouvisejiciUhradaStravne.Text = "Související ÚHRADA v pokladně (stravné " & DateAdd(DateInterval.Month, 1, CType(Me.Filtr, PlatbaFiltr).prvniho).ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciUhradaStravne)

            ElseIf Me.Agenda = TypAgendy.Obedy Then

                mnu.Items.Add(New ToolStripSeparator)

                mnuSouvisejiciPredpisStravne.Text = "Související PŘEDPIS v pokladně (stravné " & CType(Me.Filtr, ObedFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciPredpisStravne)

                mnuSouvisejiciUhradaStravne.Text = "Související ÚHRADA v pokladně (stravné " & CType(Me.Filtr, ObedFiltr).prvniho.ToString("MMMM yyyy") & ")"
                mnu.Items.Add(mnuSouvisejiciUhradaStravne)

                ' Paying at the cash desk for marked rows appears only when more than one row is
                ' selected. With a single selected row the item is left out.
                If grdTabulkaView.GetSelectedRows.Count > 1 Then
                    mnuUhradaOznacenym.Text = "Úhrada v pokladně označeným"
                    mnu.Items.Add(mnuUhradaOznacenym)
                End If
            End If

            mnu.Items.Add(New ToolStripSeparator)

            ' Layout reset and colour settings close every menu, whatever the agenda. The colour
            ' item is wired on creation, and the reset item is wired in the block below.
            Dim mnuVratitRozvrzeni As New ToolStripMenuItem
            mnuVratitRozvrzeni.Text = "Obnovit rozvržení tabulky"
            mnuVratitRozvrzeni.Image = My.Resources.refresh16x16
            mnu.Items.Add(mnuVratitRozvrzeni)

            Dim mnuNastaveniBarev As New ToolStripMenuItem
            mnuNastaveniBarev.Text = "Nastavení barev tabulky"
            AddHandler mnuNastaveniBarev.Click, AddressOf ZobrazitNastaveni

            mnuNastaveniBarev.Image = My.Resources.moznosti16x16
            mnu.Items.Add(mnuNastaveniBarev)

            ' Handlers are attached after the agenda switch to every shared item, including items
            ' not added for this agenda. Those items are never shown, so their handlers cannot
            ' fire.
            AddHandler mnuExcel.Click, AddressOf mnuExcel_Click
            AddHandler mnuExcelVybrane.Click, AddressOf mnuExcelVybrane_Click
            AddHandler mnuHtml.Click, AddressOf toolExportHTML_Click
            AddHandler mnuHtmlVybrane.Click, AddressOf toolExportHTMLVybrane_Click
            AddHandler mnuOds.Click, AddressOf mnuOds_Click
            AddHandler mnuOdsVybrane.Click, AddressOf mnuOdsVybrane_Click
            AddHandler mnuJson.Click, AddressOf mnuJSON_Click
            AddHandler mnuJsonVybrane.Click, AddressOf mnuJSONVybrane_Click
            AddHandler mnuXml.Click, AddressOf mnuXML_Click
            AddHandler mnuXmlVybrane.Click, AddressOf mnuXMLVybrane_Click
            AddHandler mnuCsv.Click, AddressOf mnuCSV_Click
            AddHandler mnuCsvVybrane.Click, AddressOf mnuCSVVybrane_Click

            ' The lock, related cash-desk, document and shift-copy handlers receive their data
            ' through the Tag values set in the branches above.
            AddHandler mnuVynulovat.Click, AddressOf mnuVynulovatPeci_Click
            AddHandler mnuOdemknoutCelyMesic.Click, AddressOf mnuOdemknout_Click
            AddHandler mnuZamknoutCelyMesic.Click, AddressOf mnuZamknout_Click

            AddHandler mnuOdemknoutZa.Click, AddressOf mnuOdemknoutKlient_Click
            AddHandler mnuZamknoutZa.Click, AddressOf mnuZamknoutKlient_Click
            AddHandler mnuZamknoutOznacene.Click, AddressOf mnuZamknoutKlientOznacene_Click
            AddHandler mnuOdemknoutOznacene.Click, AddressOf mnuOdemknoutKlientOznacene_Click

            AddHandler mnuSouvisejiciPredpisUkony.Click, AddressOf mnuSouvisejiciPredpisUkony_Click
            AddHandler mnuSouvisejiciUhradaUkony.Click, AddressOf mnuSouvisejiciUhradaUkony_Click
            AddHandler mnuSouvisejiciPredpisStravne.Click, AddressOf mnuSouvisejiciPredpisStravne_Click
            AddHandler mnuSouvisejiciUhradaStravne.Click, AddressOf mnuSouvisejiciUhradaStravne_Click
            AddHandler mnuZobrazKlienta.Click, AddressOf mnuZobrazKartuKlienta_Click
            AddHandler mnuZobrazSmlouvu.Click, AddressOf mnuSmlouva_Click

            AddHandler mnuZobrazSmlouva.Click, AddressOf mnuSmlouvaID_Click

            AddHandler mnuZobrazUkon.Click, AddressOf mnuUkon_Click
            AddHandler mnuZobrazKalendar.Click, AddressOf mnuZobrazKalendar_Click
            AddHandler mnuUhradaOznacenym.Click, AddressOf mnuUhradaOznacenym_Click
            AddHandler mnuPregenerovatVsechny.Click, AddressOf mnuPregenerovatVsechyZaznamy_Click
            AddHandler mnuZavazkyAPohledavky.Click, AddressOf mnuZavazkyAPohledavky_Click
            AddHandler mnuVratitRozvrzeni.Click, AddressOf RestoreTabulkaLayout

            AddHandler mnuImportFormatuABO.Click, AddressOf mnuImportABO_Click
            AddHandler mnuExportFormatuABO.Click, AddressOf mnuExportABO_Click

            AddHandler mnuZmenitCisloDokladu.Click, AddressOf mnuZmenitCisloDokladu_Click
            AddHandler mnuSmazatCisloDokladu.Click, AddressOf mnuSmazatCisloDokladu_Click

            AddHandler mnuOznacitDoklad.Click, AddressOf mnuOznacitDoklad_Click
            AddHandler mnuOdznacitDoklad.Click, AddressOf mnuOdznacitDoklad_Click

            AddHandler mnuFakturyExportPDF.Click, AddressOf mnuFakturyExportPDF_Click

            AddHandler mnuZmenaHesla.Click, AddressOf mnuZmenaHesla_Click

            AddHandler mnuKopirovatSmenu.Click, AddressOf mnuKopirovatSmenu_Click
            AddHandler mnuKopirovatSmenuOznacene.Click, AddressOf mnuKopirovatSmenuOznacene_Click
            AddHandler mnuKopirovatSmenuOznaceneDny.Click, AddressOf mnuKopirovatSmenuOznaceneDny_Click
            AddHandler mnuKopirovatSmenuPracovnici.Click, AddressOf mnuKopirovatSmenuPracovnici_Click

            AddHandler mnuZamky.Click, AddressOf mnuZamkySmena_Click

            AddHandler mnuKartaPracovnika.Click, AddressOf mnuKartaPracovnika_Click

            AddHandler mnuZobrazPeci.Click, AddressOf mnuPece80Hodin_Click

            ' The menu opens at the event's hit point relative to grdTabulka. From here on, the
            ' Closed handler registered at creation disposes it.
            mnu.Show(grdTabulka, e.Point)

        End If

    End Sub

End Class
