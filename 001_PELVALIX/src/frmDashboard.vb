' Drives the main dashboard window. Background threads query the database and download version and
' support data, then hand their results to the UI thread through the callback delegates declared
' as fields, using Invoke or BeginInvoke. Five threads start once in Load. Six more are recreated
' on every Activated event, after any still running from the previous activation are aborted, and
' FormClosing aborts whatever is still alive. Workers and tile click handlers share a few flags
' and strings guarded by lock objects, so a click acts on the last state a worker recorded. A
' timer refreshes the disk and memory bars, and SizeChanged hides panels that would overlap the
' tiles.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Data.Linq

Public Class frmDashboard
    ''' <summary>
    ''' Stays True until the Shown event, so SizeChanged ignores the resize events raised while the
    ''' form is being laid out. Shown then clears it and runs the layout check once.
    ''' </summary>
    Private isInitializing As Boolean = True

    ''' <summary>
    ''' Month boundaries computed once in the constructor from Today, so a dashboard left open past
    ''' a month change keeps the old months. aktMesic holds the current month and predMesic the
    ''' previous one, each bounded by the values from Prvniho and PosledniSekunda.
    ''' </summary>
    Dim aktMesicOd As Date
    Dim aktMesicDo As Date
    Dim predMesicOd As Date
    Dim predMesicDo As Date


    'Typy barev na pozadí
    Private barvaZakladni As Color = Color.DeepSkyBlue
    ''' <summary>
    ''' Tile background states used by the Info workers: base blue for nothing pending, green for
    ''' all well, orange for something needing attention, red for a problem and grey when the state
    ''' is unknown.
    ''' </summary>
    Private barvaJeToCajk As Color = Color.LimeGreen
    Private barvaDejSiPozor As Color = Color.Orange
    Private barvaJetoBad As Color = Color.Red
    Private barvaNevimCoaJak As Color = Color.DarkGray

    'Definice threadů a lockovacího objektu, který zaručí, že k dané proměnné bude přistupovat vždy jen jeden thread
    Private myLock As New Object
    ''' <summary>
    ''' Threads started once in Load and never restarted on activation; FormClosing aborts any that
    ''' are still alive.
    ''' </summary>
    Private threadLoginInfo As Thread
    Private threadInfoAktualizace As Thread
    Private threadCloud As Thread
    Private threadPodpora As Thread
    Private threadSkoleni As Thread

    'Následující pole slouží pro obsluhu zavírání threadů při Activated událostech.
    Private threadActivated(6) As Threading.Thread

    ''' <summary>
    ''' Reference tiles for the layout rules in SizeChanged: panels and labels are shown only when
    ''' they lie clear of the top-left or bottom-right tile.
    ''' </summary>
    Private topLeftDlazdice As Control
    Private bottomRightDlazdice As Control

    ''' <summary>
    ''' User settings singleton. Its DlazdiceTrzby, narozeniny and nevyuzivajici values choose the
    ''' revenue month, the birthday query argument and the inactive-client period.
    ''' </summary>
    Private myUserSettings As clsKonfiguraceUser

    ''' <summary>
    ''' Created in OnHandleCreated and attached to the window handle there.
    ''' </summary>
    Private wrapper As clsDashboardWrapper
    'Definice delegátů a callbacků
    Private SetNezaplacenaPohledavkaCallback As New modThreads.CallBackDelegate(AddressOf SetNezaplacenaPohledavka)
    ''' <summary>
    ''' Delegates passed to Invoke or BeginInvoke so worker threads can change controls on the UI
    ''' thread. The targets take no argument, one Object, or a tile plus one Object, and cast these
    ''' back to their real types.
    ''' </summary>
    Private SetLoginInfoTextCallback As New modThreads.CallBackDelegate1(AddressOf SetLoginInfoText)
    Private SetSifrujemeLabelCallback As New modThreads.CallBackDelegate1(AddressOf SetSifrujemeLabel)
    Private SetCloudLabelCallback As New modThreads.CallBackDelegate1(AddressOf SetCloudLabel)
    Private SetLeftInfoTextCallback As New modThreads.CallBackDelegate1(AddressOf SetLeftInfoText)
    Private SetSQLTextCallback As New modThreads.CallBackDelegate1(AddressOf SetSQLText)
    ''' <summary>
    ''' In the two-argument callbacks, the first argument is the tile and the second is the caption,
    ''' colour or image to assign. Dlazdice setters cast to Dlazdice and the Split setters to
    ''' DlazdiceSplit, so a mismatched tile raises InvalidCastException, which Invoke passes back to
    ''' the calling worker.
    ''' </summary>
    Private SetDlazdiceNadpisCallback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceNadpis)
    Private SetDlazdicePopisekCallback As New modThreads.CallBackDelegate2(AddressOf SetDlazdicePopisek)
    Private SetDlazdiceSplitPopisek1Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitPopisek1)
    Private SetDlazdiceSplitPopisek2Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitPopisek2)
    Private SetDlazdiceBarvaCallback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceBarva)
    Private SetDlazdiceSplitBarva1Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitBarva1)
    Private SetDlazdiceSplitBarva2Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitBarva2)
    Private SetDlazdiceObrazekCallback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceObrazek)
    Private SetDlazdiceSplitObrazek1Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitObrazek1)
    Private SetDlazdiceSplitObrazek2Callback As New modThreads.CallBackDelegate2(AddressOf SetDlazdiceSplitObrazek2)

    ''' <summary>
    ''' Set by the InfoCtecky and InfoAktualizace workers and read by the matching tile click
    ''' handlers, always under myLock. Both start False, so those clicks do nothing until a worker
    ''' has enabled them.
    ''' </summary>
    Private threadCteckyEnabled As Boolean = False
    Private threadAktualizaceEnabled As Boolean = False

    ''' <summary>
    ''' Raw text from mod9.NahrajPodporu. InfoPodpora writes it and the support tile click reads it
    ''' on another thread, so every access goes through podporaLock.
    ''' </summary>
    Private podporaLock As New Object
    Private podpora As String

    ''' <summary>
    ''' Last training date from mod9.NahrajSkoleni, written by InfoSkoleni under skoleniLock.
    ''' </summary>
    Private skoleniLock As New Object
    Private skoleni As Date

    ''' <summary>
    ''' Computes the month ranges, records the reference tiles, loads user settings and picks the
    ''' drive for the disk bar. An exception is reported only when IsIDE() is true and is otherwise
    ''' swallowed, so the form still opens with whatever fields were set before the failure.
    ''' </summary>
    Sub New()
        ' Volání je vyžadováno návrhářem.
        InitializeComponent()

        ' Tento kód se spustí až po volání InitializeComponent().
        Try
            aktMesicOd = Prvniho(Today)
            aktMesicDo = PosledniSekunda(Today.Month, Today.Year)
            ' DateAdd moves back one calendar month and clamps the day to that month's length, so
            ' the 31st never spills into the following month. Only its month is used afterwards.
            Dim predMesic As Date = DateAdd(DateInterval.Month, -1, Today)
            predMesicOd = Prvniho(predMesic)
            predMesicDo = PosledniSekunda(predMesic.Month, predMesic.Year)

            ' Kept for tmrSystem_Tick, which reads total and available physical memory from it on
            ' every tick.
            ComputerInfo = My.Computer.Info

            topLeftDlazdice = dlazKlienti
            bottomRightDlazdice = dlazPodpora2

            myUserSettings = clsKonfiguraceUser.GetSingleton

            ' The cloud tile's icon box is resized to 96 by 64 pixels and placed 15 pixels from
            ' the left before InfoCloud assigns its images.
            dlazCloud.picIkonka.Size = New Size(96, 64)
            dlazCloud.picIkonka.Left = 15

            ' GetPathRoot turns, for example, "C:\Windows\System32\" into "C:\". The HDD bar
            ' therefore shows the system drive (on Mono the system folder is empty: "/").
            HDDInfo = My.Computer.FileSystem.GetDriveInfo(IO.Path.GetPathRoot(Environment.SystemDirectory & IO.Path.DirectorySeparatorChar))

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub


    'V této metodě je OnHandleCreated přetížena, a vyvoláno wrapper.AssignHandle(Me.handle)
    Protected Overrides Sub OnHandleCreated(ByVal e As System.EventArgs)
        ' The base handler runs first so the handle exists before the wrapper attaches. Because
        ' this runs each time a handle is created, a recreated handle gets a new wrapper bound to
        ' it.
        Try
            MyBase.OnHandleCreated(e)
            wrapper = New clsDashboardWrapper
            wrapper.AssignHandle(Me.Handle)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    'Při načtení dashboardu jsou nastaveny labely, progressbary, nadpisy a popisky tlačítek pomocí dlazdice Nadpis a Popisek.
    'Pro tlačítka jsou nastaveny také tooltipy.
    'Po dokončení inicializace jsou standartně rozjeta vlákna pro jednotlivé věci, které mají být načteny při inicializaci.
    Private Sub frmDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every label and bar is cleared so no designer text shows while the workers fetch data.
        ' Static tile titles and two-part tooltips are then set.
        Try
            lblLoginInfo.Text = ""
            lblInfoLeft.Text = ""
            lblSQL.Text = ""
            lblHDD.Text = ""
            prbHDD.Position = 0
            lblRAM.Text = ""
            prbRAM.Position = 0


            dlazKlienti.Dlazdice_Popisek = ""
            dlazKlienti.NastavSuperToolTip("Tlačítko otevře seznam klientů. Seznam neboli kartotéka klientů je stěžejní agendou celého programu.", _
                                            "Počet aktuálních klientů se určuje podle existence aktuální smlouvy. Přidat smlouvu můžete v kartě klienta na záložce 'Smlouvy'.")
            ' Uses the same title format as InfoTrzby, so the caption is right before that worker
            ' runs. For example, month 3 gives "Tržby 03/" followed by the four-digit year. A
            ' setting matching neither case leaves the designer title.
            Select Case myUserSettings.DlazdiceTrzby
                Case modKonfigurace.DlazdiceTrzbyEnum.aktMesic
                    dlazTrzby.Dlazdice_Nadpis = String.Format("Tržby {0:MM}/{0:yyyy}", aktMesicOd)
                Case modKonfigurace.DlazdiceTrzbyEnum.predMesic
                    dlazTrzby.Dlazdice_Nadpis = String.Format("Tržby {0:MM}/{0:yyyy}", predMesicOd)
            End Select
            dlazTrzby.Dlazdice_Popisek = ""
            dlazTrzby.NastavSuperToolTip("Tlačítko otevře agendu Vyúčtování. Ta slouží pro přípravu podkladů, na základě kterých je možné účtovat poskytnuté služby.", _
                                         "Pole Celkem udává celkový součet za poskytnuté služby za tento měsíc. Pro správnou funkci agendy je nutné vytvořit smlouvy a péči klientům.")
            dlazSmeny.Dlazdice_Nadpis = "Lidské zdroje"
            dlazSmeny.Dlazdice_Popisek = ""
            dlazSmeny.NastavSuperToolTip("Agenda Lidské zdroje je novou agendou v informačním systému Pečovatelská služba. Slouží pro evidenci docházky pracovníka, sledování směn nebo celkových odpracovaných hodin.", _
                                         "Pro přístup ke všem funkcím je potřeba mít cloudovou verzi programu.")

            dlazUdalosti.Dlazdice_Popisek = ""
            dlazUdalosti.NastavSuperToolTip("Tlačítko otevře agendu Událostí. Události mohou odebírat vybraní pracovníci. Událost vypadá podobně jako e-mail: obsahuje předmět, zprávu, datum události, koho se týká apod.", _
                                           "Pokud je tlačítko podbarveno oranžovou barvou, znamená to, že máte nepřečtené události nebo dnes probíhá nějaká událost.")
            dlazCtecky.Dlazdice_Popisek = ""
            dlazCtecky.NastavSuperToolTip("Tlačítko otevře okno pro zpracování záznamů ze čteček. Čtečky slouží k efektivnímu evidování péče klientům. Více informací získáte od autora programu.", _
                                         "Pokud je tlačítko podbarveno oranžovou barvou, máte nezpracované záznamy péče ze čteček.")
            dlazAktualizace.Dlazdice_Popisek = ""
            dlazAktualizace.NastavSuperToolTip("Toto tlačítko zaktualizuje program, pokud je to potřeba.", _
                            "Pokud je tlačítko podbarveno <color=50,205,50>zeleně</color>, máte aktuální program a vše je v pořádku. <color=red>Červená barva</color> indikuje " & _
                            "neaktuální verzi nebo problémy s připojením na internet. Pokud máte zastaralou verzi, neprodleně aktualizujte!")
            dlazCloud.NastavSuperToolTip("Tlačítko informuje o využití cloudu. Pokud je databáze v cloudu, jsou vaše data zabezpečena a pravidelně zálohována. Navíc máte k dispozici všechny nové funkce programu. Pokud databázi nemáte v cloudu, některé nové funkce programu nebudou dostupné.", _
                                        "Více informací získáte kliknutím na tlačítko nebo kontaktováním podpory.")

            ' The split tile has two halves with separate tooltips: the first half covers support
            ' invoices and the second covers training.
            dlazPodpora2.NastavSuperToolTip1("Tlačítko zobrazuje stav vašich pohledávek vzhledem k tvůrci programu. Nezaplacením se vystavujete riziku přerušení služeb uživatelské podpory nebo cloudu.", _
                                             "Pokud je tlačítko podbarveno <color=50,205,50>zeleně</color>, nemáte žádné závazky za podporu nebo cloud. <color=red>Červená barva</color> indikuje nezaplacenou fakturu po splatnosti. Kliknutím zobrazíte nezaplacené faktury.")
            dlazPodpora2.NastavSuperToolTip2("Tlačítko ukazuje, kdy proběhlo poslední školení v programu. Pokud školení dlouho neproběhlo, může se snížit efektivita práce a minou vás novinky v programu.", _
                                             "Pokud je tlačítko podbarveno <color=50,205,50>zeleně</color>, proběhlo školení nejdéle před rokem. <color=red>Červená barva</color> znamená, že školení neproběhlo už více než rok. <color=gray>Šedá</color> barva indikuje neznámý stav. Kliknutím zobrazíte dodatečné informace ke školení.")
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try


        ' Marked as background threads so they do not keep the process alive. Each runs once per
        ' form instance.
        Try
            threadLoginInfo = New Thread(New Threading.ThreadStart(AddressOf LoginInfo))
            threadLoginInfo.IsBackground = True
            threadLoginInfo.Start()
            threadInfoAktualizace = New Thread(New Threading.ThreadStart(AddressOf InfoAktualizace))
            threadInfoAktualizace.IsBackground = True
            threadInfoAktualizace.Start()
            threadCloud = New Thread(New Threading.ThreadStart(AddressOf InfoCloud))
            threadCloud.IsBackground = True
            threadCloud.Start()
            threadPodpora = New Thread(New Threading.ThreadStart(AddressOf InfoPodpora))
            threadPodpora.IsBackground = True
            threadPodpora.Start()
            threadSkoleni = New Thread(New Threading.ThreadStart(AddressOf InfoSkoleni))
            threadSkoleni.IsBackground = True
            threadSkoleni.Start()
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub frmDashboard_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        Me.WindowState = FormWindowState.Normal

        Try
            ' A thread from the previous activation is aborted only if it is still alive. Threads
            ' that have finished are left alone.
            For Each thr In threadActivated
                If Not thr Is Nothing Then
                    If thr.IsAlive Then
                        Try
                            thr.Abort()
                        Catch ex As Exception
                            thr = Nothing
                        End Try
                    End If
                End If
            Next

            ' Six fresh threads fill slots 0 to 5. Slot 6 of the seven-element array stays Nothing
            ' and is skipped by the Nothing checks.
            threadActivated(0) = New Thread(New Threading.ThreadStart(AddressOf InfoLeft))
            threadActivated(1) = New Thread(New Threading.ThreadStart(AddressOf InfoKlienti))
            threadActivated(2) = New Thread(New Threading.ThreadStart(AddressOf InfoTrzby))
            threadActivated(3) = New Thread(New Threading.ThreadStart(AddressOf InfoSmeny))
            threadActivated(4) = New Thread(New Threading.ThreadStart(AddressOf InfoUdalosti))
            threadActivated(5) = New Thread(New Threading.ThreadStart(AddressOf InfoCtecky))

            ' Threads start only after all six are created, and each is a background thread.
            For Each thr In threadActivated
                If Not thr Is Nothing Then
                    thr.IsBackground = True
                    thr.Start()
                End If
            Next

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    Private Sub frmDashboard_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ' Resizes raised before Shown are ignored because the tiles are not in their final place
        ' yet.
        If isInitializing Then Exit Sub

        Try
            ' Each rule compares client coordinates. With the top-left tile at Top 80 the logo
            ' shows because 80 > 75. A panel at Top 600 stays hidden when the bottom-right tile
            ' ends at 620 (Top 500 + Height 120).
            picLogo.Visible = topLeftDlazdice.Top > 75
            lblInfoLeft.Visible = lblInfoLeft.Left + lblInfoLeft.Width < topLeftDlazdice.Left
            panLeft.Visible = panLeft.Top > bottomRightDlazdice.Top + bottomRightDlazdice.Height
            lblLoginInfo.Visible = lblLoginInfo.Top > bottomRightDlazdice.Top + bottomRightDlazdice.Height
            panRight.Visible = (panRight.Top > bottomRightDlazdice.Top + bottomRightDlazdice.Height) Or (panRight.Left > bottomRightDlazdice.Left + bottomRightDlazdice.Width)

            ' The overdue-support label is managed only after SetNezaplacenaPohledavka has enabled
            ' it. It needs more room above the tiles (Top > 110) than the logo does.
            If lblPodporaPoSplatnosti.Enabled Then lblPodporaPoSplatnosti.Visible = topLeftDlazdice.Top > 110
        Catch ex As Exception
            'nic
        End Try

    End Sub

    Private Sub frmDashboard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        isInitializing = False
        ' Calling the handler directly applies the visibility rules once for the final layout,
        ' since earlier resizes were ignored.
        frmDashboard_SizeChanged(sender, e)
    End Sub

    'V této metodě se abortují všechny rozjeté threadi při zavření dashboardu
    'To by mělo zajistit, že se program již nijak <<nezasekne>> ani v případě, že je připojení na internet zablokováno
    Private Sub frmDashboard_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Each thread is aborted only while alive, and exceptions from Abort are ignored so
        ' closing always proceeds. The workers catch ThreadAbortException without a message, so an
        ' interrupted download or query ends quietly.
        If Not threadLoginInfo Is Nothing Then
            If threadLoginInfo.IsAlive Then
                Try
                    threadLoginInfo.Abort()
                Catch ex As Exception

                End Try
            End If
        End If

        If Not threadInfoAktualizace Is Nothing Then
            If threadInfoAktualizace.IsAlive Then
                Try
                    threadInfoAktualizace.Abort()
                Catch ex As Exception

                End Try
            End If
        End If

        If Not threadCloud Is Nothing Then
            If threadCloud.IsAlive Then
                Try
                    threadCloud.Abort()
                Catch ex As Exception

                End Try
            End If
        End If

        If Not threadPodpora Is Nothing Then
            If threadPodpora.IsAlive Then
                Try
                    threadPodpora.Abort()
                Catch ex As Exception

                End Try
            End If
        End If

        If Not threadSkoleni Is Nothing Then
            If threadSkoleni.IsAlive Then
                Try
                    threadSkoleni.Abort()
                Catch ex As Exception

                End Try
            End If
        End If

        ' The Activated threads are handled the same way, and empty slots are skipped.
        For Each thr In threadActivated
            If Not thr Is Nothing Then
                If thr.IsAlive Then
                    Try
                        thr.Abort()
                    Catch ex As Exception

                    End Try
                End If
            End If
        Next

    End Sub

    'V metode LoginInfo se zjistuje a adekvátně zobrazuje uživatelská informace o uživatelském jméně, serveru  a databázi
    'Využívají se zde následující objekty:
    'strInet: Stahuje se z internetu informace o tom, jaká je aktuální verze programu; je prázdný, pokud není k dispozici internet.
    'text: Sestavuje se text, který se následně vypisuje do labelu.
    Private Sub LoginInfo()
        ' Builds markup text for lblLoginInfo. A version line and the support status are included
        ' only when the version download returned text; the server, SQL Server version and
        ' database names follow. The <b>, <color> and <br> tags are formatting markup for the
        ' label.
        Try
            Dim strInet As String
            Dim verze As String
            Dim dt() As String
            Dim dtInet() As String
            Dim text As String = ""
            Dim db As DDataContext
            Dim server As String
            Dim prodverze As String
            Dim dbfriendly As String

            'Update notifikace
            Dim url As String = "http://updates.example/version.php?software=ps4"
            ' InfoAktualizace downloads the same version text on its own thread; the two threads
            ' do not share the result.
            strInet = DownloadFile(url)

            verze = My.Application.Info.Version.Major & "." & _
                    My.Application.Info.Version.Minor & "." & _
                    My.Application.Info.Version.Revision

            If strInet <> "" Then
                dtInet = Split(strInet, ".")
                dt = Split(verze, ".")

                'Sestavení a zobrazení uživatelské informace o jménu, serveru a databázi
                Dim podpora As String = mod9.StavPodpory
                ' Only the major and minor version numbers are shown. IIf always takes its second
                ' branch here, because this block runs only when strInet is not empty.
                text = "<b>Verze:</b> " & My.Application.Info.Version.Major.ToString() & "." & My.Application.Info.Version.Minor.ToString() & IIf(strInet = "", "", " <b>Na internetu:</b> " & strInet) & vbNewLine
                text += podpora & vbNewLine
            End If

            ' Each worker takes its own context from GetAnotherContext, while the UI-thread link
            ' handler uses GetContext.
            db = GetAnotherContext()
            ' SERVERPROPERTY and DB_NAME are SQL Server built-ins, and SingleOrDefault takes the
            ' single row each returns.
            server = db.ExecuteQuery(Of String)("select serverproperty('servername')").SingleOrDefault()
            prodverze = db.ExecuteQuery(Of String)("select serverproperty('productversion')").SingleOrDefault()
            ' Only the prefix is tested, dot included, so a version beginning 8. gets the red
            ' warning while 18.x does not.
            If prodverze.StartsWith("8.") Then prodverze += " - <b><color=red> zastaralá verze SQL serveru, nutně potřebuje upgrade, kontaktujte nás, vyřešíme v rámci podpory zdarma !!!</color></b>"
            dbfriendly = db.ExecuteQuery(Of String)("select db_name()").SingleOrDefault()

            text += "Přihlášen jako: <b>" & UserName() & "</b> na serveru <b>" & server & "</b><br>" _
                & "(" & prodverze & ")<br>" _
                & "<b>" & GlobalDbFriendlyName & "</b><br>"
            ' Finishes the text, which then goes to the UI thread with BeginInvoke. That queues
            ' the three label updates in order without waiting, so this thread ends even while the
            ' UI is busy. Sifrujeme and IsCloud are evaluated here on the worker thread.
            text += "Databáze: <b>" & dbfriendly & "</b><br>"

            'Threaded zobrazení uživatelské informace
            Me.BeginInvoke(SetLoginInfoTextCallback, text)

            'Threaded zobrazení informace o šifrování na label
            Me.BeginInvoke(SetSifrujemeLabelCallback, Sifrujeme)

            'Threaded zobrazení informace o cloudu na label
            Me.BeginInvoke(SetCloudLabelCallback, IsCloud)

        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            ' Errors other than an abort are shown only when IsIDE() is true, and the dashboard
            ' keeps whatever it displayed before.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    'Tato metoda zobrazí upozornění na nezaplacenou pohledávku a nastaví černé pozadí.
    Private Sub SetNezaplacenaPohledavka()
        ' Enabled also acts as a flag for SizeChanged, which manages this label's visibility only
        ' once it is enabled here.
        lblPodporaPoSplatnosti.Enabled = True
        lblPodporaPoSplatnosti.Visible = True
        Me.BackgroundImage = My.Resources.pozadi_cerne
    End Sub

    Private Sub SetLoginInfoText(ByVal text As Object)
        lblLoginInfo.Text = CType(text, String)
    End Sub

    Private Sub SetSifrujemeLabel(ByVal sifrujeme As Object)
        ' The Object comes from Sifrujeme through BeginInvoke. True shows the green shield and
        ' text; False hides the shield and clears both text and tooltip.
        If CType(sifrujeme, Boolean) Then
            picShield.Image = My.Resources.shield_green_24x24
            picShield.Visible = True
            lblSifrovani.Text = "<b>Zabezpečené</b> spojení s databází"
            lblSifrovani.ToolTip = "Spojení s databází je zabezpečené."
        Else
            picShield.Image = Nothing
            picShield.Visible = False
            lblSifrovani.Text = ""
            lblSifrovani.ToolTip = ""
        End If
    End Sub

    Private Sub SetCloudLabel(ByVal cloud As Object)
        ' The True branch keeps picCloud's designer image. Only the False branch swaps in the
        ' crossed-out cloud and turns the text dark red.
        If CType(cloud, Boolean) Then
            picCloud.Visible = True
            picCloud.ToolTip = "Databáze běží v cloudu. Všechny nové funkce programu jsou dostupné."
            lblCloud.Text = "Databáze běží v <b>cloudu</b>"
            lblCloud.ToolTip = picCloud.ToolTip
        Else
            picCloud.Image = My.Resources.cloudX16x16
            picCloud.ToolTip = "Databáze neběží v cloudu. Některé nové funkce programu nebudou dostupné."
            lblCloud.Text = "Databáze <b>NEBĚŽÍ</b> v cloudu"
            lblCloud.ForeColor = Color.FromArgb(192, 0, 0)
            lblCloud.ToolTip = picCloud.ToolTip
        End If
    End Sub

    'Načte levý informační panel: velikost databáze, narozeniny, nejnovější klienty, revize plánů péče a klienty nevyužívající službu.
    Private Sub InfoLeft()
        ' Builds the left panel in one StringBuilder and sends the whole text to lblInfoLeft after
        ' each section, so the panel fills in stages: birthdays, newest clients, care-plan
        ' reviews, then inactive clients. It runs on an Activated thread, so it repeats on every
        ' activation.
        Try
            Dim db As DDataContext
            db = GetAnotherContext()

            '***************************** VELIKOST DB
            Dim sb As New Text.StringBuilder
            Dim r As Global.System.Data.SqlClient.SqlDataReader = Nothing
            Try
                ' sp_spaceused without arguments reports on the current database. Its first result
                ' set holds the database name in column 0 and the total size text in column 1. It
                ' runs on myConnection, not on the data context.
                Dim command As New Global.System.Data.SqlClient.SqlCommand("sp_spaceused")
                command.CommandType = CommandType.StoredProcedure
                command.Connection = myConnection
                r = command.ExecuteReader()
                If r.Read Then
                    Dim size = r.GetString(1)
                    Me.Invoke(SetSQLTextCallback, String.Format("<b>SQL:</b> {0}", size))
                Else
                    ' No row leaves the SQL label empty instead of showing stale text.
                    Me.Invoke(SetSQLTextCallback, "")
                End If
            Catch ex As Threading.ThreadAbortException
                ' An abort passes on to the silent catch below; waiting in Invoke here would outlive it.
            Catch ex As Exception
                Me.Invoke(SetSQLTextCallback, "")
            Finally
                ' Closing the reader in Finally frees myConnection for its next command, even
                ' after an error or an abort.
                If r IsNot Nothing Then r.Close()
            End Try
            '***************************** :VELIKOST DB

            Dim dbjubilea As ISingleResult(Of SpJubileaResult) = Nothing

            sb.Append("<size=+2><b>Nejbližší narozeniny klientů</b></size>")
            ' The third argument to SpJubilea is 1, 5 or 10 depending on the setting. In every
            ' case the period runs from today to 31 December of the current year.
            Select Case myUserSettings.narozeniny
                Case 0 'Následujících 7 dní
                    dbjubilea = db.SpJubilea(Today, DateSerial(Year(Today), 12, 31), 1, PravaNaOkrsek(db, "", False))
                Case 1 'Tento měsíc
                    dbjubilea = db.SpJubilea(Today, DateSerial(Year(Today), 12, 31), 5, PravaNaOkrsek(db, "", False))
                Case 2 'Toto čtvrtletí
                    dbjubilea = db.SpJubilea(Today, DateSerial(Year(Today), 12, 31), 10, PravaNaOkrsek(db, "", False))
            End Select

            ' At most five birthdays are listed. Each name is a link whose target is the client
            ' ID, which lblInfoLeft_HyperlinkClick converts back with CInt.
            For Each j In dbjubilea.Take(5)
                sb.Append(String.Format("<br><b><link={3}>{0}</link></b>({1}), nar. {2:d}", _
                                        j.PRAJM, _
                                        j.LET, _
                                        j.NAROZENDNE, _
                                        j.ID))
            Next

            Me.Invoke(SetLeftInfoTextCallback, sb.ToString)

            ' Takes the three highest client IDs among clients whose district name matches the
            ' PravaNaOkrsek prefix followed by the * wildcard. The highest IDs are taken as the
            ' newest.
            Dim lC = (From kli In db.KLIENTs Where kli.OKRSEKOKRSEK.NAZEV Like PravaNaOkrsek("", False) & "*" Order By kli.ID Descending Select kli.ID, kli.PRAJM).Take(3).ToList

            ' The heading is added only when at least one client is found. The links are joined
            ' with commas, so three names become "A, B, C".
            If lC.Count > 0 Then
                sb.Append("<br><br>")
                sb.Append("<size=+2><b>Nejnovější klienti v databázi</b></size><br>")
            End If

            Dim nCli As New List(Of String)
            For Each nC In lC
                nCli.Add(String.Format("<b><link={1}>{0}</link></b>", nC.PRAJM, nC.ID))
            Next
            If nCli.Count > 0 Then
                sb.Append(Join(nCli.ToArray, ", "))
            End If
            Me.Invoke(SetLeftInfoTextCallback, sb.ToString)

            sb.Append("<br><br>")

            Dim resultChP9Ip As ISingleResult(Of SpPS9IPPResult)


            resultChP9Ip = db.SpPS9IPP(PravaNaOkrsek("", False))
            sb.Append("<size=+2><b>Termíny revizí individuálních plánů péče</b></size>")


            For Each p In resultChP9Ip
                ' Both nullable fields must have values before the review date and day count are
                ' printed. Otherwise only the linked name appears.
                If p.Dnu IsNot Nothing And p.Datum IsNot Nothing Then
                    sb.Append(String.Format("<br><b><link={3}>{0}</link></b>, revize: {1:d}, dnů: {2}", p.Prajm, p.Datum.Value, p.Dnu, p.ID))
                Else
                    sb.Append(String.Format("<br><b><link={1}>{0}</link></b>", p.Prajm, p.ID))
                End If

            Next

            Me.Invoke(SetLeftInfoTextCallback, sb.ToString)

            sb.Append("<br><br>")

            ' When the setting turns the section off, both the heading and the query are skipped.
            If myUserSettings.nevyuzivajici <> modKonfigurace.NevyuzivajiciEnum.VypnutoVse Then

                Dim neprovedeno As ISingleResult(Of SpDlouhoNeprovedeneUkonyResult)

                sb.Append("<size=+2><b>Klienti nevyužívající službu</b></size>")
                ' The window's end comes from Posledniho of the month before Prvniho(Today) and
                ' stays fixed. The settings only move the start back: two more months for
                ' je_to_jeste_ok (three in all), five more for je_to_ovela_moc (six in all), and
                ' one month otherwise.
                Dim odd As Date = DateAdd(DateInterval.Month, -1, Prvniho(Today))
                Dim odo As Date
                odo = Posledniho(odd)

                If myUserSettings.nevyuzivajici = modKonfigurace.NevyuzivajiciEnum.je_to_jeste_ok Then
                    odd = DateAdd(DateInterval.Month, -2, odd)
                ElseIf myUserSettings.nevyuzivajici = modKonfigurace.NevyuzivajiciEnum.je_to_ovela_moc Then
                    odd = DateAdd(DateInterval.Month, -5, odd)
                End If

                neprovedeno = db.SpDlouhoNeprovedeneUkony(odd, odo, PravaNaOkrsek("", False))

                ' At most five inactive clients are listed, each with its district name.
                For Each np In neprovedeno.Take(5)
                    sb.Append(String.Format("<br><b><link={2}>{0}</link></b>, okrsek: {1}", np.Prajm, np.Nazevokrsku, np.ID))
                Next

            End If

            Me.Invoke(SetLeftInfoTextCallback, sb.ToString)

        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub SetLeftInfoText(ByVal text As Object)
        lblInfoLeft.Text = CType(text, String)
    End Sub

    Private Sub lblInfoLeft_HyperlinkClick(ByVal sender As System.Object, ByVal link As String) Handles lblInfoLeft.HyperlinkClick
        ' Runs on the UI thread, so it uses GetContext. The link text must be the numeric client
        ' ID written by InfoLeft for CInt to convert it.
        Dim kli As KLIENT = FindKlient(CInt(link), GetContext(True))
        ZobrazKartuKlienta(kli)
    End Sub

    Private Sub SetSQLText(ByVal text As Object)
        lblSQL.Text = CType(text, String)
    End Sub

    Private Sub SetDlazdiceNadpis(ByVal dlazdice As Object, ByVal popisek As Object)
        CType(dlazdice, Dlazdice).Dlazdice_Nadpis = CType(popisek, String)
    End Sub

    Private Sub SetDlazdicePopisek(ByVal dlazdice As Object, ByVal popisek As Object)
        CType(dlazdice, Dlazdice).Dlazdice_Popisek = CType(popisek, String)
    End Sub

    Private Sub SetDlazdiceSplitPopisek1(ByVal dlazdice As Object, ByVal popisek As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Popisek1 = CType(popisek, String)
    End Sub

    Private Sub SetDlazdiceSplitPopisek2(ByVal dlazdice As Object, ByVal popisek As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Popisek2 = CType(popisek, String)
    End Sub

    Private Sub SetDlazdiceBarva(ByVal dlazdice As Object, ByVal barva As Object)
        CType(dlazdice, Dlazdice).Dlazdice_Barva = CType(barva, Color)
    End Sub

    Private Sub SetDlazdiceSplitBarva1(ByVal dlazdice As Object, ByVal barva As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Barva1 = CType(barva, Color)
    End Sub

    Private Sub SetDlazdiceSplitBarva2(ByVal dlazdice As Object, ByVal barva As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Barva2 = CType(barva, Color)
    End Sub

    Private Sub SetDlazdiceObrazek(ByVal dlazdice As Object, ByVal img As Object)
        ' Plain tiles expose their PictureBox, so the image goes to picIkonka.Image. Split tiles
        ' take images through Dlazdice_Ikonka1 and Dlazdice_Ikonka2.
        CType(dlazdice, Dlazdice).picIkonka.Image = CType(img, Image)
    End Sub

    Private Sub SetDlazdiceSplitObrazek1(ByVal dlazdice As Object, ByVal img As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Ikonka1 = CType(img, Image)
    End Sub

    Private Sub SetDlazdiceSplitObrazek2(ByVal dlazdice As Object, ByVal img As Object)
        CType(dlazdice, DlazdiceSplit).Dlazdice_Ikonka2 = CType(img, Image)
    End Sub

    'Zjistí počet aktuálních klientů a zobrazí ho na dlaždici.
    Private Sub InfoKlienti()
        ' Count() over the view is translated into one COUNT query on the server, so only the
        ' number comes back. Each row of VwIntervalAktivnis counts as one current client.
        Try
            Dim n As Integer
            n = (From sml In GetAnotherContext.VwIntervalAktivnis Select sml).Count()
            Me.Invoke(SetDlazdicePopisekCallback, dlazKlienti, String.Format("Počet akt. klientů: {0}", n))
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub dlazKlienti_Click() Handles dlazKlienti.TlacitkoClicked
        Dim pravo As PravaEnum = PravaEnum.Klienti

        ' Without the Klienti right only the rights message appears and no agenda is loaded.
        If JePravo(pravo, "") Then
            NahrajAgendu(TypAgendy.Klienti, Nothing)
        Else
            JePravoChyboveHlaseni(pravo)
        End If

    End Sub

    Private Sub InfoTrzby()
        ' Sets the title again because the setting may have changed since Load. The total covers
        ' the rows returned for the chosen month's range, using the rounding mode from the
        ' database configuration.
        Try
            Dim db As DDataContext = GetAnotherContext()
            Dim nastaveni = LoadDBConfig(db)

            Dim trzbyList As List(Of SpPS9BeginPlatbaResult) = Nothing
            Select Case myUserSettings.DlazdiceTrzby
                Case modKonfigurace.DlazdiceTrzbyEnum.aktMesic
                    Me.Invoke(SetDlazdiceNadpisCallback, dlazTrzby, String.Format("Tržby {0:MM}/{0:yyyy}", aktMesicOd))
                    trzbyList = db.SpPS9BeginPlatba(aktMesicOd, _
                                                         aktMesicDo, _
                                                         nastaveni.ZpusobZaokrouhlovani, _
                                                         "", "", "", "", "", "").ToList
                Case modKonfigurace.DlazdiceTrzbyEnum.predMesic
                    Me.Invoke(SetDlazdiceNadpisCallback, dlazTrzby, String.Format("Tržby {0:MM}/{0:yyyy}", predMesicOd))
                    trzbyList = db.SpPS9BeginPlatba(predMesicOd, _
                                                         predMesicDo, _
                                                         nastaveni.ZpusobZaokrouhlovani, _
                                                         "", "", "", "", "", "").ToList
            End Select

            ' Each BUDEPLATIT is converted with CDec before summing, and {0:c} formats the total
            ' in the current culture's currency format.
            Dim celkem As Decimal = trzbyList.Sum(Function(f) CDec(f.BUDEPLATIT))
            Me.Invoke(SetDlazdicePopisekCallback, dlazTrzby, String.Format("Celkem: {0:c}", celkem))
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub dlazTrzby_Click() Handles dlazTrzby.TlacitkoClicked
        Dim pravo As PravaEnum = PravaEnum.Uctovani
        If JePravo(pravo, "") Then
            Dim pf As New PlatbaFiltr

            ' The filter month follows the same setting as the tile, so the agenda opens on the
            ' month whose total the tile shows.
            Select Case myUserSettings.DlazdiceTrzby
                Case modKonfigurace.DlazdiceTrzbyEnum.aktMesic
                    pf.Mesic = aktMesicOd
                Case modKonfigurace.DlazdiceTrzbyEnum.predMesic
                    pf.Mesic = predMesicOd
            End Select

            NahrajAgendu(TypAgendy.Platba_Klasicky, pf)
        Else
            JePravoChyboveHlaseni(pravo)
        End If

    End Sub

    Private Sub InfoSmeny()
        Try
            ' There are three outcomes. Cloud with the right shows today's worker count; cloud
            ' without the right shows "?"; no cloud shows "?" and paints the tile orange.
            If IsCloud() Then
                If JePravo(PravaEnum.LidskeZdroje, "") Then
                    Dim db As DDataContext = GetAnotherContext()
                    Dim nastaveni = LoadDBConfig(db)

                    ' Distinct counts a worker with several entries today only once, so entries
                    ' for A, A and B give 2.
                    Dim nOdpracovano As Integer = (From g In db.SpPrintOdpracDen(Today) Select g.PRACOVNIK Distinct).Count()

                    Me.Invoke(SetDlazdicePopisekCallback, dlazSmeny, String.Format("Dnes v práci: {0}", nOdpracovano))
                Else
                    Me.Invoke(SetDlazdicePopisekCallback, dlazSmeny, "Dnes v práci: ?")
                End If
            Else
                Me.Invoke(SetDlazdicePopisekCallback, dlazSmeny, "Dnes v práci: ?")
                Me.Invoke(SetDlazdiceBarvaCallback, dlazSmeny, barvaDejSiPozor)
            End If
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub dlazSmeny_Click() Handles dlazSmeny.TlacitkoClicked
        ' The agenda always opens on the current month, whatever the revenue tile setting is.
        If JePravo(PravaEnum.LidskeZdroje, "") Then
            Dim [of] As New OdpracFiltr
            [of].Mesic = aktMesicOd
            NahrajAgendu(TypAgendy.Smeny, [of])
        Else
            InformacniHlaseni("Na tuto agendu nemáte oprávnění.")
        End If

    End Sub

    'Do metody se načítají nepřečtené zprávy, nebo události probíhající dnes.
    Private Sub InfoUdalosti()
        Try
            Dim nepr As List(Of SpMsgAlertResult)
            nepr = GetAnotherContext().SpMsgAlert(UserName()).ToList

            Dim pocetNeprectenych As Integer = (From up In nepr Where Not up.PRECTENO Select up).Count

            ' An event counts as today's when its date part equals today's date, and an event
            ' without a date never counts. Two unread messages with none dated today give
            ' "Nepřečtené události: 2" and "Dnes žádná událost." on two lines, and an orange tile.
            Dim nDneska As Integer = (From ud In nepr Where ud.DATUM_UDALOSTI.HasValue AndAlso ud.DATUM_UDALOSTI.Value.Date = Now.Date Select ud).Count

            Dim sT As String
            If pocetNeprectenych = 0 Then sT = "Žádné nepřečtené." Else sT = String.Format("Nepřečtené události: {0}", pocetNeprectenych)
            If nDneska = 0 Then sT = sT & vbNewLine & "Dnes žádná událost." Else sT = sT & vbNewLine & String.Format("Dnešní události: {0}", nDneska)
            Me.Invoke(SetDlazdicePopisekCallback, dlazUdalosti, sT)

            ' Either count above zero turns the tile orange, and both at zero restore the base
            ' blue. The thread reruns on each activation, so this undoes an earlier orange.
            If pocetNeprectenych > 0 Or nDneska > 0 Then
                Me.Invoke(SetDlazdiceBarvaCallback, dlazUdalosti, barvaDejSiPozor)
            Else
                Me.Invoke(SetDlazdiceBarvaCallback, dlazUdalosti, barvaZakladni)
            End If
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub dlazUdalosti_Click() Handles dlazUdalosti.TlacitkoClicked
        Dim frm As New frmSchranka
        frm.Show()
    End Sub

    Private Sub InfoCtecky()

        Try
            Dim db As DDataContext = GetAnotherContext()
            Try
                ' spCteckypracovnici runs first, and any failure there is ignored so the count
                ' below still runs.
                db.ExecuteCommand("spCteckypracovnici")
            Catch ex As Exception

            End Try

            Dim sql As String
            ' Counts unprocessed reader rows whose barcode data starts with the current database
            ' name and either lack the "|P|" marker or contain "UNIV". ExecuteQuery passes {0} as
            ' a query parameter rather than pasting it into the text.
            sql = "select COUNT(*) from CTECKADATA where BC_BARDATA LIKE {0} + '%' and " & _
                  "(BC_BARDATA NOT LIKE '%|P|%' OR BC_BARDATA LIKE '%UNIV%') and zpracovano = 0"

            Dim nNezpr As Integer = db.ExecuteQuery(Of Integer)(sql, GlobaldbName).FirstOrDefault

            ' A positive count also enables the tile click, and zero disables it again, so a later
            ' activation can withdraw a click that an earlier one allowed.
            If nNezpr > 0 Then
                Me.Invoke(SetDlazdicePopisekCallback, dlazCtecky, String.Format("Nezpracovaných záznamů: {0}", nNezpr))
                Me.Invoke(SetDlazdiceBarvaCallback, dlazCtecky, barvaDejSiPozor)
                SyncLock myLock
                    threadCteckyEnabled = True
                End SyncLock
            Else
                Me.Invoke(SetDlazdicePopisekCallback, dlazCtecky, "Žádné nezpracované záznamy.")
                Me.Invoke(SetDlazdiceBarvaCallback, dlazCtecky, barvaZakladni)
                SyncLock myLock
                    threadCteckyEnabled = False
                End SyncLock
            End If


        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The flag is read under the lock. Nothing happens unless InfoCtecky last found unprocessed
    ''' records, and only then are the rights checked.
    ''' </summary>
    Private Sub dlazCtecky_Click() Handles dlazCtecky.TlacitkoClicked
        Dim enabled As Boolean
        Dim pravo As PravaEnum

        SyncLock myLock
            enabled = threadCteckyEnabled
        End SyncLock

        If enabled Then
            pravo = PravaEnum.Ctecky
            If JePravo(pravo, "") Then
                Dim f As New frmPeePatch
                f.Show()
            Else
                JePravoChyboveHlaseni(pravo)
            End If
        End If
    End Sub

    Private Sub InfoAktualizace()
        Try
            Dim strInet As String
            Dim verze As String
            Dim dtInet() As String
            Dim dt() As String
            Dim text As String

            Dim url As String = "http://updates.example/version.php?software=ps4"
            strInet = DownloadFile(url)

            verze = My.Application.Info.Version.Major & "." & _
                    My.Application.Info.Version.Minor & "." & _
                    My.Application.Info.Version.Revision

            ' With no downloaded text the tile keeps its caption and colour, and the update click
            ' stays disabled.
            If strInet = "" Then Exit Sub

            ' For example, online text 5.3 against a local 5.2.0 splits into {5,3} and {5,2,0}.
            ' The majors are equal and 3 > 2, so the middle branch paints red and enables the
            ' click. Online 6.0 takes the first branch, which paints red but leaves the click
            ' disabled.
            dtInet = Split(strInet, ".")
            dt = Split(verze, ".")

            ' The version parts are compared as numbers. Only the first two parts (major, minor)
            ' count, and the revision is ignored.
            If CInt(dtInet(0)) > CInt(dt(0)) Then
                'Nová generace programu.
                text = "Na internetu je k dispozici nová GENERACE programu." & vbNewLine & "Kontaktuje autora aplikace."
                Me.Invoke(SetDlazdiceBarvaCallback, dlazAktualizace, barvaJetoBad)
                SyncLock myLock
                    threadAktualizaceEnabled = False
                End SyncLock
            ElseIf CInt(dtInet(0)) = CInt(dt(0)) And CInt(dtInet(1)) > CInt(dt(1)) Then
                'Zastaralá verze aktuální generace programu
                text = "Váš program je zastaralý." & vbNewLine & "Aktualizujte kliknutím sem."
                Me.Invoke(SetDlazdiceBarvaCallback, dlazAktualizace, barvaJetoBad)
                SyncLock myLock
                    threadAktualizaceEnabled = True
                End SyncLock
            ElseIf CInt(dtInet(0)) = CInt(dt(0)) And CInt(dtInet(1)) = CInt(dt(1)) Then
                'Aktuální program
                text = "Vaše verze programu je aktuální."
                Me.Invoke(SetDlazdiceBarvaCallback, dlazAktualizace, barvaJeToCajk)
                SyncLock myLock
                    threadAktualizaceEnabled = False
                End SyncLock
            End If

            ' The caption is written after the colour and the click flag have been set.
            Me.Invoke(SetDlazdicePopisekCallback, dlazAktualizace, text)
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    Private Sub dlazAktualizace_Click() Handles dlazAktualizace.TlacitkoClicked
        Dim enabled As Boolean
        SyncLock myLock
            enabled = threadAktualizaceEnabled
        End SyncLock
        If enabled Then
            ' The updater is looked for next to the running executable. It is launched only when
            ' InfoAktualizace found a newer minor version within the same major version.
            If FileExists(My.Application.Info.DirectoryPath & "\autoupdate.exe") Then
                Process.Start(My.Application.Info.DirectoryPath & "\autoupdate.exe")
            Else
                InformacniHlaseni("Na disku se nenachází aktualizační program. " & _
                                    "Přeinstalujte, prosím, celou aplikaci z instalačního CD, " & _
                                    "jiného média nebo z internetu.")
            End If
        End If
    End Sub

    'Podle informací o cloudu a QR se nastaví popisek, obrázek a barva dlaždice cloudu.
    Private Sub InfoCloud()
        ' Cloud with QR gives green, cloud without QR gives orange and no cloud gives red, each
        ' with its own image. Caption, image and colour are set in that order.
        Try
            If IsCloud() Then
                If IsQR() Then
                    Me.Invoke(SetDlazdicePopisekCallback, dlazCloud, "Cloud a PečAppka aktivní.")
                    Me.Invoke(SetDlazdiceObrazekCallback, dlazCloud, My.Resources.qr_dashboard)
                    Me.Invoke(SetDlazdiceBarvaCallback, dlazCloud, barvaJeToCajk)
                Else
                    Me.Invoke(SetDlazdicePopisekCallback, dlazCloud, "PečAppka není aktivní.")
                    Me.Invoke(SetDlazdiceObrazekCallback, dlazCloud, My.Resources.qr_dashboardXqr)
                    Me.Invoke(SetDlazdiceBarvaCallback, dlazCloud, barvaDejSiPozor)
                End If
            Else
                Me.Invoke(SetDlazdicePopisekCallback, dlazCloud, "Cloud a PečAppka neaktivní.")
                Me.Invoke(SetDlazdiceObrazekCallback, dlazCloud, My.Resources.qr_dashboardX)
                Me.Invoke(SetDlazdiceBarvaCallback, dlazCloud, barvaJetoBad)
            End If
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub


    Private Sub dlazCloud_Click() Handles dlazCloud.TlacitkoClicked
        ' The web address opens in the default browser only for a cloud database without QR. Every
        ' other case opens the Cloud help topic.
        If Not IsQR() And IsCloud() Then
            System.Diagnostics.Process.Start("https://app.example/")
        Else
            Napoveda("Cloud")
        End If
    End Sub

    'Podpora se zjišťuje při spuštění dashboardu, následné kliknutí na tlačítko je účinné pouze, pokud existuje nějaká nezaplacená 
    'pohledávka. Následné rozparsování textu je odděleny pipe (|) a informace se ukládají do string pole jednotlivých ne/zaplacených
    'pohledávek.
    Private Sub InfoPodpora()
        Try
            'Ukládá se kompletní text od podpory z client funkce NahrajPodporu (všechny nezaplacené pohledávky)
            Dim pd As String = mod9.NahrajPodporu()
            ' The text is stored before the tile is coloured, so a click arriving during the UI
            ' updates already sees it.
            SyncLock podporaLock
                podpora = pd
            End SyncLock

            'Pokud existují nezaplacené pohledávky, dlaždice podpory se podbarví červeně a zobrazí se upozornění.
            'Jinak se dlaždice podpory podbarví zeleně.
            If Not String.IsNullOrWhiteSpace(pd) AndAlso pd <> "Ok" Then
                ' Any text other than blank or exactly "Ok" counts as unpaid. "Ok" turns the first
                ' half green, while "a|b" turns it red and switches on the overdue warning.
                Me.Invoke(SetDlazdiceSplitBarva1Callback, dlazPodpora2, barvaJetoBad)
                Me.Invoke(SetDlazdiceSplitObrazek1Callback, dlazPodpora2, My.Resources.fakturaX64x64)
                Me.Invoke(SetDlazdiceSplitPopisek1Callback, dlazPodpora2, "Nezaplacené pohledávky.")
                Me.Invoke(SetNezaplacenaPohledavkaCallback)
            Else
                Me.Invoke(SetDlazdiceSplitBarva1Callback, dlazPodpora2, barvaJeToCajk)
                Me.Invoke(SetDlazdiceSplitPopisek1Callback, dlazPodpora2, "Žádné nezaplacené pohledávky.")
            End If
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The click handler copies the text under the lock and then works on the copy without holding
    ''' it.
    ''' </summary>
    Private Sub dlazPodpora2_Click() Handles dlazPodpora2.Tlacitko1Clicked
        Try
            Dim pd As String
            SyncLock podporaLock
                pd = podpora
            End SyncLock

            'Odkazy na nezaplacené faktury jsou odděleny znakem | a každá se stáhne a otevře
            If Not String.IsNullOrWhiteSpace(pd) AndAlso pd <> "Ok" Then
                ' Splitting "a|b|" yields "a", "b" and an empty part. Empty parts are skipped, and
                ' a part is downloaded only if, once trimmed, it parses as an absolute http or
                ' https address.
                Dim pds As List(Of String) = pd.Split("|"c).ToList
                For Each s As String In pds
                    Dim odkaz As Uri = Nothing
                    If Not String.IsNullOrWhiteSpace(s) AndAlso Uri.TryCreate(s.Trim(), UriKind.Absolute, odkaz) AndAlso _
                       (odkaz.Scheme = Uri.UriSchemeHttp OrElse odkaz.Scheme = Uri.UriSchemeHttps) Then
                        ' GetTempFileName creates an empty temporary file and returns its path.
                        ' Appending ".pdf" gives a different name, so the download goes to a new
                        ' file with an extension the shell can open.
                        Dim file As String = IO.Path.GetTempFileName() & ".pdf"
                        My.Computer.Network.DownloadFile(odkaz, file)
                        ' Starting a file path opens it with the application registered for that
                        ' extension.
                        Process.Start(file)
                    End If
                Next
            End If
        Catch ex As Exception
            ' A failed download ends the loop, so the links after it are not opened.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub InfoSkoleni()
        Try
            Dim sk As Date = mod9.NahrajSkoleni
            SyncLock skoleniLock
                skoleni = sk
            End SyncLock
            ' A result equal to the default Date is treated as unknown and paints the second half
            ' grey.
            If sk = Nothing Then
                Me.Invoke(SetDlazdiceSplitBarva2Callback, dlazPodpora2, barvaNevimCoaJak)
                Me.Invoke(SetDlazdiceSplitObrazek2Callback, dlazPodpora2, My.Resources.vzdelani48x48)
                Me.Invoke(SetDlazdiceSplitPopisek2Callback, dlazPodpora2, "Neznámo kdy.")
            Else
                ' DateDiff counts calendar days from sk to today, so 366 or more gives red and 365
                ' or fewer gives green. A training 400 days ago is red; one 200 days ago is green.
                If DateDiff(DateInterval.Day, sk, Today) > 365 Then
                    Me.Invoke(SetDlazdiceSplitBarva2Callback, dlazPodpora2, barvaJetoBad)
                    Me.Invoke(SetDlazdiceSplitObrazek2Callback, dlazPodpora2, My.Resources.vzdelani48x48)
                    Me.Invoke(SetDlazdiceSplitPopisek2Callback, dlazPodpora2, "Před více než rokem.")
                Else
                    Me.Invoke(SetDlazdiceSplitBarva2Callback, dlazPodpora2, barvaJeToCajk)
                    Me.Invoke(SetDlazdiceSplitObrazek2Callback, dlazPodpora2, My.Resources.vzdelani48x48)
                    Me.Invoke(SetDlazdiceSplitPopisek2Callback, dlazPodpora2, "Poslední rok proběhlo.")
                End If
            End If
        Catch ex As Threading.ThreadAbortException
            'nic
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    Private Sub dlazSkoleni_Click() Handles dlazPodpora2.Tlacitko2Clicked
        Napoveda("Skoleni")
    End Sub

    Private Sub tmrSystem_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSystem.Tick
        Try
            ' Drive sizes are read again on every tick, so the bar follows changes in free space.
            HDDTotalSize = HDDInfo.TotalSize
            HDDAvailableFreeSpace = HDDInfo.AvailableFreeSpace
            ' A zero total would divide by zero, so the label and bar are cleared instead.
            If HDDTotalSize > 0 Then
                ' Bytes are divided by 1024 three times to give GiB; free space is rounded by N0
                ' and the total is floored first. 500 GiB total with 100 GiB free shows "100 GB
                ' volno, celkem 500 GB" and a bar at 100 - 20 = 80.
                lblHDD.Text = String.Format("<b>HDD:</b> {0:N0} GB volno, celkem {1:N0} GB", HDDAvailableFreeSpace / 1024 / 1024 / 1024, Math.Floor(HDDTotalSize / 1024 / 1024 / 1024))
                prbHDD.Position = CInt(100 - (HDDAvailableFreeSpace / HDDTotalSize * 100))
            Else
                lblHDD.Text = ""
                prbHDD.Position = 0
            End If
        Catch ex As Exception
            ' A drive read error clears the disk display and lets the tick go on to the memory
            ' readings.
            lblHDD.Text = ""
            prbHDD.Position = 0
        End Try

        Try
            TotalPhysicalMemory = ComputerInfo.TotalPhysicalMemory
            AvailablePhysicalMemory = ComputerInfo.AvailablePhysicalMemory
            If TotalPhysicalMemory > 0 Then
                ' The ULong values divide into Double, so 8192 MB total with 2048 MB free sets the
                ' bar to 100 - 25 = 75.
                lblRAM.Text = String.Format("<b>RAM:</b> {0:N0} MB volno, celkem {1:N0} MB", AvailablePhysicalMemory / 1024 / 1024, TotalPhysicalMemory / 1024 / 1024)
                prbRAM.Position = CInt(100 - (AvailablePhysicalMemory / TotalPhysicalMemory * 100))
            Else
                lblRAM.Text = ""
                prbRAM.Position = 0
            End If
        Catch ex As Exception
            lblRAM.Text = ""
            prbRAM.Position = 0
        End Try
    End Sub


    Private Sub lblQrDispecer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQrDispecer.Click
        ' Without a cloud database only the no-cloud dialog appears and no window opens.
        If Not IsCloud() Then
            ZobrazDialogNemasCloud("")
        Else
            ' Open forms are scanned so at most one QR dispatcher window exists, and a further
            ' click does nothing while it is open.
            For Each f In Application.OpenForms
                If TypeOf f Is frmDispecerQR Then Exit Sub
            Next
            Dim fq As New frmDispecerQR
            fq.Show()
        End If

    End Sub

    Private Sub lblVykazPracovnika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVykazPracovnika.Click
        If Not IsCloud() Then
            ZobrazDialogNemasCloud("")
        Else
            ' The worker report window follows the same single-instance rule.
            For Each f In Application.OpenForms
                If TypeOf f Is frmVykazPracovnika Then Exit Sub
            Next
            Dim fq As New frmVykazPracovnika
            fq.Show()
        End If
    End Sub

    ''' <summary>
    ''' HDDInfo is set once in the constructor, and the two size fields hold the latest timer
    ''' readings.
    ''' </summary>
    Dim HDDInfo As IO.DriveInfo
    Dim HDDTotalSize As Long
    Dim HDDAvailableFreeSpace As Long

    ''' <summary>
    ''' ComputerInfo is set in the constructor, and each timer tick refreshes the two memory fields
    ''' from it.
    ''' </summary>
    Dim ComputerInfo As Devices.ComputerInfo
    Dim TotalPhysicalMemory As ULong
    Dim AvailablePhysicalMemory As ULong



End Class
