' This code backs the client form's tabs for records (KONTROLA), contacts, meal sign-up, donor
' agenda, contracts (ROZHODNUTI) and charts. It also has a popup that fills in the client's
' doctor. Each grid is loaded by a Natazeni* method, which runs a stored procedure and binds the
' result through modDevExpress between BeginInitDXGrid and EndInitDXGrid, with the saved layout
' applied near the end. Many button handlers first call SaveData(False) and stop when it returns
' False; they then open a detail form by the focused row's ID, or delete a row and call the same
' loader again. The handlers share the current client tatoEntita, the form's myContext and the
' lazily created odbery, and combo handlers do nothing while IsInitializing is set.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports GrapeCity.ActiveReports
Imports INIFileParser
Imports System.Data.Linq
Imports GrapeCity.ActiveReports.Rendering.SpreadsheetML
Imports EvaluatorPS3
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Utils.Drawing
Imports System.Runtime.CompilerServices

Partial Friend Class frmKlient
    Inherits PELVALIX.frmBasicEdit
    Implements PELVALIX.IEditForm

#Region "Hlavni Interface"


    ''' <summary>
    ''' Builds a new context menu on every click, with one item per entry in VsichniLekari and the
    ''' LEKAR object kept in the item's Tag; if the list is empty the menu is shown with no items.
    ''' </summary>
    Private Sub btnLekari_Click(eventSender As Object, eventArgs As EventArgs) Handles btnLekari.Click
        Dim cm As New ContextMenuStrip
        Dim l As SimpleButton = eventSender
        For Each lkr As LEKAR In VsichniLekari
            Dim mnuLekar As New ToolStripMenuItem
            mnuLekar.Text = lkr.NAZEV
            mnuLekar.Tag = lkr
            cm.Items.Add(mnuLekar)
            AddHandler mnuLekar.Click, AddressOf mnuLekar_Click
        Next
        ' Passing l.Width as x and 0 as y opens the menu at the button's right edge, level with
        ' its top.
        cm.Show(eventSender, l.Width, 0)
    End Sub

    ''' <summary>
    ''' Copies the picked doctor's NAZEV and TELEFON onto tatoEntita only; nothing is written to the
    ''' database until the form itself saves. The casts rely on the sender being an item created in
    ''' btnLekari_Click.
    ''' </summary>
    Private Sub mnuLekar_Click(eventSender As Object, eventArgs As EventArgs)
        Dim tag1 As ToolStripMenuItem
        tag1 = eventSender
        Dim kdo As LEKAR
        kdo = tag1.Tag
        tatoEntita.LEKAR = kdo.NAZEV
        tatoEntita.TELLEKARE = kdo.TELEFON

    End Sub
#End Region
#Region "Kontroly"
    ''' <summary>
    ''' Reloads the records grid for the current client; it is called again after marking rows read
    ''' or unread, after a delete and after the read filter changes.
    ''' </summary>
    Private Sub NatazeniKontrol()

        Dim dt As System.Data.Linq.ISingleResult(Of SpPs9SeznamKontrol2015Result)
        Call modDevExpress.BeginInitDXGrid(grdKontrola)
        ' Reads through a context from GetAnotherContext rather than myContext; the read/unread
        ' filter comes from myUserSettings.FiltrKlientKontrolyPrecteno and the user name is passed
        ' along with the client ID.
        dt = GetAnotherContext.SpPs9SeznamKontrol2015(tatoEntita.ID, myUserSettings.FiltrKlientKontrolyPrecteno, UserName)

        Call modDevExpress.NatahniDataDXGrid(grdKontrola, dt, myUserSettings, {"DULEZITOST", "ODBER_ID"}, True, Nothing, False)
        grdKontrolaView.Columns("ZAMEK").Caption = "Uzamknuto"
        modDevExpress.CreateGridColumnZamek3(grdKontrolaView, "ZAMEK")
        modDevExpress.CreateGridColumnDulezitost(grdKontrolaView, "DůLežItost")
        modDevExpress.CreateGridColumnSchrankaPrecteno(grdKontrolaView, "PRECTENO")
        grdKontrolaView.Columns("PRECTENO").ImageAlignment = StringAlignment.Center
        grdKontrolaView.Columns("PRECTENO").ImageIndex = 0
        grdKontrolaView.BestFitColumns()

        ' Because this method runs again on every reload, the conditions are cleared first so each
        ' run starts from an empty set before they are re-created.
        grdKontrolaView.FormatConditions.Clear()

        ' Importance values 5, 4, 3 and 2 each map to their own color; any other value gets no
        ' importance color. For example, a row with DULEZITOST 4 matches only the second rule.
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "ToInt([DULEZITOST]) == 5", "", FontStyle.Regular, ZaznamDulezitost5Color, Nothing, Nothing, False)
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "ToInt([DULEZITOST]) == 4", "", FontStyle.Regular, ZaznamDulezitost4Color, Nothing, Nothing, False)
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "ToInt([DULEZITOST]) == 3", "", FontStyle.Regular, ZaznamDulezitost3Color, Nothing, Nothing, False)
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "ToInt([DULEZITOST]) == 2", "", FontStyle.Regular, ZaznamDulezitost2Color, Nothing, Nothing, False)


        ' Locked rows get a silver color and unread rows (PRECTENO False) get a bold font, in
        ' addition to any importance color.
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "[ZAMEK] == True", "", FontStyle.Regular, Color.Silver, Nothing, Nothing, True)
        modDevExpress.VytvorFormatCondition(grdKontrolaView, "[PRECTENO] == False", "", FontStyle.Bold, Nothing, Nothing, Nothing, False)

        modDevExpress.LoadLayout(grdKontrolaView, TypAgendy.Klienti_Kontrola)


        ' ID is hidden after LoadLayout, so it stays hidden even if a saved layout would show it.
        grdKontrolaView.Columns("ID").VisibleIndex = -1
        modDevExpress.EndInitDXGrid(grdKontrola)

    End Sub
    ''' <summary>
    ''' Only a right click on a row opens conKontroly, placed at the click point relative to
    ''' grdKontrola.
    ''' </summary>
    Private Sub grdKontrolaView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles grdKontrolaView.PopupMenuShowing

        If e.MenuType = GridMenuType.Row Then
            conKontroly.Show(Me.grdKontrola, e.Point)
        End If
    End Sub

    Private Sub mnuZaznamyPrecteno_Click(eventSender As Object, eventArgs As EventArgs) Handles mnuZaznamPrecteno.Click
        ZaznamyOznacJakoPrecteny(True)
    End Sub

    Private Sub mnuZaznamNeprecteno_Click(eventSender As Object, eventArgs As EventArgs) Handles mnuZaznamNeprecteno.Click
        ZaznamyOznacJakoPrecteny(False)
    End Sub

    ''' <summary>
    ''' Collects ODBER_ID of the marked rows and sets the read flag on each one through the shared
    ''' odbery object, which is created on first use and kept for later calls. With no rows marked,
    ''' no flag is set, but the grid still reloads so bold text and the filter match the new state.
    ''' </summary>
    Private Sub ZaznamyOznacJakoPrecteny(zobrazeno As Boolean)


        Dim res As Integer()
        res = modDevExpress.SeznamPoleID(grdKontrola, modul.MetodaVyberuEnum.Oznacene, "ODBER_ID")
        If odbery Is Nothing Then
            odbery = New KontrolaOdbery
        End If
        For Each l In res
            Call odbery.SetPrecteno(l, zobrazeno)
        Next
        NatazeniKontrol()

    End Sub

    ''' <summary>
    ''' The guard keeps the grid from loading while the form is still being set up.
    ''' </summary>
    Private Sub cmbKontrolaPrecteno_SelectedValueChanged(eventSender As Object, eventArgs As EventArgs) Handles cmbKontrolaPrecteno.SelectedValueChanged
        If IsInitializing Then Exit Sub
        NatazeniKontrol()
    End Sub

    ''' <summary>
    ''' Saves the client first, then opens an empty record form: ID 0 marks it as new, and Klient
    ''' carries the client's ID.
    ''' </summary>
    Private Sub _cmdKontrola_0_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontrola_0.Click
        If SaveData(False) Then
            Dim myKontrola As New frmKontrola
            myKontrola.ID = 0
            myKontrola.Klient = Me.tatoEntita.ID
            myKontrola.Show()
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused record in its own context. A locked record is refused with a message, and
    ''' IDs of zero or less do nothing. The copy is inserted and saved before the edit form opens,
    ''' and the form receives kopie.ID as it stands after that save, with isKopie set. The grid here
    ''' is not reloaded.
    ''' </summary>
    Private Sub btnZaznamKopie_Click(eventSender As Object, eventArgs As EventArgs) Handles btnZaznamKopie.Click
        If Me.SaveData(False) = False Then Exit Sub
        Dim myID As Integer = GetFocusedRowID(grdKontrolaView, "ID")
        If myID > 0 Then
            Dim dtt As DDataContext = GetAnotherContext()
            Dim myRozhodnuti As KONTROLA = FindByID(Of KONTROLA)(myID, dtt)
            If myRozhodnuti.ZAMEK Then InformacniHlaseni("Zamčený záznam nelze kopírovat.") : Exit Sub
            Dim kopie = myRozhodnuti.Kopie
            dtt.KONTROLAs.InsertOnSubmit(kopie)
            SaveToDB(dtt, True, False)
            Dim myRozhodnutiForm As New frmKontrola

            myRozhodnutiForm.ID = kopie.ID
            myRozhodnutiForm.isKopie = True

            myRozhodnutiForm.Show()

        End If
    End Sub

    ''' <summary>
    ''' The same handler serves the button and a double click on the grid; no form opens when the
    ''' focused row gives an ID of zero or less.
    ''' </summary>
    Private Sub _cmdKontrola_1_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontrola_1.Click, grdKontrolaView.DoubleClick
        If SaveData(False) Then
            Dim myID As Integer = GetFocusedRowID(grdKontrolaView, "ID")
            If myID > 0 Then
                Dim myKontrola As New frmKontrola
                myKontrola.ID = myID
                myKontrola.Show()

            End If

        End If
    End Sub
    ''' <summary>
    ''' The report is chosen by its caption, so each text passed to AddReport must match its Case
    ''' label exactly; if the dialog is cancelled, nothing is shown.
    ''' </summary>
    Private Sub _cmdKontrola_2_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontrola_2.Click
        Dim sql As String
        With New frmReportDialog2

            .AddReport("Všechny záznamy", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
            .AddReport("Letošní záznamy", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
            .AddReport("Loňské záznamy", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)


            .AddReport("Záznamy v rozmezí", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)
            .AddReport("Soupis záznamů a úkonů v měsíci", TypKategorie.Pokrocile, PozadujeKalendar.JedenMesic, Nothing, Nothing, Nothing, False)

            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                Select Case .SelectedReport
                    Case "Soupis záznamů a úkonů v měsíci"
                        ' The month report takes its date range and month from the dialog. The
                        ' title uses DatumOd formatted as "MMMM yyyy", meaning the full month name
                        ' and a four-digit year in the current culture.
                        sql = String.Format("SELECT * FROM KONTROLA WHERE KLIENT = {0} and datum between {1} and {2} ORDER BY DATUM", tatoEntita.ID, .SQLDatumOd, .SQLDatumDo)
                        Dim rptUkony As New rptKontrolaUkony(String.Format("Záznamy a úkony - {0} - {1}", tatoEntita.PRAJM, .DatumOd.ToString("MMMM yyyy")), $"Adresa: {tatoEntita.ULICE}, {tatoEntita.MESTO} Narozen dne: {ToDate(tatoEntita.NAROZENDNE).ToShortDateString}")
                        rptUkony.ReportName = .SelectedReport
                        ZobrazReport(rptUkony, sql)

                    Case "Všechny záznamy"
                        ' The SQL is built by joining in the client's numeric ID; every variant
                        ' filters on KLIENT and sorts by DATUM.
                        sql = "SELECT * FROM KONTROLA WHERE  KLIENT = " & tatoEntita.ID & " ORDER BY DATUM"
                        Dim rpt As New rptKontrola()
                        rpt.ReportName = .SelectedReport
                        rpt.lblNadpis.Text = "Záznamy - " & tatoEntita.PRAJM
                        rpt.lblFiltr.Text = "Všechny záznamy u klienta"
                        ZobrazReport(rpt, sql)


                    Case "Letošní záznamy"
                        ' The year is taken from the server's GETDATE(), while the label text uses
                        ' the local Now().
                        sql = "SELECT * FROM KONTROLA WHERE YEAR(DATUM) = YEAR(GETDATE()) AND KLIENT = " & tatoEntita.ID & " ORDER BY DATUM"
                        Dim rpt As New rptKontrola()
                        rpt.ReportName = .SelectedReport
                        rpt.lblNadpis.Text = "Záznamy - " & tatoEntita.PRAJM
                        rpt.lblFiltr.Text = "Letošní záznamy u klienta (rok " & Year(Now()) & ")"
                        ZobrazReport(rpt, sql)
                    Case "Loňské záznamy"
                        ' Subtracting 1 from both years means that, when the current year is N,
                        ' the report selects rows dated in year N-1 and labels them with N-1.
                        sql = "SELECT * FROM KONTROLA WHERE YEAR(DATUM) = YEAR(GETDATE()) - 1 AND KLIENT = " & tatoEntita.ID & " ORDER BY DATUM"
                        Dim rpt As New rptKontrola()
                        rpt.ReportName = .SelectedReport
                        rpt.lblNadpis.Text = "Záznamy - " & tatoEntita.PRAJM
                        rpt.lblFiltr.Text = "Loňské záznamy u klienta (rok " & Year(Now()) - 1 & ")"
                        ZobrazReport(rpt, sql)

                    Case "Záznamy v rozmezí"
                        ' BETWEEN includes both ends, so records dated exactly on SQLDatumOd or
                        ' SQLDatumDo are included.
                        sql = "SELECT * FROM KONTROLA WHERE KLIENT = " & tatoEntita.ID & " AND DATUM BETWEEN " & .SQLDatumOd & " AND " & .SQLDatumDo & " ORDER BY DATUM"
                        Dim rpt As New rptKontrola()
                        rpt.ReportName = .SelectedReport
                        rpt.lblNadpis.Text = "Záznamy - " & tatoEntita.PRAJM
                        rpt.lblFiltr.Text = "V rozmezí od " & .DatumOd.ToShortDateString & " do " & .DatumDo.ToShortDateString
                        ZobrazReport(rpt, sql)


                End Select
            End If
        End With
    End Sub

    ''' <summary>
    ''' Deletes the focused record in a separate context after a yes/no question that shows the
    ''' record's date. A failed submit only shows the error message, and the grid reloads in either
    ''' case.
    ''' </summary>
    Private Sub _cmdKontrola_3_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontrola_3.Click
        If SaveData(False) = False Then Exit Sub
        Dim myID As Integer = GetFocusedRowID(grdKontrolaView, "ID")
        If myID <= 0 Then Exit Sub
        Dim dtt As DDataContext = GetAnotherContext()
        Dim tento As KONTROLA = FindKontrola(myID, dtt)
        Message = DotazovaciHlaseni("'" & tento.DATUM & "' - opravdu odstranit tento záznam ?")
        If Message = MsgBoxResult.Yes Then

            dtt.KONTROLAs.DeleteOnSubmit(tento)
            Try
                dtt.SubmitChanges()
            Catch ex As Exception
                ChyboveHlaseni("Odstranění záznamu se nepodařilo. " & ex.Message)
            End Try
            NatazeniKontrol()

        End If
    End Sub
#End Region
#Region "Kontakty"
    ''' <summary>
    ''' Unlike the records grid, contacts are read through myContext, and the colors from
    ''' NastavBarvickyKontakty are set before the saved layout is loaded.
    ''' </summary>
    Private Sub NatazeniKontaktu()
        Dim dt As System.Data.Linq.ISingleResult(Of SpPS9SeznamKontaktuResult)
        Call modDevExpress.BeginInitDXGrid(grdKontakty)
        dt = myContext.SpPS9SeznamKontaktu(tatoEntita.ID)

        Call modDevExpress.NatahniDataDXGrid(grdKontakty, dt, myUserSettings, {"ANONYM", "PSEUDO", "INFORMOVAT"}, False, Nothing, False)
        Call NastavBarvickyKontakty()

        modDevExpress.LoadLayout(grdKontaktyView, TypAgendy.Klienti_Kontakty)

        modDevExpress.EndInitDXGrid(grdKontakty)


    End Sub

    ''' <summary>
    ''' Saves the client, then opens an empty contact form (ID 0) linked to this client's ID.
    ''' </summary>
    Private Sub _cmdKontakt_0_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontakt_0.Click
        If SaveData(False) Then
            Dim myKontakt As New frmKontakt
            myKontakt.ID = 0
            myKontakt.Klient = Me.tatoEntita.ID
            myKontakt.Show()
        End If
    End Sub

    ''' <summary>
    ''' Serves both the button and a double click on the contacts grid; no form opens for IDs of
    ''' zero or less.
    ''' </summary>
    Private Sub _cmdKontakt_1_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontakt_1.Click, grdKontaktyView.DoubleClick
        If SaveData(False) Then
            Dim myID As Integer = GetFocusedRowID(grdKontaktyView, "ID")
            If myID > 0 Then
                Dim myKontakt As New frmKontakt
                myKontakt.ID = myID
                myKontakt.Show()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused contact through myContext after confirmation, then reloads the grid; the
    ''' only ID it skips is 0.
    ''' </summary>
    Private Sub _cmdKontakt_2_Click(eventSender As Object, eventArgs As EventArgs) Handles _cmdKontakt_2.Click
        If SaveData(False) = False Then Exit Sub
        Dim myID As Integer = GetFocusedRowID(grdKontaktyView, "ID")
        If myID = 0 Then Exit Sub
        Dim tento As KONTAKT = FindKontakt(myID, myContext)
        Message = DotazovaciHlaseni($"'{tento.PRIJMENI}' - opravdu odstranit tento kontakt ?")
        If Message = MsgBoxResult.Yes Then

            myContext.KONTAKTs.DeleteOnSubmit(tento)
            SaveToDB(myContext, True, False)
            NatazeniKontaktu()

        End If
    End Sub
#End Region
#Region "Prihlasovani"
    ''' <summary>
    ''' Both spinners share this handler, which rebuilds the list of meal services for day 1 of the
    ''' chosen month and year. The source is cleared and reset before the new result is bound, and
    ''' any exception inside the rebinding is ignored, which can leave the combo without items.
    ''' </summary>
    Private Sub upDownMesic_ValueChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles upDownMesic.ValueChanged, upDownRok.ValueChanged
        If IsInitializing Then Exit Sub
        Dim d As DateTime
        d = DateSerial(upDownRok.Value, upDownMesic.Value, 1)
        Dim dt = myContext.SpPS9ObedoveUkony(tatoEntita.ID, d)
        Try
            bsObedove.DataSource = Nothing
            bsObedove.ResetBindings(True)
            bsObedove.DataSource = dt
            PripojCombo(cmbUkon, bsObedove, "ID", "NAZEV", New BindingSource(), "")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs its checks in order: the client save, a current meal service, the Uctovani right, and a
    ''' non-empty service combo. Only after all of them pass does it open the calendar as an MDI
    ''' child of frmStart.
    ''' </summary>
    Private Sub cmdPrihlasit_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdPrihlasit.Click
        If SaveData(False) = False Then Exit Sub
        If bsObedove.Current Is Nothing Then InformacniHlaseni("Klient zřejmě nemá obědy, nebo je nemá na platné smlouvě") : Exit Sub
        Dim d As DateTime
        ' The month is built from the spinners' Text rather than Value and is always day 1 of that
        ' month.
        d = DateSerial(upDownRok.Text, upDownMesic.Text, 1)
        If JePravo(PravaEnum.Uctovani, "") = False Then JePravoChyboveHlaseni(PravaEnum.Uctovani) : Exit Sub

        If cmbUkon.Items.Count = 0 Then InformacniHlaseni("Tento klient nemá žádný úkon svázaný s obědem, nemá tento úkon na platné smlouvě nebo nemá v současnosti platnou smlouvu vůbec. Není možno přihlašovat / odhlašovat mu obědy.") : Exit Sub

        Dim fr As New frmKalendar2 With {.MdiParent = frmStart}

        ' The lowercase id is reached late-bound on the selected combo item, and FindUkony loads
        ' the matching services from myContext.
        fr.TytoUkony = FindUkony(cmbUkon.SelectedItem.id, myContext)
        fr.Mesic = d
        fr.Show()
    End Sub
#End Region
#Region "Donor"
    ''' <summary>
    ''' Saves the client before switching to the donor agenda.
    ''' </summary>
    Private Sub cmdDonor_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdDonor.Click
        If SaveData(False) = False Then Exit Sub
        NahrajAgendu(TypAgendy.Prispevovatele, Nothing)
    End Sub
#End Region
#Region "Smlouvy"
    ''' <summary>
    ''' Reloads the contracts grid for the client from myContext.
    ''' </summary>
    Private Sub NatazeniSmluv()

        Dim dt As System.Data.Linq.ISingleResult(Of SpPS9SeznamSmluvResult)
        Call modDevExpress.BeginInitDXGrid(grdSmlovy)
        dt = myContext.SpPS9SeznamSmluv(tatoEntita.ID)

        Call modDevExpress.NatahniDataDXGrid(grdSmlovy, dt, myUserSettings, Nothing, False, Nothing, False)
        modDevExpress.CreateGridColumnAnoNe(grdSmlouvyView, "Platné_")
        ' N2 shows the care price with two decimal places and culture-specific group separators,
        ' so 1234.5 shows as 1,234.50 under an English culture.
        grdSmlouvyView.Columns("CenaPéčE").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        grdSmlouvyView.Columns("CenaPéčE").DisplayFormat.FormatString = "N2"
        ' Platné_ is shown as a yes/no column at position 10; the layout loaded afterwards can
        ' still move it.
        grdSmlouvyView.Columns("Platné_").VisibleIndex = 10
        grdSmlouvyView.BestFitColumns()


        modDevExpress.LoadLayout(grdSmlouvyView, TypAgendy.Klienti_Smlouvy)


        modDevExpress.EndInitDXGrid(grdSmlovy)

    End Sub

    ''' <summary>
    ''' Creates a blank contract for the client with PrazdneRozhodnuti in myContext. It copies the
    ''' template and, only when they are set, Cdodatku and Dsmlouvy, so null client values leave the
    ''' blank contract's own values in place. The contract form opens only if the second SaveData
    ''' succeeds, and it receives Rozhodnuti.ID as it stands after that call.
    ''' </summary>
    Private Sub cmdNovaSmlouva_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdNovaSmlouva.Click
        If SaveData(False) Then
            Dim Rozhodnuti As ROZHODNUTI
            Dim myRozhodnuti As New frmSmlouva
            Rozhodnuti = PrazdneRozhodnuti(tatoEntita.ID, myContext)
            Rozhodnuti.RSABLONA = tatoEntita.RSABLONA
            If tatoEntita.Cdodatku IsNot Nothing Then
                Rozhodnuti.Cdodatku = tatoEntita.Cdodatku
            End If
            If tatoEntita.Dsmlouvy IsNot Nothing Then
                Rozhodnuti.Dsmlouvy = tatoEntita.Dsmlouvy
            End If
            Rozhodnuti.SetNew()
            If SaveData(False) Then
                myRozhodnuti.ID = Rozhodnuti.ID
                myRozhodnuti.Show()
            End If

        End If
    End Sub

    Private Sub cmdOtevritSmlouvu_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOtevritSmlouvu.Click, grdSmlouvyView.DoubleClick
        If SaveData(False) Then
            Dim myID As Integer = GetFocusedRowID(grdSmlouvyView, "ID")
            If myID > 0 Then
                Dim myRozhodnutiForm As New frmSmlouva
                myRozhodnutiForm.ID = myID
                myRozhodnutiForm.Show()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Prints the active contract row without saving the client first; an ID of 0 does nothing.
    ''' </summary>
    Private Sub cmdTisknoutSmlouvu_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdTiskSmlouvy.Click
        Dim myID As Integer

        myID = SeznamIDdevx(grdSmlovy, modul.MetodaVyberuEnum.Aktivni, "ID")
        If myID = 0 Then Exit Sub

        Dim myUnget = myContext.SpRozhodnutiTisk(myID).FirstOrDefault
        Dim mySablona = Udaj(myID, "RSABLONA", "Rozhodnuti")
        Dim myTemplate
        ' When the contract has no template (DBNull), or the template has no FILENAME, the name
        ' "smlouva2007" is used.
        If IsDBNull(mySablona) Then
            myTemplate = "smlouva2007"
        Else
            myTemplate = Udaj(mySablona, "FILENAME", "RSABLONA")
            If IsNothing(myTemplate) Then myTemplate = "smlouva2007"
        End If

        Dim myLists = myContext.SpSeznamUkonuOOO(myID).ToList

        ' The office setting picks the format: the template path becomes cestaksablonam plus the
        ' name plus ".stw" for OpenOffice, or plus ".dot" for Word, for example smlouva2007.dot.
        If myUserSettings.kancelarskyBalikOOO Then
            GenerujDokumentOO(myUserSettings.ooaskfortemplate, IO.Path.Combine(myUserSettings.cestaksablonam, myTemplate) & ".stw", myUnget, myLists, "", "")
        Else
            GenerujDokumentWord(myUserSettings.ooaskfortemplate, IO.Path.Combine(myUserSettings.cestaksablonam, myTemplate) & ".dot", myUnget, myLists, "", "")

        End If
    End Sub
    Private Sub cmdOdstranitSmlouvu_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdOdstranitSmlouvu.Click
        Dim smlouva As ROZHODNUTI
        If SaveData(False) Then
            Dim id As Integer = GetFocusedRowID(grdSmlouvyView, "ID")
            If id > 0 Then
                smlouva = FindSmlouva(id, myContext)
                ' Counts care rows with POCET above zero whose service belongs to this contract.
                ' If there are any, the user must confirm and is told they will be deleted as
                ' well; if there are none, the contract is deleted without asking.
                Dim xxx As Integer = myContext.PECEs.Where(Function(p) p.UKONYUKONY.ROZHODNUTI = smlouva.ID And p.POCET > 0).Select(Function(p) p).Count
                If xxx > 0 Then
                    Message = DotazovaciHlaseni($"'{smlouva.DZAHAJENI}' - opravdu odstranit tuto smlouvu ze seznamu? Již na ní byly provedeny úkony ({xxx}). Ty budou rovněž smazány.")
                    If Message = MsgBoxResult.Yes Then
                        myContext.ROZHODNUTIs.DeleteOnSubmit(smlouva)
                        If SaveToDB(myContext, True, False) = False Then
                            ' Only this branch reports a failed save; the grid is reloaded after
                            ' either branch.
                            ChyboveHlaseni("Odstranění smlouvy se nepodařilo. Asi kvůli uzamčeným záznamům v péči.")
                        End If
                    End If
                Else
                    myContext.ROZHODNUTIs.DeleteOnSubmit(smlouva)
                    SaveToDB(myContext, True, False)
                End If
                NatazeniSmluv()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Creates a blank contract for the client, with the client's template, and passes its ID to
    ''' the modal end-of-relationship form. The grid reloads once that form closes; the client is
    ''' not saved first.
    ''' </summary>
    Private Sub lnkUkoncitVztah_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkUkoncitVztah.LinkClicked
        Dim Rozhodnuti As ROZHODNUTI
        Dim myForm As New frmSmlouvaKonec
        Rozhodnuti = PrazdneRozhodnuti(tatoEntita.ID, myContext)
        Rozhodnuti.RSABLONA = tatoEntita.RSABLONA
        myForm.TatoSmlouvaID = Rozhodnuti.ID
        myForm.ShowDialog()
        NatazeniSmluv()
    End Sub


#End Region
#Region "Grafy"
    ''' <summary>
    ''' Both the chart-type combo and the month-count combo redraw the chart; the guard skips this
    ''' during setup.
    ''' </summary>
    Private Sub cmbGraf_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbGrafMesice.SelectedValueChanged, cmbGraf.SelectedValueChanged
        If IsInitializing Then Exit Sub
        NactiGrafy()
    End Sub

    ''' <summary>
    ''' Naplní graf podle zvoleného druhu grafu za zvolený počet posledních měsíců. Graf je vázán
    ''' přes SeriesTemplate: argument je měsíc nebo název úkonu, hodnota CELKEM; hodnota péče dle
    ''' druhu má zvlášť řadu pro základní a pro fakultativní úkony.
    ''' </summary>
    Private Sub NactiGrafy()
        ' Nothing is drawn until both combos have a selection; both values are read as the Key of
        ' KeyValuePair2.
        If cmbGraf.SelectedValue Is Nothing OrElse cmbGrafMesice.SelectedValue Is Nothing Then Exit Sub
        Dim graf As modGrafy.GRAFY_KLIENT = DirectCast(cmbGraf.SelectedValue, KeyValuePair2).Key
        Dim mesice As Integer = DirectCast(cmbGrafMesice.SelectedValue, KeyValuePair2).Key

        ' If the chart type matches no Case, data stays Nothing, and binding it leaves the chart
        ' empty.
        Dim data As IList = Nothing
        Dim argument As String = "MESIC"
        Dim rady As String = ""
        Select Case graf
            Case modGrafy.GRAFY_KLIENT.HODNOTA_PECE
                data = myContext.SpGrafPeceKlient(tatoEntita.ID, mesice).ToList
            Case modGrafy.GRAFY_KLIENT.PECE_ZAKL_FAK
                data = myContext.SpGrafPeceZaklFakKlient(tatoEntita.ID, mesice).ToList
                ' Only this chart type sets a series data member, so the template produces one
                ' series per FAKULTATIVNI value; every other type gives a single series.
                rady = "FAKULTATIVNI"
            Case modGrafy.GRAFY_KLIENT.ODEBRANE_UKONY
                data = myContext.SpGrafOdebraneUkonyKlient(tatoEntita.ID, mesice).ToList
                argument = "UKON"
            Case modGrafy.GRAFY_KLIENT.ZAKLADNI_FAKULTATIVNI
                data = myContext.SpGrafUkonyZaklFakKlient(tatoEntita.ID, mesice).ToList
                argument = "NAZEV"
            Case modGrafy.GRAFY_KLIENT.OBEDY
                data = myContext.SpGrafObedyKlient(tatoEntita.ID, mesice).ToList
        End Select

        ' The source is cleared before the series member and the data members change, and the new
        ' list is bound last.
        chrMain.DataSource = Nothing
        chrMain.SeriesDataMember = rady
        chrMain.SeriesTemplate.ArgumentDataMember = argument
        chrMain.SeriesTemplate.ValueDataMembersSerializable = "CELKEM"
        chrMain.DataSource = data
    End Sub
#End Region


End Class
