' Turns per-client query results into cash-register rows for the care-service agenda, and handles
' this agenda's grid events and menu commands. The two DoPokladny methods filter a LINQ to SQL
' result set and, for each client, find or create POKLADNA rows in the shared myContext: one in
' the decision column and one in the billing column. Each method then saves once at the end. Focus
' changes publish the focused ID and name into shared thread fields under myLock. Most menu
' handlers read their input from the clicked ToolStripMenuItem's Tag and open another form, copy a
' record, or refresh the grid.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports System.Data.Linq
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient


Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "2023: Pečovatelská služba"

    ''' <summary>
    ''' Writes one period's payment prescriptions into the register, using the filter's prvniho and
    ''' posledniho as the period and the date. The decision row holds the amount net of meals and
    ''' the billing row holds the meal amount. For example, BUDEPLATIT 1500 and STRAVA 400 give a
    ''' decision row of 1100 and a billing row of 400.
    ''' </summary>
    Private Sub DoPokladnyJakoPredpisSpojenychUhrad(ByVal Sada As ISingleResult(Of SpPS9BeginSpojenaPlatbaResult), PokladnaID As Integer)
        Dim prvniho As Date = CType(Me.Filtr, PlatbaFiltr).prvniho
        Dim posledniho As Date = CType(Me.Filtr, PlatbaFiltr).posledniho

        ' A null STRAVA counts as 0 and so passes the filter. A row with BUDEPLATIT -5 and a null
        ' STRAVA is kept, but it writes nothing, because neither inner condition is True for it.
        For Each pr1 As SpPS9BeginSpojenaPlatbaResult In Sada.Where(Function(p) (p.BUDEPLATIT >= 0 Or IIf(p.STRAVA.HasValue, p.STRAVA, 0) >= 0))
            'Dopočítat pokladnu
            If pr1.BUDEPLATIT >= 0 Then
                ' The new row below is stamped with the same client ID, period start and column
                ' that are passed here.
                Dim polozka As POKLADNA = FindPokladna(pr1.ID, prvniho, ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Rozhodnuti, myContext)
                If polozka Is Nothing Then
                    polozka = New POKLADNA
                    ' InsertOnSubmit only queues the new row in myContext; it is written together
                    ' with the other changes when the context is saved.
                    myContext.POKLADNAs.InsertOnSubmit(polozka)
                    polozka.STRAVNIK = pr1.ID
                    polozka.OBDOBI = prvniho
                    polozka.DATUM = posledniho
                    polozka.SLOUPEC = ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Rozhodnuti
                    polozka.CASTKA = pr1.BUDEPLATIT
                    If pr1.STRAVA.HasValue Then
                        polozka.CASTKA -= pr1.STRAVA
                    End If
                    polozka.POZNAMKA = "Zadáno ze stvrzenek."
                    polozka.DRUHPOKLADNY = PokladnaID
                Else
                    ' An existing row has only its amount, date and register overwritten; its
                    ' period, client, column and note stay as they are.
                    polozka.CASTKA = pr1.BUDEPLATIT
                    If pr1.STRAVA.HasValue Then
                        polozka.CASTKA -= pr1.STRAVA
                    End If
                    polozka.DATUM = posledniho
                    polozka.DRUHPOKLADNY = PokladnaID
                End If
            End If
            ' The test is strictly greater than zero, so a STRAVA of 0 creates no billing row. A
            ' null STRAVA makes the comparison Nothing, which If treats as False.
            If pr1.STRAVA > 0 Then
                Dim polozka = FindPokladna(pr1.ID, prvniho, ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Vyuctovani, myContext)
                If polozka Is Nothing Then
                    polozka = New POKLADNA
                    myContext.POKLADNAs.InsertOnSubmit(polozka)
                    polozka.STRAVNIK = pr1.ID
                    polozka.OBDOBI = prvniho
                    polozka.DATUM = posledniho
                    polozka.SLOUPEC = ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Vyuctovani
                    polozka.CASTKA = pr1.STRAVA
                    polozka.POZNAMKA = "Zadáno ze stvrzenek."
                    polozka.DRUHPOKLADNY = PokladnaID
                Else
                    polozka.CASTKA = pr1.STRAVA
                    polozka.DATUM = posledniho
                    If mod9.VsechnyPokladny.Count = 1 Then
                        polozka.DRUHPOKLADNY = mod9.VsechnyPokladny.First.ID
                    End If
                    polozka.DRUHPOKLADNY = PokladnaID
                End If
            End If
        Next
        ' One save after the loop submits all inserted and updated rows together.
        SaveToDB(myContext, True, False)
    End Sub

    ''' <summary>
    ''' Works like DoPokladnyJakoPredpisSpojenychUhrad, with two differences: the billing row is
    ''' filed one month ahead, and a STRAVA of 0 still produces a billing row.
    ''' </summary>
    Private Sub DoPokladnyJakoPredpisSpojenychUhradDopredu(ByVal Sada As ISingleResult(Of SpPS9BeginSpojenaPlatbaDopreduResult), PokladnaID As Integer)
        Dim prvniho As Date = CType(Me.Filtr, PlatbaFiltr).prvniho
        Dim posledniho As Date = CType(Me.Filtr, PlatbaFiltr).posledniho
        ' If prvniho is the 1st of a month, nasledujiciho is the 1st of the following month. The
        ' billing row is looked up under that date and also stamped with it.
        Dim nasledujiciho As Date = DateAdd(DateInterval.Month, 1, prvniho)

        For Each pr1 As SpPS9BeginSpojenaPlatbaDopreduResult In Sada.Where(Function(p) (p.BUDEPLATIT >= 0 Or IIf(p.STRAVA.HasValue, p.STRAVA, 0) >= 0))
            'Dopočítat pokladnu
            If pr1.BUDEPLATIT >= 0 Then
                Dim polozka As POKLADNA = FindPokladna(pr1.ID, prvniho, ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Rozhodnuti, myContext)
                If polozka Is Nothing Then
                    polozka = New POKLADNA
                    myContext.POKLADNAs.InsertOnSubmit(polozka)
                    polozka.STRAVNIK = pr1.ID
                    polozka.OBDOBI = prvniho
                    polozka.DATUM = posledniho
                    polozka.SLOUPEC = ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Rozhodnuti
                    polozka.CASTKA = pr1.BUDEPLATIT
                    If pr1.STRAVA.HasValue Then
                        ' This is the same net amount as in the non-forward method. BUDEPLATIT
                        ' 1200 with STRAVA 300 gives 900.
                        polozka.CASTKA = pr1.BUDEPLATIT - pr1.STRAVA
                    End If
                    polozka.POZNAMKA = "Zadáno ze stvrzenek."
                    polozka.DRUHPOKLADNY = PokladnaID
                Else
                    polozka.CASTKA = pr1.BUDEPLATIT
                    If pr1.STRAVA.HasValue Then
                        polozka.CASTKA = pr1.BUDEPLATIT - pr1.STRAVA
                    End If
                    polozka.DATUM = posledniho
                    polozka.DRUHPOKLADNY = PokladnaID
                End If
            End If
            ' Unlike the non-forward method this uses >= 0, so a STRAVA of 0 creates or updates a
            ' billing row with amount 0. A null STRAVA still skips the row.
            If pr1.STRAVA >= 0 Then
                Dim polozka = FindPokladna(pr1.ID, nasledujiciho, ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Vyuctovani, myContext)
                If polozka Is Nothing Then
                    polozka = New POKLADNA
                    myContext.POKLADNAs.InsertOnSubmit(polozka)
                    polozka.STRAVNIK = pr1.ID
                    polozka.OBDOBI = nasledujiciho
                    polozka.DATUM = nasledujiciho
                    polozka.SLOUPEC = ePlatbaVztazeno.DavkaNaPecovatelskouSluzbu_Vyuctovani
                    polozka.CASTKA = pr1.STRAVA
                    polozka.POZNAMKA = "Zadáno ze stvrzenek."
                    polozka.DRUHPOKLADNY = PokladnaID
                Else
                    polozka.CASTKA = pr1.STRAVA
                    'Z nějakého důvodu je potřeba upravit i datum  
                    polozka.DATUM = nasledujiciho
                    polozka.DRUHPOKLADNY = PokladnaID
                End If
            End If
        Next
        SaveToDB(myContext, True, False)
    End Sub

    ''' <summary>
    ''' Both values are read before the lock is taken. The flag, ID and name are then written as one
    ''' unit inside SyncLock myLock, so code that reads them under the same lock sees a matching
    ''' set.
    ''' </summary>
    Private Sub grdTabulkaView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdTabulkaView.FocusedRowChanged
        ' Events raised while the form is still being set up are ignored.
        If IsInitializing Then Exit Sub

        Dim NovyFokusID As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        Dim NovyFokusNazev As String = GetFocusedRowNazev()

        SyncLock (myLock)
            threadMameNoveID = True
            threadVybraneID = NovyFokusID
            threadVybranyNazev = NovyFokusNazev
        End SyncLock

    End Sub

    Private Sub grdTabulkaView_SelectionChanged(sender As Object, e As System.EventArgs) Handles grdTabulkaView.SelectionChanged
        If IsInitializing Then Exit Sub

        ' Client sums are only recalculated in the Pece2023 agenda.
        If Me.Agenda = TypAgendy.Pece2023 Then
            Dim NovyFokusID As Integer = GetFocusedRowID(grdTabulkaView, "ID")
            ' Comparing an Integer with Nothing compares it with 0, so a focused ID of 0 skips the
            ' recalculation.
            If NovyFokusID <> Nothing Then
                ' Exits when the focused handle has no data row behind it.
                If grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle) Is Nothing Then Exit Sub

                ' The call is given the column to add, CELKOVACENA, and the ID value NovyFokusID
                ' to match, so the result is the focused client's sum.
                SoucetPece1 = SectiSloupecPodle(grdTabulkaView, "CELKOVACENA", "ID", NovyFokusID)
                ZobrazSouctyPece()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both sums use the "C" currency format of the current culture. SoucetPece1 holds the client's
    ''' sum and SoucetPece the overall one.
    ''' </summary>
    Private Sub ZobrazSouctyPece()
        lblSoucet.Text = String.Format("Klient: {0}, Celkem: {1}",
                                       SoucetPece1.ToString("C"),
                                       SoucetPece.ToString("C"))
    End Sub


    ''' <summary>
    ''' The ADL and IADL handlers differ only in the TYP they pass to the test form.
    ''' </summary>
    Private Sub ADLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ADLToolStripMenuItem.Click
        Dim frm As New frmTestSobestacnost
        frm.ID = 0
        frm.TYP = TestSobestacnostiTypEnum.ADL
        frm.Show()
    End Sub

    Private Sub IADLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IADLToolStripMenuItem.Click
        Dim frm As New frmTestSobestacnost
        frm.ID = 0
        frm.TYP = TestSobestacnostiTypEnum.IADL
        frm.Show()
    End Sub

    ''' <summary>
    ''' Copies a KSS record to clients chosen in a dialog. Cancelling stops the copy before any
    ''' database work. The source record is loaded into a context from GetContext(True), and the
    ''' same context is handed to VytvorKopie.
    ''' </summary>
    Private Sub KopirujKSS(kssID As Integer)
        Dim dlg As New frmDialogKssKopie
        If dlg.ShowDialog = DialogResult.Cancel Then Exit Sub

        Dim novyContext = GetContext(True)
        Dim kss0 As KSS = FindByID(Of KSS)(kssID, novyContext)
        Dim sez As New List(Of Integer)
        ' If the dialog reports no choice, the copy falls back to the source record's own client,
        ' as STEJNY_KLIENT does.
        If dlg.GetKopie.STEJNY_KLIENT Then
            sez.Add(kss0.KLIENT)
        ElseIf dlg.GetKopie.JINY_KLIENT Then
            sez.Add(dlg.GetKopie.KLIENT_ID)
        ElseIf dlg.GetKopie.VICE_KLIENTU Then
            ' This replaces the list rather than appending to it. Three chosen clients give an
            ' array of three IDs.
            sez = dlg.GetKopie.KLIENTI_ID
        Else
            sez.Add(kss0.KLIENT)
        End If
        Dim vr As Integer = kss0.VytvorKopie(sez.ToArray, novyContext)
        ' Any result above -1 is treated as the ID of a created copy and opened; -1 or less opens
        ' nothing.
        If vr > -1 Then
            Dim frm As New frmKSS
            frm.ID = vr
            frm.Show()
        End If
    End Sub

    Private Sub btnKssKopie_Click(sender As System.Object, e As System.EventArgs) Handles btnKssKopie.Click
        Dim vr As Integer = GetFocusedRowID(grdTabulkaView, "ID")
        ' A negative focused ID stops the copy.
        If vr < 0 Then Exit Sub
        KopirujKSS(vr)
    End Sub

    Private Sub mnuKssKopirovat_Click(sender As System.Object, e As System.EventArgs)
        ' The KSS ID comes from the clicked item's Tag, which must convert to an Integer.
        Dim vr As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        KopirujKSS(vr)
    End Sub

    Private Sub DokProKlientaTool_Click(sender As System.Object, e As System.EventArgs) Handles DokProKlientaTool.Click
        Dim dlg As New frmSearchKlient2
        ' Clients come from KlientiCache, and a cancelled dialog opens no document form.
        dlg.VlastniDataSource = mod9.KlientiCache.GetList
        dlg.ShowDialog("Zvolte klienta, pro kterého bude vytvořen dokument")
        If dlg.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim v1 As New frmDokumentyKlient
        v1.ID = 0
        v1.Klient = dlg.Vysledek
        v1.Show()
    End Sub

    Private Sub DokProPracovnikaTool_Click(sender As System.Object, e As System.EventArgs) Handles DokProPracovnikaTool.Click
        Dim dlg As New frmSearchKlient2
        ' Same flow as DokProKlientaTool_Click, but the list holds care workers.
        dlg.VlastniDataSource = VsechnyPecovatelkyList
        dlg.ShowDialog("Zvolte pracovníka, pro kterého bude vytvořen dokument")
        If dlg.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim v1 As New frmDokumentyPracovnik
        v1.ID = 0
        v1.Pracovnik = dlg.Vysledek
        v1.Show()
    End Sub

    Private Sub mnuDokumentyVlastnosti_Click(sender As System.Object, e As System.EventArgs)
        ' The Tag must hold a SpSeznamDokumentuResult. Its Agenda string chooses which document
        ' form opens, and a string not listed below opens nothing.
        Dim radek As SpSeznamDokumentuResult = CType(CType(sender, ToolStripMenuItem).Tag, SpSeznamDokumentuResult)
        Select Case radek.Agenda
            Case "Klient"
                Dim v1 As New frmDokumentyKlient
                v1.ID = radek.ID
                v1.Show()

            Case "Pracovník"
                Dim v2 As New frmDokumentyPracovnik
                v2.ID = radek.ID
                v2.Show()
            Case "Kniha DPS"
                Dim v3 As New frmDokumentyKnihaDPS
                v3.ID = radek.ID
                v3.Show()
            Case "Záznamy"
                Dim v4 As New frmDokumentKontrola
                v4.ID = radek.ID
                v4.Show()
            Case "Události"
                Dim v5 As New frmDokumentyUdalost
                v5.ID = radek.ID
                v5.Show()
        End Select
    End Sub

    Private Sub mnuZaznamyPrecteno_Click(sender As Object, e As EventArgs)
        ZaznamyOznacJakoPrecteny(True)
    End Sub

    Private Sub mnuZaznamNeprecteno_Click(sender As Object, e As EventArgs)
        ZaznamyOznacJakoPrecteny(False)
    End Sub

    Private Sub ZaznamyOznacJakoPrecteny(zobrazeno As Boolean)
        ' Only the marked rows are used, and their IDs are taken from the ODBER_ID column.
        Dim seznam() As Integer = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ODBER_ID")
        ' odbery is created on first use, so the read flag can be set even when nothing created it
        ' earlier.
        If odbery Is Nothing Then odbery = New KontrolaOdbery
        For Each id As Integer In seznam
            odbery.SetPrecteno(id, zobrazeno)
        Next
        ' Assigning Filtr to itself runs its setter again with the same filter, after the read
        ' flags have changed.
        Me.Filtr = Me.Filtr
    End Sub

    Private Sub mnuZaznamyKopie_Click(sender As Object, e As EventArgs)
        Dim zaznamId As Integer = CInt(CType(sender, ToolStripMenuItem).Tag)
        Dim context = GetAnotherContext()
        ' The record is loaded into a separate context from GetAnotherContext, so the copy is
        ' saved without saving pending changes in myContext.
        Dim origZaznam = FindByID(Of KONTROLA)(zaznamId, context)
        ' A locked record (ZAMEK) is refused with a message, and nothing is inserted.
        If origZaznam.ZAMEK Then
            InformacniHlaseni("Zamčený záznam nelze kopírovat.")
            Exit Sub
        End If
        Dim noveZaznam = origZaznam.Kopie
        context.KONTROLAs.InsertOnSubmit(noveZaznam)
        ' The save comes before noveZaznam.ID is read, so the form receives the ID assigned on
        ' insert.
        SaveToDB(context, True, False)
        Dim frm2 As New frmKontrola
        frm2.ID = noveZaznam.ID
        frm2.isKopie = True
        frm2.Show()
    End Sub

    Private Sub mnuPlanKlientiPridatDoSmeny_Click(sender As Object, e As EventArgs)
        ' The Tag is expected to be an array holding the person ID at index 0 and the plan code at
        ' index 1. Anything else ends the handler.
        Dim pole = CType(sender, ToolStripMenuItem).Tag
        If pole Is Nothing OrElse Not IsArray(pole) Then Exit Sub
        Dim osobaId As Integer = CInt(pole(0))
        Dim ciselnikPlanu = pole(1)
        Dim modifikator As String = "R"
        ' RANO, POLEDNE and VECER map to R, P and V. Any other code keeps the default R.
        Select Case ciselnikPlanu
            Case "RANO"
                modifikator = "R"
            Case "POLEDNE"
                modifikator = "P"
            Case "VECER"
                modifikator = "V"
        End Select

        ' The person is added to the shift focused in the grid.
        Dim smenaId As Integer = GetFocusedRowID(grdTabulkaView, "ID")

        myContext.SpOdpracKlientAdd(osobaId, smenaId, modifikator)
        ' Calling the Activated handler afterwards refreshes the form so the added person appears.
        frmTabulka_Activated(sender, e)
    End Sub

    Private Sub mnuPlanKlientiPridatSmenu_Click(sender As Object, e As EventArgs)
        ' The Tag must be a Date. The new shift runs from 07:00 to 15:30 of that day, because 15.5
        ' hours is 15 hours and 30 minutes.
        Dim datum = CType(sender, ToolStripMenuItem).Tag
        If datum Is Nothing OrElse Not TypeOf datum Is Date Then Exit Sub
        Dim frm As New frmOdprac
        frm.ID = 0
        frm.DatumOd = CDate(datum).Date.AddHours(7)
        frm.DatumDo = CDate(datum).Date.AddHours(15.5)
        frm.Show()
    End Sub

    Private Sub mnuPlanKlientiOtevritSmenu_Click(sender As Object, e As EventArgs)
        Dim smenaId = CType(sender, ToolStripMenuItem).Tag
        ' Only an Integer Tag is accepted as a shift ID.
        If smenaId Is Nothing OrElse Not TypeOf smenaId Is Integer Then Exit Sub
        Dim frm As New frmOdprac
        frm.ID = CInt(smenaId)
        frm.Show()
    End Sub

    ''' <summary>
    ''' Maps the payment and lunch agendas to filter page numbers. Any other agenda returns 0, the
    ''' default of x.
    ''' </summary>
    Private Function AgendaToInteger(agenda As TypAgendy) As Integer
        Dim x As Integer
        Select Case agenda
            Case TypAgendy.Platba_Klasicky
                x = FiltrPageEnum.PlatbaKlasicky
            Case TypAgendy.Platba_Spojeny
                x = FiltrPageEnum.PlatbaSpojeny
            Case TypAgendy.Platba_Spojeny_Dopredu
                x = FiltrPageEnum.PlatbaSpojenyDopredu
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                x = FiltrPageEnum.PlatbaSpojenyDopreduVratka
            Case TypAgendy.Obedy
                x = FiltrPageEnum.Obedy
        End Select
        Return x
    End Function


    Private Sub frmBeginKlient2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+N does not trigger it. The
        ' new-record handler runs only while cmdNovy is enabled.
        If e.KeyCode = Keys.N And e.Modifiers = Keys.Control Then
            If cmdNovy.Enabled Then cmdNovy_Click(Nothing, Nothing)
        End If
    End Sub

#End Region

End Class
