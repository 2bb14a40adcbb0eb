' A dispatcher window that polls the database on a worker thread and lists QR records, adding new
' ones at the top with a hint and an optional sound. Load restores the window's size, position,
' sound and interval from the user configuration. Shown creates the list and starts the loop. The
' loop compares a checksum with the last one it stored; when they differ, it fetches records and
' passes them to the UI thread through Invoke. zvuk and interval are shared with the loop under
' vlaknoLock; changing the interval restarts the thread, and Closing saves the settings and then
' aborts it.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors

Public Class frmDispecerQR
    '  DEFINICE
    Private DB As DDataContext
    Private myConfigUser As clsKonfiguraceUser

    ''' <summary>
    ''' Starts at 0, so the first pass fetches data unless the checksum function returns 0 or null
    ''' (GetValueOrDefault turns null into 0). Only the polling thread writes it.
    ''' </summary>
    Dim CHECK_SUM As Integer ' uchovává predchozí stav dat
    Dim zvuk As Boolean = False ' indikuje, zda se má při nové události přehrát zvuk
    ''' <summary>
    ''' Shared with the polling thread, so reads and writes go through vlaknoLock. The value is in
    ''' seconds, because the loop multiplies it by 1000 for Sleep.
    ''' </summary>
    Dim interval As Integer = 5 ' interval v jakém se zjišťují data

    ' data ktera jsou ZOBRAZENA (linque proto ze se pridaji na zacatek)
    Dim dataQR As LinkedList(Of SpQrDispecerResult1)

    ' vlákno které kontroluje data v databázi a v případě nových událostí vyvolává událost
    Dim vlaknoQR As System.Threading.Thread
    ''' <summary>
    ''' Guards only zvuk and interval; dataQR is touched only on the UI thread, through Invoke.
    ''' </summary>
    Private vlaknoLock As New Object()

    ''' <summary>
    ''' Stays False during Load, so setting Checked on the buttons there does not run their
    ''' handlers, which would otherwise restart a thread that does not exist yet.
    ''' </summary>
    Private isInitialized As Boolean = False

    ' delegáty umožňují volání z jiných vláken
    Private DelegateShowAlertMsg2 As New CallBackDelegate2(AddressOf ShowAlertMsg2)
    Private DelegateShowStatus As New CallBackDelegate1(AddressOf ShowStatus)

    ' CLASA PRO MAPU
    Dim mapa As clsMapa ' informace o pozici zobrazené na mape
    ' DEFINICE


#Region "UDALOSTI FORMU ZACATEK"
    Private Sub frmDispecerQR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DB = GetAnotherContext

        ' nastavení zobrazení okna
        Me.TopLevel = True
        Me.TopMost = True

        myConfigUser = clsKonfiguraceUser.GetSingleton

        ' nastaveni posledni velikosti okna
        Me.Size = New Size(myConfigUser.DispecerQrWidth, myConfigUser.DispecerQrHeight)
        Me.Location = New Point(myConfigUser.DispecerQrLeft, myConfigUser.DispecerQrTop)

        ' nastaveni posledniho zvuku
        zvuk = myConfigUser.DispecerQrZvuk
        ' Text and image are set explicitly below, because the CheckedChanged handler is skipped
        ' while isInitialized is False.
        btnZvuk.Checked = zvuk
        If btnZvuk.Checked = True Then
            btnZvuk.Text = "Zvuk zapnut"
            btnZvuk.Image = My.Resources.sound64x64
        Else
            btnZvuk.Text = "Zvuk vypnut"
            btnZvuk.Image = My.Resources.soundX64x64
        End If

        ' nastaveni posledniho casu
        interval = myConfigUser.DispecerQrInterval
        ' A configured value other than 5, 10, 30 or 60 leaves no button checked, but it is still
        ' used for the loop's sleeps.
        If interval = 5 Then
            btnCas5.Checked = True
        End If
        If interval = 10 Then
            btnCas10.Checked = True
        End If
        If interval = 30 Then
            btnCas30.Checked = True
        End If
        If interval = 60 Then
            btnCas60.Checked = True
        End If

    End Sub

    Private Sub frmDispecerQR_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Created before the thread starts, because ShowAlertMsg2 iterates it on the first
        ' dispatch.
        dataQR = New LinkedList(Of SpQrDispecerResult1)
        isInitialized = True
        VlaknoStart()
    End Sub

    ' ukladani nastaveni udalosti
    Private Sub frmDispecerQR_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Nothing if Load did not get as far as reading the configuration; in that case nothing is
        ' saved.
        If Not myConfigUser Is Nothing Then
            ' polohu ulozime jen pokud okno neni minimalizovano (tím by se pozice mohla bugnout)
            If Me.WindowState <> FormWindowState.Minimized Then
                myConfigUser.DispecerQrHeight = Me.Size.Height
                myConfigUser.DispecerQrWidth = Me.Size.Width
                myConfigUser.DispecerQrLeft = Me.Left
                myConfigUser.DispecerQrTop = Me.Top
            End If
            myConfigUser.DispecerQrZvuk = zvuk
            myConfigUser.DispecerQrInterval = interval
            myConfigUser.Save()
        End If

        ' Stopped after the settings are saved, so a failure while aborting cannot prevent the
        ' save.
        VlaknoStop()
    End Sub

#End Region



    ' prepinac zvuku pri nove udalosti
    Private Sub btnZvuk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZvuk.CheckedChanged
        ' Ignores changes made while Load restores the saved state.
        If isInitialized Then
            If btnZvuk.Checked Then
                SyncLock vlaknoLock
                    zvuk = True
                End SyncLock
                btnZvuk.Text = "Zvuk zapnut"
                btnZvuk.Image = My.Resources.sound64x64
            Else
                SyncLock vlaknoLock
                    zvuk = False
                End SyncLock
                btnZvuk.Text = "Zvuk vypnut"
                btnZvuk.Image = My.Resources.soundX64x64
            End If
        End If


    End Sub

    ' zmena casoveho intevalu
    Private Sub btnCas5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCas5.CheckedChanged
        ' The thread is restarted so the new interval applies at once, instead of after the
        ' current sleep, which was computed from the old value (up to 60 seconds).
        If isInitialized Then
            SyncLock vlaknoLock
                interval = 5
            End SyncLock
            VlaknoRestart()
        End If
    End Sub

    Private Sub btnCas10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCas10.CheckedChanged
        If isInitialized Then

            SyncLock vlaknoLock
                interval = 10
            End SyncLock
            VlaknoRestart()

        End If
    End Sub

    Private Sub btnCas30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCas30.CheckedChanged
        If isInitialized Then

            SyncLock vlaknoLock
                interval = 30
            End SyncLock
            VlaknoRestart()

        End If
    End Sub

    Private Sub btnCas60_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCas60.CheckedChanged
        If isInitialized Then
            SyncLock vlaknoLock
                interval = 60
            End SyncLock
            VlaknoRestart()
        End If
    End Sub

    ' VLAKNO A JEHO EVENTY
    Private Sub VlaknoStart()

        ' A new thread is created on each start, because an aborted thread cannot be started
        ' again.
        vlaknoQR = New System.Threading.Thread(AddressOf VlaknoSmycka)
        vlaknoQR.Start()
    End Sub

    Private Sub VlaknoStop()
        Try

            If vlaknoQR Is Nothing Then
                Exit Sub
            End If
            ' While the loop sleeps, the thread is in WaitSleepJoin, so Abort interrupts the
            ' sleep; the resulting ThreadAbortException is caught quietly inside VlaknoSmycka.
            If vlaknoQR.ThreadState = Threading.ThreadState.Running Or vlaknoQR.ThreadState = Threading.ThreadState.WaitSleepJoin Then
                vlaknoQR.Abort()
            End If

        Catch threadEx As System.Threading.ThreadAbortException

        Catch ex As Exception
            ' Errors are shown only when IsIDE returns True; otherwise they are swallowed.
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try
    End Sub

    Private Sub VlaknoRestart()
        ' Keeps the old reference, because VlaknoStart overwrites vlaknoQR; Join waits until the
        ' aborted loop has exited, so two loops never update CHECK_SUM at the same time.
        Dim stareVlakno As System.Threading.Thread = vlaknoQR
        VlaknoStop()
        If stareVlakno IsNot Nothing Then stareVlakno.Join()
        VlaknoStart()
    End Sub

    ' vlákno n - sekundach kontroluje zda se změnila databáze a pokud ano vyvolá událost
    Private Sub VlaknoSmycka()
        Try
            ' Runs until the thread is aborted; an ordinary exception ends the loop, and polling
            ' stops until the next restart.
            Do While True
                ' True on this worker thread once the window handle exists, so all UI updates go
                ' through Invoke.
                If Me.InvokeRequired Then
                    Me.Invoke(DelegateShowStatus, 1)
                End If

                ' nacteni aktualniho nastaveni (v samostatnem bloku kvuli thread safe)
                Dim lastZvuk As Boolean
                Dim lastInterval As Integer
                ' Both settings are copied together under the lock, so one pass uses a consistent
                ' pair even if a button changes them during the pass.
                SyncLock vlaknoLock
                    lastZvuk = zvuk
                    lastInterval = interval
                End SyncLock

                ' pokud se neco zmenilo (soucet dat) tak aktualizuji
                Dim dataChanged As Boolean = (GetAnotherContext.FnCheckSumQr().GetValueOrDefault() <> CHECK_SUM)
                If dataChanged Then
                    ' The procedure receives the interval plus five, for example 15 for a
                    ' 10-second interval.
                    Dim results = GetAnotherContext.SpQrDispecer(lastInterval + 5)
                    ' The procedure returns two result sets, records first and checksum second, so
                    ' GetResult must be called in this order.
                    Dim tmpList = results.GetResult(Of SpQrDispecerResult1).ToList ' vybereme udaje
                    Dim lastCheckSum As Integer = results.GetResult(Of SpQrDispecerResult2)().FirstOrDefault().CHECK_SUM.GetValueOrDefault() ' vysledek je vzdy az za udaji
                    ' The stored value comes from the procedure's second result set, not from
                    ' FnCheckSumQr; the next pass compares the function's result against it.
                    CHECK_SUM = lastCheckSum
                    If Me.InvokeRequired Then
                        Me.Invoke(DelegateShowAlertMsg2, tmpList, lastZvuk)
                    End If
                End If

                ' The status stays green for the query time plus one second; the remaining
                ' interval minus one second is shown as waiting. For example, a 5-second interval
                ' gives 1 s of checking and 4 s of waiting.
                System.Threading.Thread.Sleep(1000)

                If Me.InvokeRequired Then
                    Me.Invoke(DelegateShowStatus, 2)
                End If

                System.Threading.Thread.Sleep(lastInterval * 1000 - 1000)
            Loop

        Catch threadEx As System.Threading.ThreadAbortException

        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try

    End Sub

    ' přidání nových událostí
    Private Sub ShowAlertMsg2(ByVal list As Object, ByVal zvukPovolen As Object)
        Try
            Dim tmpList As List(Of SpQrDispecerResult1) = list

            ' přepis stavu z minule na to že nejsou nové
            For Each item As SpQrDispecerResult1 In dataQR
                ' -1 marks entries shown before this update; records added below get 0.
                item.IS_NEW = -1
            Next

            ' zápis nových záznamů
            For Each item As SpQrDispecerResult1 In tmpList
                ' kontrola zda záznam existuje pokud ne, tak vložíme hned na začátek
                If Not dataQR.Contains(item, New QrDispecerEqualityComparer) Then
                    item.IS_NEW = 0
                    dataQR.AddFirst(item)
                End If
            Next

            ' The control is rebound to a fresh copy of the whole list; entries are never removed,
            ' so the list only grows while the window is open.
            lbxQR.DataSource = dataQR.ToList

            ' vybereme prvni zaznam
            lbxQR.SelectedIndex = 0

            ' není prázdný listbox?
            If lbxQR.SelectedIndex > -1 Then
                ' This runs after every checksum change that reaches here with a non-empty list,
                ' even if no record was new, so the sound and hint can repeat for known entries.
                If CBool(zvukPovolen) Then
                    Media.SystemSounds.Asterisk.Play()
                End If

                ' The hint describes the first item, the most recently added one, and is anchored
                ' at the list's top-left corner on screen.
                Dim itemInfoQr As ViewInfo.ImageListBoxViewInfo.ImageItemInfo = lbxQR.GetViewInfo().GetItemByIndex(lbxQR.SelectedIndex)
                Dim clientPos = lbxQR.PointToScreen(New Point(0, 0))
                Dim ci As ToolTipControlInfo = CreateToolTip(itemInfoQr)
                ci.ToolTipPosition = clientPos
                ToolTipController.ShowHint(ci)
            End If
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ' ToolTip udalost
    Private Sub ToolTipController_GetActiveObjectInfo(ByVal sender As System.Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController.GetActiveObjectInfo
        ' Provides hover tooltips for the list. When the pointer is not over an item, e.Info stays
        ' unset and no tooltip appears.
        If e.SelectedControl Is lbxQR Then
            Dim info As ViewInfo.ImageListBoxViewInfo.ImageItemInfo = lbxQR.GetViewInfo.GetItemInfoByPoint(e.ControlMousePosition)
            If info Is Nothing Then Exit Sub
            e.Info = CreateToolTip(info)
        End If
    End Sub

    ' samotné vytvoření tooltipu
    Private Function CreateToolTip(ByVal itemInfo As ViewInfo.ImageListBoxViewInfo.ImageItemInfo) As ToolTipControlInfo
        ' Shared by the hover handler and the automatic hint in ShowAlertMsg2, so both show the
        ' same content.
        Dim ci As New ToolTipControlInfo() With {
            .ToolTipType = ToolTipType.SuperTip,
            .Object = itemInfo
        }
        Dim st As New DevExpress.Utils.SuperToolTip
        Dim stsa As New SuperToolTipSetupArgs
        ' Item is the bound object, which is an SpQrDispecerResult1 because the data source is a
        ' list of them.
        Dim msg As SpQrDispecerResult1 = itemInfo.Item

        stsa.Title.Text = "Podrobnosti o QR kódu"
        stsa.Contents.Text = msg.INFO
        stsa.Contents.Image = My.Resources.pracovnik32x32
        stsa.ShowFooterSeparator = True
        stsa.Footer.Text = msg.UKON_INFO

        st.Setup(stsa)
        ' INFO and UKON_INFO are shown as plain text, so any tags in them are not interpreted.
        st.AllowHtmlText = DefaultBoolean.False

        ci.SuperTip = st
        Return ci
    End Function

    ''' <summary>
    ''' Called only through Invoke from the polling loop with 1 or 2; other values change nothing.
    ''' Exceptions are swallowed so a failed status update does not propagate back through Invoke
    ''' and end the loop.
    ''' </summary>
    Private Sub ShowStatus(ByVal typ As Object)
        Try
            ' typ 1: probiha kontrola
            ' typ 2: cekani na dalsi kontrulu
            ' typ 3: chyba pri kontrole (nepouziva se nikde)
            Select Case CType(typ, Integer)
                Case 1
                    picStatus.Image = VytvorBarevnyKolecko(System.Drawing.Color.LimeGreen)
                    lblStatus.Text = "Kontroluji..."
                Case 2
                    picStatus.Image = VytvorBarevnyKolecko(System.Drawing.Color.Orange)
                    lblStatus.Text = "Čekám..."
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ' MENU KONTEXTOVE
    ' otevreni detailu pracovnika
    Private Sub PracovnikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracovnikToolStripMenuItem.Click
        ' The menu handlers act on SelectedItem, which lbxQR_MouseDown sets to the right-clicked
        ' item before opening the menu.
        If lbxQR.SelectedIndex <> -1 Then
            Dim itemInfoQr As SpQrDispecerResult1 = lbxQR.SelectedItem
            ' The menu item is already disabled when P_ID is missing; this check covers any other
            ' way of calling the handler.
            If itemInfoQr.P_ID.HasValue Then
                Dim frm As New frmPracovnik
                frm.ID = itemInfoQr.P_ID.Value
                frm.Show()
            End If
        End If
    End Sub

    ' otevreni detailu klienta
    Private Sub KlientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlientToolStripMenuItem.Click
        If lbxQR.SelectedIndex <> -1 Then
            Dim itemInfoQr As SpQrDispecerResult1 = lbxQR.SelectedItem
            ' Opening a client requires the Klienti right; without it, only the error message is
            ' shown.
            Const ROLE As PravaEnum = PravaEnum.Klienti
            If JePravo(ROLE) Then
                Dim frm As New frmKlient
                frm.ID = itemInfoQr.K_ID
                frm.Show()
            Else
                JePravoChyboveHlaseni(ROLE)
            End If
        End If
    End Sub

    ' otevreni detailu smlouvy
    Private Sub SmlouvaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmlouvaToolStripMenuItem.Click
        If lbxQR.SelectedIndex <> -1 Then
            Dim itemInfoQr As SpQrDispecerResult1 = lbxQR.SelectedItem
            ' Uses the form's own DB context, since this runs on the UI thread.
            Dim aktualniSmlouva = DB.SpKlientAktualniSmlouva(itemInfoQr.K_ID).FirstOrDefault
            If aktualniSmlouva IsNot Nothing AndAlso aktualniSmlouva.ID.HasValue Then
                Const ROLE As PravaEnum = PravaEnum.Smlouvy
                If JePravo(ROLE) Then
                    Dim frm As New frmSmlouva
                    frm.ID = aktualniSmlouva.ID.Value
                    frm.Show()
                Else
                    JePravoChyboveHlaseni(ROLE)
                End If
            Else
                InformacniHlaseni("Klient nemá aktuální smlouvu.")
            End If
        End If
    End Sub

    ' otevreni detailu UKONU
    Private Sub UkonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UkonToolStripMenuItem.Click

    End Sub

    ' otevreni mapy
    Private Sub MapaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapaToolStripMenuItem.Click
        If lbxQR.SelectedIndex <> -1 Then
            Dim itemInfoQr As SpQrDispecerResult1 = lbxQR.SelectedItem
            ' A map is shown only when both coordinates are present.
            If itemInfoQr.LAT.HasValue And itemInfoQr.LNG.HasValue Then
                Dim poloha As New GPS()
                poloha.LAT = itemInfoQr.LAT.Value
                poloha.LNG = itemInfoQr.LNG.Value

                ' Created on first use and reused for later map requests.
                If mapa Is Nothing Then
                    mapa = New clsMapa()
                End If

                mapa.ZobrazAdresu(poloha)
            Else
                InformacniHlaseni("Při snímání QR kódu nebylo povoleno oprávnění na zjištění polohy.")
            End If
        End If
    End Sub

    ' menu vyvolání
    Private Sub lbxQR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbxQR.MouseDown
        ' A right click first selects the item under the pointer, so the menu always acts on that
        ' item; no menu appears over empty space.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim lbx As DevExpress.XtraEditors.ImageListBoxControl = CType(sender, DevExpress.XtraEditors.ImageListBoxControl)
            Dim itemInfo As DevExpress.XtraEditors.ViewInfo.BaseListBoxViewInfo.ItemInfo = lbx.GetViewInfo().GetItemInfoByPoint(e.Location)
            If Not itemInfo Is Nothing Then
                lbx.SelectedIndex = itemInfo.Index
                Dim itemInfoQr As SpQrDispecerResult1 = lbxQR.SelectedItem
                ' Worker and map entries are enabled per record; the client and contract entries
                ' always stay enabled.
                PracovnikToolStripMenuItem.Enabled = itemInfoQr.P_ID.HasValue
                MapaToolStripMenuItem.Enabled = itemInfoQr.LAT.HasValue And itemInfoQr.LNG.HasValue
                conMenu.Show(lbxQR, e.Location)
            End If
        End If
    End Sub

End Class
