' Windows Forms console for running SQL scripts against SQL Server. A login dialog builds a
' connection string, and PripojitDB opens it, wraps it in a new SQLRun and fills the database
' list; choosing another database reconnects with the stored server, login and password. Execute
' starts a worker thread that asks for confirmation when the text contains UPDATE or DELETE, runs
' the script through SQLRun and marshals the results back to the UI thread, where each returned
' DataTable becomes a tab with a non-editable DevExpress grid. Server info messages and SQLRun
' errors go to the coloured console box. A second thread pings the host taken from the
' connection's DataSource and shows the latency, capped at 400 ms, until FormClosing sets stopPing
' and joins it.
#Region " Imports "

Imports System
Imports System.IO
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Net.NetworkInformation

Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid


#End Region

Public Class Form1

    ''' <summary>
    ''' Replaced on every connect attempt and set to Nothing when opening fails, which is what
    ''' btnExecute_Click and btnConnect_Click test.
    ''' </summary>
    Private SQLConnection As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Thread running RunCommands for the current script; while it is alive, Connect and Execute
    ''' return at once.
    ''' </summary>
    Private runningThread As Threading.Thread = Nothing

    ''' <summary>
    ''' Recreated for each successful connection and set to Nothing when connecting fails.
    ''' </summary>
    Private SQLRunner As SQLRun
    ''' <summary>
    ''' Passed to the login dialog as its starting connection string while SQLConnection is Nothing.
    ''' </summary>
    Private _puvodniConnectionString As String

    ''' <summary>
    ''' Address the ping thread sends to; Pinguj copies it on every pass, so reassigning it
    ''' redirects the ping without restarting the thread.
    ''' </summary>
    Dim host As String = ""


    Private threadPing As Threading.Thread
    ''' <summary>
    ''' Cleared to empty strings when connecting fails, which makes cmbDatabaze_SelectedIndexChanged
    ''' return without reconnecting.
    ''' </summary>
    Private dbServer, dbLogin, dbHeslo As String ' uchováme si pro zjištění, zda se server zda shoduje s pøipojeným serverem - potøebujeme kvùli zobrazování databází
    Private initCmbDatabase As Boolean = False ' true pokud je zmìna databaze pouze inicializaèní

    Private vybranaTabulka As GridView              ' uchovává vybranou tabulku (jejiè záložku) - používá se pøi Export TabulkuDoExcelu
    ''' <summary>
    ''' -1 means no drag is in progress; MouseUp resets both handles to -1 and SelectRows ignores
    ''' negative handles.
    ''' </summary>
    Private StartRowHandle As Integer = -1          ' využívá se pøi kliknutí/tažení v gridu (výbìr øádkù)
    Private CurrentRowHandle As Integer = -1        ' využívá se pøi kliknutí/tažení v gridu (výbìr øádkù)


#Region " Frm Events "

    ' delegate pro Control.Invoke, použitý v metodì ZapisChybaKonzoleText
    Dim DelegateChybaKonzoleText As New CallBackDelegate1(AddressOf ZapisChybaKonzoleText)

    ''' <summary>
    ''' Maps a menu caption to script text; filled once in NactiSkripty and read by VygenerujSkript
    ''' using the clicked item's caption.
    ''' </summary>
    Private mySkripty As Dictionary(Of String, String)
    ''' <summary>
    ''' Guards stopPing, which the UI thread writes and the ping thread reads.
    ''' </summary>
    Private myLock As New Object
    Private stopPing As Boolean = False


    ''' <summary>
    ''' Used with BeginInvoke from the ping thread so UpdatePing runs on the UI thread without the
    ''' ping thread waiting for it.
    ''' </summary>
    Private DelegateUpdatePing As New CallBackDelegate2(AddressOf UpdatePing)
    ''' <summary>
    ''' KeyPreview lets the form see F5 before the focused control does, and the scripts menu is
    ''' filled before the form is shown.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.KeyPreview = True

        NactiSkripty()
    End Sub
    ''' <summary>
    ''' Opens the login dialog as soon as the form appears, so the user connects before anything
    ''' else.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        btnConnect_Click(Nothing, Nothing)
        lblVerze.Text = AplikaceVerze
    End Sub
    ''' <summary>
    ''' Order matters: stopPing is set first so the ping loop leaves on its next check, Join waits
    ''' for it to finish its current pass, and only then is the connection closed.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' ukonèení threadu s ping
        SyncLock (myLock)
            stopPing = True
        End SyncLock

        If Not (Me.threadPing Is Nothing) Then
            Me.threadPing.Join()
        End If

        Try
            If Not SQLConnection Is Nothing Then SQLConnection.Close()
        Catch se As Exception
            ChyboveHlaseni(se.Message)
        End Try
    End Sub

    ''' <summary>
    ''' F5 works from any focused control because KeyPreview is set in the constructor, and it runs
    ''' the same checks as the Execute button.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F5 Then
            btnExecute_Click(sender, e)
        End If
    End Sub

#End Region

#Region " Nabídka - Events "

    ''' <summary>
    '''     Nabídka->Spoj ikona
    ''' </summary>
    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click

        ' Reconnecting is refused while a script runs, because PripojitDB disposes the connection
        ' that thread is using.
        If Not runningThread Is Nothing AndAlso runningThread.IsAlive Then Return

        ' The dialog receives the current connection string, or _puvodniConnectionString before
        ' the first successful connect.
        Dim frmLogin As frmTSQLConnect
        If Not SQLConnection Is Nothing Then
            frmLogin = New frmTSQLConnect(SQLConnection.ConnectionString)
        Else
            frmLogin = New frmTSQLConnect(_puvodniConnectionString)
        End If

        Dim selection As DialogResult = frmLogin.ShowDialog()
        If selection = DialogResult.Cancel Then Return

        ' nastavím proměnné
        Me.dbServer = frmLogin.GetServer
        Me.dbLogin = frmLogin.GetLogin
        Me.dbHeslo = frmLogin.GetHeslo

        ' vytvoříme connectionString
        Dim builder As New SqlConnectionStringBuilder()
        ' Every login opens master first with a 10-second timeout; another catalog is chosen
        ' afterwards through cmbDatabaze, and If() turns Nothing from the dialog into an empty
        ' string.
        builder.ConnectTimeout = 10
        builder.DataSource = If(frmLogin.GetServer, "")
        builder.InitialCatalog = "master"
        ' Keeps the password in SQLConnection.ConnectionString after opening, so the next login
        ' dialog and the database switch can reuse it.
        builder.PersistSecurityInfo = True
        builder.UserID = If(frmLogin.GetLogin, "")
        builder.Password = If(frmLogin.GetHeslo, "")

        ' připojíme konzoli k té databázi
        PripojitDB(builder.ConnectionString, True)

        ' SQLConnection is Nothing here only when PripojitDB failed to open it.
        If Not SQLConnection Is Nothing Then

            host = GetHostSQLServer()
            lblPingServer.Text = String.Format("Latence k SQL serveru: ({0})", host)

            ' Only one ping thread runs at a time. Later reconnects only change host, which the
            ' loop reads on each pass.
            If threadPing Is Nothing OrElse Not threadPing.IsAlive Then
                threadPing = New Threading.Thread(AddressOf Pinguj)
                threadPing.Start()
            End If

        End If
    End Sub

    Private Sub btnExecute_Click(sender As Object, e As EventArgs) Handles btnExecute.Click

        ' One script at a time. Both buttons and the database list stay disabled until
        ' ZpristupniTlacitka runs at the end of RunCommands.
        If Not runningThread Is Nothing AndAlso runningThread.IsAlive Then Return

        If SQLConnection Is Nothing Then
            ChyboveHlaseni("Nejsem připojen k serveru nebo připojení nebylo úspěšné.")
            Return
        End If

        ' Whitespace-only text counts as empty.
        If String.IsNullOrEmpty(rtbSkript.Text.Trim()) Then
            ChyboveHlaseni("Není zadán žádný příkaz.")
            Return
        End If

        ' Console and result tabs are cleared and the controls disabled before the thread starts;
        ' only ZpristupniTlacitka re-enables them.
        rtbKonzole.Clear()

        ' smazeme tabulky z minulého dotazu
        SmazTabulky()
        btnConnect.Enabled = False
        btnExecute.Enabled = False
        cmbDatabaze.Enabled = False

        Dim query As String = rtbSkript.Text.Trim()
        ' A non-blank selection runs only the selected text instead of the whole editor.
        If (Not String.IsNullOrWhiteSpace(rtbSkript.SelectedText)) Then
            query = rtbSkript.SelectedText.Trim()
        End If

        ' The lambda captures query, so the worker uses the text fixed at click time and never
        ' reads the RichTextBox from its own thread.
        runningThread = New Threading.Thread(Sub() Me.RunCommands(query))
        runningThread.Name = "SQLRunner"
        runningThread.Start()
    End Sub

    ''' <summary>
    '''     Nabídka->Zrušit
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        ' Returns when a thread exists but has finished; with no thread yet, it still reaches
        ' StopCommands if SQLRunner exists.
        If (Not runningThread Is Nothing) AndAlso (Not runningThread.IsAlive) Then Return
        If (SQLRunner Is Nothing) Then Return

        SQLRunner.StopCommands()
    End Sub

    Private Sub btnSkripty_Click(sender As Object, e As EventArgs) Handles btnSkripty.Click
        ' Shows the scripts menu at the cursor's screen position; its items come from
        ' NactiSkripty.
        conSkripty.Show(MousePosition.X, MousePosition.Y)
    End Sub

#End Region

#Region " SQL "

    ''' <summary>
    '''     Pøipojení k databázovému serveru
    ''' </summary>
    Private Sub PripojitDB(connectionString As String, Optional nactiDB As Boolean = True)

        ' smazeme tabulky z minulého dotazu
        SmazTabulky()

        ' vytvorime databazove propojeni
        If Not SQLConnection Is Nothing Then SQLConnection.Dispose()
        ' Opening runs on the UI thread, so the form is unresponsive for up to the ConnectTimeout
        ' set by the caller.
        SQLConnection = New SqlConnection(connectionString)

        Try
            SQLConnection.Open()
            ' VyhozeniChyby is routed through InvokeZapisChybaKonzoleText so errors raised on the
            ' worker thread reach the console on the UI thread.
            SQLRunner = New SQLRun(SQLConnection)
            AddHandler SQLRunner.VyhozeniChyby, AddressOf InvokeZapisChybaKonzoleText

            ' pro pohodlí
            Dim strBuilder As New SqlConnectionStringBuilder(connectionString)

            ' Example: server SRV, catalog master, user user1 gives "Připojeno k: (SRV).master
            ' (user1)".
            Dim msg As String = String.Format("Připojeno k: ({0}).{1} ({2})", strBuilder.DataSource, strBuilder.InitialCatalog, strBuilder.UserID)

            rtbKonzole.Clear()
            VypisKonzoleText(msg, KonzoleTextTyp.SYSTEM)

            ' nastavení stavu sql serveru
            lblSqlStatus.Text = msg
            lblSqlStatus.Image = My.Resources.oznacit16x16

            ' *** DATABÁZE ***
            If nactiDB Then

                ' reloadnu database - může být jiný server, nebo uživatel bez práv
                cmbDatabaze.Items.Clear()
                ' The database list is queried here on the UI thread, before any script, through
                ' the same SQLRunner that scripts use.
                SQLRunner.AddQuery("SELECT name FROM master.dbo.sysdatabases")
                SQLRunner.RunCommands()

                ' výleska
                Dim data As DataSet = SQLRunner.Data

                ' A Nothing or empty DataSet is treated as having no access to the list.
                If (Not data Is Nothing) AndAlso (data.Tables.Count > 0) Then

                    Dim tabulkadatabaze = data.Tables(0)
                    For Each radek As DataRow In tabulkadatabaze.Rows
                        cmbDatabaze.Items.Add(CStr(radek.Item("name")))
                    Next

                    ' The flag is raised around the programmatic selection so SelectedIndexChanged
                    ' does not start a second connect to master while this one is still running.
                    initCmbDatabase = True ' pouhá inicializace databází
                    cmbDatabaze.SelectedItem = "master"
                    initCmbDatabase = False
                Else
                    ' uživatel nemá oprávnění na databázové servery, nebo je zde něco jiného
                    ChyboveHlaseni("Nemám přístup k databázím na SQL serveru.")

                End If

            End If

            ' pripojime InfoMessageHandleru
            AddHandler SQLConnection.InfoMessage, AddressOf InfoMessageHandler

            ' Refreshing host here also re-points the ping thread after a database change, which
            ' does not pass through btnConnect_Click.
            SyncLock host
                host = GetHostSQLServer()
            End SyncLock

        Catch se As Exception
            ' Both set to Nothing so later clicks see the failed connect instead of a half-open
            ' connection.
            SQLConnection = Nothing
            SQLRunner = Nothing

            lblSqlStatus.Text = "Nepřipojeno. Viz popis chyby v konzoli."
            lblSqlStatus.Image = My.Resources.odznacit16x16
            VypisKonzoleText(se.Message, KonzoleTextTyp.CHYBA)

            SyncLock host
                ' While disconnected, the ping falls back to the loopback address.
                host = "127.0.0.1"
            End SyncLock

            ' Clearing these stops a later database change from reconnecting with credentials that
            ' just failed.
            dbServer = ""
            dbLogin = ""
            dbHeslo = ""
        End Try
    End Sub

    ''' <summary>
    '''     Event mìní databázi
    ''' </summary>
    Private Sub cmbDatabaze_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDatabaze.SelectedIndexChanged

        If initCmbDatabase Then Return 'provádím inicializaci - SQL serveru byla vrácena odpovìï
        ' No reconnect happens before the first successful login.
        If String.IsNullOrEmpty(Me.dbServer) Then Return

        Dim selectedDB As String
        Try
            ' If() below turns a Nothing name into an empty catalog.
            selectedDB = CStr(cmbDatabaze.SelectedItem)
        Catch se As Exception : selectedDB = ""
        End Try

        ' nová connectionString pro jinou db
        Dim builder As New SqlConnectionStringBuilder()
        ' Rebuilt from the stored fields rather than the open connection's string, with only the
        ' catalog changed.
        builder.ConnectTimeout = 10
        builder.DataSource = dbServer
        builder.InitialCatalog = If(selectedDB, "")
        builder.PersistSecurityInfo = True
        builder.UserID = If(dbLogin, "")
        builder.Password = If(dbHeslo, "")

        ' pøipojíme databázi bez reloadu databáze
        PripojitDB(builder.ConnectionString, False)
    End Sub

    ''' <summary>
    '''     Spouští se v threadu - volá commandy, které jsou uloženy v SQLRunneru
    ''' </summary>
    Private Sub RunCommands(skript As String)

        ' spustíme
        If skript.IndexOf("update", StringComparison.OrdinalIgnoreCase) >= 0 Then

            ' The check is a case-insensitive substring search, so any occurrence of the word,
            ' even inside a name or comment, triggers the prompt; on No, the controls are
            ' re-enabled through Invoke because this runs on the worker thread.
            Dim selection As MsgBoxResult = DotazovaciHlaseni("SQL skript obsahuje UPDATE příkaz. Opravdu chcete skript spustit?")
            If selection = MsgBoxResult.No Then Invoke(Sub() Me.ZpristupniTlacitka()) : Return
        End If
        ' Checked independently of UPDATE, so a script containing both words asks twice.
        If skript.IndexOf("delete", StringComparison.OrdinalIgnoreCase) >= 0 Then

            Dim selection As MsgBoxResult = DotazovaciHlaseni("SQL skript obsahuje DELETE příkaz. Opravdu chcete skript spustit?")
            If selection = MsgBoxResult.No Then Invoke(Sub() Me.ZpristupniTlacitka()) : Return
        End If

        ' odstarní případné předešlé dotazy / commandy
        SQLRunner.RemoveAllCommands()

        ' přidá dotaz do seznamu pro spuštění
        SQLRunner.AddQuery(skript)
        ' Cancel becomes usable only once the query is queued.
        Invoke(Sub() PovolitTlacitkoCancel())

        ' SPUŠTĚNÍ POST
        SQLRunner.RunCommands()

        ' Invoke is synchronous, so time, tables and the control state are applied in this order,
        ' and Execute cannot start a new run while the previous tabs are still being built.
        Dim data As DataSet = SQLRunner.Data
        ' Example: an elapsed time of 1.25 s is written as "Uplynulý čas: 1s 250ms".
        Invoke(Sub() VypisKonzoleText("Uplynulý čas: " & TimeToString(SQLRunner.GetCelkovyCas), KonzoleTextTyp.NORMAL))
        Invoke(Sub() VytvorTabulky(data))
        Invoke(Sub() ZpristupniTlacitka())
    End Sub

    ''' <summary>
    '''     Konzole SQL serveru
    ''' </summary>
    Private Sub InfoMessageHandler(sender As Object, e As SqlInfoMessageEventArgs)

        ' Empty messages are dropped; PRINT output and other informational messages appear in
        ' black.
        If String.IsNullOrEmpty(e.Message) Then Return
        VypisKonzoleText(e.Message, KonzoleTextTyp.NORMAL)
    End Sub

#End Region

#Region " Tabulky, Grid "

    ''' <summary>
    '''     Vytvoří tabulky - 1 table = jeden tab
    ''' </summary>
    Private Sub VytvorTabulky(data As DataSet)

        ' Called from the worker thread, so it re-invokes itself on the UI thread.
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() VytvorTabulky(data)))
            Return
        End If

        ' smazem vše mimo TabMessages
        SmazTabulky()

        ' With no DataSet, only the console tab remains.
        If (data Is Nothing) Then Return

        For Each tabulka As DataTable In data.Tables

            ' nový tab
            Dim newTab As New TabPage(String.Format("{0} ({1:N0})", tabulka.TableName, tabulka.Rows.Count))
            newTab.ImageIndex = 1

            Dim grid As New DevExpress.XtraGrid.GridControl()
            grid.DataSource = tabulka
            ' ForceInitialize creates the columns now so MainView can be configured before the
            ' grid is shown.
            grid.ForceInitialize()
            grid.Dock = DockStyle.Fill

            ' nastavíme nastavení gidu
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            view.OptionsCustomization.AllowFilter = True
            ' Cells cannot be edited, while rows can still be selected and copied.
            view.OptionsBehavior.Editable = False
            view.OptionsBehavior.ReadOnly = False
            view.OptionsSelection.MultiSelect = True                ' selekce více položek v šachovnici
            view.OptionsView.ColumnAutoWidth = False
            view.BestFitMaxRowCount = 50                            ' BestFit vypočte šířky podle 50 prvních zázni

            ' události pro výbìr øádkù
            AddHandler view.KeyPress, AddressOf grdTabulkaView_KeyPress                 ' filtr
            AddHandler view.MouseDown, AddressOf grdTabulkaView_MouseDown               ' výbìr min. 1 øádku
            AddHandler view.MouseMove, AddressOf grdTabulkaView_MouseMove               ' výbìr více øádkù
            AddHandler view.MouseUp, AddressOf grdTabulkaView_MouseUp                   ' výbìr více øádkù
            AddHandler view.PopupMenuShowing, AddressOf grdTabulkaView_PopupMenuShowing

            ' tab pøidáme do tabcontrolu
            newTab.Controls.Add(grid)           ' pøidá grid for tabu
            TabControl1.TabPages.Add(newTab)    ' pøidá tab do tabcontrolu

        Next

        ' Index 0 is the console tab, so index 1 is the first result table.
        If TabControl1.TabPages.Count > 1 Then
            ' vybereme první tabulku
            TabControl1.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Remembers the shown grid's view for the Excel export and fits column widths to the first 50
    ''' rows.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        ' vybraný tab
        Dim tab As TabPage = TabControl1.SelectedTab
        ' The console tab has no grid, so vybranaTabulka keeps pointing at the last table shown.
        If tab Is tabMessages Then
            Return
        End If

        Dim grid As GridControl = Nothing
        For Each ctrl As Object In tab.Controls
            If TypeOf (ctrl) Is GridControl Then
                grid = CType(ctrl, GridControl)
                Exit For
            End If
        Next

        Dim view As GridView = CType(grid.MainView, GridView)

        ' uchováme si odkaz na view
        vybranaTabulka = view

        ' roztáhneme sloupce
        view.BestFitColumns()

    End Sub

    ''' <summary>
    '''     Odstraní všechny tabulky - ponechá tab pro databázovou konzoli
    ''' </summary>
    Private Sub SmazTabulky()

        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() SmazTabulky()))
            Return
        End If
        ' Every tab except tabMessages is removed and disposed, which also disposes the grid on
        ' it.
        For Each tab As TabPage In TabControl1.TabPages

            If tab.Equals(tabMessages) Then
                Continue For
            End If

            TabControl1.TabPages.Remove(tab)
            tab.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Typing a letter or digit, including Czech accented ones, over a grid opens the find panel
    ''' pre-filled with that character; other keys reach the grid unchanged.
    ''' </summary>
    Private Sub grdTabulkaView_KeyPress(sender As Object, e As KeyPressEventArgs)

        Dim key As String = e.KeyChar.ToString()
        Dim myFilter As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")

        ' filtr na pouze potřebné znaky
        If Not myFilter.IsMatch(key) Then Return

        e.Handled = True
        Dim view As GridView = CType(sender, GridView)
        view.ApplyFindFilter(key)
        view.ShowFindPanel()

        ' textové pole vyhledávacího panelu se získá přes reflection, aby šel kurzor přesunout na konec
        Dim teFind As DevExpress.XtraEditors.TextEdit
        ' Reads the non-public FindPanel property of ColumnView and then its non-public teFind
        ' field, so this depends on those member names in the DevExpress library.
        teFind = CType(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField Or System.Reflection.BindingFlags.Instance, Nothing, GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty Or System.Reflection.BindingFlags.Instance, Nothing, view, New Object() {}), New Object() {}), DevExpress.XtraEditors.TextEdit)
        ' Queued with BeginInvoke so the caret moves after the current key event has finished,
        ' leaving it after the typed character.
        Me.BeginInvoke(New Action(Sub() teFind.SelectionStart = teFind.Text.Length))
    End Sub

    Private Sub grdTabulkaView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)

        Dim view As GridView = CType(sender, GridView)
        ' Only the data-row menu is replaced by the export menu; header and other menus keep their
        ' default behaviour.
        If (e.MenuType = GridMenuType.Row) Then

            ' show contextmenustrip
            conTabulka.Show(view.GridControl, e.Point)
        End If
    End Sub

    Private Sub ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelToolStripMenuItem.Click

        ' file
        Dim soubor As String = IO.Path.GetTempFileName() + ".xls"
        ' export and open the file in Excel
        Me.vybranaTabulka.ExportToXls(soubor)
        ' Opens the exported file with whatever program is registered for .xls.
        Process.Start(soubor)

    End Sub

#Region " Výbìr více øádkù "
    ''' <summary>
    ''' Negative handles mean no row was hit or no drag started, so nothing changes; otherwise the
    ''' selection is replaced by the range, e.g. start 2 and current 5 select rows 2 to 5.
    ''' </summary>
    Private Sub SelectRows(view As DevExpress.XtraGrid.Views.Grid.GridView, startRow As Integer, endRow As Integer)
        If startRow <= -1 OrElse endRow <= -1 Then
            Return
        End If
        ' Begin/EndSelection group the clear and the range into one selection update.
        view.BeginSelection()
        view.ClearSelection()
        view.SelectRange(startRow, endRow)
        view.EndSelection()
    End Sub

    Private Function GetRowAt(view As GridView, x As Integer, y As Integer) As Integer
        ' CalcHitInfo gives the handle of the row under the point, or a negative handle when the
        ' point is not on a row.
        Return view.CalcHitInfo(New Drawing.Point(x, y)).RowHandle
    End Function

    Private Sub grdTabulkaView_MouseDown(sender As Object, e As MouseEventArgs)
        ' Only the start row is recorded; rows are selected as the mouse moves.
        StartRowHandle = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
    End Sub

    Private Sub grdTabulkaView_MouseMove(sender As Object, e As MouseEventArgs)
        Dim rowHandle As Integer = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
        ' Selection is recomputed only when the pointer enters another row; moves without a
        ' pressed button leave StartRowHandle at -1, so SelectRows does nothing.
        If CurrentRowHandle <> rowHandle Then
            CurrentRowHandle = rowHandle
            SelectRows(TryCast(sender, GridView), StartRowHandle, CurrentRowHandle)
        End If
    End Sub

    Private Sub grdTabulkaView_MouseUp(sender As Object, e As MouseEventArgs)
        ' Ends the drag so plain mouse moves stop changing the selection.
        StartRowHandle = -1
        CurrentRowHandle = -1
    End Sub
#End Region

#End Region

#Region " Konzole "

    ''' <summary>
    '''     Vypisuje data do konzole (tabPageMessages)
    ''' </summary>
    Private Sub VypisKonzoleText(text As String, typ As KonzoleTextTyp)

        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() VypisKonzoleText(text, typ)))
            Return
        End If

        ' barvička
        Dim barva As Color
        ' The caret is moved to the end before appending so the colour applies only to the new
        ' text, and the colour is reset afterwards for the next write.
        Select Case (typ)
            Case KonzoleTextTyp.NORMAL : barva = Color.Black
            Case KonzoleTextTyp.SYSTEM : barva = Color.Blue
            Case KonzoleTextTyp.CHYBA : barva = Color.Red
        End Select

        ' zapis
        With Me.rtbKonzole
            .SelectionStart = .TextLength
            .SelectionLength = 0
            .SelectionColor = barva
            .AppendText(text & vbNewLine)
            .ScrollToCaret()
            .SelectionColor = .ForeColor
        End With
    End Sub

    '''<summary>
    '''     Pokud je hlášena chyba v SQLRun threadu, je zavolán tato metoda
    '''</summary>
    Private Sub ZapisChybaKonzoleText(msg As Object)
        ' Takes Object to match CallBackDelegate1, the delegate that InvokeZapisChybaKonzoleText
        ' passes to Invoke.
        VypisKonzoleText(msg.ToString(), KonzoleTextTyp.CHYBA)
    End Sub

    Private Sub InvokeZapisChybaKonzoleText(msg As String)
        ' Invoke is synchronous, so the raising thread waits until the line is written and
        ' messages appear in the order raised.
        Me.Invoke(DelegateChybaKonzoleText, {msg})
    End Sub

#End Region

#Region " Tlaèítka "

    ''' <summary>
    ''' Restores the idle state: Connect, Execute and the database list enabled, Cancel disabled.
    ''' </summary>
    Private Sub ZpristupniTlacitka()
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() ZpristupniTlacitka()))
            Return
        End If

        btnConnect.Enabled = True
        btnExecute.Enabled = True
        cmbDatabaze.Enabled = True
        btnCancel.Enabled = False
    End Sub

    Private Sub PovolitTlacitkoCancel()

        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(Sub() PovolitTlacitkoCancel()))
            Return
        End If

        btnCancel.Enabled = True
    End Sub

#End Region

#Region " Skripty "

    Private Sub PripravSkripty()
    End Sub

    ''' <summary>
    ''' Replaces the whole editor text with the script stored under the clicked item's caption.
    ''' </summary>
    Private Sub VygenerujSkript(sender As Object, e As EventArgs)
        Dim polozka As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        rtbSkript.Text = mySkripty(polozka.Text)
    End Sub

    ''' <summary>
    '''     Naète skripty do Contextmenu + pøipraví mySkripty
    ''' </summary>
    Private Sub NactiSkripty()

        ' skripty jako resources
        mySkripty = New Dictionary(Of String, String)()
        ' Keys double as menu captions; Add throws on a duplicate key, which would stop the form
        ' from being constructed.
        With mySkripty
            .Add("Seznam klientů", My.Resources.klienti.ToString())
            .Add("Seznam uživatelů", My.Resources.uzivatele.ToString())
            .Add("Statistika storek", My.Resources.proc.ToString())
            .Add("Nejpoužívanější reporty", My.Resources.sestavy.ToString())
            .Add("Tabulky: řádky, velikost", My.Resources.tabulky.ToString())

            .Add("DBCC CHECKDB", My.Resources.checkdb.ToString())
            .Add("Přeindexovat", My.Resources.preindexuj.ToString())
            .Add("sp_updatestats", My.Resources.updatestats.ToString())

            .Add("reset hesla pro admina", My.Resources.admin_reset.ToString())
            .Add("restore empty database", My.Resources.restore_empty_database.ToString())
        End With


        ' naseddovat do menu
        Dim polozka As ToolStripMenuItem
        For Each kvp As KeyValuePair(Of String, String) In mySkripty
            polozka = New ToolStripMenuItem(kvp.Key)
            polozka.Image = My.Resources.skript16x16
            AddHandler polozka.Click, AddressOf VygenerujSkript
            conSkripty.Items.Add(polozka)
        Next

    End Sub

#End Region

#Region " PRIVATE FUNKCE "

    ''' <summary>
    ''' Joins the non-zero parts, e.g. 00:14:34.5104000 gives "14min 34s 510ms"; zero or negative
    ''' gives "0s", a positive span under 1 ms gives an empty string, and 24 hours or more uses
    ''' TimeSpan.ToString() because Hours excludes days.
    ''' </summary>
    Private Function TimeToString(cas As TimeSpan) As String

        ' 00:14:34.5104000
        If cas.TotalMilliseconds <= 0 Then Return "0s"
        If cas.TotalHours >= 24 Then Return cas.ToString()
        Dim seznam As New List(Of String)

        If cas.Hours > 0 Then seznam.Add(cas.Hours & "h")
        If cas.Minutes > 0 Then seznam.Add(cas.Minutes & "min")
        If cas.Seconds > 0 Then seznam.Add(cas.Seconds & "s")
        If cas.Milliseconds > 0 Then seznam.Add(cas.Milliseconds & "ms")

        Return String.Join(" ", seznam.ToArray)
    End Function

    ''' <summary>
    '''     Zjistí jméno serveru
    ''' </summary>
    Private Function GetHostSQLServer() As String

        ' ulož do lokální proměnné
        Dim serverName As String

        ' DataSource is read once and reduced to a host name Ping can use, e.g.
        ' "tcp:SRV\INST,1433" becomes "tcp:SRV" and then "SRV", and "tcp:SRV,1433" becomes
        ' "SRV,1433" and then "SRV".
        SyncLock SQLConnection
            serverName = SQLConnection.DataSource
        End SyncLock

        'vyzkoušej vrátit název serveru
        Select Case serverName
            ' vrať loopback
            Case ".", "(local)" : Return "127.0.0.1"
        End Select

        'vyber, jestli obsahuje název instance
        If serverName.Contains("\") Then

            ' rozdělíme podle '\' a vezmeme 1. hodnotu
            serverName = Split(serverName, "\").First
        End If

        'vyber, jestli obsahuje předponu protokolu
        If serverName.Contains(":") Then

            ' rozdělíme podle ':' a vezmeme poslední hodnotu
            serverName = Split(serverName, ":").Last
        End If

        'vyber, jestli obsahuje název portu
        If serverName.Contains(",") Then

            ' rozdělíme podle ',' a vezmeme 1. hodnotu
            serverName = Split(serverName, ",").First
        End If


        ' Catches a name reduced to ".", e.g. ".\INST" becomes "." once the instance name is
        ' removed.
        Select Case serverName
            ' vrať loopback
            Case "." : Return "127.0.0.1"
        End Select

        Return serverName

    End Function

    ''' <summary>
    '''     Opakovaně pinguje server a výsledek zobrazí ve stavovém řádku.
    ''' </summary>
    Private Sub Pinguj()

        Dim reply As PingReply
        Dim roundTripTime As Long

        ' pro comparlock objekt
        Dim bStopPing As Boolean
        Dim bContinue As Boolean = True

        ' ping
        Dim pinger As New Ping()
        Dim myHost As String = ""

        ' stopPing is read under myLock at the top of each pass, so closing the form ends the loop
        ' within one pass.
        While bContinue

            SyncLock myLock
                bStopPing = stopPing
            End SyncLock

            If bStopPing Then
                Exit While
            End If

            Try
                SyncLock host
                    myHost = host
                End SyncLock

                ' Ping waits at most 400 ms; a failed reply or one of 400 ms or more is shown as
                ' 400, the top of the scale.
                reply = pinger.Send(myHost, 400)
                roundTripTime = If(reply.Status = IPStatus.Success AndAlso reply.RoundtripTime < 400, reply.RoundtripTime, 400)

            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
                ' Any failure ends the loop until the next connect. The last update shows the maximum of 400.
                bContinue = False
                roundTripTime = 400

            Finally

                ' update user interface
                If Me.IsHandleCreated Then
                    ' BeginInvoke is skipped before the window exists, and because it does not
                    ' wait, FormClosing can Join this thread on the UI thread without deadlocking.
                    Me.BeginInvoke(DelegateUpdatePing, roundTripTime, myHost)
                End If
                ' Updates arrive about every half second plus the ping time.
                Thread.Sleep(500)

            End Try
        End While

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through DelegateUpdatePing; latency is already capped by Pinguj and is
    ''' capped again at 400 for the label.
    ''' </summary>
    Private Sub UpdatePing(latency As Object, host As Object)

        lblPingServer.Text = String.Format("Ping na server {0}:", host)
        prgPing.Value = CInt(latency)
        lblPing.Text = String.Format("{0}ms", If(CInt(latency) > 400, 400, CInt(latency)))
    End Sub

#End Region

End Class
