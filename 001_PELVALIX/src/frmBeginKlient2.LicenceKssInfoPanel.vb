' Checks the KSS licence, runs the info panel beside the grid, and handles grid cell merging and
' the 80-hour column for the Pece2023 agenda. The licence check decrypts rows read through
' myContext and returns the strongest licence still valid at server time. The info panel has a UI
' side and a background side: InfoPanelStart builds one layout item per configured entry and
' starts the InfoPanel thread. That thread polls flags shared under myLock and posts results back
' through BeginInvoke to VycistiInfoPanelItem, NastavHodnotuGroupPanel and NastavHodnotuInfoPanel.
' InfoPanelEnd must stop the thread before CreateInfoPanelItem disposes the controls it writes to,
' which is why the customise button calls End, then the dialog, then Start.
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports System.Threading

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Komunikace s DB + Ukladani do cache"
#End Region

#Region "LICENCE KSS"


    ''' <summary>
    ''' Returns the best valid licence or Nothing. Despite their names, Popis holds the expiry date
    ''' and Cena holds the rank used to pick the strongest licence; both are stored encrypted as
    ''' tick counts.
    ''' </summary>
    Private Function GetLicenceKSS() As KompenzacniPomucka

        ' Under the IDE the result is returned directly, so its Popis of Date.MinValue never goes
        ' through the expiry filter further down.
        If modStart.IsIDE Then

            'Vyjimka...
            '...pokud je IDE, tak licenci neproveruj
            Dim licencePlatna As New KompenzacniPomucka With {
                .Validni = True,
                .Popis = Date.MinValue,
                .Cena = Date.MaxValue
            }
            Return licencePlatna

        End If


        Dim licenceVal As ZENTETRO
        ' Exactly one ZENTETRO row is expected. With none, there is no licence and Nothing is returned
        ' at once.
        If myContext.OKPs.Count = 1 Then
            licenceVal = myContext.OKPs.First
        ElseIf myContext.OKPs.Count = 0 Then
            Return Nothing
        End If

        Try

            'Iniciovat desifrovaci klic
            Dim klic As String = "<LICENCE_KEY>" 'inicial
            'Zasifrovany nazev
            Dim bls As String = sifruj(licenceVal.IDENTIFIKATORSLUZBY.Value, klic)

            'Vracet data KOMPENZACNI_POMUCKY

            Dim tabKompPoml As System.Data.Linq.Table(Of KOMPENZACNI_POMUCKY) = myContext.KOMPENZACNI_POMUCKies
            ' Rows are matched on the encrypted name, so the comparison runs in SQL on ciphertext,
            ' and only the two encrypted columns are fetched.
            Dim KompPomlZasifr = From p In tabKompPoml Where p.NAZEV = bls Select p.POPIS, p.CENA

            'instance seznamu pomucek
            Dim rowsKPom As New List(Of KompenzacniPomucka)

            'provest kopirovani...
            '....a zaroven desifrovani
            Dim cilDel As Long
            ' ToArray runs the query once; decryption then happens in memory for each fetched row.
            For Each kp In KompPomlZasifr.ToArray
                'co desifrovat
                Dim kpRow As New KompenzacniPomucka
                'desifruj
                'datum
                If Long.TryParse(desifruj(kp.POPIS, klic), cilDel) Then
                    ' Decrypted text is read as a tick count and cut to midnight. A row is kept
                    ' only when both fields parse. A tick value outside the Date range makes New
                    ' Date throw, and the outer Catch then gives Nothing for the whole call.
                    kpRow.Popis = New Date(cilDel).Date
                    'cena
                    If Long.TryParse(desifruj(kp.CENA, klic), cilDel) Then
                        kpRow.Cena = New Date(cilDel).Date
                        'do kolekce
                        rowsKPom.Add(kpRow)
                    End If
                End If
            Next




            Dim nyni As Date
            'Cas ze serveru
            Try
                ' Uses the database server clock, so changing the client clock does not extend a
                ' licence. The local clock is used only if the query fails.
                nyni = myContext.ExecuteQuery(Of Date)("SELECT GETDATE()").First()
            Catch ex As Exception
                'pripadne lokalni cas
                nyni = Now
            End Try

            'Ziskat platne pomucky
            Dim platnePom = From p In rowsKPom
                            Where p.Popis > nyni.Date

            'serazeni od nejsilnejsi
            Dim platnePomVal() = platnePom.OrderByDescending(Function(p) p.Cena).ToArray


            ' The filter is strict: a licence whose Popis equals today's date is already expired.
            ' After ordering by Cena descending, First is the highest-ranked licence still in
            ' force.
            If platnePomVal.Count >= 1 Then
                'Je podana alespon jedina platna a nezfalsovana licence

                'vezmi vzdy tu nejsilnejsi
                Dim nejlepsiVysledek = platnePomVal.First
                ' Validni is set on the returned object only; decrypted rows start with it unset.
                nejlepsiVysledek.Validni = True
                Return nejlepsiVysledek
            End If


        Catch ex As Exception
            ' Outside the IDE, any failure is silent and falls through to Return Nothing, which
            ' callers see as no licence.
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try

        'neplatna licence
        Return Nothing

    End Function
#End Region

#Region "INFO PANEL"

    'panel informaci


    Private Sub InfoPanelStart()
        ' If the current agenda has no info panel definitions, the whole layout control is hidden
        ' and no thread is started. Otherwise the items from the saved configuration are built on
        ' the UI thread first, because the background thread only writes into controls that
        ' already exist.
        Try

            'agenda neni v infopanelu podporovana
            Dim apol = ipm.GetAllInfoPanels()
            Dim polAgen = apol.Where(Function(p) p.GetAgenda = Agenda).ToList
            If polAgen.Count = 0 Then
                'schovat panel
                lc.Visible = False
                Return
            End If


            'nactu panel (konfiguraci z txt)
            Dim polozky = ipm.LoadConfigInfoPanels
            'vyfiltruji jen polozky pro pouzivanou agendu
            Dim polozkyFil = polozky.Where(Function(p) p.GetAgenda = Agenda).ToList
            'vrati se s namapovanymi grafickymi prvky pro jednotlive polozky panelu
            Dim itemyGrid = CreateInfoPanelItem(polozkyFil)


            Dim parametr As New InfoPanelParam(itemyGrid)
            ' The dictionary goes to the thread wrapped in InfoPanelParam. The thread reads only
            ' this dictionary, never the layout group itself.
            threadInfoPanel = New Thread(AddressOf InfoPanel)
            threadInfoPanel.Start(parametr)
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    'Ukonceni threadInfoPanel
    Private Sub InfoPanelEnd()
        ' Does nothing if the thread was never started. The stop flag asks the loop to leave at
        ' its next check, and Abort cuts short a sleep or a running value query.
        Try

            If threadInfoPanel Is Nothing Then Return
            SyncLock myLock
                stopInfoPanel = True
            End SyncLock
            ' The thread is aborted only while it is running or sleeping. A thread that has
            ' already finished is left alone.
            If threadInfoPanel.ThreadState = System.Threading.ThreadState.Running Or threadInfoPanel.ThreadState = System.Threading.ThreadState.WaitSleepJoin Then
                threadInfoPanel.Abort()
            End If
            SyncLock myLock
                ' The flag is cleared again straight away so that a thread started later by
                ' InfoPanelStart does not see a stale stop request and exit at once.
                stopInfoPanel = False
            End SyncLock

        Catch ex2 As ThreadAbortException
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub


    'Info panel
    'FUNKCE PODPORUJE AGENDY (KLIENTI, PRACOVNICI, SMENY; nepodporuje AKCE)
    Private Sub InfoPanel(param As InfoPanelParam)
        ' Polling loop: every 100 ms (Thread.Sleep takes milliseconds) it checks for a newly
        ' selected record and, if one is found, clears the labels, sets the caption and fills each
        ' item's value.
        Try

            Dim bStopLoop As Boolean
            ' bIsCache is never set to False, so the loop ends only through the stop flag, an
            ' abort or an exception.
            Dim bIsCache As Boolean = True
            Dim IntervalVteriny As Integer = 100
            Dim vybraneID As Integer

            'polozky v cache
            Dim polozkyLicence As List(Of clsInfoPanelPolozka) = New List(Of clsInfoPanelPolozka)

            'synchronizovane 
            Dim panPolozkyGrid = param.GetPolozky
            Dim pocPolozek = panPolozkyGrid.Count

            'data context pro informacni panel (jiny nez pro tabulku)
            Dim kontext As DDataContext = mod9.GetAnotherContext

            While bIsCache = True
                Dim mameNoveID As Boolean
                Dim vybranyNazev As String
                Dim vycistitCache As Boolean

                ' All shared flags are copied in one lock so that a single pass works on a
                ' consistent snapshot of ID, name and cache request.
                SyncLock myLock
                    bStopLoop = Me.stopInfoPanel
                    mameNoveID = Me.threadMameNoveID
                    vybraneID = Me.threadVybraneID
                    vybranyNazev = Me.threadVybranyNazev
                    vycistitCache = Me.threadVycistitCache
                End SyncLock

                If bStopLoop = True Then Exit While
                ' A cache-clear request drops every cached value and opens a fresh context, so
                ' later lookups query current data instead of entities the old context already
                ' tracks.
                If vycistitCache Then
                    polozkyLicence.Clear()

                    'znova od zacatku...
                    kontext = mod9.GetAnotherContext

                    'resetovat priznak pro vycisteni cache
                    SyncLock myLock
                        threadVycistitCache = False
                    End SyncLock
                End If
                ' Values are recomputed only when the selection changes. Without a new ID the
                ' thread just sleeps, so each selection fills the panel once.
                If mameNoveID = False Then
                    System.Threading.Thread.Sleep(IntervalVteriny)
                    Continue While
                Else
                    SyncLock myLock
                        threadMameNoveID = False
                    End SyncLock

                    ' The values are copied into a new list before being posted, so the UI thread
                    ' never touches the dictionary's own collection.
                    BeginInvoke(DelegateVycistiInfoPanelItem, New List(Of LayoutControlItem)(panPolozkyGrid.Values))
                End If

                'Nastavit nadpis panelu
                BeginInvoke(DelegateNastavHodnotuGroupPanel, vybranyNazev)

                '-Pro vsechny polozky panelu
                For Each p In panPolozkyGrid.Keys.Where(Function(pol) pol.GetAgenda = Agenda).ToList

                    ' The flags are read again before each item. If the selection changed
                    ' mid-fill, Continue While restarts the pass without clearing
                    ' threadMameNoveID, so the next pass serves the new record.
                    SyncLock myLock
                        mameNoveID = Me.threadMameNoveID
                        vybraneID = Me.threadVybraneID
                        vybranyNazev = Me.threadVybranyNazev
                    End SyncLock

                    If mameNoveID Then Continue While
                    If panPolozkyGrid.ContainsKey(p) = False Then Continue For

                    'samotny prvek
                    Dim itemGrid As LayoutControlItem = panPolozkyGrid.Item(p)

                    ' The cache key is the pair (panel definition by reference, record ID).
                    ' Revisiting an earlier record reuses its values without a query.
                    Dim licencePol As clsInfoPanelPolozka
                    Dim licenceH As Object
                    '-Nactu polozku
                    If polozkyLicence.Where(Function(pol) pol.GetInfoPanel Is p AndAlso pol.GetID = vybraneID).Any Then
                        'pouziji - tu z cache
                        licencePol = polozkyLicence.Where(Function(pol) pol.GetInfoPanel Is p AndAlso pol.GetID = vybraneID).First
                    Else
                        'ziskat novou
                        Try
                            ' A failing calculation is cached as Nothing, and
                            ' NastavHodnotuInfoPanel ignores Nothing, so that item stays blank for
                            ' this record until the cache is cleared.
                            licenceH = p.VypoctiHodnotu(kontext, vybraneID)
                        Catch exX As Exception
                            licenceH = Nothing
                        End Try
                        licencePol = New clsInfoPanelPolozka(p, vybraneID, licenceH)
                        'do cache
                        polozkyLicence.Add(licencePol)
                    End If

                    licenceH = polozkyLicence.Where(Function(pol) pol.GetInfoPanel Is p AndAlso pol.GetID = vybraneID).First.GetHodnota

                    ' Control changes are marshalled to the UI thread. BeginInvoke does not wait,
                    ' so the loop continues without waiting for the form to paint.
                    BeginInvoke(DelegateNastavHodnotuInfoPanel, itemGrid, licenceH)

                Next


                'prestavka
                System.Threading.Thread.Sleep(IntervalVteriny)
            End While
        Catch ex2 As ThreadAbortException
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the display name of the focused row by reflection, using a property name that depends
    ''' on the agenda. Returns an empty string when no row is focused.
    ''' </summary>
    Private Function GetFocusedRowNazev() As String
        Dim row As Object = grdTabulkaView.GetRow(grdTabulkaView.FocusedRowHandle)
        If row Is Nothing Then Return ""
        Dim sh As String
        Try
            ' Agendas not listed leave sh as Nothing. NastavHodnotuGroupPanel ignores Nothing but
            ' hides the panel for an empty string.
            Select Case Agenda
                Case TypAgendy.Klienti
                    sh = row.GetType().GetProperty("PříJmení").GetValue(row, Nothing)
                Case TypAgendy.Pracovnici
                    sh = row.GetType().GetProperty("PříJmeníAJméNo").GetValue(row, Nothing)
                Case TypAgendy.Smeny
                    sh = row.GetType().GetProperty("PříJmeníAJméNo").GetValue(row, Nothing)
            End Select
        Catch ex As Exception
            sh = ""
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
        Return sh
    End Function

    'Vytvorit grafickou podobu polozek
    Private Function CreateInfoPanelItem(panPolozky As List(Of clsInfoPanel)) As Dictionary(Of clsInfoPanel, LayoutControlItem)
        ' Rebuilds the panel from scratch: it removes and disposes all old items, then stacks one
        ' item per definition. It shows a red hint when the list is empty and adds the Customize
        ' button last. The returned dictionary maps each definition to its item.
        Dim polozkyGrid As Dictionary(Of clsInfoPanel, LayoutControlItem)
        Try


            polozkyGrid = New Dictionary(Of clsInfoPanel, LayoutControlItem)
            lc.BeginUpdate()


            'Vycistit vzdy vse
            Dim lcg As LayoutControlGroup = LayoutControlGroup1

            ' The items are copied to a list first, because removing them while iterating
            ' lcg.Items would change the collection being enumerated.
            Dim zSeznam As List(Of BaseLayoutItem) = lcg.Items.ConvertToTypedList()

            For Each item As LayoutControlItem In zSeznam
                item.Control.Dispose()


                item.Control = Nothing
                lcg.Remove(item)
                item.Dispose()
            Next

            lcg.Clear()

            If panPolozky.Count = 0 Then
                'zobrazit upozorneni pouze v podobe polozky
                Dim pol As LayoutControlItem = lcg.AddItem()
                pol.TextVisible = False
                pol.SizeConstraintsType = SizeConstraintsType.Custom
                pol.MinSize = New Size(0, 70)
                pol.MaxSize = New Size(0, 70)
                pol.Control = New Label
                With pol
                    DirectCast(.Control, Label).Text = "Nemáte zobrazeny žádné položky. Abyste přidali nové položky, klikněte na tlačítko ""Přizpůsobit""."
                    DirectCast(.Control, Label).ForeColor = Color.Red
                    DirectCast(.Control, Label).TextAlign = ContentAlignment.MiddleCenter


                End With
            End If

            'Pridat vsechny polozky
            Dim lclItem As LayoutControlItem
            ' Each item is moved below the previous one by looking it up in polozkyGrid, so the
            ' previous item must already be added at the end of the earlier iteration. A repeated
            ' definition makes Add throw, and the Catch then returns an empty dictionary.
            For p As Integer = 0 To panPolozky.Count - 1
                'novy layout
                lclItem = lcg.AddItem()
                'vzdy pod predchozi polozku
                If p > 0 Then lclItem.Move(polozkyGrid(panPolozky(p - 1)), InsertType.Bottom)
                'etiketa
                lclItem.Text = panPolozky(p).GetNazev()
                lclItem.TextVisible = True
                lclItem.TextLocation = DevExpress.Utils.Locations.Top


                lclItem.TextAlignMode = TextAlignModeItem.CustomSize
                lclItem.SizeConstraintsType = SizeConstraintsType.Custom

                'hodnota
                Select Case panPolozky(p).GetFormat()
                    ' Every format uses a Label, which VycistiInfoPanelItem and
                    ' NastavHodnotuInfoPanel rely on when casting item.Control. Text gets a fixed
                    ' height of 40 px, multiline grows with its text, and images get a fixed
                    ' height of 60 px.
                    Case EnumInfoPanelFormat.Text
                        lclItem.Control = New Label
                        lclItem.MinSize = New Size(0, 40)
                        lclItem.MaxSize = New Size(0, 40)

                    Case EnumInfoPanelFormat.TextMultiline
                        lclItem.Control = New Label
                        lclItem.SizeConstraintsType = SizeConstraintsType.Default   '.autoheight
                        DirectCast(lclItem.Control, Label).AutoSize = True
                    Case EnumInfoPanelFormat.Obrazek
                        lclItem.Control = New Label
                        lclItem.MinSize = New Size(0, 60)
                        lclItem.MaxSize = New Size(0, 60)

                End Select

                polozkyGrid.Add(panPolozky(p), lclItem)
            Next
            'polozka s tlacitkem Prizpusobit vlozena na konec dynamicky
            lclItem = lcg.AddItem()
            lclItem.Text = ""
            lclItem.TextVisible = False
            lclItem.SizeConstraintsType = SizeConstraintsType.Custom
            lclItem.MaxSize = New Size(0, 30)
            lclItem.Control = New DevExpress.XtraEditors.SimpleButton
            DirectCast(lclItem.Control, DevExpress.XtraEditors.SimpleButton).Text = "Přizpůsobit..."
            DirectCast(lclItem.Control, DevExpress.XtraEditors.SimpleButton).Font = New Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            DirectCast(lclItem.Control, DevExpress.XtraEditors.SimpleButton).Image = My.Resources.moznosti16x16
            ' The handler is attached to the new button each time the panel is rebuilt. The old
            ' button was disposed together with its item above.
            AddHandler DirectCast(lclItem.Control, DevExpress.XtraEditors.SimpleButton).Click, AddressOf btnPrizpusobitInfoPanel_Click

            lc.EndUpdate()

            Return polozkyGrid

        Catch ex As Exception
            modStart.IsIDE()
            Return New Dictionary(Of clsInfoPanel, LayoutControlItem)
        End Try
    End Function


    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke, so the list arrives as Object. It clears the
    ''' group caption and the text of every label before new values are written.
    ''' </summary>
    Private Sub VycistiInfoPanelItem(p As Object)
        If p Is Nothing = False Then
            Try
                lc.BeginUpdate()
                LayoutControlGroup1.Text = ""

                'Data
                Dim itemy As List(Of LayoutControlItem) = DirectCast(p, List(Of LayoutControlItem))
                For Each item As LayoutControlItem In itemy
                    If item.Control Is Nothing = False Then DirectCast(item.Control, Label).Text = ""
                Next

                lc.EndUpdate()
            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The record name becomes the group caption, with a trailing space. An empty name hides the
    ''' whole panel, any other name shows it, and Nothing leaves it unchanged.
    ''' </summary>
    Private Sub NastavHodnotuGroupPanel(hodnota As Object)
        If hodnota Is Nothing = False Then
            'Data
            If hodnota.ToString = "" Then
                'schovat
                lc.Visible = False
            Else
                lc.Visible = True
            End If

            Try

                lc.BeginUpdate()

                LayoutControlGroup1.Text = hodnota.ToString & " "

                lc.EndUpdate()

            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes one computed value into its label. Nothing leaves the label unchanged. A Bitmap is
    ''' shown as a left-aligned image. Any other value is shown as text: red when it is "dnes" in
    ''' any letter case, otherwise blue.
    ''' </summary>
    Private Sub NastavHodnotuInfoPanel(layoutControlItem As Object, hodnota As Object)
        If layoutControlItem Is Nothing = False AndAlso hodnota Is Nothing = False Then

            Try
                lc.BeginUpdate()

                Dim item As LayoutControlItem = DirectCast(layoutControlItem, LayoutControlItem)

                'Zobrazit obrazek
                If TypeOf hodnota Is Bitmap Then

                    DirectCast(item.Control, Label).Image = DirectCast(hodnota, Bitmap)
                    DirectCast(item.Control, Label).ImageAlign = ContentAlignment.MiddleLeft


                Else
                    'Zobrazit text
                    Dim studHodnota As String = hodnota.ToString
                    If studHodnota.ToLower = "dnes" Then
                        DirectCast(item.Control, Label).ForeColor = Color.Red
                    Else
                        DirectCast(item.Control, Label).ForeColor = Color.Blue
                    End If

                    DirectCast(item.Control, Label).Text = studHodnota
                End If


                lc.EndUpdate()
            Catch ex As Exception
                If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' The thread is stopped before the dialog because InfoPanelStart rebuilds, and so disposes,
    ''' the controls the thread writes to. Restarting then picks up the changed configuration, and
    ''' the Activated handler makes the panel load data again.
    ''' </summary>
    Private Sub btnPrizpusobitInfoPanel_Click(sender As Object, e As EventArgs)
        'ukoncit aktualizaci infoPanelu

        InfoPanelEnd()


        Dim infp As New frmInfoPanel(Agenda)
        infp.ShowDialog()


        'Nove spustit aktualizaci infoPanelu
        InfoPanelStart()


        'Vyprovokovat aktualizaci
        frmTabulka_Activated(sender, e)

    End Sub




#End Region

#Region "udalosti Grid"
    ''' <summary>
    ''' For the Pece2023 agenda, HODIN cells are merged by record ID rather than by equal hours. For
    ''' example, rows with IDs 5 and 5 merge even with different hours, while IDs 5 and 6 stay apart
    ''' even with equal hours. Handled stops the grid's default merging for this column.
    ''' </summary>
    Private Sub grdTabulkaView_CellMerge(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CellMergeEventArgs) Handles grdTabulkaView.CellMerge
        Try
            If sender IsNot grdTabulkaView Then Exit Sub

            Select Case Agenda

                Case TypAgendy.Pece2023
                    If e.Column.FieldName = "HODIN" Then
                        Dim id1 As Integer = grdTabulkaView.GetRowCellValue(e.RowHandle1, "ID")
                        Dim id2 As Integer = grdTabulkaView.GetRowCellValue(e.RowHandle2, "ID")

                        e.Merge = id1 = id2
                        e.Handled = True
                    End If
            End Select

        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Relabels and shows the HODIN column before its values load in the background.
    ''' </summary>
    Private Sub PridejSloupce80Hodin(datumOd As Date, datumDo As Date)
        grdTabulkaView.Columns("HODIN").Caption = "Celk. hodin"
        grdTabulkaView.Columns("HODIN").Visible = True

        'spustit thread
        StartThreadPece80Hodin(datumOd, datumDo)
    End Sub

    ''' <summary>
    ''' Any earlier load is stopped first so that only one thread fills the column. Both dates go to
    ''' LoadPece80Hodin packed in one Object array, because a parameterised thread accepts a single
    ''' argument.
    ''' </summary>
    Private Sub StartThreadPece80Hodin(datumOd As Date, datumDo As Date)
        Try
            'nejprve ukoncit stary thread
            StopThreadPece80Hodin()

            threadPece80Hodin = New Thread(AddressOf LoadPece80Hodin)
            threadPece80Hodin.Start(New Object() {datumOd, datumDo})
        Catch ex As Exception
            If modStart.IsIDE Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

End Class
