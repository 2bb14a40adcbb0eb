' Shows one reader's unprocessed scan records in a grid, walks the operator through turning them
' into calendar entries, and offers reader reports and Excel exports. Load fills the reader and
' rounding combos. Shown then selects the stored rounding and the first reader, and that selection
' sets TatoCtecka, whose setter reloads the grid. ZpracujZaznamy first runs the wildcard dialogs
' and the lock checks, then loops over the database, consuming the oldest unprocessed rows until
' none remain or the operator stops. Every method shares the single myContext, and assigning
' TatoCtecka to itself is the refresh used after each change. The chosen rounding is written back
' to the configuration when the form closes.
Imports System.Linq.Expressions

Public Class frmPeePatch
    ''' <summary>
    ''' Rounding codes 0 to 4 mapped to their labels. They are added in descending key order, so
    ''' Shown can pick an item by index 4 minus the stored code, provided the combo lists them in
    ''' insertion order.
    ''' </summary>
    Dim roundings As Dictionary(Of Integer, String) = Nothing
    ''' <summary>
    ''' Stays True until Load has bound both combos, so the SelectedValueChanged events raised
    ''' during binding do not load a reader.
    ''' </summary>
    Private loading As Boolean = True
    ''' <summary>
    ''' Created lazily by Load or by the TatoCtecka setter, whichever runs first. It is then passed
    ''' to the processing helpers and dialogs, so their changes are saved through the same context.
    ''' </summary>
    Private myContext As DDataContext = Nothing
    ''' <summary>
    ''' Loaded on first need, either in Shown to restore the rounding or in FormClosing to store it.
    ''' </summary>
    Private myConfig As clsKonfigurace = Nothing
    Private myUserSettings As clsKonfiguraceUser
    Private _tatoCtecka As CTECKA

    Public Sub New()
        InitializeComponent()
        ' Opens the form as a child window of frmStart.
        Me.MdiParent = My.Forms.frmStart
    End Sub

    ''' <summary>
    ''' The setter does more than store the value: it requeries the reader's unprocessed rows. Code
    ''' here therefore writes TatoCtecka = TatoCtecka to reload the grid after records have been
    ''' processed.
    ''' </summary>
    Public Property TatoCtecka As CTECKA
        Get
            Return _tatoCtecka
        End Get
        Set(value As CTECKA)
            _tatoCtecka = value
            ' The setter can run before Load has created the context, so it creates one itself if
            ' needed.
            If myContext Is Nothing Then myContext = GetContext(False)
            bsCtecka.DataSource = TatoCtecka
            bsCtecka.ResetBindings(False)
            Try
                ' Takes this reader's rows whose barcode starts with GlobaldbName and that are not
                ' yet processed, ordered by ID. A barcode containing |P| is excluded unless it
                ' also contains UNIV. ExecuteQuery passes the {0} and {1} values as query
                ' parameters.
                Dim strSQL As String = "select * from CTECKADATA where CTECKA = {0} AND BC_BARDATA LIKE {1} + '%' and (BC_BARDATA NOT LIKE '%|P|%' OR BC_BARDATA LIKE '%UNIV%') and zpracovano = 0 order by ID "
                Dim tatoQuery = myContext.ExecuteQuery(Of CTECKADATA)(strSQL, _tatoCtecka.ID, GlobaldbName).ToList
                bsCteckadata.DataSource = tatoQuery
                ' Adds a grid column built from the myPracovnikPrajm and myPracovnikBarva members,
                ' then sizes the columns.
                CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "myPracovnikPrajm", "myPracovnikBarva", False)
                grdTabulkaView.OptionsView.ColumnAutoWidth = False
                ' Best fit looks at no more than the first 10 rows.
                grdTabulkaView.BestFitMaxRowCount = 10
                grdTabulkaView.BestFitColumns()
            Catch ex As Exception
                ' On failure the grid is bound to an empty list, so rows from a previously
                ' selected reader do not stay visible next to the error message.
                bsCteckadata.DataSource = New List(Of CTECKADATA)
                ChyboveHlaseni(ex.Message)
            End Try

        End Set
    End Property

    Private Sub frmPeePatch_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The rounding is stored only when one is selected. The key is written, not the list
        ' position.
        If cmbRounding.SelectedItem IsNot Nothing Then
            If myConfig Is Nothing Then myConfig = LoadDBConfig(myContext)
            myConfig.ctecky_zaokrouhleni = CType(cmbRounding.SelectedItem, KeyValuePair(Of Integer, String)).Key
            SaveDBConfig(myContext, myConfig)
        End If
        ' The shared reader cache is cleared on every close, whether or not anything was
        ' processed.
        clsCteckaCache.GetSingleton.InvalidateCache()
    End Sub

    Private Sub frmPeePatch_Load(sender As Object, e As EventArgs) Handles Me.Load
        If myContext Is Nothing Then myContext = GetContext(False)
        myUserSettings = clsKonfiguraceUser.GetSingleton
        Me.Top = 0
        roundings = New Dictionary(Of Integer, String)
        roundings.Add(4, "Započaté minuty")
        roundings.Add(3, "Započaté čtvrthodiny")
        roundings.Add(2, "Započaté desetiminuty")
        roundings.Add(1, "Započaté pětiminuty")
        roundings.Add(0, "Nezaokrouhlovat")
        ' This stored procedure runs before the reader list is read.
        myContext.ExecuteCommand("spCteckyPracovnici")
        ' Uses the same filter as the TatoCtecka setter, so the combo offers only readers that
        ' have something to process. DISTINCT collapses the one row per data record that the join
        ' produces.
        Dim qry = "select distinct ctecka.* from CTECKA join CTECKADATA on ctecka.ID = CTECKADATA .CTECKA where ZPRACOVANO = 0 and BC_BARDATA LIKE {0} + '%' and (BC_BARDATA NOT LIKE '%|P|%' OR BC_BARDATA LIKE '%UNIV%') order by deviceID"
        Dim cteckyQuery = myContext.ExecuteQuery(Of CTECKA)(qry, GlobaldbName).ToList
        PripojCombo(cmbCtecka, cteckyQuery, "ID", "Identifikace", New Object, "")
        PripojCombo(cmbRounding, roundings, "key", "value", New Object, "")
        modDevExpress.NastavTransflueci(grdTabulkaView, myUserSettings)
        ' From here on, a change in the reader combo loads that reader's rows.
        loading = False
    End Sub

    Private Sub frmPeePatch_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If myConfig Is Nothing Then myConfig = LoadDBConfig(myContext)
        ' Turns the stored code into a list position. For example, a stored 3 gives index 1, the
        ' quarter-hour entry, and a stored 0 gives index 4, no rounding.
        cmbRounding.SelectedIndex = 4 - myConfig.ctecky_zaokrouhleni
        ' Selecting the first reader fires cmbCtecka_SelectedValueChanged, which sets TatoCtecka
        ' and fills the grid. With no reader to process, the grid stays empty.
        If cmbCtecka.Items.Count > 0 Then
            cmbCtecka.SelectedIndex = 0
        End If
    End Sub
    Private Sub cmbCtecka_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbCtecka.SelectedValueChanged
        If loading Then Exit Sub
        If cmbCtecka.SelectedItem IsNot Nothing Then
            Dim tato As CTECKA = CType(cmbCtecka.SelectedItem, CTECKA)
            ' Setting the property loads the selected reader's records.
            TatoCtecka = tato
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Closing goes through FormClosing, which saves the rounding choice.
        Me.Close()
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub btnDo_Click(sender As Object, e As EventArgs) Handles btnDo.Click
        ZpracujZaznamy()
    End Sub
    ''' <summary>
    ''' Runs in fixed stages: client wildcards, universal wildcards, a confirmation, period-lock and
    ''' client-lock checks, checks for suspended clients, and then the pairing loop. Refusing at any
    ''' stage reloads the grid and stops. What earlier stages have already saved stays saved.
    ''' </summary>
    Private Sub ZpracujZaznamy()

        ' Nothing can be processed until a reader is selected.
        If TatoCtecka Is Nothing Then
            Exit Sub
        End If

        'pokud tento kód jakkoliv ovlivňuje záznam KLIENTA, který je v době pořízení kódu uzamčen, MUSÍME ho tím kódem přeskočit

        For Each cd As CTECKADATA In bsCteckadata.List
            ' Each client wildcard in the loaded list must be confirmed in frmZolik with Yes. Any
            ' other answer reloads the grid and abandons the whole run.
            If cd.Druh = CTECKADATA.DruhKoduEnum.Klientsky_Zolik Then
                Dim dlg As New frmZolik
                dlg.Rezim = frmZolik.ZolikRezimEnum.Klientsky
                dlg.Zolik = cd
                If dlg.ShowDialog <> DialogResult.Yes Then
                    ' Reloads the grid from the database before leaving.
                    TatoCtecka = TatoCtecka
                    Exit Sub
                End If
            End If
        Next
        ' The universal wildcards go through the same confirm-or-abort step, after all client
        ' wildcards.
        For Each cd As CTECKADATA In bsCteckadata.List
            If cd.Druh = CTECKADATA.DruhKoduEnum.Univerzalni_Zolik Then
                Dim dlg As New frmZolik
                dlg.Rezim = frmZolik.ZolikRezimEnum.Univerzalni
                dlg.Zolik = cd
                If dlg.ShowDialog <> DialogResult.Yes Then
                    TatoCtecka = TatoCtecka
                    Exit Sub
                End If
            End If
        Next
        ' A No here keeps the work done so far: the wildcard preprocessing is saved, but nothing
        ' is written to the calendars.
        Message = DotazovaciHlaseni("Předzpracování záznamů bylo dokončeno. Mám nyní pokračovat zapsáním záznamů do kalendářů?")
        If Message <> MsgBoxResult.Yes Then
            SaveToDB(myContext, True, False)
            TatoCtecka = TatoCtecka
            Exit Sub
        End If

        ' All period locks are read once and reused for every record.
        Dim myLocks As List(Of LOCK) = myContext.LOCKs.ToList

        For Each ba As CTECKADATA In bsCteckadata.List
            ' Marks each record whose timestamp falls in a locked period.
            ba.locked = IsLocked(ba.BC_TIMESTAMP, myLocks)
        Next

        'OVĚŘENÍ EXISTENCE ZÁZNAMŮ, KTERÉ JE MOŽNÉ PODLE ZÁMKŮ IGNOROVAT. DPŮVOD - KLIENT JE UZAVŘEN ve stavu PŘERUŠEN
        Dim firstDate As DateTime
        ' Earliest and latest timestamps in the loaded list. On an empty list both are the default
        ' date, so the test below skips the client-lock query.
        firstDate = (From ba As CTECKADATA In bsCteckadata.List Order By ba.BC_TIMESTAMP Select ba.BC_TIMESTAMP).FirstOrDefault
        Dim lastDate As DateTime
        lastDate = (From ba As CTECKADATA In bsCteckadata.List Order By ba.BC_TIMESTAMP Descending Select ba.BC_TIMESTAMP).FirstOrDefault
        If firstDate <> Nothing And lastDate <> Nothing Then
            ' Selects client locks that overlap the scanned range. The range starts at midnight of
            ' the first scan's day, so a lock ending earlier on that same day still counts.
            Dim lc As List(Of LOCK_KLIENT) = (From l As LOCK_KLIENT In myContext.LOCK_KLIENTs Where l.DATUMOD <= lastDate And l.DATUMDO >= firstDate.Date).ToList
            For Each ba As CTECKADATA In bsCteckadata.List
                ' Records already locked by a period lock keep that result. Only the rest are
                ' tested against the client locks.
                If ba.locked Then Continue For
                ' A record counts as locked when its client has a lock covering its timestamp.
                ba.locked = IsLockedKlient(ba.myKlientID, ba.BC_TIMESTAMP, lc)
            Next
        End If

        Dim locked As List(Of CTECKADATA) = (From ba As CTECKADATA In bsCteckadata.List Where ba.locked).ToList
        ' For locked records, Yes discards them by marking them processed and saving, and
        ' processing continues. No reloads the grid and stops the run.
        If locked.Count > 0 Then
            Dim hl As String = String.Format("Mezi nezpracovanými záznamy byla nalezena data spadající do již uzamčeného období (celkem {0} záznamů). Mám tyto záznamy INGOROVAT? Ano -> záznamy budou zahozeny, Ne -> zpracování bude přerušeno.", locked.Count)
            Dim pokracovatPokud = DotazovaciHlaseni(hl)
            If pokracovatPokud = MsgBoxResult.Yes Then
                For Each ba As CTECKADATA In locked
                    ba.ZPRACOVANO = True
                Next
                SaveToDB(myContext, True, False)
            Else
                TatoCtecka = TatoCtecka
                Exit Sub
            End If
        End If

        ' Records of suspended clients are checked separately from the lock tests. Their client
        ' names are listed in the question.
        Dim lockedK As List(Of CTECKADATA) = (From ba As CTECKADATA In bsCteckadata.List Where ba.myKlientJePrerusen).ToList
        If lockedK.Count > 0 Then
            Dim jmena As String = ""
            For Each ba As CTECKADATA In lockedK
                ' Each name is followed by a semicolon. A client appears once for every one of its
                ' records.
                jmena = jmena & ba.myKlientPRAJM & ";"
            Next
            Dim hl As String = String.Format("Mezi nezpracovanými záznamy byla nalezena data náležející PŘERUŠENÝM klientům (celkem {0} záznamů). " & vbCrLf & "{1}" & vbCrLf & "Mám tyto záznamy INGOROVAT? Ano -> záznamy budou zahozeny, Ne -> zpracování bude přerušeno.", lockedK.Count, jmena)
            Dim pokracovatPokud = DotazovaciHlaseni(hl)
            ' Yes discards these records the same way as the locked ones. No stops the run.
            If pokracovatPokud = MsgBoxResult.Yes Then
                For Each ba As CTECKADATA In lockedK
                    ba.ZPRACOVANO = True
                    SaveToDB(myContext, True, False)
                Next
            Else
                TatoCtecka = TatoCtecka
                Exit Sub
            End If
        End If

        ' Each pass reads the unprocessed rows again from the database, because each branch marks
        ' rows ZPRACOVANO and saves. The list shrinks until it is empty or the operator declines a
        ' dialog. DoEvents keeps the form repainting between passes.
        Do
            Application.DoEvents()
            ' Same filter as the TatoCtecka setter, with the parameter positions swapped in the
            ' text.
            Dim strSQL As String = "select * from CTECKADATA where BC_BARDATA LIKE {1} + '%' AND CTECKA = {0} and zpracovano = 0 and (BC_BARDATA NOT LIKE '%|P|%' OR BC_BARDATA LIKE '%UNIV%') order by ID "
            Dim testQuery = myContext.ExecuteQuery(Of CTECKADATA)(strSQL, _tatoCtecka.ID, GlobaldbName).ToList
            If testQuery.Count = 0 Then
                Exit Do
            End If
            ' The two lowest IDs are treated as a candidate start and end of one task. With a
            ' single row left, the end is Nothing.
            Dim zacatecniZnacka = testQuery(0)
            Dim konecnaZnacka As CTECKADATA = Nothing
            If testQuery.Count > 1 Then
                konecnaZnacka = testQuery(1)
            End If


            If zacatecniZnacka Is Nothing Then
                Exit Do
            ElseIf zacatecniZnacka.Druh = CTECKADATA.DruhKoduEnum.Parovaci Then
                zacatecniZnacka.ZPRACOVANO = True
                SaveToDB(myContext, True, False)

            ElseIf zacatecniZnacka.Druh = CTECKADATA.DruhKoduEnum.Ukon_Ukonceni Then
                'konec ukonu
                zacatecniZnacka.ZPRACOVANO = True
                SaveToDB(myContext, True, False)
            ElseIf zacatecniZnacka.Druh = CTECKADATA.DruhKoduEnum.Nezjisteny Then
                zacatecniZnacka.ZPRACOVANO = True
                SaveToDB(myContext, True, False)
            ElseIf zacatecniZnacka.myUkon Is Nothing Then 'a zde je možná chybka v evidenci, která blokuje další čtení. Není zde ÚKON
                zacatecniZnacka.ZPRACOVANO = True
                SaveToDB(myContext, True, False)
            Else

                'je chybný uživatels kód obsahující začátek a soubčasný konec ZAJARO
                If (chkDialog.Checked And zacatecniZnacka.Druh = CTECKADATA.DruhKoduEnum.Ukon_Zahajeni) AndAlso konecnaZnacka IsNot Nothing _
                AndAlso konecnaZnacka.Druh = CTECKADATA.DruhKoduEnum.Ukon_Ukonceni AndAlso zacatecniZnacka.myUkon.Hodinovy Then
                    'kdo by to chtěl dělat ručně?
                    Me.Cursor = Cursors.WaitCursor
                    ' Automatic path, taken only when chkDialog is ticked, a task start is
                    ' followed directly by a task end, and the task is hourly. The pair is written
                    ' with the selected rounding key and no dialog is shown, then the grid is
                    ' reloaded and the next pass begins.
                    ZpracujPar(zacatecniZnacka, konecnaZnacka, cmbRounding.SelectedItem.key, myContext, myUserSettings)
                    Me.Cursor = Cursors.Default

                    TatoCtecka = TatoCtecka
                    Continue Do
                ElseIf (chkDialog.Checked And zacatecniZnacka.Druh = CTECKADATA.DruhKoduEnum.Ukon_Sirotek) AndAlso Not zacatecniZnacka.myUkon.Hodinovy Then
                    ' With chkDialog ticked, a non-hourly orphan code is processed without a
                    ' dialog. The loop then reads the remaining rows again.
                    ZpracujSirotka(zacatecniZnacka, 1, myContext, myUserSettings, True)
                Else

                    ' Every other case goes to the manual dialog. Yes reloads the grid and
                    ' continues with the next rows. Any other result ends the loop.
                    Dim dlg As New frmZpracovani
                    ' The dialog receives the same rounding key as the automatic path.
                    dlg.Rounding = cmbRounding.SelectedItem.key
                    dlg.TentoZacatek = zacatecniZnacka
                    dlg.TentoKonec = konecnaZnacka 'může být i nothing
                    dlg.myContext = myContext

                    If dlg.ShowDialog() = DialogResult.Yes Then
                        TatoCtecka = TatoCtecka
                        Continue Do
                    End If
                    Exit Do
                End If
            End If
        Loop
        ' The grid always ends the run showing what is still unprocessed.
        TatoCtecka = TatoCtecka

    End Sub

    ''' <summary>
    ''' Lists the reports in the chooser and then dispatches on the chosen report's display text.
    ''' The names in AddReport must match the strings in the If chain exactly, or the choice does
    ''' nothing.
    ''' </summary>
    Private Sub btnTisk_Click(sender As Object, e As EventArgs) Handles btnTisk.Click
        Dim chooser As New frmReportDialog2()
        chooser.AddReport("Stav čteček", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Seznam čteček dle posledního stažení dat", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Seznam zpracovaných kódů dle pečovatelky", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, VsechnyPecovatelkyList, Nothing, Nothing, False)
        chooser.AddReport("Počet nasnímaných kódů dle pečovatelky", TypKategorie.Zakladni, PozadujeKalendar.JedenMesic, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Počet nasnímaných kódů dle pečovatelky - plachta", TypKategorie.Zakladni, PozadujeKalendar.JedenMesic, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Denní přehled vybraných kódů dle pečovatelky", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, VsechnyPecovatelkyList, Nothing, Nothing, False)
        chooser.AddReport("Souhrn vybraných kódů dle pečovatelky", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, VsechnyPecovatelkyList, Nothing, Nothing, False)
        chooser.AddReport("Souhrn vybraných kódů pro období (Excel)", TypKategorie.Zakladni, PozadujeKalendar.JedenMesic, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Seznam nadbytečných úkonů", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Přehled nasnímaných QR kódů", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Export do Excelu", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        chooser.AddReport("Export do Excelu (vybrané)", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        chooser.ShowDialog()

        If chooser.DialogResult = DialogResult.OK Then
            If chooser.SelectedReport = "Počet nasnímaných kódů dle pečovatelky - plachta" Then
                ' The title shows the month and year of the chooser's start date.
                Dim Titul As String = String.Format("Období: {0:MMMM yyyy}", chooser.DatumOd)
                Dim rpt As New rptPlachta(Titul)
                rpt.ReportName = chooser.SelectedReport
                VyrobPlachtuQR(rpt, chooser.DatumOd, chooser.SelectedReport)
                ' SQLDatumOd and SQLDatumDo are placed into the command text as they are, so they
                ' must already be SQL date literals.
                Dim qrPlachta = String.Format("spCteckaQRPlachta {0}, {1}", chooser.SQLDatumOd, chooser.SQLDatumDo)
                ZobrazReport(CType(rpt, clsWelberioReport), qrPlachta)

            ElseIf chooser.SelectedReport = "Přehled nasnímaných QR kódů" Then
                Dim rpt As New rptCteckaQR
                rpt.ReportName = chooser.SelectedReport
                ' The format and its arguments are handed to the report, which builds its own data
                ' source.
                rpt.SetDataSourceSQL("spCteckaQR {0}, {1}", chooser.SQLDatumOd, chooser.SQLDatumDo)
                ZobrazReport(CType(rpt, clsWelberioReport), True)


            ElseIf chooser.SelectedReport = "Stav čteček" Then
                Dim rpt As New rptCteckyStav
                rpt.ReportName = chooser.SelectedReport
                rpt.SetDataSourceSQL("spCteckaStav {0}, {1}", chooser.SQLDatumOd, chooser.SQLDatumDo)
                ZobrazReport(CType(rpt, clsWelberioReport), True)


            ElseIf chooser.SelectedReport = "Počet nasnímaných kódů dle pečovatelky" Then
                Dim rpt As New rptCteckaPracovnikPocetKodu
                rpt.ReportName = chooser.SelectedReport
                ' This report is fed through SetDataSourceSQL2, not SetDataSourceSQL.
                rpt.SetDataSourceSQL2("spPs9PocetNasnimanychKoduDlePracovnikaAObdobi {0}, {1}", chooser.SQLDatumOd, chooser.SQLDatumDo)
                ZobrazReport(CType(rpt, clsWelberioReport), True)

            ElseIf chooser.SelectedReport = "Seznam zpracovaných kódů dle pečovatelky" Then
                ' The title takes the worker's name from ComboBoxData.Value, and the procedure
                ' call below takes the worker's ID from ComboBoxData.Key.
                Dim rpt As New rptCteckaReport(String.Format("Pracovník: {0}, Období od {1} do {2}", chooser.ComboBoxData.Value, chooser.DatumOdJakoRetezec, chooser.DatumDoJakoRetezec))
                rpt.ReportName = chooser.SelectedReport
                ZobrazReport(CType(rpt, clsWelberioReport), String.Format("spcteckareport {0}, {1}, {2}", chooser.ComboBoxData.Key, chooser.SQLDatumOd, chooser.SQLDatumDo))

            ElseIf chooser.SelectedReport = "Souhrn vybraných kódů pro období (Excel)" Then
                ' Finds the distinct tasks recorded by readers in the period. DatumBezCasu
                ' compares dates only, so the last day is included whole.
                Dim qry = String.Format("select distinct ukon.* from UKON join CTECKAZPRACOVANI ON UKON.ID = CTECKAZPRACOVANI.UKON where dbo.DatumBezCasu(cteckazpracovani.DATUMOD) between {0} and {1}", chooser.SQLDatumOd, chooser.SQLDatumDo)
                Dim myQuery = myContext.ExecuteQuery(Of UKON)(qry)
                ' Keyed by task ID for the selection dialog. An empty period shows a message
                ' instead.
                Dim seznam = myQuery.ToDictionary(Function(F) F.ID, Function(F) F.NAZEV)
                If seznam.Count = 0 Then
                    InformacniHlaseni("Ve zvoleném období nejsou žádné úkony pořízené čtečkou, není možné statistiku sestavit.")
                Else
                    Dim schranka As frmVyberZVicePolozek
                    schranka = New frmVyberZVicePolozek

                    schranka.Seznam = seznam
                    ' Cancelling the selection ends the handler without a report.
                    If schranka.ShowDialog() = DialogResult.Cancel Then Exit Sub

                    ' The selected IDs are passed to the procedure as one quoted string.
                    qry = String.Format("spExcelCrosstabPracovnici {0}, {1}, '{2}'", chooser.SQLDatumOd, chooser.SQLDatumDo, schranka.VybraneAsSeznamID)
                    ProcedureOutputToExcel(qry)
                End If


            ElseIf chooser.SelectedReport = "Denní přehled vybraných kódů dle pečovatelky" Then
                ' Same task lookup as the period summary, restricted to the chosen worker and
                ' sorted by name.
                Dim qry = String.Format("select distinct ukon.* from UKON join CTECKAZPRACOVANI ON UKON.ID = CTECKAZPRACOVANI.UKON where dbo.DatumBezCasu(cteckazpracovani.DATUMOD) between {0} and {1} and PRACOVNIK = {2} ORDER BY UKON.NAZEV", chooser.SQLDatumOd, chooser.SQLDatumDo, chooser.ComboBoxData.Key)
                Dim myQuery = myContext.ExecuteQuery(Of UKON)(qry)
                Dim seznam = myQuery.ToDictionary(Function(F) F.ID, Function(F) F.NAZEV)
                If seznam.Count = 0 Then
                    InformacniHlaseni("Tato pečovatelka ve zvoleném období žádné úkony čtečkou nepořídila, není možné statistiku sestavit.")
                Else
                    Dim schranka As frmVyberZVicePolozek
                    schranka = New frmVyberZVicePolozek
                    schranka.Seznam = seznam
                    If schranka.ShowDialog() = DialogResult.Cancel Then Exit Sub

                    qry = String.Format("spCteckaDataPracovnik {0}, {1}, {2}, '{3}'", chooser.ComboBoxData.Key, chooser.SQLDatumOd, chooser.SQLDatumDo, schranka.VybraneAsSeznamID)
                    ' Shows the daily report for the chosen worker and selected tasks.
                    ZobrazReport(New rptCteckaDataPracovnik(String.Format("Pracovník: {0}, Období od {1} do {2}", chooser.ComboBoxData.Value, chooser.DatumOdJakoRetezec, chooser.DatumDoJakoRetezec)) With {.ReportName = chooser.SelectedReport}, qry)


                End If

            ElseIf chooser.SelectedReport = "Souhrn vybraných kódů dle pečovatelky" Then
                ' Same worker-filtered task lookup as the daily overview. It feeds the summary
                ' procedure instead.
                Dim qry = String.Format("select distinct ukon.* from UKON join CTECKAZPRACOVANI ON UKON.ID = CTECKAZPRACOVANI.UKON where dbo.DatumBezCasu(cteckazpracovani.DATUMOD) between {0} and {1} and PRACOVNIK = {2} ORDER BY UKON.NAZEV", chooser.SQLDatumOd, chooser.SQLDatumDo, chooser.ComboBoxData.Key)
                Dim myQuery = myContext.ExecuteQuery(Of UKON)(qry)
                Dim seznam = myQuery.ToDictionary(Function(F) F.ID, Function(F) F.NAZEV)
                If seznam.Count = 0 Then
                    InformacniHlaseni("Tato pečovatelka ve zvoleném období žádné úkony čtečkou nepořídila, není možné statistiku sestavit.")
                Else
                    Dim schranka As frmVyberZVicePolozek
                    schranka = New frmVyberZVicePolozek
                    schranka.Seznam = seznam
                    If schranka.ShowDialog() = DialogResult.Cancel Then Exit Sub

                    qry = String.Format("spCteckaDataPracovnikSum {0}, {1}, {2}, '{3}'", chooser.ComboBoxData.Key, chooser.SQLDatumOd, chooser.SQLDatumDo, schranka.VybraneAsSeznamID)
                    ZobrazReport(New rptCteckaDataPracovnikSum(String.Format("Pracovník: {0}, Období od {1} do {2}", chooser.ComboBoxData.Value, chooser.DatumOdJakoRetezec, chooser.DatumDoJakoRetezec)) With {.ReportName = chooser.SelectedReport}, qry)


                End If

            ElseIf chooser.SelectedReport = "Seznam nadbytečných úkonů" Then
                ' This string is the report title, not SQL. The data comes from the procedure call
                ' on the next line.
                Dim qry = String.Format("Období od {0} do {1}", chooser.DatumOdJakoRetezec, chooser.DatumDoJakoRetezec)
                ZobrazReport(New rptNadbytecne(qry) With {.ReportName = chooser.SelectedReport}, String.Format("spSeznamNadbytecnychUkonu {0}, {1}", chooser.SQLDatumOd, chooser.SQLDatumDo))

            ElseIf chooser.SelectedReport = "Seznam čteček dle posledního stažení dat" Then
                Dim qry = ""
                ' This report takes no date range, so its title is empty.
                ZobrazReport(New rptCteckyStazeni(qry) With {.ReportName = chooser.SelectedReport}, "spCteckyPodleStazeni")

            ElseIf chooser.SelectedReport = "Export do Excelu" Then
                Try

                    ' create a temp filename
                    Dim sFilename As String = System.IO.Path.GetTempFileName() & ".xls"

                    'Export the GridView to the temp filename
                    grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = False
                    ' Exports every row of the grid, not only the selected ones.
                    grdTabulka.ExportToXls(sFilename)
                    System.Diagnostics.Process.Start(sFilename)

                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                End Try

            ElseIf chooser.SelectedReport = "Export do Excelu (vybrané)" Then
                Try

                    ' create a temp filename
                    Dim sFilename As String = System.IO.Path.GetTempFileName() & ".xls"

                    'Export the GridView to the temp filename
                    grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = True
                    grdTabulka.ExportToXls(sFilename)
                    System.Diagnostics.Process.Start(sFilename)

                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)
                End Try
            End If
        End If

    End Sub


    ''' <summary>
    ''' These two fields hold the state of a drag selection. A value of -1 means no drag is in
    ''' progress.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1
    ''' <summary>
    ''' Replaces the current selection with the range from startRow to endRow. A negative handle at
    ''' either end leaves the selection unchanged.
    ''' </summary>
    Private Sub SelectRows(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal startRow As Integer, ByVal endRow As Integer)
        If startRow > -1 AndAlso endRow > -1 Then
            view.BeginSelection()
            view.ClearSelection()
            view.SelectRange(startRow, endRow)
            view.EndSelection()
        End If
    End Sub

    ''' <summary>
    ''' Returns the row handle under a point. Outside the data rows the hit info carries a negative
    ''' handle, which SelectRows ignores.
    ''' </summary>
    Private Function GetRowAt(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(New Point(x, y))
        Return info.RowHandle
    End Function
    ''' <summary>
    ''' The drag starts at the row under the pointer. grdTabulkaView_MouseDown also handles this
    ''' event for the GPS column.
    ''' </summary>
    Private Sub gridView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseDown
        StartRowHandle = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
    End Sub
    Private Sub gridView1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseMove
        Dim rowHandle As Integer = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
        ' The selection is redone only when the pointer reaches a different row. The button state
        ' is not checked; the -1 reset on MouseUp stops the selecting.
        If CurrentRowHandle <> rowHandle Then
            CurrentRowHandle = rowHandle
            SelectRows(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), StartRowHandle, CurrentRowHandle)
        End If
    End Sub
    Private Sub gridView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grdTabulkaView.MouseUp
        ' Releasing the button ends the drag, so later mouse moves no longer change the selection.
        StartRowHandle = -1
        CurrentRowHandle = -1
    End Sub

    ''' <summary>
    ''' Clicking a cell in the GPS column shows that position on a map. Clicks in other columns are
    ''' ignored here.
    ''' </summary>
    Private Sub grdTabulkaView_MouseDown(sender As Object, e As MouseEventArgs) Handles grdTabulkaView.MouseDown
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        hi = grdTabulkaView.CalcHitInfo(e.Location)
        If hi.InRowCell Then
            If hi.Column Is colGPS Then
                Dim v = grdTabulkaView.GetRowCellValue(hi.RowHandle, colGPS)
                If v IsNot Nothing Then
                    Dim tato As GPS = CType(v, GPS)
                    ' One clsMapa instance is created on first use and reused for later clicks.
                    If Mapa Is Nothing Then Mapa = New clsMapa
                    Mapa.ZobrazAdresu(tato)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Created lazily by grdTabulkaView_MouseDown.
    ''' </summary>
    Dim Mapa As clsMapa

End Class
