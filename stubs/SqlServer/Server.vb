' Stand-in for Microsoft SQL Server: the TCP listener, the databases (one SQLite file each) and the TDS session of each connection.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Mono.Data.Sqlite

Namespace SqlServer

    Public Class Server
        Public ReadOnly Settings As Settings
        Private listener As TcpListener
        Private ReadOnly sessions As New List(Of Session)

        Public Sub New(settings As Settings)
            Me.Settings = settings
        End Sub

        ''' <summary>The port it listens on (the settings' port, or the one given when that was 0).</summary>
        Public ReadOnly Property Port As Integer
            Get
                Return CType(listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Public Sub Start()
            TsqlFunctions.Register()
            Directory.CreateDirectory(Settings.DataFolder)
            Using c = OpenDatabase("master") : End Using
            listener = New TcpListener(IPAddress.Parse(Settings.Address), Settings.Port)
            listener.Start()
            Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True, .Name = "SqlServer accept"}
            t.Start()
        End Sub

        Public Sub [Stop]()
            Try
                listener.Stop()
            Catch
            End Try
            SyncLock sessions
                For Each s In sessions.ToList()
                    s.Close()
                Next
            End SyncLock
        End Sub

        Private Sub AcceptLoop()
            Do
                Dim client As TcpClient
                Try
                    client = listener.AcceptTcpClient()
                Catch
                    Return
                End Try
                client.NoDelay = True
                Dim s As New Session(Me, client)
                SyncLock sessions
                    sessions.Add(s)
                End SyncLock
                Dim t As New Thread(Sub()
                                        Try
                                            s.Run()
                                        Finally
                                            SyncLock sessions
                                                sessions.Remove(s)
                                            End SyncLock
                                        End Try
                                    End Sub) With {.IsBackground = True, .Name = "SqlServer session"}
                t.Start()
            Loop
        End Sub

        Public Function DatabasePath(name As String) As String
            Return Path.Combine(Settings.DataFolder, name.ToLowerInvariant() & ".sqlite")
        End Function

        Public Function ProcedureFile(database As String, name As String) As String
            Return Path.Combine(Settings.DataFolder, database.ToLowerInvariant(), "procedures", name & ".sql")
        End Function

        Public Function FunctionFile(database As String, name As String) As String
            Return Path.Combine(Settings.DataFolder, database.ToLowerInvariant(), "functions", name & ".sql")
        End Function

        ''' <summary>The body file of a procedure (kind "procedures") or function ("functions"): the database's own one (written by CREATE), else its
        ''' template folder's; names match without regard to case. Nothing when it has none.</summary>
        Public Function FindBodyFile(database As String, kind As String, name As String) As String
            Dim folders As New List(Of String) From {Path.Combine(Settings.DataFolder, database.ToLowerInvariant(), kind)}
            Dim template As String = Nothing
            If Settings.Templates.TryGetValue(database, template) Then folders.Add(Path.Combine(template, kind))
            For Each folder In folders
                If File.Exists(Path.Combine(folder, name & ".sql")) Then Return Path.Combine(folder, name & ".sql")
                If Not Directory.Exists(folder) Then Continue For
                Dim f = Directory.GetFiles(folder, "*.sql").FirstOrDefault(Function(x) String.Equals(Path.GetFileNameWithoutExtension(x), name, StringComparison.OrdinalIgnoreCase))
                If f IsNot Nothing Then Return f
            Next
            Return Nothing
        End Function

        Private ReadOnly mapping As New Lazy(Of MappingShapes)(Function() MappingShapes.Load(Settings.MappingAssembly))

        ''' <summary>The procedures and functions of the settings' Mapping program, read at the first use.</summary>
        Public ReadOnly Property Shapes As MappingShapes
            Get
                Return mapping.Value
            End Get
        End Property

        Private ReadOnly creating As New Object()

        ''' <summary>True when the database exists, or when it was missing and the settings name a template folder for it: then it is created first
        ''' (schema.sql, then seed.sql), under a passing name that becomes its own when it is complete.</summary>
        Public Function EnsureDatabase(name As String) As Boolean
            If DatabaseExists(name) Then Return True
            Dim template As String = Nothing
            ' A database missing at login or use is built here from its template folder. SQL
            ' Server has no such step and fails such a login with error 4060.
            If String.IsNullOrEmpty(name) OrElse Not Settings.Templates.TryGetValue(name, template) Then Return False
            SyncLock creating
                If DatabaseExists(name) Then Return True
                Dim building = "~" & name
                Try
                    For Each suffix In {"", "-wal", "-shm"}
                        If File.Exists(DatabasePath(building) & suffix) Then File.Delete(DatabasePath(building) & suffix)
                    Next
                    Dim s As New Session(Me, Nothing)
                    If Not File.Exists(Path.Combine(template, "schema.sql")) Then Throw New FileNotFoundException("schema.sql not found")
                    s.RunScripts(building, {"schema.sql", "seed.sql"}.Select(Function(f) Path.Combine(template, f)).Where(Function(f) File.Exists(f)))
                    SqliteConnection.ClearAllPools()
                    File.Move(DatabasePath(building), DatabasePath(name))
                    Return True
                Catch ex As Exception
                    Console.Error.WriteLine("SqlServer: database " & name & " from " & template & ": " & ex.Message)
                    Return False
                End Try
            End SyncLock
        End Function

        ''' <summary>True when a session other than the given one has the database open.</summary>
        Public Function InUseByOthers(name As String, self As Session) As Boolean
            SyncLock sessions
                Return sessions.Any(Function(s) s IsNot self AndAlso String.Equals(s.Database, name, StringComparison.OrdinalIgnoreCase))
            End SyncLock
        End Function

        ''' <summary>The calls of each procedure since the start, by database and name (sys.dm_exec_procedure_stats).</summary>
        Public ReadOnly ProcedureStats As New Dictionary(Of String, ProcedureStat)(StringComparer.OrdinalIgnoreCase)

        Public Sub CountProcedureCall(database As String, name As String, started As DateTime, elapsed As TimeSpan)
            SyncLock ProcedureStats
                Dim st As ProcedureStat = Nothing
                If Not ProcedureStats.TryGetValue(database & "." & name, st) Then
                    ' Object ids are numbered in order of first call from 1000000 on and are kept
                    ' only in memory, so they start over when the process does; SQL Server's stats
                    ' carry each procedure's own object_id.
                    st = New ProcedureStat With {.ObjectId = 1000000 + ProcedureStats.Count, .Database = database, .Name = name}
                    ProcedureStats(database & "." & name) = st
                End If
                st.ExecutionCount += 1
                st.TotalMicroseconds += elapsed.Ticks \ 10
                st.LastExecution = started
            End SyncLock
        End Sub

        Public Function DatabaseExists(name As String) As Boolean
            Return Not String.IsNullOrEmpty(name) AndAlso name.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso File.Exists(DatabasePath(name))
        End Function

        Public Function DatabaseNames() As List(Of String)
            Dim names = Directory.GetFiles(Settings.DataFolder, "*.sqlite").Select(Function(f) Path.GetFileNameWithoutExtension(f)).ToList()
            names.Sort(StringComparer.OrdinalIgnoreCase)
            ' Only master is put first. tempdb, model and msdb appear only if files of those names
            ' are in the data folder, while SQL Server always has them.
            names.Remove("master")
            names.Insert(0, "master")
            Return names
        End Function

        ''' <summary>Opens (creating it when missing) the SQLite file of a database, in WAL mode with a busy timeout.</summary>
        Public Function OpenDatabase(name As String) As SqliteConnection
            ' A wait for SQLite's lock ends after 30 seconds with a busy error, which Translate
            ' passes on as error 50000; SQL Server's default LOCK_TIMEOUT of -1 waits without end.
            Dim c As New SqliteConnection("Data Source=" & DatabasePath(name) & ";Version=3;Journal Mode=WAL;Synchronous=Normal;Default Timeout=30")
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout=30000"
                cmd.ExecuteNonQuery()
            End Using
            Return c
        End Function

        ''' <summary>
        ''' The GUID is derived from the lowercased name alone, so a database dropped and created
        ''' again under the same name gets the same GUID; SQL Server gives a newly created database
        ''' a new one.
        ''' </summary>
        Public Shared Function DatabaseGuid(name As String) As Guid
            Using md5 = Global.System.Security.Cryptography.MD5.Create()
                Return New Guid(md5.ComputeHash(Encoding.UTF8.GetBytes("SqlServer stand-in:" & name.ToLowerInvariant())))
            End Using
        End Function
    End Class

    ''' <summary>An error reported to the client as an ERROR token.</summary>
    Public Class SqlError
        Inherits Exception
        Public ReadOnly Number As Integer
        Public ReadOnly [Class] As Byte

        Public Sub New(number As Integer, message As String, Optional cls As Byte = 16)
            MyBase.New(message)
            Me.Number = number : Me.Class = cls
        End Sub
    End Class

    Public Class ProcedureStat
        Public ObjectId As Integer
        Public Database As String, Name As String
        Public ExecutionCount As Long, TotalMicroseconds As Long
        Public LastExecution As DateTime
    End Class

    Public Class Variable
        Public Type As SqlType
        Public Value As Object
    End Class

    ''' <summary>One client connection: login, then batches, RPCs and transaction requests, each over its own SQLite connection.</summary>
    Partial Public Class Session
        Implements IRewriteContext

        Private ReadOnly server As Server
        Private ReadOnly client As TcpClient
        Private tds As TdsStream
        Private login As SqlLogin
        Private loginDatabase As String
        Private hostName As String = "", appName As String = ""
        Public Database As String
        Private conn As SqliteConnection
        Private vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
        Private inTransaction As Boolean
        Private transactionId As Long
        Private ReadOnly ServerName As String = Environment.MachineName

        Public Sub New(server As Server, client As TcpClient)
            Me.server = server : Me.client = client
        End Sub

        Public Sub Close()
            Try
                client.Close()
            Catch
            End Try
        End Sub

        Public Sub Run()
            Try
                tds = New TdsStream(client.GetStream())
                Dim watched As Tasks.Task(Of Tuple(Of Byte, Byte())) = Nothing
                keepAlive = New Timer(AddressOf KeepAliveTick, Nothing, 50, 50)
                Do
                    Dim m = If(watched Is Nothing, ReadNext(), watched.Result)
                    watched = Nothing
                    Dim type = m.Item1, msg = m.Item2
                    If msg Is Nothing Then Exit Do
                    If type <> PktPrelogin AndAlso type <> PktLogin7 AndAlso login Is Nothing Then Exit Do
                    If (tds.LastStatus And &H8) <> 0 Then ResetConnection()
                    Dim w As New TokenWriter()
                    Select Case type
                        Case PktPrelogin : tds.WriteMessage(PktReply, PreloginReply()) : Continue Do
                        Case PktLogin7
                            Dim ok = HandleLogin(msg, w)
                            tds.WriteMessage(PktReply, w.Buf.ToArray())
                            If Not ok Then Exit Do
                            ' The packet size is fixed at 8000, and the login's ENVCHANGE reports
                            ' 8000 whatever size the client asked for in LOGIN7; SQL Server takes
                            ' the size the client requests.
                            tds.PacketSize = 8000
                            Continue Do
                        Case PktBatch
                            watched = WatchForAttention(TokDone)
                            Dim r As New PayloadReader(msg)
                            r.SkipAllHeaders()
                            vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
                            ExecuteBatch(r.Unicode((msg.Length - r.Pos) \ 2), w, False)
                        Case PktRpc
                            watched = WatchForAttention(TokDoneInProc)
                            HandleRpc(msg, w)
                        Case PktTm : HandleTransaction(msg, w)
                        Case PktAttention : w.Done(TokDone, DoneAttn, 0, 0)
                        Case Else : Exit Do
                    End Select
                    If Not w.HasDone Then w.Done(TokDone, 0, 0, 0)
                    If watched IsNot Nothing AndAlso cancelled AndAlso watched.Result.Item1 = PktAttention Then
                        ' a cancelled batch: its reply ends with the acknowledgement of the ATTENTION
                        w.Done(TokDone, DoneAttn, 0, 0)
                        watched = Nothing
                    End If
                    w.EndLastDone()
                    SyncLock tds
                        running = False
                    End SyncLock
                    tds.WriteMessage(PktReply, w.Buf.ToArray())
                Loop
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            Catch ex As Exception
                Console.Error.WriteLine("SqlServer session: " & ex.ToString())
            Finally
                If keepAlive IsNot Nothing Then keepAlive.Dispose()
                If conn IsNot Nothing Then
                    Try
                        If inTransaction Then RunSql("ROLLBACK")
                    Catch
                    End Try
                    conn.Dispose()
                End If
                Close()
            End Try
        End Sub

        Private Function ReadNext() As Tuple(Of Byte, Byte())
            Dim type As Byte
            Try
                Dim msg = tds.ReadMessage(type)
                Return Tuple.Create(type, msg)
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            End Try
            Return Tuple.Create(CByte(0), CType(Nothing, Byte()))
        End Function

        ''' <summary>Set when the client cancels (ATTENTION) or goes while a batch or RPC runs; the running statement then stops.</summary>
        Private cancelled As Boolean

        ''' <summary>Reads the client's next message while a batch or RPC runs: an ATTENTION (or the client going) interrupts the running
        ''' SQLite statement and stops the batch at its next statement; the message is answered after the batch as usual.</summary>
        Private Function WatchForAttention(doneToken As Byte) As Tasks.Task(Of Tuple(Of Byte, Byte()))
            cancelled = False
            runningDone = doneToken
            running = True
            Return Tasks.Task.Run(Function()
                                      Dim m = ReadNext()
                                      If m.Item2 Is Nothing OrElse m.Item1 = PktAttention Then
                                          cancelled = True
                                          Interrupt(conn)
                                      End If
                                      Return m
                                  End Function)
        End Function

        ''' <summary>True while a batch or RPC runs (and the reply is not written yet).</summary>
        Private running As Boolean
        Private runningDone As Byte
        Private keepAlive As Timer

        ''' <summary>While a batch runs, a packet now and then (a DONE of nothing, as of a statement without rows) lets the client send its
        ''' cancel: Mono's SqlClient sends the ATTENTION only between the packets it reads.</summary>
        Private Sub KeepAliveTick(state As Object)
            Try
                SyncLock tds
                    If Not running OrElse cancelled Then Return
                    Dim t As New TokenWriter()
                    t.Done(runningDone, DoneMore, 0, 0)
                    tds.WritePacket(PktReply, t.Buf.ToArray())
                End SyncLock
            Catch
            End Try
        End Sub

        ''' <summary>sqlite3_interrupt on the connection (Mono.Data.Sqlite keeps it in its SQLite3 object, whose Cancel calls it).</summary>
        Private Shared Sub Interrupt(c As SqliteConnection)
            If c Is Nothing Then Return
            Try
                Dim f = GetType(SqliteConnection).GetField("_sql", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim sql = f.GetValue(c)
                If sql IsNot Nothing Then sql.GetType().GetMethod("Cancel", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(sql, Nothing)
            Catch
            End Try
        End Sub

        ''' <summary>Stops the batch when the client has cancelled it.</summary>
        Private Sub CheckCancelled()
            If cancelled Then Throw New SqlError(0, "Query cancelled.")
        End Sub

        Private Function PreloginReply() As Byte()
            Dim opts As New List(Of Tuple(Of Byte, Byte())) From {
                Tuple.Create(CByte(0), New Byte() {15, 0, CByte(2000 >> 8), CByte(2000 And &HFF), 0, 0}),
                Tuple.Create(CByte(1), New Byte() {2}),
                Tuple.Create(CByte(2), New Byte() {0}),
                Tuple.Create(CByte(3), New Byte() {}),
                Tuple.Create(CByte(4), New Byte() {0})}
            Dim ms As New MemoryStream()
            Dim offset = opts.Count * 5 + 1
            For Each o In opts
                ms.WriteByte(o.Item1)
                ms.WriteByte(CByte(offset >> 8)) : ms.WriteByte(CByte(offset And &HFF))
                ms.WriteByte(CByte(o.Item2.Length >> 8)) : ms.WriteByte(CByte(o.Item2.Length And &HFF))
                offset += o.Item2.Length
            Next
            ms.WriteByte(&HFF)
            For Each o In opts
                ms.Write(o.Item2, 0, o.Item2.Length)
            Next
            Return ms.ToArray()
        End Function

        Private Function HandleLogin(msg As Byte(), w As TokenWriter) As Boolean
            Dim field = Function(k As Integer) As String
                            Dim off = BitConverter.ToUInt16(msg, 36 + 4 * k), len = BitConverter.ToUInt16(msg, 38 + 4 * k)
                            Return Encoding.Unicode.GetString(msg, off, len * 2)
                        End Function
            hostName = field(0)
            Dim user = field(1)
            Dim pwOff = BitConverter.ToUInt16(msg, 44), pwLen = BitConverter.ToUInt16(msg, 46)
            Dim pw(pwLen * 2 - 1) As Byte
            For i = 0 To pw.Length - 1
                Dim b = msg(pwOff + i) Xor &HA5
                pw(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
            Next
            Dim password = Encoding.Unicode.GetString(pw)
            appName = field(3)
            Dim db = field(8)
            If db = "" Then db = "master"
            Dim lg = server.Settings.FindLogin(user)
            If lg Is Nothing OrElse lg.Password <> password Then
                w.Message(TokError, 18456, 1, 14, "Login failed for user '" & user & "'.", ServerName)
                w.Done(TokDone, DoneError, 0, 0)
                Return False
            End If
            If Not server.EnsureDatabase(db) Then
                w.Message(TokError, 4060, 1, 11, "Cannot open database """ & db & """ requested by the login. The login failed.", ServerName)
                w.Message(TokError, 18456, 1, 14, "Login failed for user '" & user & "'.", ServerName)
                w.Done(TokDone, DoneError, 0, 0)
                Return False
            End If
            login = lg
            loginDatabase = db
            OpenDatabase(db)
            w.EnvChange(1, Database, "master")
            w.Message(TokInfo, 5701, 2, 0, "Changed database context to '" & Database & "'.", ServerName)
            w.EnvChangeBytes(7, Collation, Nothing)
            w.EnvChange(2, "us_english", "")
            w.Message(TokInfo, 5703, 1, 0, "Changed language setting to us_english.", ServerName)
            w.LoginAck(0)
            w.EnvChange(4, "8000", "4096")
            w.Done(TokDone, 0, 0, 0)
            Return True
        End Function

        ''' <summary>Runs script files, each split on GO, on a database that is being created (see Server.EnsureDatabase), in one transaction;
        ''' a failing batch is reported on stderr and the next one runs.</summary>
        Friend Sub RunScripts(name As String, files As IEnumerable(Of String))
            login = New SqlLogin With {.Name = "sa", .Roles = New List(Of String) From {"sysadmin"}}
            OpenDatabase(name)
            Try
                RunSql("BEGIN")
                inTransaction = True
                For Each f In files
                    For Each piece In Text.RegularExpressions.Regex.Split(File.ReadAllText(f), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                        vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
                        Try
                            RunStatements(SplitStatements(Tokenize(piece)), New TokenWriter(), False)
                        Catch ex As Exception
                            Console.Error.WriteLine("SqlServer: " & IO.Path.GetFileName(f) & ": " & ex.Message & " in: " & Left(piece.Trim(), 300))
                        End Try
                    Next
                Next
                If inTransaction Then RunSql("COMMIT")
                inTransaction = False
                RunSql("PRAGMA journal_mode=DELETE")
            Finally
                conn.Dispose()
                conn = Nothing
            End Try
        End Sub

        Private Sub OpenDatabase(name As String)
            If conn IsNot Nothing AndAlso String.Equals(name, Database, StringComparison.OrdinalIgnoreCase) Then Return
            Dim c = server.OpenDatabase(name)
            If conn IsNot Nothing Then conn.Dispose()
            conn = c
            Database = IO.Path.GetFileNameWithoutExtension(server.DatabasePath(name))
            Dim actual = server.DatabaseNames().FirstOrDefault(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If actual IsNot Nothing Then Database = actual
            columnCache.Clear()
            tableNames = Nothing
        End Sub

        ''' <summary>
        ''' Does less than SQL Server's reset of a pooled connection: it drops the #temporary
        ''' tables, rolls back an open transaction and returns to the login database, and leaves the
        ''' rest of the session as it is, where SQL Server also resets SET options.
        ''' </summary>
        Private Sub ResetConnection()
            ' a pooled connection is handed to a new user: its #temporary tables go
            Dim temps As New List(Of String)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name FROM sqlite_temp_master WHERE type = 'table' AND name LIKE '#%'"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        temps.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            For Each t In temps
                RunSql("DROP TABLE temp.[" & t.Replace("]", "]]") & "]")
            Next
            If inTransaction Then
                Try
                    RunSql("ROLLBACK")
                Catch
                End Try
                inTransaction = False
            End If
            If loginDatabase IsNot Nothing AndAlso Not String.Equals(Database, loginDatabase, StringComparison.OrdinalIgnoreCase) AndAlso server.DatabaseExists(loginDatabase) Then OpenDatabase(loginDatabase)
        End Sub

        Private Sub HandleTransaction(msg As Byte(), w As TokenWriter)
            Dim r As New PayloadReader(msg)
            r.SkipAllHeaders()
            Dim kind = r.U16()
            Try
                Select Case kind
                    Case 5
                        BeginTransaction()
                        w.EnvChangeBytes(8, BitConverter.GetBytes(transactionId), Nothing)
                    Case 7, 8
                        Dim old = BitConverter.GetBytes(transactionId)
                        If inTransaction Then If kind = 7 Then RunSql("COMMIT") Else Rollback()
                        inTransaction = False
                        w.EnvChangeBytes(CByte(If(kind = 7, 9, 10)), Nothing, old)
                        r.BVarChar()
                        If Not r.AtEnd AndAlso (r.B() And 1) <> 0 Then
                            BeginTransaction()
                            w.EnvChangeBytes(8, BitConverter.GetBytes(transactionId), Nothing)
                        End If
                End Select
                w.Done(TokDone, 0, 0, 0)
            Catch ex As Exception
                WriteError(w, ex)
                w.Done(TokDone, DoneError, 0, 0)
            End Try
        End Sub

        Private Sub BeginTransaction()
            If inTransaction Then Return
            ' BEGIN IMMEDIATE takes SQLite's single write lock at once. While one session's
            ' transaction is open, every other session's transaction or write waits on it, up to
            ' the busy timeout. SQL Server locks rows or pages instead and lets transactions on
            ' different rows proceed.
            RunSql("BEGIN IMMEDIATE")
            inTransaction = True
            transactionId += 1
        End Sub

        ''' <summary>ROLLBACK; the identity values the transaction took stay taken, as on SQL Server (SQLite's sqlite_sequence would give them again).</summary>
        Private Sub Rollback()
            Dim taken As New List(Of Object())
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, seq FROM sqlite_sequence"
                Try
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            taken.Add({rd.GetValue(0), rd.GetValue(1)})
                        End While
                    End Using
                Catch ex As SqliteException
                    ' no table with an identity yet
                End Try
            End Using
            RunSql("ROLLBACK")
            For Each t In taken
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "DELETE FROM sqlite_sequence WHERE name = @n; INSERT INTO sqlite_sequence (name, seq) VALUES (@n, @s)"
                    cmd.Parameters.AddWithValue("@n", t(0))
                    cmd.Parameters.AddWithValue("@s", t(1))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Sub

        Private Sub HandleRpc(msg As Byte(), w As TokenWriter)
            Dim r As New PayloadReader(msg)
            r.SkipAllHeaders()
            Dim nameLen = r.U16()
            Dim name As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                name = If(id = 10, "sp_executesql", If(id = 11, "sp_prepare", If(id = 13, "sp_execute", "sp_proc" & id)))
            Else
                name = r.Unicode(nameLen)
            End If
            r.U16()
            vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
            Dim ps As New List(Of RpcParam)
            Dim returnStatus = 0
            Try
                While Not r.AtEnd
                    ps.Add(r.Param())
                End While
                If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    ' The second argument, the parameter declaration list, is not read. Each
                    ' variable takes the type and value the client sent for it, where SQL Server
                    ' declares the variables by that list and converts the values to it.
                    For Each p In ps.Skip(2)
                        vars(p.Name) = New Variable With {.Type = p.Type, .Value = p.Value}
                    Next
                    ExecuteBatch(CStr(ps(0).Value), w, True)
                Else
                    Dim args = ps.Select(Function(p) New ProcArg With {.Name = p.Name, .Value = p.Value, .Type = p.Type, .OutputVar = If(p.IsOutput, p.Name, Nothing)}).ToList()
                    For Each p In ps
                        If p.Name <> "" Then vars(p.Name) = New Variable With {.Type = p.Type, .Value = p.Value}
                    Next
                    returnStatus = CallProcedure(name, args, w)
                    For Each a In args.Where(Function(x) x.OutputVar IsNot Nothing)
                        vars(a.OutputVar).Value = a.Value
                    Next
                End If
            Catch ex As Exception
                If cancelled Then Return
                WriteError(w, ex)
                w.Done(TokDoneProc, DoneError, 0, 0)
                Return
            End Try
            w.ReturnStatus(returnStatus)
            For i = 0 To ps.Count - 1
                If ps(i).IsOutput Then
                    Dim v As Variable = Nothing
                    vars.TryGetValue(ps(i).Name, v)
                    w.ReturnValue(i, ps(i).Name, ps(i).Type, If(v Is Nothing, Nothing, v.Value))
                End If
            Next
            w.Done(TokDoneProc, 0, 0, 0)
        End Sub

        Private Sub WriteError(w As TokenWriter, ex As Exception)
            If TypeOf ex Is HandledError Then Return
            Dim se = TryCast(ex, SqlError)
            If se Is Nothing Then se = Translate(ex)
            w.Message(TokError, se.Number, 1, se.Class, se.Message, ServerName)
        End Sub

        Private Shared Function Translate(ex As Exception) As SqlError
            Dim m = ex.Message
            Dim sq = TryCast(ex, SqliteException)
            ' Only a few SQLite messages are matched by their text to SQL Server error numbers,
            ' with the SQLite message appended. Every other error becomes 50000, the number SQL
            ' Server uses for user-raised errors, not for its own failures.
            If m.Contains("no such table") Then Return New SqlError(208, "Invalid object name '" & m.Substring(m.IndexOf("no such table") + 15).Trim().TrimEnd("."c) & "'. (" & m & ")")
            If m.Contains("no such column") Then Return New SqlError(207, "Invalid column name '" & m.Substring(m.IndexOf("no such column") + 16).Trim() & "'. (" & m & ")")
            ' A duplicate in a unique index gives 2627 here too, where SQL Server reports 2601 for
            ' a unique index and keeps 2627 for PRIMARY KEY and UNIQUE constraints.
            If m.Contains("UNIQUE constraint failed") Then Return New SqlError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key. (" & m & ")", 14)
            If m.Contains("NOT NULL constraint failed") Then Return New SqlError(515, "Cannot insert the value NULL into a column that does not allow nulls. (" & m & ")")
            If m.Contains("syntax error") Then Return New SqlError(102, "Incorrect syntax. (" & m & ")", 15)
            Return New SqlError(50000, If(sq IsNot Nothing, "SQLite: ", "") & m)
        End Function
    End Class

End Namespace
