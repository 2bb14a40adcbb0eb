' Handles startup and alert notifications for the main MDI window. On Load the form checks that
' the application folder is writable, runs the logon dialog and shows itself. InicializujProstredi
' then prepares the shared database context, code lists, database selector, background threads,
' MDI client drawing and dashboard. Messaging runs on worker threads, reads the user's alert rows
' once and passes each display through Invoke to the UI thread; toolRefresh repeats it. Clicking
' an alert uses the messenger created before the first Messaging thread starts.
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows logon modally; any result other than Ok ends the whole process with End, so code after
    ''' this call runs only for a logged-on user.
    ''' </summary>
    Sub ConnectToServer()

        frmLogon.ShowDialog()

        If frmLogon.Ok Then
            frmLogon.Close()
        Else
            frmLogon.Close()
            End

        End If
    End Sub

    Private Sub frmStart_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

        ' The install check comes before logon, so an unwritable folder ends the process before
        ' any dialog or database work.
        If mamPravozapisuDoSlozkyAplikace() = False Then
            ChyboveHlaseni("Aplikace není na tomto počítači korektně nainstalována. Nainstalujte prosím aplikaci z CD nebo z instalátoru staženého z webu. Zkopírování nestačí. V případě potřeby kontaktujte uživatelskou podporu.")
            End
        End If

        ConnectToServer()


        'po připojení k db zobrazím formulář a načtu jeho data
        Me.Show()


        ' Runs after Show, so the dialogs and alerts raised during initialization have a visible
        ' main window behind them.
        InicializujProstredi()

    End Sub

    Public Sub InicializujProstredi()

        ' Loading stays True through setup and is cleared only after the caches are reset, before
        ' the dashboard is shown.
        Loading = True

        ' Called before GetContext, so the context and code lists below are built after any
        ' version step it performs.
        PovysVerziDatabaze()


        'tady si natáhnu schéma databáze, které mi pak zůstane pole a nedojde k jeho inicializaci
        myContext = GetContext(True)

        NatahniCiselniky(myContext)


        Try

            ' Fewer than two databases hides the selector. Otherwise it is bound to key/value
            ' pairs, and the pair whose Value equals GlobalDbFriendlyName is selected. With pairs
            ' (A,"Main") and (B,"Test") and the name "Test", pair B is selected. If nothing
            ' matches, no item is set. Errors here are swallowed so startup continues.
            If SeznamDatabazi.Count < 2 Then
                tscmbSluzby.Visible = False
            Else
                tscmbSluzby.Visible = True

                bsSeznamDatabazi.DataSource = SeznamDatabazi

                tscmbSluzby.ComboBox.DisplayMember = "value"
                tscmbSluzby.ComboBox.ValueMember = "key"

                tscmbSluzby.ComboBox.DataSource = bsSeznamDatabazi

                For Each pozice As KeyValuePair(Of String, String) In bsSeznamDatabazi.List
                    If pozice.Value = GlobalDbFriendlyName Then
                        tscmbSluzby.SelectedItem = pozice
                    End If
                Next

            End If
        Catch ex As Exception
        End Try

        ZjistiNovouVerzi(1, False)

        ' The login log gets its own context from GetAnotherContext, so it does not use myContext
        ' from this second thread.
        Dim threadPrihlasovaciLog As New Thread(AddressOf PrihlasovaciLog)
        threadPrihlasovaciLog.Start()
        ' Created before the alert thread starts, so clicks on the alerts it shows can mark
        ' subscriptions read.
        messenger = New Messenger

        '-US22881

        Dim threadMsqAlert As New Thread(AddressOf Messaging)
        threadMsqAlert.Start()

        mdicli = Me.GetMdiClient

        'zapnu do send buffering
        Dim styles As ControlStyles = ControlStyles.OptimizedDoubleBuffer
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' SetStyle is not public on the MdiClient, so it is found by reflection with Instance and
        ' NonPublic and called to turn on OptimizedDoubleBuffer, cutting flicker when the client
        ' area repaints.
        Dim met As Reflection.MethodInfo = mdicli.GetType().GetMethod("SetStyle", flags)
        Dim args As Object() = {styles, True}
        met.Invoke(mdicli, args)

        Dim uzSet As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton

        ' A default template path is filled in and saved only when none is stored; an existing
        ' path is never overwritten.
        If uzSet.cestaksablonam = "" Then
            NastavVychoziCestuKSablonam(uzSet)
            uzSet.Save()
        End If

        PokusSeAktualizovatAktualizator()

        'kraje
        'US30012
        Dim fZentetro As ZENTETRO = myContext.OKPs.FirstOrDefault
        If fZentetro IsNot Nothing Then
            ' The region dialog opens only when the first ZENTETRO exists and has no PUSOBNOSTs. The
            ' menu is built afterwards, so it reflects the regions just entered.
            If fZentetro.PUSOBNOSTs.Count = 0 Then
                Dim otevriKraje = New frmKraje()
                otevriKraje.ShowDialog()
            End If
        End If
        NastavNabidkuKraje(myContext)


        'US32838 - TASK35081
        Try

            ' Both caches are cleared before Loading is reset, so they fill again on first use
            ' rather than keeping entries from earlier work.
            PracovniciCache.ClearCache()
            KlientiCache.ClearCache()
        Catch ex As Exception

        End Try

        Loading = False

        Call NastavBarvuPozadiMDI()

        Text = TitulekAplikace()


        ShowDashboard()
        KontrolaVerzeOS()
        ' One call per year, 2021 through 2023, in that order.
        CreateMPSV20XX(2021)
        CreateMPSV20XX(2022)
        CreateMPSV20XX(2023)

        Try
            ' The template backup starts only after the dashboard is up and runs beside the UI
            ' thread. An error while creating or starting the thread is shown only when IsIDE is
            ' true.
            ThreadSablony = New Thread(Sub()
                                           Dim zaloha = New DokumentyZaloha()
                                           zaloha.ProvedZalohuSablon(myContext, False, False)
                                       End Sub)

            ThreadSablony.Start()
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try


        If IsIDE() Then
        End If

    End Sub

    'US32208 Podpora operacniho systemu windows 7
    Private Sub KontrolaVerzeOS()
        ' Any value below 10 triggers the warning. An exception from the version lookup is
        ' ignored, so the check never blocks startup.
        Try
            Dim varJmenoAplikace As String = "Pečovatelská služba"
            Dim varVerze As Integer = 0
            varVerze = ZiskejVerziOS()
            If varVerze < 10 Then
                VystrazneHlaseni("Používáte starší verzi operačního systému Windows. Tato verze již není podporována a je bezpečnostním rizikem. Kontaktuje své IT oddělení pro aktualizaci operačního systému na nejnovější verzi. Tím přispějete k bezproblémovému chodu aplikace " & varJmenoAplikace & ". (Poznámka: Některé funkce nemusejí fungovat správně nebo vůbec! Aktualizuje, prosím, svůj operační systém.)")
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub NastavBarvuPozadiMDI()
        'US31375
        Try
            Me.GetMdiClient.BackColor = System.Drawing.Color.FromArgb(CType((CType(181, Byte)), Integer), CType((CType(209, Byte)), Integer), CType((CType(255, Byte)), Integer))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MdiClient_Scroll(sender As Object, e As ScrollEventArgs)
        ' Only the end of a scroll counts; each dashboard child is passed to Roztahni once the
        ' scrolling stops.
        If e.Type = ScrollEventType.EndScroll Then
            For Each f As Form In Me.MdiChildren()
                If TypeOf f Is frmDashboard Then
                    Roztahni(f)
                End If
            Next
        End If

    End Sub

    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Try

            ' The base handler runs first. If the handle is created again, the old wrapper's
            ' Scroll handler is removed before a new wrapper hooks the current MdiClient handle,
            ' so scroll events reach MdiClient_Scroll only once.
            MyBase.OnHandleCreated(e)
            If wrapper IsNot Nothing Then
                RemoveHandler wrapper.Scroll, AddressOf MdiClient_Scroll
            End If
            Dim mc As MdiClient = Me.GetMdiClient
            wrapper = New clsMdiClientWrapper()
            wrapper.AssignHandle(mc.Handle)
            AddHandler wrapper.Scroll, AddressOf MdiClient_Scroll
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try

    End Sub

    'US29262
    Private Sub PrihlasovaciLog()
        ' Runs on its own thread. If clsLocalInfo cannot be built, nothing else here runs: no time
        ' check, no log row, no web content and no backup service.
        Dim _myContext As DDataContext = GetAnotherContext()

        Dim clsLI As clsLocalInfo = Nothing
        Try
            clsLI = New clsLocalInfo(Me, _myContext)
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.ToString)
            End If
        End Try

        If clsLI IsNot Nothing Then

            'kontrola času na serveru
            If _myContext.LocalDbTimeDiff(Now) > 60 * 60 Then ' Time-difference larger then hour
                ChyboveHlaseni("Čas na počítači a na serveru se vzájemně liší o více jak hodinu. Tato skutečnost je zvláště nebezpečná, pokud se v zařízení používají čtečky nebo pokud se pokusíte s chybným datem generovat tiskové sestavy. Důrazně doporučujeme na serveru i na klientovi nastavit správný čas.")
            End If

            With clsLI
                Try
                    ' Strings.Left keeps at most the first 128 characters of the user name.
                    _myContext.SpUlozLogLogin(Strings.Left(UserName(), 128), Now, .userMachine, .userName, .verze, .startupPath, .commandLineArgs, .OS, .cpuName, .cpuArchitektura, .hddTotal, .hddFree, .totalMemory, .freeMemory, .screenWidth, .screenHeight, .IPAdresses, .FontSize)
                Catch ex As Exception
                    If IsIDE() Then
                        ChyboveHlaseni(ex.ToString)
                    End If
                End Try
            End With

            ReklamaZWebu()

            'US19799
            Try
                'odstartuju backup service 
                StartBackupService()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads the events, alerts and reminders again on a background thread, as at start.
    ''' </summary>
    Private Sub toolRefresh_Click(sender As Object, e As EventArgs) Handles toolRefresh.Click
        Dim threadMsqAlert As New Thread(AddressOf Messaging)
        threadMsqAlert.Start()
    End Sub

    '-US22881
    Private Sub Messaging()
        ' Runs on a worker thread, so every alert is shown through Invoke on the UI thread. Any
        ' exception silently ends the rest of the run, including the scheduler setup.
        Try
            'si vytvořím tlačítka

            Dim button As DevExpress.XtraBars.Alerter.AlertButton

            ' Messaging runs again from toolRefresh; the buttons are added on the first run only.
            If altMessaging.Buttons.Count = 0 Then
            button = New DevExpress.XtraBars.Alerter.AlertButton(My.Resources.posta16x16)
            button.Hint = "Otevřít poštu"
            button.Name = "btnOpen"
            altMessaging.Buttons.Add(button)

            button = New DevExpress.XtraBars.Alerter.AlertButton(My.Resources.open16x16)
            button.Hint = "Otevřít událost"
            button.Name = "btnOpenMsq"
            altMessaging.Buttons.Add(button)
            End If

            Dim jmenoUzivatele As String = UserName()

            ' Alert rows are fetched once and then filtered in memory for each step below.
            Dim newEvents As List(Of SpMsgAlertResult) = GetContext(True).SpMsgAlert(jmenoUzivatele).ToList

            ' Unread means PRECTENO is not True. Example: with three rows, two unread and one
            ' dated today, the text reports 2 unread and 1 for today.
            Dim countNewEvents As Integer = newEvents.Where(Function(crs) crs.PRECTENO <> True).Count
            Dim countTodayEvents As Integer = newEvents.Where(Function(crt) crt.DATUM_UDALOSTI.HasValue AndAlso crt.DATUM_UDALOSTI.Value.Date = Now.Date).Count

            Dim messageText As String
            If countNewEvents = 0 Then
                messageText = "Nemáte žádné nepřečtené události."
            Else
                messageText = $"Počet nepřečtených událostí: {countNewEvents}."
            End If
            If countTodayEvents = 0 Then
                messageText &= vbNewLine & "Dnes Vás nečeká žádná událost."
            Else
                messageText &= vbNewLine & $"Počet dnešních událostí: {countTodayEvents}."
            End If

            Invoke(DelegateShowAlert, "Události", messageText)


            ' Unread SEVERITY 1 rows each get a popup alert, and unread SEVERITY 2 rows each get a
            ' modal message. Read rows and other severities get neither.
            Dim notifies As List(Of SpMsgAlertResult) = newEvents.Where(Function(cru) cru.SEVERITY = 1 AndAlso cru.PRECTENO <> True).ToList
            For Each udalost As SpMsgAlertResult In notifies
                Invoke(DelegateShowAlertMsg, udalost)
            Next

            notifies = newEvents.Where(Function(crv) crv.SEVERITY = 2 AndAlso crv.PRECTENO <> True).ToList
            For Each udalost As SpMsgAlertResult In notifies
                Invoke(DelegateShowModalMsg, udalost)
            Next

            ' Only rows dated today or later that have a NOTIFIKACE value go to the scheduler;
            ' earlier rows are left out.
            notifikacniUdalosti = newEvents.Where(Function(crw) crw.DATUM_UDALOSTI.HasValue AndAlso crw.DATUM_UDALOSTI.Value >= Now.Date AndAlso crw.NOTIFIKACE IsNot Nothing).ToList
            Call InitScheduler(notifikacniUdalosti)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub altMessaging_BeforeFormShow(sender As Object, e As DevExpress.XtraBars.Alerter.AlertFormEventArgs) Handles altMessaging.BeforeFormShow

        ' Every alert form is shown fully opaque.
        e.AlertForm.OpacityLevel = 1

    End Sub

    Private Sub altMessaging_AlertClick(sender As Object, e As DevExpress.XtraBars.Alerter.AlertClickEventArgs) Handles altMessaging.AlertClick
        Try

            ' An untagged alert opens the events list. An alert tagged with a SpMsgAlertResult
            ' opens that event's form by ID, then marks its subscription read through messenger.
            If e.Info.Tag Is Nothing Then
                UdálostiToolStripMenuItem_Click(sender, e)
            End If
            Dim udalost = TryCast(e.Info.Tag, SpMsgAlertResult)


            If udalost IsNot Nothing Then
                Dim form As New frmUdalostUser With {.ID = udalost.ID}
                form.Show()
                messenger.OdberPrecteno(udalost.ODBER_ID, True)
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
