' Lists clients through a filtered stored procedure and, for the selected client and a chosen
' month (previous, current or next), shows per-service buttons, payment, care and cash-desk
' buttons, the current contract and an info panel, and prints receipts and invoices. Selection,
' month and activation events write the shared client ID, month range or cache flag under their
' locks and signal an AutoResetEvent. Four worker threads started in Load wait on that event, and
' each Set releases one of them. A woken worker snapshots client and month, does the slow database
' work on its own context and pushes results to the controls through Invoke/BeginInvoke delegates.
' It drops the job as soon as NemuzuPokracovat sees that the selected client has changed.
' isInitializing, cleared at the end of Shown, keeps Activated and the month buttons from waking
' workers during start-up.
Imports System.Threading
Imports System.Data.Linq
Imports DevExpress.XtraNavBar

Public Class frmTabulka3

    ''' <summary>
    ''' True until the end of frmTabulka3_Shown. While it is set, Activated and the month handlers
    ''' do not signal the workers, and cmdOtevrit_Click and the double-click handler ignore input.
    ''' </summary>
    Private isInitializing As Boolean = True
    ''' <summary>
    ''' Context used only on the UI thread. The workers never touch it and create their own through
    ''' GetAnotherContext. cmdOdstranit_Click replaces it with a new context after deleting or
    ''' ending contracts.
    ''' </summary>
    Dim myContext As DDataContext

    ''' <summary>
    ''' Aktuální konfigurace databáze, která je společná pro všechny
    ''' </summary>
    Dim myConfig As clsKonfigurace = Nothing

    ''' <summary>
    ''' Per-user settings singleton holding window geometry, the chosen month and the invoice due
    ''' days. It is saved on each month change and on closing, and is also handed to
    ''' PredpokladatPeci on the worker threads.
    ''' </summary>
    Dim myUserSettings As clsKonfiguraceUser = Nothing

    ''' <summary>
    ''' The three month ranges are computed once in the constructor from Today and are only read
    ''' afterwards, by InitGUI captions and the month handlers.
    ''' </summary>
    Private predMesicOd As Date
    Private predMesicDo As Date
    Private aktMesicOd As Date
    Private aktMesicDo As Date
    Private dalsiMesicOd As Date
    Private dalsiMesicDo As Date

    ''' <summary>
    ''' New Thread(3) allocates four slots (indexes 0 to 3), so Load starts four workers, all
    ''' running Pracujici.
    ''' </summary>
    Private ReadOnly threadPracujiciTrida As Thread() = New Thread(3) {}
    ''' <summary>
    ''' Selected client shared with the workers and guarded by klientIDLock together with
    ''' klientPrajm. It is -1 when no row is focused. Workers compare their snapshot against it to
    ''' drop stale jobs.
    ''' </summary>
    Private klientID As Integer
    'potřebuji pouze kvůli volání věcí, které se netřídí
    Private klientPrajm As String
    ''' <summary>
    ''' Guards klientID and klientPrajm so a worker always reads the ID and the name of the same
    ''' selection.
    ''' </summary>
    Private ReadOnly klientIDLock As New Object
    ''' <summary>
    ''' Range the workers build data for. A month button handler copies one of the three precomputed
    ''' pairs into it, and it is always read under klientMesicLock. It stays at the default Date
    ''' until a month button is checked.
    ''' </summary>
    Private klientMesicOd As Date
    Private klientMesicDo As Date
    Private ReadOnly klientMesicLock As New Object
    ''' <summary>
    ''' Auto-reset, so each Set releases exactly one waiting worker and then resets. A Set with no
    ''' worker waiting stays signalled until the next WaitOne.
    ''' </summary>
    Private ReadOnly pracuj As New AutoResetEvent(False)
    ''' <summary>
    ''' Guards tlacitkaUkony, which both InitGUI and AddTlacitkoUkon walk on the UI thread.
    ''' </summary>
    Private ReadOnly tlacitkaUkonyLock As New Object
    ''' <summary>
    ''' Service buttons added to panUkonyLayout and reused by position. AddTlacitkoUkon fills slot
    ''' Index and InitGUI hides them all, so after a client with fewer services the surplus buttons
    ''' stay hidden.
    ''' </summary>
    Private ReadOnly tlacitkaUkony As New List(Of Button)
    ''' <summary>
    ''' Delegates the workers pass to Invoke so these setters run on the UI thread. The target
    ''' signatures must match CallBackDelegate1 or CallBackDelegate2.
    ''' </summary>
    Private ReadOnly AddTlacitkoUkonTextCallback As New CallBackDelegate1(AddressOf AddTlacitkoUkon)
    Private ReadOnly SetLabelTextCallback As New CallBackDelegate2(AddressOf Me.SetLabelText)
    Private ReadOnly SetTlacitkaTextCallback As New CallBackDelegate2(AddressOf Me.SetTlacitkaText)
    Private ReadOnly SetTlacitkaEnabledCallback As New CallBackDelegate2(AddressOf Me.SetTlacitkaEnabled)

    ''' <summary>
    ''' Built by InfoPanelInit, which InitGUI calls on every selection or month change, so its
    ''' layout items and labels are replaced often. Workers read it only under infoPanelLock.
    ''' </summary>
    Private infoPanelParam As InfoPanelParam
    ''' <summary>
    ''' These instances are never replaced, so they serve as stable keys: a worker's dictionary
    ''' snapshot and panCache entries still match the layout items rebuilt later.
    ''' </summary>
    Private ReadOnly klientPohlavi As InfoPanelKlientPohlavi = New InfoPanelKlientPohlavi
    Private ReadOnly klientSvatek As InfoPanelKlientSvatek = New InfoPanelKlientSvatek
    Private ReadOnly klientNarozeniny As InfoPanelKlientNarozeniny = New InfoPanelKlientNarozeniny
    Private ReadOnly klientKontakty As InfoPanelKlientKontakty = New InfoPanelKlientKontakty
    Private ReadOnly klientAdresa As InfoPanelKlientAdresa = New InfoPanelKlientAdresa

    ''' <summary>
    ''' Guards infoPanelParam lookups from the workers, threadVycistitCache and panCache.
    ''' </summary>
    Private ReadOnly infoPanelLock As New Object

    'znovu promítni informace InfoPanelu do nového Datacontextu a přeinicializuj cache
    Private threadVycistitCache As Boolean = False
    ''' <summary>
    ''' Values already computed for a panel and client pair. Entries are only added, and are removed
    ''' all at once when threadVycistitCache is set. A value is therefore reused until the form is
    ''' activated again. Failed computations are cached as Nothing.
    ''' </summary>
    Private ReadOnly panCache As New List(Of clsInfoPanelPolozka)

    ''' <summary>
    ''' UI-thread setters for the info panel, taking values computed off the UI thread.
    ''' </summary>
    Private ReadOnly DelegateVycistiInfoPanelItem As New CallBackDelegate1(AddressOf Me.VycistiInfoPanelItem)
    Private ReadOnly DelegateNastavHodnotuGroupPanel As New CallBackDelegate1(AddressOf Me.NastavHodnotuGroupPanel)
    Private ReadOnly DelegateNastavHodnotuInfoPanel As New CallBackDelegate2(AddressOf Me.NastavHodnotuInfoPanel)
    Private ReadOnly DelegateNastavHodnotuInfoPanel2 As New CallBackDelegate2(AddressOf Me.NastavHodnotuInfoPanel2)

    ''' <summary>
    ''' Builds the designer controls and fixes the three month ranges relative to Today.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Prvniho and PosledniSekunda give the start and end bounds used for the current-month
        ' range.
        aktMesicOd = Prvniho(Today)
        aktMesicDo = PosledniSekunda(Today.Month, Today.Year)

        ' A DateAdd month step clamps to the last day of the target month, so on the 31st the
        ' previous date lands on that month's final day instead of rolling over. Only its Month
        ' and Year, plus Prvniho of it, are used.
        Dim predchozi As Date = DateAdd(DateInterval.Month, -1, Today)
        predMesicOd = Prvniho(predchozi)
        predMesicDo = PosledniSekunda(predchozi.Month, predchozi.Year)

        Dim dalsi As Date = DateAdd(DateInterval.Month, 1, Today)
        dalsiMesicOd = Prvniho(dalsi)
        dalsiMesicDo = PosledniSekunda(dalsi.Month, dalsi.Year)
    End Sub

#Region "Filtr"
    Private _filtr As KlientFiltr

    ''' <summary>
    ''' The setter never stores Nothing. It falls back to the saved XML filter or a new filter,
    ''' restricts the district to the user's rights and reloads the grid when the form is visible.
    ''' </summary>
    Public Property Filtr() As KlientFiltr
        Get
            Return _filtr
        End Get
        Set(ByVal value As KlientFiltr)

            'musím ověřit práva na okrsek
            Dim pravo As String = modul.PravaNaOkrsek("", False)
            ' Length of the rights prefix, used below to compare the start of the district string.
            Dim length As Integer = pravo.Length

            ' Nothing, as passed from Shown before any filter exists, loads the filter saved under
            ' "klientfiltr" by FormClosing. If that also yields Nothing, a new empty filter is
            ' used.
            If value Is Nothing Then
                'Zkusím načíst uložený filtr
                value = ObjectFromXML(GetType(KlientFiltr), "klientfiltr")
            End If
            If value Is Nothing Then value = New KlientFiltr

            ' Requires Okrsek to be non-null. An overlong district list is dropped before the
            ' rights check, which may then set it to the rights prefix.
            If value.Okrsek.Length > 500 Then
                'z důvodu délky řetězce
                value.Okrsek = ""
            End If

            ' Example with pravo "12": Okrsek "1234" starts with "12" and is kept, "3412" is
            ' replaced by "12", and an empty Okrsek becomes "12". When pravo is empty the district
            ' is left as it is.
            If Not pravo = "" Then
                'přístupová práva jsou definována
                If value.Okrsek.Length > 0 Then
                    If Not Microsoft.VisualBasic.Left(value.Okrsek, length) = pravo Then
                        value.Okrsek = pravo
                    End If
                Else
                    value.Okrsek = pravo
                End If
            End If
            _filtr = value

            ' During Load the form is not yet visible, so no query runs there. Shown re-assigns
            ' the property to trigger the first load.
            If Me.Visible Then
                NactiKlienty()
            End If

            If Not value Is Nothing Then
                ' Caption shows the filter's own ToString text.
                lblFiltr.Text = value.ToString
            Else
                lblFiltr.Text = ""
            End If
        End Set
    End Property

#End Region

#Region "Form"

    ''' <summary>
    ''' Restores the window, prepares the GUI and month, then starts the workers. The month and info
    ''' panel must exist before the workers' first WaitOne.
    ''' </summary>
    Private Sub frmTabulka3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'umístím si na pravou polovinu plochy

        myContext = GetContext(True)
        myConfig = LoadDBConfig(myContext)
        myUserSettings = clsKonfiguraceUser.GetSingleton

        ' Geometry comes from the settings written by FormClosing.
        Me.Location = New Point(myUserSettings.Tabulka3Left, myUserSettings.Tabulka3Top)
        Me.Size = New Size(myUserSettings.Tabulka3Width, myUserSettings.Tabulka3Height)

        ' InitGUI also builds the info panel, so infoPanelParam exists before the workers started
        ' below snapshot it.
        InitGUI()

        'pokud je to vyplněno, tak jej naplním charakteristikami filtru
        Me.bsFiltr.DataSource = Me.Filtr

        ' Checking a button fires its CheckedChanged handler, which publishes klientMesicOd/Do.
        ' isInitializing keeps the handler from waking a worker yet. If no flag is stored, no
        ' month is published and workers use the default Date.
        If myUserSettings.Tabulka3_PredchoziMesic Then
            btnPredMesic.Checked = True
        ElseIf myUserSettings.Tabulka3_AktualniMesic Then
            btnAktMesic.Checked = True
        ElseIf myUserSettings.Tabulka3_DalsiMesic Then
            btnDalsiMesic.Checked = True
        End If

        ' Each worker first snapshots the info panel items and then blocks on pracuj until a
        ' selection or activation signals it.
        For i As Integer = 0 To threadPracujiciTrida.Count - 1
            threadPracujiciTrida(i) = New Thread(AddressOf Pracujici)
            threadPracujiciTrida(i).Name = "Pracující třída č. " & i
            threadPracujiciTrida(i).Start()
        Next

        ' Docks the form inside frmStart as an MDI child.
        Me.MdiParent = frmStart

    End Sub

    ''' <summary>
    ''' Resets the per-client area before new results arrive: month captions, hidden service
    ''' buttons, default texts of the payment, care and cash buttons, a disabled contract button and
    ''' a rebuilt info panel.
    ''' </summary>
    Private Sub InitGUI()
        ' "MMMM yyyy" renders the full month name and year in the current culture.
        btnPredMesic.Text = String.Format("{0:MMMM yyyy}", predMesicOd)
        btnAktMesic.Text = String.Format("{0:MMMM yyyy}", aktMesicOd)
        btnDalsiMesic.Text = String.Format("{0:MMMM yyyy}", dalsiMesicOd)

        SyncLock tlacitkaUkonyLock
            For Each btn As Button In tlacitkaUkony
                btn.Visible = False
            Next
        End SyncLock

        btnPlatby.Text = String.Format("Platby za úkony")
        btnPece.Text = String.Format("Péče")
        btnPokladna.Text = String.Format("Pokladna")

        ' Stays disabled unless a worker finds a current contract for the selected client.
        btnSmlouva.Enabled = False
        btnSmlouva.Text = "Aktuální smlouva"

        InfoPanelInit()

    End Sub

    Private Sub frmTabulka3_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Datové soubory není potřeba předdefinovávat, a proto provedení objektu není v samostatném vlákně.
        Me.Filtr = Me.Filtr
        ' Cleared only after the first client load, so events raised during that load are ignored
        ' by cmdOtevrit_Click and the double-click handler. From here on, Activated and the month
        ' buttons wake workers.
        isInitializing = False
    End Sub

    ''' <summary>
    ''' Marks the cache so the next job empties panCache and takes a new worker context. It then
    ''' wakes one worker to rebuild the current client with fresh values.
    ''' </summary>
    Private Sub frmTabulka3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        SyncLock infoPanelLock
            threadVycistitCache = True
        End SyncLock

        If Not isInitializing Then
            pracuj.Set()
        End If

    End Sub

    ''' <summary>
    ''' Saves the filter under the key the Filtr setter reads back, stores geometry and settings,
    ''' then stops the workers.
    ''' </summary>
    Private Sub frmTabulka3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ObjectToXML(Filtr, "klientfiltr")

        Try
            ' A minimized window's size and position are not stored, so the next open restores the
            ' last normal geometry.
            If Not Me.WindowState = FormWindowState.Minimized Then
                'přenastavím i formát okna, pokud to není minimalizáno
                myUserSettings.Tabulka3Height = Me.Size.Height
                myUserSettings.Tabulka3Width = Me.Size.Width
                myUserSettings.Tabulka3Left = Me.Left
                myUserSettings.Tabulka3Top = Me.Top
            End If
            ' Save errors are only shown when running in the IDE, and closing continues either
            ' way.
            myUserSettings.Save()
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

        ' Workers are foreground threads with an endless loop. Each is aborted here, since a
        ' thread still running would keep the process alive.
        For Each vlakno In threadPracujiciTrida
            SkonciVlakno(vlakno)
        Next

    End Sub

#End Region

#Region "PracujiciTrída"
    ''' <summary>
    ''' Worker loop. Each pass waits for a signal, snapshots client and month, prepares care, lists
    ''' the services as buttons, totals payments, checks the contract and fills the info panel. The
    ''' job is abandoned at each checkpoint where the selected client no longer matches the
    ''' snapshot.
    ''' </summary>
    Private Sub Pracujici()

        ' These locals shadow the fields of the same name, so one pass works on a single snapshot
        ' even while the UI changes the fields.
        Dim klientID As Integer
        Dim klientPrajm As String
        Dim datumOd As Date
        Dim datumDo As Date

        Dim myDB As DDataContext
        ' Per-pass configuration, shadowing the field, loaded from this worker's own context.
        Dim myConfig As clsKonfigurace

        Dim panPolozky As Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)
        ' Snapshot taken once at thread start. Only its keys are used later; the controls are
        ' looked up again per value because InitGUI rebuilds them.
        SyncLock infoPanelLock
            panPolozky = infoPanelParam.GetPolozky
        End SyncLock


        ' One iteration per request. Continue Do jumps back here and blocks on pracuj again.
        Do
            'čekání na dokončení úkolu v GUI, než začnu připravovat další úkol
            pracuj.WaitOne()

            'získá se aktuální klient
            SyncLock klientIDLock
                ' Client and name are copied under their lock; the month is copied separately
                ' under klientMesicLock below.
                klientID = Me.klientID
                klientPrajm = Me.klientPrajm
            End SyncLock

            'zjistí se aktuální měsíc
            SyncLock klientMesicLock
                datumOd = Me.klientMesicOd
                datumDo = Me.klientMesicDo
            End SyncLock

            ' Invoke waits until the UI thread has applied the text, so the captions show the new
            ' client and month before the slow database work starts.
            Me.Invoke(SetLabelTextCallback, lblKlient, String.Format("{0}, {1:MMMM yyyy}", klientPrajm, datumOd))

            Me.Invoke(SetTlacitkaTextCallback, btnPece, String.Format("Péče{0}{1:MMMM yyyy}", vbCrLf, datumOd))
            Me.Invoke(SetTlacitkaTextCallback, btnPokladna, String.Format("Pokladna{0}{1:MMMM yyyy}", vbCrLf, datumOd))

            ' Any exception ends only the current job; the loop then waits for the next signal.
            Try

                'vytvoření správného kontextu
                myDB = GetAnotherContext()

                'získání aktuální konfigurace, protože config je už zapečená do vlákna
                myConfig = LoadDBConfig(myDB)

                ' Runs before any query so the service list below already includes the care it
                ' prepares. Its own errors are swallowed inside it, so the job goes on.
                PredpokladatPeci(myDB, klientID, datumOd, datumDo, myUserSettings)

                ' Checked after each slow step. A changed selection sends the worker back to
                ' WaitOne instead of painting a stale client.
                If NemuzuPokracovat(klientID) Then Continue Do

                'získá se soupis téhle péče a tato akce trvá
                Dim PrehledUkonu As List(Of SpKlientUkonyResult) = myDB.SpKlientUkony(klientID, datumOd, datumDo).ToList

                If NemuzuPokracovat(klientID) Then Continue Do

                'naplním tlačítky
                Dim index As Integer = 0
                ' Services are numbered from 0 in result order, and AddTlacitkoUkon reuses button
                ' slot Index for each one.
                For Each ukon In PrehledUkonu
                    Dim parametr As New AddTlacitkoUkonParam
                    parametr.Index = index
                    parametr.NazevUkonu = ukon.NAZEV
                    parametr.ZkratkaUkonu = ukon.ZKRATKA
                    parametr.ToolTipNadpis = ukon.NAZEV
                    ' {3} is the line break, so the tooltip shows unit, abbreviation and total
                    ' price on separate lines.
                    parametr.ToolTipText = String.Format("Jednotka: {0}{3}Zkratka: {1}{3}Celková cena: {2:c}", ukon.JEDNOTKA, ukon.ZKRATKA, ukon.CELKOVA_CENA, vbCrLf)
                    parametr.Ukon = ukon.UKON

                    ' A missing total price is shown as 0.
                    parametr.CelkovaCena = ukon.CELKOVA_CENA.GetValueOrDefault

                    If Not ukon.BARVA Is Nothing Then
                        ' Or with &HFF000000 sets the alpha byte to fully opaque. A colour stored
                        ' as plain RGB, e.g. &H00FF00, becomes opaque green instead of
                        ' transparent.
                        parametr.Barva = Color.FromArgb(ukon.BARVA Or &HFF000000)
                    End If

                    ' Invoke is synchronous, so the buttons are filled in order and each call gets
                    ' its own copy of the structure.
                    Me.Invoke(AddTlacitkoUkonTextCallback, parametr)
                    index += 1
                Next

                ' Same stored procedure as the receipts in navBar_LinkClicked, limited to this
                ' client and month.
                Dim prehledPlateb As List(Of SpPS9BeginPlatbaResult) = myDB.SpPS9BeginPlatba(datumOd, datumDo, myConfig.ZpusobZaokrouhlovani, "", "", "", "", klientID, "").ToList
                Dim soucetPlateb As Decimal = 0
                If prehledPlateb.Count > 0 Then
                    ' A null BUDEPLATIT counts as zero: rows 120.50, Nothing and 30 sum to 150.50.
                    ' An empty result keeps 0.
                    soucetPlateb = prehledPlateb.Sum(Function(f) If(f.BUDEPLATIT, 0D))
                End If

                If NemuzuPokracovat(klientID) Then Continue Do

                Me.Invoke(SetTlacitkaTextCallback, btnPlatby, String.Format("Platby za úkony{1}{0:MMMM yyyy}{1}Částka: {2:c}", datumOd, vbCrLf, soucetPlateb))

                'vyptam se, jestli mám zobrazit příznak aktuální smlouvy
                Dim idSmlouvy As System.Nullable(Of Integer)
                ' Nothing means no current contract, and the button stays disabled as InitGUI left
                ' it.
                idSmlouvy = myDB.FnAktualniSmlouva(klientID)

                If NemuzuPokracovat(klientID) Then Continue Do

                If Not idSmlouvy Is Nothing Then
                    Me.Invoke(SetTlacitkaEnabledCallback, btnSmlouva, True)
                    ' Counts the services whose ROZHODNUTI is the current contract.
                    Dim pocet As Integer = (From u In myDB.UKONies Where u.ROZHODNUTI = idSmlouvy.Value Select u.ID).Count
                    Me.Invoke(SetTlacitkaTextCallback, btnSmlouva, String.Format("Aktuální smlouva{1}Počet úkonů: {0}", pocet, vbCrLf))
                End If

                ' Activated sets this flag. It is then cleared together with the cache, and a new
                ' context is taken so values are recomputed against current data.
                Dim potrebaKNovemuKontextu As Boolean
                SyncLock infoPanelLock
                    potrebaKNovemuKontextu = threadVycistitCache
                End SyncLock

                If potrebaKNovemuKontextu Then
                    SyncLock infoPanelLock
                        panCache.Clear()
                        threadVycistitCache = False
                    End SyncLock

                    myDB = GetAnotherContext()
                End If

                If NemuzuPokracovat(klientID) Then Continue Do

                'Teď se podívám, co mám dotáhnout do InfoPanelu
                'a to nadále v tomto threadu
                For Each infoPanel In (From pol In panPolozky.Keys Where pol.GetAgenda = TypAgendy.Klienti).ToList
                    ' Only panels of the client agenda are filled, each into the label created for
                    ' it.
                    If panPolozky.ContainsKey(infoPanel) Then
                        Dim layoutControlItem = panPolozky(infoPanel)

                        Dim cacheItem As clsInfoPanelPolozka
                        SyncLock infoPanelLock
                            ' Cache key is the panel instance plus client ID. FirstOrDefault
                            ' yields Nothing on a miss.
                            cacheItem = panCache.Where(Function(c) c.GetInfoPanel.Equals(infoPanel) And c.GetID = klientID).FirstOrDefault
                        End SyncLock

                        Dim ValueToProcess
                        If cacheItem Is Nothing Then
                            'pokud neexistuje, tak založím
                            Try
                                ' A failing computation is cached as Nothing, so it is not retried
                                ' for this client until the cache is cleared.
                                ValueToProcess = infoPanel.VypoctiHodnotu(myDB, klientID)
                            Catch ex As Exception
                                ValueToProcess = Nothing
                            End Try

                            cacheItem = New clsInfoPanelPolozka(infoPanel, klientID, ValueToProcess)
                            SyncLock infoPanelLock
                                panCache.Add(cacheItem)
                            End SyncLock
                        Else
                            ValueToProcess = cacheItem.GetHodnota
                        End If

                        If NemuzuPokracovat(klientID) Then Continue Do

                        Dim ctl As Control
                        SyncLock infoPanelLock
                            ' The label is fetched from the current infoPanelParam because InitGUI
                            ' may have rebuilt the labels since the snapshot.
                            ctl = infoPanelParam.GetPolozky(infoPanel).Control
                        End SyncLock
                        ' BeginInvoke does not wait. NastavHodnotuInfoPanel2 ignores a Nothing
                        ' value, leaving the freshly created label empty.
                        Me.BeginInvoke(DelegateNastavHodnotuInfoPanel2, ctl, ValueToProcess)

                    End If
                Next

            Catch exr As ThreadAbortException
            Catch ex As Exception
                ' Errors are reported only under the IDE. The ThreadAbortException caught above is
                ' raised again by the runtime at the end of its Catch, so an abort still ends the
                ' thread.
                If IsIDE() Then ChyboveHlaseni("{0} - CHYBA: {1}{2}{3}", Thread.CurrentThread.Name, ex.Message, vbCrLf, ex.StackTrace)
            End Try
        Loop

    End Sub

    ''' <summary>
    ''' Deletes this client's zero-count care rows in the month that fall outside the interval of
    ''' their decision. It then calls PrihlasPeciKlientovi for the month and year of datumOd, using
    ''' the worker's context.
    ''' </summary>
    Private Sub PredpokladatPeci(ByVal DB As DDataContext, ByVal klientCislo As Integer, ByVal datumOd As Date, ByVal datumDo As Date, ByVal myUserSettings As clsKonfiguraceUser)
        Try
            Dim SqlString As String
            ' Dates are formatted by SQLDate, and the client number is an Integer formatted into
            ' the text.
            SqlString = String.Format("delete pece from pece join ukony on pece.ukony = ukony.id join vwInterval on ukony.rozhodnuti = vwInterval.id where pece.pocet = 0 and pece.datum between {0} and {1} and pece.datum not between vwInterval.dzahajeni and vwInterval.dukonceni and klient= {2}", SQLDate(datumOd), SQLDate(datumDo), klientCislo)
            ExecuteActionCommand(DB, SqlString, True)

            'POZOR - přihlašování péče může taky problémy s péčí de facto nevyřešit, ale
            'jen oddálit, protože bude tolik pecovatelek kolik bylo v termínu péče.
            'Jde ale o to, že tato akce nezbytně nemusí přečkat než GUI přistoupí
            'ze svého threadu na předurčení péče. Hned se aktivují další threadPracujiciTrida, 
            'tím se dostanou, zde na fázi přihlašování péče a další okamžiky proběhnou dříve než je cache péče smazaná.

            'Předurčení péče musí proto být součástí vlákna, změna pečovatelkyUkonu taky
            PrihlasPeciKlientovi(DB, Month(datumOd), Year(datumOd), klientCislo, myUserSettings)

        Catch ex As Exception
            ' Errors are swallowed and reported with the thread name only under the IDE, so the
            ' calling job continues.
            If IsIDE() Then ChyboveHlaseni("{0}(PredpokladatPeci) - CHYBA: {1}", Thread.CurrentThread.Name, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the selection differs from the worker's snapshot. For example, a job for
    ''' client 15 stops once the user selects 22 or clears the selection (-1). A month change is not
    ''' detected here.
    ''' </summary>
    Private Function NemuzuPokracovat(ByVal myKlientID As Integer) As Boolean
        Dim normalniKlientID As Integer
        SyncLock klientIDLock
            normalniKlientID = Me.klientID
        End SyncLock

        If normalniKlientID <> myKlientID Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Aborts only threads whose ThreadState equals Running or WaitSleepJoin. A worker blocked in
    ''' WaitOne is in WaitSleepJoin.
    ''' </summary>
    Private Sub SkonciVlakno(ByRef vlakno As Thread)
        If Not vlakno Is Nothing Then
            If vlakno.ThreadState = System.Threading.ThreadState.Running Or vlakno.ThreadState = System.Threading.ThreadState.WaitSleepJoin Then
                Try
                    ' Abort raises ThreadAbortException inside the worker, which also interrupts a
                    ' pending WaitOne.
                    vlakno.Abort()
                Catch ex As Exception
                    vlakno = Nothing
                End Try
            End If
        End If
    End Sub

#End Region

#Region "Menu, Filtr"

    ''' <summary>
    ''' Reloads the grid from the UI context with every field of the current filter, then refreshes
    ''' the title, transparency and row colours.
    ''' </summary>
    Private Sub NactiKlienty()
        'jen návrat filtru do původního dataSource

        Dim klienti = myContext.SpPs9KlientiLight(Me.Filtr.Status, Me.Filtr.Okrsek, Me.Filtr.Klicovy, Me.Filtr.Pecovatelka, Filtr.Trasavs, Filtr.DPS, Filtr.Ulice, Filtr.PSC, Filtr.Mesto, Filtr.Lekar, Filtr.Klic, Filtr.Ukon, Filtr.Pouzeukon, Filtr.Donator, Filtr.Skupina1, Filtr.Skupina2).ToList
        bsData.DataSource = klienti
        ' PocetRadku reads the grid's RowCount after rebinding, so the title shows the rows now
        ' loaded.
        Me.Text = String.Format("Klienti - ({0})", PocetRadku)
        NastavTransflueci(grdTabulkaView, Me.myUserSettings)
        NastavBarvicky()
    End Sub

#Region "GUI"

    ''' <summary>
    ''' InitGUI first clears the previous client's buttons and panel, then the new selection is
    ''' published.
    ''' </summary>
    Private Sub grdTabulkaView_SelectionChanged(ByVal sender As System.Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles grdTabulkaView.SelectionChanged
        InitGUI()

        Dim focusedKlient As Integer
        focusedKlient = GetFocusedRowID(grdTabulkaView, "ID")
        ' GetFocusedRowID gives 0 when no row is focused. Setting -1 makes any running job stale,
        ' and no worker is woken.
        If focusedKlient = 0 Then
            SyncLock klientIDLock
                klientPrajm = ""
                klientID = -1
            End SyncLock
            lblKlient.Text = ""

            Exit Sub
        Else
            SyncLock klientIDLock
                klientPrajm = CStr(GetFocusedRowValue(grdTabulkaView, "Klient"))
                klientID = focusedKlient
            End SyncLock
            ' Wakes one worker for the new client. This is not gated by isInitializing.
            pracuj.Set()

        End If
    End Sub

    Private Function PocetRadku() As Integer
        Return Me.grdTabulkaView.RowCount
    End Function

    ''' <summary>
    ''' Each of the three month handlers stores its choice in the user settings, publishes its range
    ''' under klientMesicLock, bolds its own button and wakes one worker once start-up is over.
    ''' </summary>
    Private Sub btnPredMesic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPredMesic.CheckedChanged
        InitGUI()

        'uložím si to do konfigurace
        With myUserSettings
            .Tabulka3_PredchoziMesic = True
            .Tabulka3_AktualniMesic = False
            .Tabulka3_DalsiMesic = False
        End With
        myUserSettings.Save()

        SyncLock klientMesicLock
            klientMesicOd = predMesicOd
            klientMesicDo = predMesicDo
        End SyncLock

        'Grafická odlišnost
        btnPredMesic.Font = New Font(btnPredMesic.Font.Name, btnPredMesic.Font.Size, FontStyle.Bold)
        btnAktMesic.Font = New Font(btnAktMesic.Font.Name, btnAktMesic.Font.Size, FontStyle.Regular)
        btnDalsiMesic.Font = New Font(btnDalsiMesic.Font.Name, btnDalsiMesic.Font.Size, FontStyle.Regular)
        If Not isInitializing Then pracuj.Set()
    End Sub

    ''' <summary>
    ''' Same steps as the previous-month handler, with the current-month range.
    ''' </summary>
    Private Sub btnAktMesic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktMesic.CheckedChanged
        InitGUI()

        'uložím si to do konfigurace
        With myUserSettings
            .Tabulka3_PredchoziMesic = False
            .Tabulka3_AktualniMesic = True
            .Tabulka3_DalsiMesic = False
        End With
        myUserSettings.Save()

        SyncLock klientMesicLock
            klientMesicOd = aktMesicOd
            klientMesicDo = aktMesicDo
        End SyncLock

        'Grafická odlišnost
        btnPredMesic.Font = New Font(btnPredMesic.Font.Name, btnPredMesic.Font.Size, FontStyle.Regular)
        btnAktMesic.Font = New Font(btnAktMesic.Font.Name, btnAktMesic.Font.Size, FontStyle.Bold)
        btnDalsiMesic.Font = New Font(btnDalsiMesic.Font.Name, btnDalsiMesic.Font.Size, FontStyle.Regular)

        If Not isInitializing Then pracuj.Set()
    End Sub

    ''' <summary>
    ''' Same steps as the previous-month handler, with the next-month range.
    ''' </summary>
    Private Sub btnDalsiMesic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDalsiMesic.CheckedChanged
        InitGUI()

        'uložím si to do konfigurace
        With myUserSettings
            .Tabulka3_PredchoziMesic = False
            .Tabulka3_AktualniMesic = False
            .Tabulka3_DalsiMesic = True
        End With
        myUserSettings.Save()

        SyncLock klientMesicLock
            klientMesicOd = dalsiMesicOd
            klientMesicDo = dalsiMesicDo
        End SyncLock

        'Grafická odlišnost
        btnPredMesic.Font = New Font(btnPredMesic.Font.Name, btnPredMesic.Font.Size, FontStyle.Regular)
        btnAktMesic.Font = New Font(btnAktMesic.Font.Name, btnAktMesic.Font.Size, FontStyle.Regular)
        btnDalsiMesic.Font = New Font(btnDalsiMesic.Font.Name, btnDalsiMesic.Font.Size, FontStyle.Bold)

        If Not isInitializing Then pracuj.Set()
    End Sub

#End Region


    ''' <summary>
    ''' Picks a client from the cached list and opens frmIPP2 with ID Nothing, meaning a new
    ''' contract. Cancel does nothing, and the grid reloads after the dialog closes.
    ''' </summary>
    Private Sub cmdNovy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'vytvoření nové smlouvy u nového klienta.

        Dim f As New frmSearchKlient2
        f.VlastniDataSource = KlientiCache.GetList()
        f.ShowDialog("Zvolte klienta pro sestavení IPP")

        If Not f.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Dim m As KLIENT = FindKlient(f.Vysledek, myContext)

            With New frmIPP2
                .Klient = m.ID
                .ID = Nothing 'Nová smlouva
                .ShowDialog()
            End With

            Me.NactiKlienty()
        End If

    End Sub

    Private Sub cmdOtevrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOtevrit.Click, grdTabulkaView.KeyUp
        'ihned po načtení formuláře se stejně přepne filtr a to vyvolá tuhle funkci.
        'isInitializing slouží k tomu, abych toto ošetřil. Pokud bude true, pak ignoruji cmdOtevrít a danou událost.
        If isInitializing Then
            Exit Sub
        End If

        ' For KeyUp from the grid only Enter proceeds, and SuppressKeyPress keeps that key from
        ' reaching the grid. Any other key leaves.
        If Not sender Is Nothing AndAlso sender.Equals(grdTabulkaView) And e.GetType Is GetType(KeyEventArgs) Then
            Dim ev As KeyEventArgs = DirectCast(e, KeyEventArgs)
            If ev.KeyCode = Keys.Return Then
                ev.SuppressKeyPress = True
            Else
                Exit Sub
            End If
        End If

        Dim klientID As Integer

        klientID = GetFocusedRowID(grdTabulkaView, "ID")

        ' Comparing an Integer with Nothing tests for 0, the value for no focused row.
        If klientID = Nothing Then
            Exit Sub
        End If

        Dim kl = FindKlient(klientID, myContext)
        Call ZobrazKartuKlienta(kl)

    End Sub

    ''' <summary>
    ''' Whatever the dialog leaves in its Filtr goes through the setter again, which reapplies the
    ''' district rights and reloads the grid.
    ''' </summary>
    Private Sub cmdFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltr.Click
        Dim FiltrForm As New frmKlientFiltr


#Disable Warning IDE0034 ' Přebytečná délka výrazu kvůli kompatibilitě překladače
        FiltrForm.Filtr = Me.Filtr
        FiltrForm.ShowDialog()

        Me.Filtr = FiltrForm.Filtr
#Enable Warning IDE0034 ' Přebytečná délka výrazu kvůli kompatibilitě překladače

    End Sub

    ''' <summary>
    ''' The dialog chooses delete or end contract, and the choice is applied to every selected grid
    ''' row in turn.
    ''' </summary>
    Private Sub cmdOdstranit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim odstranitForm As New frmOdstranitKlienta
        odstranitForm.ShowDialog()

        'if OK ...
        If odstranitForm.DialogResult = Windows.Forms.DialogResult.OK Then

            If odstranitForm.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.ODSTRANIT_KLIENTA_SMAZANIM Then

                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1
                    If grdTabulkaView.IsRowSelected(i) Then
                        ' Rows are stored-procedure results, so their ID is read by reflection
                        ' from the row object's ID property.
                        Dim odstraneny As KLIENT = FindKlient(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i), Nothing), myContext)

                        ' Each client is confirmed separately. spOdstranKlienta runs as a direct
                        ' command, so the change log entry is written by hand.
                        If DotazovaciHlaseni("'" & odstraneny.PRAJM & "' - opravdu odstranit tohoto klienta? Pokud ano, odstraní se všechny jeho úkony, kontakty, kontroly a smlouvy, které měl!") = MsgBoxResult.Yes Then
                            ExecuteActionCommand(myContext, "spOdstranKlienta " & odstraneny.ID, False)
                            VytvorLogManualne(myContext, odstraneny, System.Data.Linq.ChangeAction.Delete)
                        End If
                    End If
                Next

            ElseIf odstranitForm.zpusobOdstraneni = frmOdstranitKlienta.OdstranitKlientaEnum.UKONCIT_SMLOUVU Then

                For i As Integer = 0 To grdTabulkaView.DataRowCount - 1
                    If grdTabulkaView.IsRowSelected(i) Then
                        Dim vybranyKlient As KLIENT = FindKlient(grdTabulkaView.GetRow(i).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(i), Nothing), myContext)

                        'založím rozhodnutí na kterém bude založená nová smlouva
                        Dim sk As New frmSmlouvaKonec
                        ' An empty decision with the client's template is created first, and its
                        ' ID is handed to frmSmlouvaKonec.
                        Dim r As ROZHODNUTI = PrazdneRozhodnuti(vybranyKlient.ID, myContext)
                        r.RSABLONA = vybranyKlient.RSABLONA

                        sk.TatoSmlouvaID = r.ID
                        sk.ShowDialog()
                    End If
                Next
            End If

            'Otevřu nový kontext, protože myContext vyvolá exception
            myContext = GetContext(False)

            ' Reloads from the new context so deleted or changed clients disappear.
            Me.NactiKlienty()
        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

    Private Sub cmdNapoveda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNapoveda.Click, Me.HelpRequested
        Napoveda("klienti")
    End Sub

    ''' <summary>
    ''' Snapshots client and month under their locks, then prints one of three receipt layouts or an
    ''' invoice for that client and month.
    ''' </summary>
    Private Sub navBar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        Dim item As NavBarItem = e.Link.Item

        Dim klientID As Integer
        Dim datumOd As Date
        Dim datumDo As Date
        SyncLock klientIDLock
            klientID = Me.klientID
        End SyncLock
        SyncLock klientMesicLock
            datumOd = klientMesicOd
            datumDo = klientMesicDo
        End SyncLock

        Dim neupozornovanyText As String
        neupozornovanyText = String.Format("Nejsou vykázány žádné úkony za měsíc {0:MMMM yyyy}. Nemám co tisknout.", datumOd)

        If item.Equals(itemStvrzenky1A4) Then

            'test dat
            Dim data = myContext.SpPS9BeginPlatba(datumOd, datumDo, myConfig.ZpusobZaokrouhlovani, "", "", "", "", klientID.ToString, "").ToList
            ' No payment rows means nothing was recorded for the month, so only a message is
            ' shown.
            If data.Count = 0 Then
                InformacniHlaseni(neupozornovanyText)
            Else

                ' Only rows with an amount above zero are printed.
                Dim ff = (From f In data Where f.BUDEPLATIT > 0 Select f).ToList

                mod9.ZobrazReport(New rptStvrzenky1(TypAgendy.Platba_Klasicky, datumOd, datumDo, 0, Today, False, False), ff)

            End If

        ElseIf item.Equals(itemStvrzenky2A4) Then

            Dim data = myContext.SpPS9BeginPlatba(datumOd, datumDo, myConfig.ZpusobZaokrouhlovani, "", "", "", "", klientID.ToString, "").ToList
            If data.Count = 0 Then
                InformacniHlaseni(neupozornovanyText)
            Else

                Dim ff = (From f In data Where f.BUDEPLATIT > 0 Select f).ToList

                ' The two- and three-per-page variants differ only in the factor passed to
                ' MultipleList and in the report class.
                ff = MultipleList(ff, 2)

                mod9.ZobrazReport(New rptStvrzenky2(TypAgendy.Platba_Klasicky, datumOd, datumDo, 0, Today, False, False), ff)

            End If

        ElseIf item.Equals(itemStvrzenky3A4) Then

            Dim data = myContext.SpPS9BeginPlatba(datumOd, datumDo, myConfig.ZpusobZaokrouhlovani, "", "", "", "", klientID.ToString, "").ToList
            If data.Count = 0 Then
                InformacniHlaseni(neupozornovanyText)
            Else

                Dim ff = (From f In data Where f.BUDEPLATIT > 0 Select f).ToList

                ff = MultipleList(ff, 3)

                mod9.ZobrazReport(New rptStvrzenky3(TypAgendy.Platba_Klasicky, datumOd, datumDo, 0, Today, False, False), ff)

            End If

        ElseIf item.Equals(itemFaktura) Then
            ' The second invoice link differs only by FakultativniZvlast = True.
            TiskFaktur(klientID, datumOd, datumDo, Today, False)

        ElseIf item.Equals(itemFakturaFakultativniZvlast) Then
            TiskFaktur(klientID, datumOd, datumDo, Today, True)

        End If

    End Sub

    ''' <summary>
    ''' Builds one FAKTURA per payable payment row, filling supplier data from configuration,
    ''' customer data from the client and payment row, and line items from the service list. It then
    ''' shows all invoices in one report.
    ''' </summary>
    Private Sub TiskFaktur(ByVal klientID As Integer, ByVal datumOd As Date, ByVal datumDo As Date, ByVal Duskutecneni As Date, Optional ByVal FakultativniZvlast As Boolean = False)
        Dim faktury As New List(Of FAKTURA)

        ' Configuration is read through a new context here, while NahradVSSS uses the form's
        ' myConfig field.
        Dim configLoc As clsKonfigurace = LoadDBConfig(GetContext(False))

        'test dat
        Dim data = myContext.SpPS9BeginPlatba(datumOd, datumDo, configLoc.ZpusobZaokrouhlovani, "", "", "", "", klientID.ToString, "").ToList

        ' Only rows with an amount above zero become invoices.
        Dim ff = (From dd In data Where dd.BUDEPLATIT > 0 Select dd).ToList

        For Each f In ff
            'ač tady nemusím, tak vždy inicializuju pro jistotu
            Dim novaFaktura As New FAKTURA
            ' Two-digit month followed by two-digit year of datumOd.
            novaFaktura.MesicRok = datumOd.ToString("MMyy")

            ' Supplier block copied field by field from configuration.
            novaFaktura.DNAZEV = configLoc.fnazev
            novaFaktura.DPRIJMENI = configLoc.fprijmeni
            novaFaktura.DJMENO = configLoc.fjmeno
            novaFaktura.DULICE = configLoc.fulice
            novaFaktura.DPSC = configLoc.fpsc
            novaFaktura.DMESTO = configLoc.fmesto
            novaFaktura.DICO = configLoc.fico
            novaFaktura.DDIC = configLoc.fdic
            novaFaktura.DBANKA = configLoc.fbanka
            novaFaktura.DUCET = configLoc.fucet

            ' The same client record is looked up for every row, since klientID does not change in
            ' the loop.
            Dim klientZaznam As KLIENT = FindKlient(klientID, myContext)
            novaFaktura.ID = klientZaznam.ID
            ' A missing personal number becomes an empty string.
            novaFaktura.OSCIS = If(klientZaznam.OSCIS Is Nothing, "", klientZaznam.OSCIS.Value.ToString)
            novaFaktura.RODNE = klientZaznam.RODNE
            novaFaktura.OKRSEK = klientZaznam.OKRSEK

            novaFaktura.IDTRASY = klientZaznam.TRASAVS.GetValueOrDefault

            ' With a title the name is built as "title surname first name". Otherwise the payment
            ' row's PRAJM is used.
            If klientZaznam.TITUL <> "" Then
                novaFaktura.ONAZEV = String.Format("{0} {1} {2}", klientZaznam.TITUL, f.PRIJMENI, f.JMENO)
            Else
                novaFaktura.ONAZEV = f.PRAJM
            End If
            novaFaktura.OULICE = f.ULICE
            novaFaktura.OPSC = f.PSC
            novaFaktura.OMESTO = f.MESTO

            novaFaktura.KS = configLoc.fks

            novaFaktura.DVYSTAVENI = Duskutecneni

            novaFaktura.DUSKUTECNENI = Duskutecneni

            ' Due date is the supply date plus fsplatnost days; a setting of 14 puts it two weeks
            ' later.
            novaFaktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myUserSettings.fsplatnost, Duskutecneni)

            novaFaktura.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & datumOd.ToString("MMMM yyyy")

            ' Must run after OSCIS, OKRSEK and ID are set, because the symbol templates read them.
            NahradVSSS(novaFaktura, datumOd, myContext)


            novaFaktura.Zpusobuhrady = NTS(f.ZPUSOBUHRADY)
            ' The invoice total is the row's payable amount.
            novaFaktura.SDPH = f.BUDEPLATIT

            'seznam úkonů na faktuře
            'tady bude první větvení, a to mezi fakultativním předmětem a nikoliv

            If FakultativniZvlast = False Then
                ' Each service line copies name, count, unit price and total. The net and gross
                ' fields receive the same values.
                Dim seznamUkonu As ISingleResult(Of SpSeznamUkonuNaStvrzenceResult) = myContext.SpSeznamUkonuNaStvrzence(f.ID, datumOd, datumDo, 0)

                For Each u In seznamUkonu
                    Dim detail As New FAKDETAIL

                    detail.POPIS = u.NAZEV
                    detail.POCET = u.POCETX
                    detail.BEZDPH1 = u.CENAX
                    detail.BEZDPH = u.CELKEM
                    detail.SDPH1 = u.CENAX
                    detail.SDPH = u.CELKEM
                    detail.JEDNOTKA = u.JEDNOTKA_NA_STVRZENCE

                    novaFaktura.FAKDETAILs.Add(detail)
                Next
            Else

                ' Same mapping as above, plus FAKULTATIVNISLOVY taken from the row's TYP.
                Dim seznamUkonu As ISingleResult(Of SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult) = myContext.SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(f.ID, datumOd, datumDo, 0)

                For Each u In seznamUkonu
                    Dim detail As New FAKDETAIL

                    detail.POPIS = u.NAZEV
                    detail.POCET = u.POCETX
                    detail.BEZDPH1 = u.CENAX
                    detail.BEZDPH = u.CELKEM
                    detail.SDPH1 = u.CENAX
                    detail.SDPH = u.CELKEM
                    detail.JEDNOTKA = u.JEDNOTKA_NA_STVRZENCE
                    detail.FAKULTATIVNISLOVY = u.TYP

                    novaFaktura.FAKDETAILs.Add(detail)
                Next
            End If

            faktury.Add(novaFaktura)
        Next

        ' The report's last argument mirrors FakultativniZvlast.
        If FakultativniZvlast Then
            ZobrazReport(New rptFaktura(datumOd, datumDo, 0, True), faktury)
        Else
            ZobrazReport(New rptFaktura(datumOd, datumDo, 0, False), faktury)
        End If


    End Sub

    ''' <summary>
    ''' Builds the variable and specific symbols from the invoice's current VS/SS followed by the
    ''' configured templates. It replaces tokens with date and client values, strips separators and
    ''' prepends PrefixFaktury to VS.
    ''' </summary>
    Private Sub NahradVSSS(ByRef myFaktura As FAKTURA, ByVal Prvniho As Date, ByVal myContext As DDataContext)
        Dim vs As String = myFaktura.VS & myConfig.VsFaktury
        Dim ss As String = myFaktura.SS & myConfig.SSFaktury

        Try
            '33         - Kód fakturovaného okrsku (kód,který máte nastaven v nastavení operátora)
            '11, 2011   - Pořadové číslo faktury a nebo Rodné číslo klienta
            '07, 2011   - Měsíc a rok
            'RRRR nebo RR - Rok vystavení faktury (4 nebo 2 číslice)
            'MM - Měsíc
            'OC - Osobní číslo klienta
            'OK - Osobní číslo fakturovaného okrsku
            'RA - Rodné číslo klienta
            'RB - Rodné číslo klienta bez lomítka

            vs = Replace(vs, "yyyy", Prvniho.ToString("yyyy"))
            ' "yyyy" must be replaced before "yy", otherwise "yyyy" would turn into the two-digit
            ' year twice. Replace compares case-sensitively here, so lower-case "mm" becomes the
            ' month while "MM" stays literal.
            vs = Replace(vs, "yy", Prvniho.ToString("yy"))
            vs = Replace(vs, "mm", Prvniho.ToString("MM"))
            vs = Replace(vs, "OC", myFaktura.OSCIS.ToString)
            ' The district number lookup runs only when the template contains "OK".
            If InStr(vs, "OK") > 0 Then
                'provádím toto nahrazení jenom tehdy, pokud je to potřeba
                vs = Replace(vs, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))
            End If

            ' For Typ "K" the invoice ID goes in as the first argument of NajdiRACislo, for "C" as
            ' the second. RB pads to four digits, so 7 becomes "0007". Any other Typ leaves RA and
            ' RB untouched.
            If myFaktura.Typ = "K" Then
                If InStr(vs, "RA") > 0 Then vs = Replace(vs, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext).ToString)
                If InStr(vs, "RB") > 0 Then vs = Replace(vs, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                If InStr(vs, "RA") > 0 Then vs = Replace(vs, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext).ToString)
                If InStr(vs, "RB") > 0 Then vs = Replace(vs, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If

            ss = Replace(ss, "yyyy", Prvniho.ToString("yyyy"))
            ss = Replace(ss, "yy", Prvniho.ToString("yy"))
            ss = Replace(ss, "mm", Prvniho.ToString("MM"))
            ss = Replace(ss, "OC", myFaktura.OSCIS.ToString)

            If InStr(ss, "OK") > 0 Then ss = Replace(ss, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))

            If myFaktura.Typ = "K" Then
                If InStr(ss, "RA") > 0 Then ss = Replace(ss, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext).ToString)
                If InStr(ss, "RB") > 0 Then ss = Replace(ss, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                If InStr(ss, "RA") > 0 Then ss = Replace(ss, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext).ToString)
                If InStr(ss, "RB") > 0 Then ss = Replace(ss, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If

            ' Separators are stripped after substitution, so inserted values such as numbers with
            ' slashes or dashes end up as plain characters. If anything above throws, it is passed
            ' on to the caller and no symbol is set.
            vs = Replace(vs, " ", "")
            vs = Replace(vs, "-", "")
            vs = Replace(vs, ".", "")
            vs = Replace(vs, "/", "")

            ss = Replace(ss, " ", "")
            ss = Replace(ss, "-", "")
            ss = Replace(ss, ".", "")
            ss = Replace(ss, "/", "")
        Catch ex As Exception
            Throw
        End Try

        '8 - 8;     81 - 81         - Zadané cislo
        '008 - 008  008 - 008
        '001008 - 1008    01008 - 1008
        '0001008 - 1008
        If myConfig.PrefixFaktury > 0 Then
            ' Example: PrefixFaktury 8 with a built VS of "1008" gives "81008". A prefix of zero
            ' or less leaves the VS as built.
            myFaktura.VS = myConfig.PrefixFaktury.ToString & vs
        Else
            myFaktura.VS = vs
        End If
        ' SS never gets a prefix.
        myFaktura.SS = ss

    End Sub

    ''' <summary>
    ''' Starts the grid's find panel from a typed letter or digit instead of letting the grid handle
    ''' the key. It applies the character as a find filter, shows the panel and reaches the panel's
    ''' editor through reflection on the non-public FindPanel property and teFind field.
    ''' </summary>
    Private Sub grdTabulkaView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdTabulkaView.KeyPress
        Dim s As String
        s = e.KeyChar.ToString
        Dim R As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        ' Only the listed ASCII and lower-case Czech characters match. After the match,
        ' BeginInvoke moves the editor caret to the end of the text once the queued messages have
        ' run.
        If R.IsMatch(s) Then
            'Bug DX 30.12.2013
            e.Handled = True
            'Pošlu to filtrovat
            CType(grdTabulkaView, DevExpress.XtraGrid.Views.Base.ColumnView).ApplyFindFilter(s)
            'Ukážu Find panel
            CType(grdTabulkaView, DevExpress.XtraGrid.Views.Base.ColumnView).ShowFindPanel()
            'Předám stisknuté písmeno do editu (findPanelu)
            Dim f As DevExpress.XtraEditors.TextEdit = CType(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind",
                                                                         Reflection.BindingFlags.NonPublic _
                                                                         Or Reflection.BindingFlags.Instance _
                                                                         Or Reflection.BindingFlags.GetField,
                                                                         Nothing, GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel",
                                                                                                                             Reflection.BindingFlags.NonPublic _
                                                                                                                             Or Reflection.BindingFlags.Instance _
                                                                                                                             Or Reflection.BindingFlags.GetProperty, Nothing, grdTabulkaView, New Object() {}), New Object() {}), DevExpress.XtraEditors.TextEdit)
            'Bug DX. Je nutné to vložit do fronty a spustit, jinak zde musím ručně nastavit konec textu
            Me.BeginInvoke(New Action(Function() InlineAssignHelper(f.SelectionStart, f.Text.Length)))

        End If
    End Sub

    ''' <summary>
    ''' Opens the client card only when the double-click hit a row cell, not a header or empty area.
    ''' </summary>
    Private Sub grdTabulkaView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdTabulkaView.DoubleClick
        'Bug DX 30.12.2013
        If isInitializing Then Exit Sub

        Dim ea As DevExpress.Utils.DXMouseEventArgs = DirectCast(e, DevExpress.Utils.DXMouseEventArgs)
        If Me.grdTabulkaView.CalcHitInfo(ea.Location).InRowCell Then
            cmdOtevrit_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Rules are cleared first so repeated loads do not stack. Anonymous clients are split into
    ''' non-pseudo and pseudo rows with different back colours.
    ''' </summary>
    Private Sub NastavBarvicky()
        grdTabulkaView.FormatConditions.Clear()
        VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == False", "", Drawing.FontStyle.Regular, AnonymBackcolor, Color.Empty, AnonymForecolor, False)
        VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == True", "", Drawing.FontStyle.Regular, PseudoAnonymBackcolor, Color.Empty, AnonymForecolor, False)
    End Sub

#End Region

#Region "Tlačítka na úkony směrem dolů"
    ''' <summary>
    ''' Keeps panMain 6 pixels below the service-button panel and lets it fill the rest of the form
    ''' minus fixed margins.
    ''' </summary>
    Private Sub panUkony_Resize(sender As Object, e As EventArgs) Handles panUkonyLayout.Resize
        'přepočítávám výšku panelu, aby se nezobrazovaly nadbytečné tlačíčka
        panMain.Top = panUkonyLayout.Top + panUkonyLayout.Height + 6
        panMain.Height = Me.Height - panMain.Top - 39 - 22 - 10
    End Sub

    ''' <summary>
    ''' metoda musi mít stejný popis jako delegát public Delegate Sub  CallBackDelegate1(ByVal myValue As object)
    ''' </summary>
    Private Sub AddTlacitkoUkon(tlacitkoParam)

        ' Runs on the UI thread through Invoke. The argument is the boxed AddTlacitkoUkonParam.
        Dim param As AddTlacitkoUkonParam = tlacitkoParam
        Dim ukonName As String
        ' The abbreviation is used when present. Names of six characters or fewer are used whole.
        ' Longer names become initials of at most the first six words, upper-cased except
        ' one-character words, which are kept as typed. Empty pieces from double spaces add
        ' nothing, e.g. "pomoc při koupání" gives "PPK".
        If String.IsNullOrEmpty(param.ZkratkaUkonu) Then
            If param.NazevUkonu.Length > 6 Then
                Dim names As String() = Split(param.NazevUkonu)
                ukonName = ""
                For i As Integer = 0 To names.Count - 1
                    If i > 5 Then
                        Exit For
                    End If

                    If names(i).Length = 1 Then
                        ukonName &= names(i)(0)
                    ElseIf names(i).Count > 0 Then
                        ukonName &= Char.ToUpper(names(i)(0))
                    End If
                Next
            Else
                ukonName = param.NazevUkonu
            End If
        Else
            ukonName = param.ZkratkaUkonu
        End If

        SyncLock tlacitkaUkonyLock
            Dim tlacitko As Button

            'Musím ověřit, jestli ještě existuje tlacitko k použití
            If tlacitkaUkony.Count >= param.Index + 1 Then
                tlacitko = tlacitkaUkony(param.Index)
            Else
                ' A new button is widened 1.3 times and doubled in height from its default size,
                ' added to the panel and list, and wired to btnUkon_Click once.
                tlacitko = New Button
                'vytvořím nová tlačítka
                tlacitko.Width *= 1.3
                tlacitko.Height *= 2
                panUkonyLayout.Controls.Add(tlacitko)
                tlacitkaUkony.Add(tlacitko)
                AddHandler tlacitko.Click, AddressOf btnUkon_Click
            End If


            ' Button shows the name, then the total price as currency on the next line.
            tlacitko.Text = String.Format("{0}{2}{1:c}", ukonName, param.CelkovaCena, vbCrLf)
            ToolTipController.SetTitle(tlacitko, param.ToolTipNadpis)
            ToolTipController.SetToolTip(tlacitko, param.ToolTipText)

            ' Color.Empty resets a reused button that previously showed another service's colour.
            If param.Barva Is Nothing Then
                tlacitko.BackColor = Color.Empty
            Else
                tlacitko.BackColor = param.Barva.Value
            End If

            ' Tag carries the service ID that btnUkon_Click reads.
            tlacitko.Tag = param.Ukon
            tlacitko.Visible = True

        End SyncLock

    End Sub

    ''' <summary>
    ''' Opens the calendar for the clicked service, showing the month currently chosen.
    ''' </summary>
    Private Sub btnUkon_Click(sender As Object, e As EventArgs)
        Dim btn As Button = sender
        Dim f As New frmKalendar2 With {.MdiParent = frmStart}
        Dim ukonid As Integer = btn.Tag
        f.TytoUkony = FindUkony(ukonid, myContext)
        SyncLock klientMesicLock
            f.Mesic = klientMesicOd
        End SyncLock
        f.Show()
    End Sub

#End Region

#Region "Tlačítka na úkony směrem ze strany"

    ''' <summary>
    ''' Parameters are untyped so the method fits CallBackDelegate2. The cast fails if a different
    ''' control type is passed.
    ''' </summary>
    Private Sub SetLabelText(ByVal tlacitko, ByVal hodnota)
        DirectCast(tlacitko, DevExpress.XtraEditors.LabelControl).Text = hodnota
    End Sub

    ''' <summary>
    ''' Called from the workers through Invoke to change a button caption.
    ''' </summary>
    Private Sub SetTlacitkaText(ByVal tlacitko, ByVal hodnota)
        DirectCast(tlacitko, DevExpress.XtraEditors.SimpleButton).Text = hodnota
    End Sub

    ''' <summary>
    ''' Called from the workers through Invoke to enable the contract button.
    ''' </summary>
    Private Sub SetTlacitkaEnabled(ByVal tlacitko, ByVal povoleno)
        DirectCast(tlacitko, DevExpress.XtraEditors.SimpleButton).Enabled = povoleno
    End Sub

    ''' <summary>
    ''' Requires the Uctovani right. The client is set only when one is selected (klientID &gt; 0),
    ''' and the month is always set.
    ''' </summary>
    Private Sub btnPeceAktMesic_Click(sender As Object, e As EventArgs) Handles btnPece.Click
        'Péče vybraného klienta
        Dim myRight As PravaEnum = PravaEnum.Uctovani
        If JePravo(myRight, "") Then

            Dim f As New PeceFiltr
            With f
                SyncLock klientIDLock
                    If klientID > 0 Then .KLIENT = klientID
                End SyncLock
                SyncLock klientMesicLock
                    .Mesic = klientMesicOd
                End SyncLock
            End With
            NahrajAgendu(TypAgendy.Pece2023, f)

        Else
            JePravoChyboveHlaseni(myRight)
        End If

    End Sub

    ''' <summary>
    ''' Requires the Uctovani right and opens the payment agenda for the chosen month only, without
    ''' a client.
    ''' </summary>
    Private Sub btnPlatbyAktMesic_Click(sender As Object, e As EventArgs) Handles btnPlatby.Click
        'Platby pro všechny klienty
        Dim myRight As PravaEnum = PravaEnum.Uctovani
        If JePravo(myRight, "") Then

            Dim f As New PlatbaFiltr
            With f
                SyncLock klientMesicLock
                    .Mesic = klientMesicOd
                End SyncLock
            End With
            NahrajAgendu(TypAgendy.Platba_Klasicky, f)

        Else
            JePravoChyboveHlaseni(myRight)
        End If

    End Sub

    ''' <summary>
    ''' Requires the Uctovani right and opens the cash agenda for the chosen month only, without a
    ''' client.
    ''' </summary>
    Private Sub btnPokladnaAktMesic_Click(sender As Object, e As EventArgs) Handles btnPokladna.Click
        'Pokladna pro všechny klienty
        Dim myRight As PravaEnum = PravaEnum.Uctovani
        If JePravo(myRight, "") Then

            Dim f As New PokladnaFiltr
            With f
                SyncLock klientMesicLock
                    .Mesic = klientMesicOd
                End SyncLock
            End With
            NahrajAgendu(TypAgendy.Pokladna_VsichniKlienti, f)

        Else
            JePravoChyboveHlaseni(myRight)
        End If

    End Sub

    ''' <summary>
    ''' The current contract is looked up again on the UI context at click time instead of reusing
    ''' the worker's result.
    ''' </summary>
    Private Sub btnSmlouva_Click(sender As Object, e As EventArgs) Handles btnSmlouva.Click
        Dim pr As PravaEnum = PravaEnum.Smlouvy
        If Not JePravo(pr, "") Then
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení úkonů smluv (oprávnění Smlouvy).")
            Exit Sub
        End If

        Dim idSmlouvy As Integer?
        ' Nothing means no current contract, and the click then does nothing.
        idSmlouvy = myContext.FnAktualniSmlouva(klientID)

        If Not idSmlouvy Is Nothing Then

            'kontrola práv - není vyřešena nijak šikovně

            Dim myRight As PravaEnum = PravaEnum.Smlouvy
            If JePravo(myRight, "") Then

                Dim f As New frmSmlouva
                f.ID = idSmlouvy
                f.Show()

            Else
                JePravoChyboveHlaseni(myRight)
            End If

        End If

    End Sub

#End Region

#Region "InfoPanel"

    ''' <summary>
    ''' Registers the five client panels in fixed top-to-bottom order and builds their layout items.
    ''' Errors are reported only under the IDE.
    ''' </summary>
    Private Sub InfoPanelInit()
        Try

            Dim panPolozky As New List(Of clsInfoPanel)

            panPolozky.Add(klientPohlavi)
            panPolozky.Add(klientSvatek)
            panPolozky.Add(klientNarozeniny)
            panPolozky.Add(klientKontakty)
            panPolozky.Add(klientAdresa)

            Dim panPolozkyLayout = CreateInfoPanelItem(panPolozky)

            infoPanelParam = New InfoPanelParam(panPolozkyLayout)

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces all items of LayoutControlGroup1 with one item per panel, in list order, and
    ''' returns the panel-to-item map.
    ''' </summary>
    Private Function CreateInfoPanelItem(ByVal panPolozky As List(Of clsInfoPanel)) As Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)
        Try
            Dim layoutItem As New Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)

            ' BeginUpdate is paired with EndUpdate in Finally, so the layout redraws once even
            ' when building fails.
            lc.BeginUpdate()

            With LayoutControlGroup1
                'Smažu všechny generované
                For Each staraPolozka As DevExpress.XtraLayout.LayoutControlItem In .Items.ConvertToTypedList
                    staraPolozka.Control.Dispose()
                    staraPolozka.Control = Nothing

                    .Remove(staraPolozka)
                    staraPolozka.Dispose()
                Next
                .Clear()

                Dim item As DevExpress.XtraLayout.LayoutControlItem
                ' An empty panel list gets a single red notice item instead.
                If panPolozky.Count = 0 Then
                    'Přidávám upozornění o nepřítomnosti položek v InfoPanelu.
                    item = .AddItem
                    item.TextVisible = False
                    item.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
                    item.MinSize = New Size(0, 70)
                    item.MaxSize = New Size(0, 70)
                    item.Control = New Label
                    With DirectCast(item.Control, Label)
                        .Text = "Nemáte zobrazeny žádné položky. Abyste přidali nové položky, klikněte na tlačítko ""Přizpůsobit""."
                        .ForeColor = Color.Red
                        .TextAlign = ContentAlignment.MiddleCenter
                    End With
                End If

                ' Each new item is moved below the previous panel's item through the map, so the
                ' list order is the visual order.
                For i As Integer = 0 To panPolozky.Count - 1
                    item = .AddItem()
                    If i > 0 Then
                        'Pokud nejsou vytvořené všechny položky tak ok
                        item.Move(layoutItem(panPolozky(i - 1)), DevExpress.XtraLayout.Utils.InsertType.Bottom)
                    End If

                    item.Text = panPolozky(i).GetNazev
                    item.TextVisible = True
                    item.TextLocation = DevExpress.Utils.Locations.Top
                    item.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
                    item.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom

                    ' Text panels get 40 and image panels 60 pixels of height, both on a Label.
                    ' Other formats get no control, which the value setters skip.
                    Select Case panPolozky(i).GetFormat
                        Case EnumInfoPanelFormat.Text
                            item.Control = New Label
                            item.MinSize = New Size(0, 40)
                            item.MaxSize = New Size(0, 40)
                        Case EnumInfoPanelFormat.Obrazek
                            item.Control = New Label
                            item.MinSize = New Size(0, 60)
                            item.MaxSize = New Size(0, 60)
                    End Select

                    layoutItem.Add(panPolozky(i), item)
                Next
            End With

            Return layoutItem

        Catch ex As Exception
            ' On error an empty map is returned, so no panel values are shown.
            IsIDE()
            Return New Dictionary(Of clsInfoPanel, DevExpress.XtraLayout.LayoutControlItem)
        Finally

            lc.EndUpdate()

        End Try

    End Function

    ''' <summary>
    ''' Expects a List(Of LayoutControlItem). It clears the group caption and each label's text but
    ''' keeps the labels, so they do not flicker when refilled.
    ''' </summary>
    Private Sub VycistiInfoPanelItem(ByVal p As Object)
        If Not p Is Nothing Then
            Try
                lc.BeginUpdate()

                LayoutControlGroup1.Text = ""

                'Vyčistím pouze hodnoty. Popisky neřeším, jestli jsou vyplněny, ale jdu od intu a prázdný text napíšu pouze tehdy, pokud už něco v tomto intu je.
                'Tím dosáhnu, že se jednotlivé labely nevymažou, ale nepoblikávají vzhledem k tomu, že buď ihned píšu dál, nebo když něco nevyplním,
                'tak místo blikání je prázdná hodnota.
                Dim panIt As List(Of DevExpress.XtraLayout.LayoutControlItem) = DirectCast(p, List(Of DevExpress.XtraLayout.LayoutControlItem))
                For Each item As DevExpress.XtraLayout.LayoutControlItem In panIt
                    If Not item.Control Is Nothing Then
                        DirectCast(item.Control, Label).Text = ""
                    End If
                Next

            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            Finally
                lc.EndUpdate()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Nothing is ignored. An empty string hides the layout control; any other value shows it and
    ''' becomes the group caption followed by a space.
    ''' </summary>
    Private Sub NastavHodnotuGroupPanel(ByVal hodnota)
        If Not hodnota Is Nothing Then
            If hodnota.ToString = "" Then
                lc.Visible = False
            Else
                lc.Visible = True
            End If
            Try
                lc.BeginUpdate()

                LayoutControlGroup1.Text = String.Concat(hodnota.ToString, " ")
            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            Finally
                lc.EndUpdate()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' control must be label
    ''' </summary>
    Private Sub NastavHodnotuInfoPanel(ByVal layoutControlItem, ByVal hodnota)

        ' Both arguments must be set, and items without a control are skipped.
        If Not layoutControlItem Is Nothing AndAlso Not hodnota Is Nothing Then
            Dim item As DevExpress.XtraLayout.LayoutControlItem
            item = DirectCast(layoutControlItem, DevExpress.XtraLayout.LayoutControlItem)

            If Not item.Control Is Nothing Then
                'control je vytvořen pouze ve vybraných parametrech
                Try
                    lc.BeginUpdate()

                    ' A Bitmap is shown as the label image. Any other value becomes text, red when
                    ' it equals "dnes" ignoring case and blue otherwise.
                    If TypeOf (hodnota) Is Bitmap Then
                        With DirectCast(item.Control, Label)
                            Dim bm As Bitmap
                            bm = DirectCast(hodnota, Bitmap)
                            .Image = bm
                            .ImageAlign = ContentAlignment.MiddleLeft
                        End With
                    Else
                        With DirectCast(item.Control, Label)
                            Dim retezec As String = hodnota.ToString()

                            If retezec.ToLower = "dnes" Then
                                .ForeColor = Color.Red
                            Else
                                .ForeColor = Color.Blue
                            End If

                            .Text = retezec
                        End With
                    End If

                Catch ex As Exception
                    If IsIDE() Then ChyboveHlaseni(ex.Message)
                Finally
                    lc.EndUpdate()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same display rules as NastavHodnotuInfoPanel, but the worker hands over the label itself
    ''' through BeginInvoke. Nothing leaves the label unchanged.
    ''' </summary>
    Private Sub NastavHodnotuInfoPanel2(ByVal control, ByVal hodnota)

        If Not control Is Nothing AndAlso Not hodnota Is Nothing Then
            'control je vytvořen pouze ve vybraných parametrech
            Try
                lc.BeginUpdate()

                If TypeOf (hodnota) Is Bitmap Then
                    With DirectCast(control, Label)
                        Dim bm As Bitmap
                        bm = DirectCast(hodnota, Bitmap)
                        .Image = bm
                        .ImageAlign = ContentAlignment.MiddleLeft
                    End With
                Else
                    With DirectCast(control, Label)
                        Dim retezec As String = hodnota.ToString()

                        If retezec.ToLower = "dnes" Then
                            .ForeColor = Color.Red
                        Else
                            .ForeColor = Color.Blue
                        End If

                        .Text = retezec
                    End With
                End If

            Catch ex As Exception
                If IsIDE() Then ChyboveHlaseni(ex.Message)
            Finally
                lc.EndUpdate()
            End Try

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Carries one service from the worker to AddTlacitkoUkon. Index picks the button slot, Ukon
    ''' becomes the button's Tag, and Barva Nothing means the default colour.
    ''' </summary>
    Public Structure AddTlacitkoUkonParam
        Public Index As Integer
        Public NazevUkonu As String
        Public ZkratkaUkonu As String
        Public ToolTipNadpis As String
        Public ToolTipText As String
        Public Ukon As Integer
        Public CelkovaCena As Decimal
        Public Barva As System.Nullable(Of Color)
    End Structure

End Class
