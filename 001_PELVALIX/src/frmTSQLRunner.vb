' Hosts a form for running T-SQL scripts against one SQL Server connection and showing each
' returned table in its own grid tab. PripojitDB opens the connection and binds a SQLRun to it.
' Execute starts a worker thread that splits the script on GO lines, runs it through SQLRun and
' hands the DataSet back to the UI thread, which builds the tabs. A second thread pings the
' server's host every half second and reports latency to the status bar. The only state the two
' threads share is host, stopPing and the form itself, and every UI update is marshalled through
' Invoke or BeginInvoke.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class frmTSQLRunner

    Private SQLConnection As SqlClient.SqlConnection
    ''' <summary>
    ''' Worker thread for the current script; while it is alive, Connect and Execute do nothing, so
    ''' only one script runs at a time.
    ''' </summary>
    Private runningThread As Threading.Thread = Nothing
    Private SQLRunner As SQLRun
    Private myKonfigurace As clsKonfiguraceUser = Nothing
    Private _puvodniConnectionString As String
    ''' <summary>
    ''' Ping target, written by the UI thread on every connect and read by the ping thread on each
    ''' loop.
    ''' </summary>
    Private host As String = ""
    Private threadPing As Threading.Thread
    ''' <summary>
    ''' Row handles for drag-selection in result grids; -1 means no drag is in progress.
    ''' </summary>
    Private StartRowHandle As Integer = -1
    Private CurrentRowHandle As Integer = -1
    ''' <summary>
    ''' Used by InvokeZapisChybaKonzoleText to run the error writer on the UI thread.
    ''' </summary>
    Private DelegateChybaKonzoleText As New CallBackDelegate1(AddressOf ZapisChybaKonzoleText)

    ''' <summary>
    ''' Opens the initial connection before the ping thread starts, so the first ping already
    ''' targets the server's host and not an empty string.
    ''' </summary>
    Public Sub New(connectionString As String)
        _puvodniConnectionString = connectionString
        ' This call is required by the designer.
        InitializeComponent()
        ' Lets the form see F5 before the focused editor does, so F5 runs the script from anywhere
        ' on the form.
        Me.KeyPreview = True

        ' Add any initialization after the InitializeComponent() call.
        myKonfigurace = clsKonfiguraceUser.GetSingleton
        Me.rtbSkript.CaseSensitive = False
        rtbSkript.ColorRtb()
        Me.PripravSkripty()
        PripojitDB(connectionString)
        ' GetHostSQLServer locks on the connection object, so it can only run after a successful
        ' connect.
        If Me.SQLConnection IsNot Nothing Then
            Me.host = Me.GetHostSQLServer
        End If
        Me.lblPingServer.Text = $"Latence k SQL serveru: ({Me.host})"
        Me.threadPing = New Threading.Thread(AddressOf Me.Pinguj)
        threadPing.Start()
    End Sub

    Private myLock As New Object
    Private stopPing As Boolean = False
    ''' <summary>
    ''' The ping loop checks stopPing only at the top of each pass, so Join can block for up to
    ''' about 900 ms (400 ms ping timeout plus 500 ms sleep).
    ''' </summary>
    Private Sub frmTSQLRunner_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SyncLock myLock
            stopPing = True
        End SyncLock
        threadPing.Join()
    End Sub

    Private Sub frmTSQLRunner_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F5) Then
            Me.btnExecute_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The dialog is prefilled from the live connection, or from the constructor's string when no
    ''' connection exists yet.
    ''' </summary>
    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        'dialog, ktery se zepta na connection string
        If Me.runningThread Is Nothing OrElse Not Me.runningThread.IsAlive() Then
            Dim f As frmTSQLConnect
            If Me.SQLConnection Is Nothing Then
                f = New frmTSQLConnect(_puvodniConnectionString)
            Else
                f = New frmTSQLConnect(Me.SQLConnection.ConnectionString)
            End If
            If f.ShowDialog() = DialogResult.Cancel Then Return
            Dim connectionString As String
            ' Builds SQL authentication with a 10-second connect timeout; the database name is
            ' wrapped in quotes.
            connectionString = $"Connect Timeout=10;Data Source={f.GetServer};Initial Catalog='{f.GetDatabaze}';Persist Security Info=True;User ID={f.GetLogin};Password={f.GetHeslo};"
            Me.PripojitDB(connectionString)
            ' The ping thread ends after its first exception, so a new connect restarts it against
            ' the new host.
            If Not Me.threadPing.IsAlive Then
                Me.threadPing = New Threading.Thread(AddressOf Me.Pinguj)
                threadPing.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also reached from F5. Buttons stay disabled until RunCommands calls ZpristupniTlacitka on
    ''' every exit path.
    ''' </summary>
    Private Sub btnExecute_Click(sender As Object, e As EventArgs) Handles btnExecute.Click
        If Me.runningThread Is Nothing OrElse Not Me.runningThread.IsAlive Then
            If Me.SQLConnection Is Nothing Then
                ChyboveHlaseni("Nejsem připojen k serveru nebo připojení nebylo úspěšné.")
                Return
            End If
            If String.IsNullOrEmpty(Me.rtbSkript.Text.Trim) Then
                ChyboveHlaseni("Není zadán žádný příkaz.")
                Return
            End If
            Me.rtbKonzole.Clear()
            Me.SmazTabulky()
            Me.btnConnect.Enabled = False
            Me.btnExecute.Enabled = False
            Dim skript1 As String = Me.rtbSkript.Text.Trim
            'vyskriptovani selected textu
            If Not String.IsNullOrEmpty(Me.rtbSkript.SelectedText) Then
                skript1 = Me.rtbSkript.SelectedText.Trim
            End If

            ' The script runs on a background thread so the form stays responsive, and Cancel can
            ' still reach SQLRun while the thread is busy.
            Me.runningThread = New Threading.Thread(
                Sub()
                    Me.RunCommands(skript1)
                End Sub
            )
            runningThread.Name = "SQLRunner"
            runningThread.Start()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        'pokud je mi znamo bezici vlakno, tak ho ukoncim...
        If Me.runningThread Is Nothing OrElse Me.runningThread.IsAlive Then
            If Not Me.SQLRunner Is Nothing Then
                Me.SQLRunner.StopCommands()
            End If
        End If
    End Sub

    Private Sub btnSkripty_Click(sender As Object, e As EventArgs) Handles btnSkripty.Click
        Me.conSkripty.Show(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Any previous connection is disposed first. On success a new SQLRun is bound to the new
    ''' connection and its error event is routed to the console. On failure connection and runner
    ''' are both cleared, which is what Execute checks before running.
    ''' </summary>
    Private Sub PripojitDB(connectionString As String)
        If Me.SQLConnection IsNot Nothing Then
            Me.SQLConnection.Dispose()
        End If
        Me.SQLConnection = New SqlClient.SqlConnection(connectionString)
        Try
            Me.SQLConnection.Open()
            Me.SQLRunner = New SQLRun(Me.SQLConnection)
            AddHandler Me.SQLRunner.VyhozeniChyby, AddressOf InvokeZapisChybaKonzoleText

            'popisek
            Dim builder As SqlClient.SqlConnectionStringBuilder = New SqlClient.SqlConnectionStringBuilder(connectionString)
            Dim popisek As String
            popisek = $"Připojeno k: ({builder.DataSource}).{builder.InitialCatalog} ({builder.UserID})"
            Me.rtbKonzole.Clear()
            Me.VypisKonzoleText(popisek, KonzoleTextTyp.SYSTEM)
            Me.lblSqlStatus.Text = popisek
            Me.lblSqlStatus.Image = My.Resources.oznacit16x16
            ' Routes PRINT and other informational server messages to the console while commands
            ' run.
            AddHandler Me.SQLConnection.InfoMessage, AddressOf InfoMessageHandler
            SyncLock Me.host
                Me.host = Me.GetHostSQLServer
            End SyncLock
        Catch ex As Exception
            Me.SQLConnection.Dispose()
            Me.SQLConnection = Nothing
            Me.SQLRunner = Nothing
            Me.lblSqlStatus.Text = "Nepřipojeno. Viz popis chyby v konzoli."
            Me.lblSqlStatus.Image = My.Resources.odznacit16x16
            Me.VypisKonzoleText(ex.Message, KonzoleTextTyp.CHYBA)
            SyncLock Me.host
                ' After a failed connect the ping loop keeps running against the loopback address.
                Me.host = "127.0.0.1"
            End SyncLock
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Each UI change goes through Invoke, because SQLRun.RunCommands
    ''' blocks until every batch has finished.
    ''' </summary>
    Private Sub RunCommands(skript As String)
        'tohle se zde nesmi nikdy stat
        If skript.IndexOf("update", StringComparison.OrdinalIgnoreCase) >= 0 Then
            If DotazovaciHlaseni("SQL skript obsahuje UPDATE příkaz. Opravdu chcete skript spustit?") = vbNo Then
                Me.Invoke(Sub() Me.ZpristupniTlacitka())
                Return
            End If
        End If
        If skript.IndexOf("delete", StringComparison.OrdinalIgnoreCase) >= 0 Then
            If DotazovaciHlaseni("SQL skript obsahuje DELETE příkaz. Opravdu chcete skript spustit?") = vbNo Then
                Me.Invoke(Sub() Me.ZpristupniTlacitka())
                Return
            End If
        End If
        'GO musi byt v malem nebo velkem
        Dim cmds() As String = Regex.Split(skript, "^\s*go\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
        ' The runner is reused across executions, so commands from the previous run must be
        ' cleared before the new batches are queued.
        Me.SQLRunner.RemoveAllCommands()
        Me.SQLRunner.AddCommands(cmds)
        ' Cancel is enabled only once commands are queued, so StopCommands always has something to
        ' act on.
        Me.Invoke(Sub() Me.PovolitTlacitkoCancel())
        Me.SQLRunner.RunCommands()
        Dim result As String = Me.SQLRunner.ResultText
        Dim ds As DataSet = Me.SQLRunner.Data
        Me.Invoke(Sub() Me.VypisKonzoleText("Uplynulý čas: " & Me.TimeToString(SQLRunner.GetCelkovyCas()), KonzoleTextTyp.NORMAL))
        Me.Invoke(Sub() Me.VytvorTabulky(ds))
        Me.Invoke(Sub() Me.ZpristupniTlacitka())
    End Sub

    ''' <summary>
    ''' Raised on the thread that runs the command; VypisKonzoleText marshals to the UI thread
    ''' itself.
    ''' </summary>
    Private Sub InfoMessageHandler(sender As Object, e As SqlClient.SqlInfoMessageEventArgs)
        If Not String.IsNullOrEmpty(e.Message) Then
            Me.VypisKonzoleText(e.Message, KonzoleTextTyp.NORMAL)
        End If
    End Sub

    ''' <summary>
    ''' Removes every result tab but the messages tab, so after it runs that tab is the only page
    ''' left.
    ''' </summary>
    Private Sub SmazTabulky()
        'pokud je to z jineho vlakna, tak se invokne
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.SmazTabulky)
            Return
        End If
        For Each tp As TabPage In Me.TabControl1.TabPages
            If Not tp.Equals(Me.tabMessages) Then
                Me.TabControl1.TabPages.Remove(tp)
                tp.Dispose()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Makes one tab per DataTable, titled with the table name and row count, e.g. "Table (1,234)"
    ''' with the culture's group separator.
    ''' </summary>
    Private Sub VytvorTabulky(data As System.Data.DataSet)
        'pokud je to z jineho vlakna, tak se invokne
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.VytvorTabulky(data))
            Return
        End If
        ' Old result tabs go first, so a null DataSet just leaves the messages tab.
        Me.SmazTabulky()

        If data Is Nothing Then Return
        'a do tabControlu se vytvori zalozky pro tabulky
        For Each table As DataTable In data.Tables
            Dim tabPage As New TabPage($"{table.TableName} ({table.Rows.Count:N0})")
            tabPage.ImageIndex = 1
            Dim grdTabulka As New DevExpress.XtraGrid.GridControl
            grdTabulka.DataSource = table
            grdTabulka.ForceInitialize()
            grdTabulka.Dock = DockStyle.Fill 'umisteni do zalozky
            Dim grdTabulkaView As DevExpress.XtraGrid.Views.Grid.GridView = grdTabulka.MainView
            NastavTransflueci(grdTabulkaView, myKonfigurace)
            grdTabulkaView.OptionsCustomization.AllowFilter = True

            ' Cells cannot be edited, but ReadOnly stays False so the grid still allows selecting
            ' and copying.
            grdTabulkaView.OptionsBehavior.Editable = False 'ani read-write
            grdTabulkaView.OptionsBehavior.ReadOnly = False  'ani read-only
            grdTabulkaView.OptionsSelection.MultiSelect = True
            grdTabulkaView.OptionsView.ColumnAutoWidth = False 'bez automatickeho sirkovani
            ' Limits best-fit sizing to the first 50 rows, keeping tab switches fast on large
            ' results.
            grdTabulkaView.BestFitMaxRowCount = 50
            ' Handlers are attached to each new view and share the form's drag-selection fields.
            AddHandler grdTabulkaView.KeyPress, AddressOf Me.grdTabulkaView_KeyPress
            AddHandler grdTabulkaView.MouseDown, AddressOf Me.grdTabulkaView_MouseDown
            AddHandler grdTabulkaView.MouseMove, AddressOf Me.grdTabulkaView_MouseMove
            AddHandler grdTabulkaView.MouseUp, AddressOf Me.grdTabulkaView_MouseUp
            AddHandler grdTabulkaView.PopupMenuShowing, AddressOf Me.grdTabulkaView_PopupMenuShowing
            tabPage.Controls.Add(grdTabulka)
            Me.TabControl1.TabPages.Add(tabPage)

        Next
        ' Only the messages tab is at index 0 at this point, so index 1 is the first result table.
        If Me.TabControl1.TabPages.Count > 1 Then
            Me.TabControl1.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Every page other than the messages tab is built by VytvorTabulky with one GridControl, so
    ''' the loop finds it and columns are best-fitted when the tab is shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim activePage As TabPage = Me.TabControl1.SelectedTab
        If Not activePage Is Me.tabMessages Then
            'zjistim grid
            Dim grdTabulka As GridControl = Nothing
            For Each ctrl As Object In activePage.Controls
                If TypeOf ctrl Is GridControl Then
                    grdTabulka = ctrl
                    Exit For
                End If
            Next
            DirectCast(grdTabulka.MainView, GridView).BestFitColumns()
        End If

    End Sub

    ''' <summary>
    ''' Typing a letter, digit or one of the listed Czech lowercase letters in a grid opens the find
    ''' panel, with that character as the search text.
    ''' </summary>
    Private Sub grdTabulkaView_KeyPress(sender As Object, e As KeyPressEventArgs)
        'osetreni vyhledavani textu v gridu
        Dim txt As String = e.KeyChar.ToString
        Dim regex As New Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If regex.IsMatch(txt) Then
            e.Handled = True

            Dim grd As GridView = sender
            grd.ApplyFindFilter(txt) 'aplikuje hledaci text
            grd.ShowFindPanel() 'zobrazi find panel - abychom mohli psat text hned 
            'dohledani find controlu
            Dim itemEdit As DevExpress.XtraEditors.TextEdit = GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.GetField, Nothing, GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.GetProperty, Nothing, grd, New Object(-1) {}), New Object(-1) {})
            'nastaveni kurzoru na konec
            Me.BeginInvoke(New System.Action(Function() InlineAssignHelper(itemEdit.SelectionStart, itemEdit.Text.Length)))
        End If
    End Sub

    ''' <summary>
    ''' Any negative handle, such as no drag in progress or a miss outside data rows, leaves the
    ''' selection as it is.
    ''' </summary>
    Private Sub SelectRows(ByVal view As GridView, ByVal startRow As Integer, ByVal endRow As Integer)
        If startRow > -1 AndAlso endRow > -1 Then
            ' BeginSelection and EndSelection group the clear and the range into one selection
            ' change.
            view.BeginSelection()
            view.ClearSelection()
            view.SelectRange(startRow, endRow)
            view.EndSelection()
        End If
    End Sub

    Private Function GetRowAt(ByVal view As GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Return view.CalcHitInfo(New Point(x, y)).RowHandle
    End Function

    Private Sub grdTabulkaView_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.StartRowHandle = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Runs only when the row under the pointer changes. While the button is not pressed
    ''' StartRowHandle is -1, so plain hovering selects nothing.
    ''' </summary>
    Private Sub grdTabulkaView_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim rowNo As Integer = GetRowAt(TryCast(sender, GridView), e.X, e.Y)
        If Me.CurrentRowHandle <> rowNo Then
            Me.CurrentRowHandle = rowNo
            SelectRows(TryCast(sender, GridView), Me.StartRowHandle, Me.CurrentRowHandle)
        End If
    End Sub

    ''' <summary>
    ''' Resetting both handles ends the drag, so later mouse moves do not extend the selection.
    ''' </summary>
    Private Sub grdTabulkaView_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Me.StartRowHandle = -1
        Me.CurrentRowHandle = -1
    End Sub

    ''' <summary>
    ''' Can be called from any thread and re-enters itself on the UI thread. Black is for normal
    ''' output, blue for system lines and red for errors.
    ''' </summary>
    Private Sub VypisKonzoleText(text As String, typ As KonzoleTextTyp)
        'pokud je to z jineho vlakna, tak se invokne
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.VypisKonzoleText(text, typ))
            Return
        End If
        Dim barva As Color
        Select Case typ
            Case KonzoleTextTyp.NORMAL
                barva = Color.Black
            Case KonzoleTextTyp.SYSTEM
                barva = Color.Blue
            Case KonzoleTextTyp.CHYBA
                barva = Color.Red
        End Select
        With rtbKonzole
            ' Moving the caret to the end before setting the colour makes only the appended text
            ' take that colour; afterwards the colour goes back to the control's default.
            .SelectionStart = .TextLength
            .SelectionLength = 0
            .SelectionColor = barva
            .AppendText(text + vbNewLine)
            .ScrollToCaret()
            .SelectionColor = .ForeColor
        End With
    End Sub

    Private Sub ZapisChybaKonzoleText(msg As Object)
        'tato sub dela posledni reseni nejake chyby, ktera nastala v sql
        Me.VypisKonzoleText(msg.ToString, KonzoleTextTyp.CHYBA)
    End Sub
    ''' <summary>
    ''' Handler for SQLRun's VyhozeniChyby event. Invoke waits until the error line has been written
    ''' on the UI thread.
    ''' </summary>
    Private Sub InvokeZapisChybaKonzoleText(msg As String)
        'tato sub dela posledni reseni nejake chyby, ktera nastala v sql
        Me.Invoke(Me.DelegateChybaKonzoleText, msg)

    End Sub

    ''' <summary>
    ''' Restores the idle state: Connect and Execute on, Cancel off.
    ''' </summary>
    Private Sub ZpristupniTlacitka()
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.ZpristupniTlacitka)
            Return
        End If
        Me.btnConnect.Enabled = True
        Me.btnExecute.Enabled = True
        Me.btnCancel.Enabled = False
    End Sub
    Private Sub PovolitTlacitkoCancel()
        If Me.InvokeRequired Then
            Me.Invoke(Sub() Me.PovolitTlacitkoCancel)
            Return
        End If
        Me.btnCancel.Enabled = True
    End Sub

    ''' <summary>
    ''' The menu text equals the dictionary key, which is how VygenerujSkript finds the SQL. A
    ''' duplicate name would make Add throw.
    ''' </summary>
    Private Sub PripravSkripty()
        Me.mySkripty = New Dictionary(Of String, String)
        With Me.mySkripty
            .Add("Seznam klientů", "SELECT TOP 1000 * FROM KLIENT ORDER BY PRAJM")
            .Add("Nejpoužívanější reporty",
                 "SELECT REPORT, COUNT(*) POCET " &
                 "FROM LOG_PRINT " &
                 "GROUP BY REPORT HAVING COUNT(*) > 0 " &
                 "ORDER BY COUNT(*) DESC")
            ' Keeps index_id 0 or 1 (the heap or clustered index) so each table appears once.
            ' Pages are 8 KB, so pages * 8 / 1024 gives whole MB; for example, 1000 pages gives
            ' 8000 / 1024 = 7 MB.
            .Add("Tabulky: řádky, velikost",
                 "SELECT
t.NAME AS TableName,
i.name as indexName,
p.[Rows],
sum(a.total_pages) as TotalPages,
sum(a.used_pages) as UsedPages,
sum(a.data_pages) as DataPages,
(sum(a.total_pages) * 8) / 1024 as TotalSpaceMB,
(sum(a.used_pages) * 8) / 1024 as UsedSpaceMB,
(sum(a.data_pages) * 8) / 1024 as DataSpaceMB
FROM
sys.tables t
INNER JOIN
sys.indexes i ON t.OBJECT_ID = i.object_id
INNER JOIN
sys.partitions p ON i.object_id = p.OBJECT_ID AND i.index_id = p.index_id
INNER JOIN
sys.allocation_units a ON p.partition_id = a.container_id
WHERE
t.NAME NOT LIKE 'dt%' AND
i.OBJECT_ID > 255 AND
i.index_id <= 1
GROUP BY
t.NAME, i.object_id, i.index_id, i.name, p.[Rows]
ORDER BY
rows desc")
            .Add("DBCC CHECKDB", "DBCC CHECKDB (psx)")
            .Add("Přeindexovat", "EXEC spPreindexuj")
            .Add("sp_updatestats", "EXEC sp_updatestats")
        End With
        For Each skript As KeyValuePair(Of String, String) In Me.mySkripty
            Dim tsmi As New ToolStripMenuItem(skript.Key)
            tsmi.Image = My.Resources.skript16x16
            AddHandler tsmi.Click, AddressOf VygenerujSkript
            Me.conSkripty.Items.Add(tsmi)
        Next
    End Sub
    Private mySkripty As Dictionary(Of String, String)
    ''' <summary>
    ''' Replaces the whole editor text with the chosen script; nothing runs until Execute.
    ''' </summary>
    Private Sub VygenerujSkript(sender As Object, e As EventArgs)
        Dim tsmi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Me.rtbSkript.Text = Me.mySkripty(tsmi.Text)
    End Sub

    ''' <summary>
    ''' Omits zero parts, so 1 h 0 min 3.045 s gives "1h 3s 45ms". Zero or negative gives "0s", and
    ''' 24 hours or more uses TimeSpan's own format, e.g. "1.01:00:00".
    ''' </summary>
    Private Function TimeToString(cas As TimeSpan) As String
        If cas.TotalMilliseconds <= 0 Then
            Return "0s"
        End If
        If cas.TotalHours >= 24 Then
            Return cas.ToString
        End If
        Dim items As New List(Of String)
        If cas.Hours > 0 Then
            items.Add(cas.Hours & "h")
        End If
        If cas.Minutes > 0 Then
            items.Add(cas.Minutes & "min")
        End If
        If cas.Seconds > 0 Then
            items.Add(cas.Seconds & "s")
        End If
        If cas.Milliseconds > 0 Then
            items.Add(cas.Milliseconds & "ms")
        End If
        Return String.Join(" ", items.ToArray)
    End Function

    'zjisti na jakem hostu je sql server
    Private Function GetHostSQLServer() As String
        ' Reduces DataSource to a host name. "." and "(local)" map to loopback. "srv\inst" gives
        ' "srv", and "tcp:srv,1433" gives "srv,1433" after the colon step and then "srv" after the
        ' comma step.
        Dim _host As String
        SyncLock Me.SQLConnection
            _host = Me.SQLConnection.DataSource
        End SyncLock
        If _host = "." OrElse _host = "(local)" Then
            Return "127.0.0.1"
        End If
        If _host.Contains("\") Then
            _host = Split(_host, "\").First
        End If
        If _host.Contains(":") Then
            _host = Split(_host, ":").Last
        End If
        If _host.Contains(",") Then
            _host = Split(_host, ",").First
        End If
        Return _host
    End Function

    ''' <summary>
    ''' Background loop that pings the host every 500 ms with a 400 ms timeout until stopPing is
    ''' set. After any exception it reports 400 once and stops until the next connect.
    ''' </summary>
    Private Sub Pinguj()
        ' Cleared only by an exception; a close request leaves through the stopPing check instead.
        Dim ispingovat As Boolean = True
        Dim pingSender As New System.Net.NetworkInformation.Ping()
        Dim _host As String = ""
        Dim latence As Long
        While (ispingovat)
            Dim k As Boolean
            SyncLock myLock
                k = stopPing
            End SyncLock
            If k Then Exit While
            Try
                ' The host is copied once per pass, so a reconnect takes effect on the next ping.
                SyncLock Me.host
                    _host = Me.host
                End SyncLock
                Dim reply As System.Net.NetworkInformation.PingReply = pingSender.Send(_host, 400)
                ' Failed or slow replies are reported as 400, the same value as the timeout, so
                ' the bar never goes above that.
                latence = If(reply.Status = System.Net.NetworkInformation.IPStatus.Success AndAlso reply.RoundtripTime < 400, reply.RoundtripTime, 400)
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
                ispingovat = False
                latence = 400
            Finally
                ' BeginInvoke needs a window handle, and it does not block the ping thread waiting
                ' on the UI thread.
                If Me.IsHandleCreated Then
                    Me.BeginInvoke(DelegateUpdatePing, latence, _host)
                End If
                Threading.Thread.Sleep(500) 'pokud SQL vrati rychle odpoved, tak cekam 0,5 sekundy, abych nevytizel system
            End Try
        End While
    End Sub
    Private DelegateUpdatePing As New CallBackDelegate2(AddressOf UpdatePing)
    ''' <summary>
    ''' Runs on the UI thread. The label text is capped at 400 ms, matching the value Pinguj reports
    ''' for a failed ping.
    ''' </summary>
    Private Sub UpdatePing(latency As Object, host As Object)
        Me.lblPingServer.Text = $"Ping na server {host}:"
        Me.prgPing.Value = latency
        Me.lblPing.Text = $"{If(CInt(latency) > 400, 400, CInt(latency))}ms"
    End Sub

    ''' <summary>
    ''' The grid whose row context menu was opened last; each export command works on it.
    ''' </summary>
    Private activeGrid As GridView

    ''' <summary>
    ''' Only the row menu is replaced; column header and other grid menus keep their defaults.
    ''' </summary>
    Private Sub grdTabulkaView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        Dim grdTabulka As GridView = sender
        If e.MenuType = GridMenuType.Row Then
            Me.activeGrid = grdTabulka  'nastaveni pro ucely exportu
            Me.conTabulka.Show(grdTabulka.GridControl, e.Point)
        End If
    End Sub

    Private Sub ExportovatDoExceluToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoExceluToolStripMenuItem.Click
        If Not Me.activeGrid Is Nothing Then
            ' GetTempFileName creates an empty .tmp file. The export goes to that name plus
            ' ".xls", and Process.Start opens it in the application associated with the extension.
            Dim filename As String = IO.Path.GetTempFileName & ".xls"
            Me.activeGrid.ExportToXls(filename)
            Process.Start(filename)
        End If
    End Sub

    Private Sub ExportovatDoHTMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoHTMLToolStripMenuItem.Click
        If Not Me.activeGrid Is Nothing Then
            ' Same temp-file approach as the Excel export, but with an .html extension.
            Dim filename As String = IO.Path.GetTempFileName & ".html"
            Me.activeGrid.ExportToHtml(filename)
            Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Passes the active grid to ExportDxGrid with False as its second argument.
    ''' </summary>
    Private Sub ExportovatDoOpenOfficeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoOpenOfficeToolStripMenuItem.Click
        If Not Me.activeGrid Is Nothing Then
            ExportDxGrid(Me.activeGrid, False)
        End If
    End Sub
End Class
