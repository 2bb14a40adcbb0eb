' Stand-in for Microsoft SQL Server: runs T-SQL statements on the session's SQLite connection and writes their results as TDS tokens.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace SqlServer

    Public Class ProcArg
        Public Name As String
        Public Value As Object
        Public Type As SqlType
        ''' <summary>The caller's variable that receives an OUTPUT value.</summary>
        Public OutputVar As String
    End Class

    Partial Public Class Session

        Private ReadOnly columnCache As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Private tableNames As HashSet(Of String)
        Private ReadOnly identityTypes As New List(Of Tuple(Of String, String))
        ''' <summary>The computed columns of the CREATE TABLE being run: name and rewritten expression.</summary>
        Private ReadOnly computedColumns As New List(Of Tuple(Of String, String))
        Private computedTable As String
        Private statementTables As New List(Of String)
        ''' <summary>The aliases the statement gives its tables after FROM/JOIN (alias → table or view).</summary>
        Private ReadOnly statementAliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private returnValue As Integer?

        ''' <summary>Runs a batch (split on GO lines); results go to w as DONE (batch) or DONEINPROC (inside an RPC or procedure).</summary>
        Public Sub ExecuteBatch(sql As String, w As TokenWriter, inProc As Boolean)
            Dim doneToken = If(inProc, TokDoneInProc, TokDone)
            ' GO lines split the text into batches here; SQL Server itself does not know GO, which
            ' client tools such as sqlcmd handle before they send each batch.
            For Each piece In Regex.Split(sql, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Dim statements = SplitStatements(Tokenize(piece))
                Try
                    returnValue = Nothing
                    RunStatements(statements, w, inProc)
                Catch ex As Exception
                    If cancelled AndAlso Not inProc Then Return ' the reply ends with the acknowledgement of the cancel
                    If Trace AndAlso Not TypeOf ex Is HandledError Then Console.Error.WriteLine("  error: " & ex.Message)
                    If Not TypeOf ex Is HandledError Then WriteError(w, ex)
                    ' Any error ends the rest of the text here, later GO batches included. In SQL
                    ' Server many errors, such as a constraint violation, end only their statement
                    ' and the batch goes on, and a batch that a client tool split off at GO runs
                    ' on its own.
                    w.Done(doneToken, DoneError Or DoneMore, 0, 0)
                    If inProc Then Throw New HandledError()
                    Return
                End Try
            Next
        End Sub

        ''' <summary>Thrown after an error token was already written.</summary>
        Private Class HandledError
            Inherits Exception
        End Class

        Private Sub RunStatements(statements As List(Of List(Of Tok)), w As TokenWriter, inProc As Boolean)
            Dim i = 0
            While i < statements.Count
                CheckCancelled()
                Dim s = statements(i)
                Dim first = s(0)
                If first.IsWord("IF") Then
                    If IsTrue(EvaluateScalar(BuildTree(s.Skip(1).ToList()), True)) Then
                        i += 1
                    Else
                        i = NextIndex(statements, i + 1)
                        If i < statements.Count AndAlso statements(i)(0).IsWord("ELSE") Then i += 1
                    End If
                    Continue While
                End If
                If first.IsWord("WHILE") Then
                    Dim bodyEnd = NextIndex(statements, i + 1)
                    Dim body = statements.GetRange(i + 1, bodyEnd - i - 1)
                    While IsTrue(EvaluateScalar(BuildTree(s.Skip(1).ToList()), True))
                        CheckCancelled()
                        RunStatements(body, w, inProc)
                        If returnValue.HasValue Then Return
                        If loopExit = "BREAK" Then loopExit = Nothing : Exit While
                        loopExit = Nothing
                    End While
                    i = bodyEnd : Continue While
                End If
                If first.IsWord("BREAK", "CONTINUE") Then loopExit = first.Text.ToUpperInvariant() : Return
                If first.IsWord("ELSE") Then i = NextIndex(statements, i + 1) : Continue While
                If (first.IsWord("BEGIN") AndAlso s.Count = 1) OrElse first.IsWord("END") Then i += 1 : Continue While
                If first.IsWord("RETURN") Then
                    Dim v = If(s.Count > 1, EvaluateScalar(BuildTree(s.Skip(1).ToList()), False), 0)
                    returnValue = If(v Is Nothing OrElse TypeOf v Is DBNull, 0, CInt(Convert.ToInt64(v)))
                    Return
                End If
                RunStatement(s, w, inProc, i = 0)
                If returnValue.HasValue OrElse loopExit IsNot Nothing Then Return
                i += 1
            End While
        End Sub

        ''' <summary>BREAK or CONTINUE met inside a WHILE body.</summary>
        Private loopExit As String

        Private Shared Function IsTrue(v As Object) As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Convert.ToInt64(v) <> 0
        End Function

        Private Shared Function NextIndex(statements As List(Of List(Of Tok)), j As Integer) As Integer
            If j >= statements.Count Then Return j
            If Not (statements(j)(0).IsWord("BEGIN") AndAlso statements(j).Count = 1) Then
                If statements(j)(0).IsWord("WHILE") Then Return NextIndex(statements, j + 1)
                If statements(j)(0).IsWord("IF") Then
                    Dim k = NextIndex(statements, j + 1)
                    If k < statements.Count AndAlso statements(k)(0).IsWord("ELSE") Then k = NextIndex(statements, k + 1)
                    Return k
                End If
                Return j + 1
            End If
            Dim depth = 0
            For k = j To statements.Count - 1
                If statements(k)(0).IsWord("BEGIN") AndAlso statements(k).Count = 1 Then depth += 1
                If statements(k)(0).IsWord("END") Then
                    depth -= 1
                    If depth = 0 Then Return k + 1
                End If
            Next
            Return statements.Count
        End Function

        Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSERVER_TRACE") = "1"

        Private Sub RunStatement(toks As List(Of Tok), w As TokenWriter, inProc As Boolean, firstInBatch As Boolean)
            If Trace Then Console.Error.WriteLine("[" & Database & "] " & String.Join(" ", toks.Select(Function(t) t.Text)))
            Dim doneToken = If(inProc, TokDoneInProc, TokDone)
            Dim nodes = BuildTree(toks)
            statementTables = FindTables(toks)
            lastStatementNames = SystemNames(toks)
            Dim kw = If(toks(0).Kind = TokKind.Word, toks(0).Text.ToUpperInvariant(), "")
            If kw = "WITH" AndAlso MainVerb(toks) IsNot Nothing Then kw = MainVerb(toks).Text.ToUpperInvariant()
            Select Case kw
                Case "SELECT", "WITH"
                    If toks(0).IsWord("SELECT") AndAlso toks.Count > 1 AndAlso toks(1).Kind = TokKind.Var AndAlso toks.Count > 2 AndAlso toks(2).Text = "=" Then
                        AssignFromSelect(nodes) : Return
                    End If
                    RunQuery(nodes, w, doneToken)
                Case "INSERT", "UPDATE", "DELETE", "MERGE"
                    Dim n = RunDml(nodes)
                    w.Done(doneToken, DoneMore Or DoneCount, If(kw = "INSERT", CmdInsert, If(kw = "DELETE", CmdDelete, CmdUpdate)), n)
                Case "TRUNCATE"
                    ' TRUNCATE runs as a plain DELETE, and SQLite's AUTOINCREMENT counter is kept,
                    ' so new IDENTITY values go on from the old highest one. SQL Server's TRUNCATE
                    ' TABLE resets the identity to its seed.
                    RunDml(BuildTree(New List(Of Tok) From {New Tok(TokKind.Word, "DELETE"), New Tok(TokKind.Word, "FROM")}.Concat(toks.Skip(2)).ToList()))
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "USE"
                    UseDatabase(toks(1).Name, w)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "SET"
                    If toks.Count > 2 AndAlso toks(1).Kind = TokKind.Var Then
                        Dim v = GetVariable(toks(1).Text)
                        Dim expr = toks.Skip(3).ToList()
                        If toks(2).Kind = TokKind.Op AndAlso toks(2).Text <> "=" AndAlso toks.Count > 3 AndAlso toks(3).Text = "=" Then
                            ' SET @x += expr and the like
                            expr = New List(Of Tok) From {toks(1), toks(2), New Tok(TokKind.LPar, "(")}.Concat(toks.Skip(4)).Concat({New Tok(TokKind.RPar, ")")}).ToList()
                        End If
                        Dim value = EvaluateScalar(BuildTree(expr), False)
                        v.Value = If(v.Type Is Nothing, value, v.Type.Convert(value))
                    End If
                    ' A SET of a session option such as NOCOUNT, ANSI_NULLS or DATEFORMAT is
                    ' accepted and changes nothing, so row counts are still sent. With NOCOUNT ON,
                    ' SQL Server leaves the count out of its DONE tokens.
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "DECLARE"
                    DeclareVariables(toks)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "PRINT"
                    Dim v = EvaluateScalar(BuildTree(toks.Skip(1).ToList()), False)
                    w.Message(TokInfo, 0, 1, 0, SqlType.ToText(v), ServerName)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "BEGIN"
                    ' A BEGIN TRANSACTION inside an open transaction does nothing here, and the
                    ' first COMMIT ends it. SQL Server counts nested BEGINs in @@TRANCOUNT and
                    ' commits only at the outermost COMMIT.
                    If Not inTransaction Then BeginTransaction()
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "COMMIT", "ROLLBACK"
                    If Not inTransaction Then
                        Throw New SqlError(If(kw = "COMMIT", 3902, 3903), "The " & kw & " TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                    End If
                    If kw = "COMMIT" Then RunSql(kw) Else Rollback()
                    inTransaction = False
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "CREATE" : RunCreate(toks, nodes, w)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "DROP" : RunDrop(toks, nodes)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "ALTER" : RunAlter(toks, nodes, w)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "EXEC", "EXECUTE" : RunExec(nodes.Skip(1).ToList(), w, inProc)
                ' Whatever the DBCC command is, nothing runs and only the completion message is
                ' sent; in SQL Server commands such as DBCC CHECKIDENT act on the database.
                Case "DBCC"
                    w.Message(TokInfo, 2528, 1, 0, "DBCC execution completed. If DBCC printed error messages, contact your system administrator.", ServerName)
                    w.Done(doneToken, DoneMore, 0, 0)
                Case "BACKUP", "RESTORE"
                    BackupOrRestore(kw = "BACKUP", toks)
                    w.Done(doneToken, DoneMore, 0, 0)
                ' Permissions are not recorded and WAITFOR returns at once; SQL Server applies
                ' GRANT, REVOKE and DENY and makes WAITFOR wait.
                Case "GRANT", "REVOKE", "DENY", "WAITFOR"
                    w.Done(doneToken, DoneMore, 0, 0)
                Case Else
                    If firstInBatch AndAlso toks(0).IsIdent Then
                        RunExec(nodes, w, inProc)
                    Else
                        Throw New SqlError(102, "Incorrect syntax near '" & toks(0).Text & "'.", 15)
                    End If
            End Select
        End Sub

        ' ---- queries and DML ----

        Private Function NewCommand(sql As String, names As IEnumerable(Of String)) As SqliteCommand
            Dim cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For Each n In names
                Dim v As Variable = Nothing
                If Not vars.TryGetValue(n, v) Then Throw New SqlError(137, "Must declare the scalar variable """ & n & """.", 15)
                cmd.Parameters.AddWithValue(n, SqlType.ToSqlite(v.Value))
            Next
            Return cmd
        End Function

        Public Sub RunSql(sql As String)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Private Sub RunQuery(nodes As List(Of Node), w As TokenWriter, doneToken As Byte)
            EnsureSystemTables()
            Dim rw As New Rewriter(Me)
            Dim out = rw.Rewrite(Rewriter.AliasAssignments(nodes))
            Dim items = Rewriter.SelectItems(out)
            Dim names As New List(Of String), types As New List(Of SqlType), rows As New List(Of Object())
            Using cmd = NewCommand(Emit(out), rw.Variables), rd = cmd.ExecuteReader()
                Dim n = rd.FieldCount
                Dim hints(n - 1) As SqlType
                Dim strong(n - 1) As Boolean
                Dim aliased(n - 1) As Boolean
                If items IsNot Nothing AndAlso items.Count = n Then
                    For k = 0 To n - 1
                        Dim expr = Rewriter.StripAlias(items(k))
                        aliased(k) = expr.Count <> items(k).Count OrElse IsColumnRef(expr)
                        hints(k) = rw.TypeOf_(expr)
                        strong(k) = Not IsColumnRef(expr)
                    Next
                End If
                For k = 0 To n - 1
                    Dim nm = rd.GetName(k)
                    If items IsNot Nothing AndAlso items.Count = n AndAlso Not aliased(k) Then nm = ""
                    names.Add(nm)
                    Dim declText = rd.GetDataTypeName(k)
                    Dim decl = SqlType.FromDeclared(declText)
                    ' Mono.Data.Sqlite reports an IDENTITY column (Integer/INTEGER, see CreateTableSql) as INTEGER; the table's own declaration tells int from bigint
                    If String.Equals(declText, "integer", StringComparison.OrdinalIgnoreCase) Then
                        Dim own = If(hints(k), ColumnType(rd.GetName(k)))
                        If own IsNot Nothing AndAlso own.Kind = TypeKind.Int Then decl = own
                    End If
                    types.Add(If(strong(k) AndAlso hints(k) IsNot Nothing, hints(k), If(decl, hints(k))))
                Next
                While rd.Read()
                    Dim row(n - 1) As Object
                    For k = 0 To n - 1
                        Try
                            row(k) = rd.GetValue(k)
                        Catch
                            Try
                                row(k) = rd.GetString(k)
                            Catch
                                row(k) = Nothing
                            End Try
                        End Try
                    Next
                    rows.Add(row)
                End While
            End Using
            For k = 0 To types.Count - 1
                Dim t = types(k)
                ' bytes stay bytes (SUBSTRING of a varbinary column is typed as text by its name)
                If t IsNot Nothing AndAlso t.Kind <> TypeKind.VarBinary AndAlso rows.Any(Function(r) TypeOf r(k) Is Byte()) Then t = New SqlType(TypeKind.VarBinary, -1)
                If t Is Nothing Then
                    For Each row In rows
                        Dim vt = SqlType.FromValue(row(k))
                        t = If(t Is Nothing, vt, t.Widen(vt))
                    Next
                    If t Is Nothing Then t = New SqlType(TypeKind.Int, 4)
                End If
                If t.Kind = TypeKind.NVarChar AndAlso t.Size > 0 Then
                    Dim size = t.Size
                    For Each row In rows
                        Dim s = SqlType.ToText(row(k))
                        If s IsNot Nothing AndAlso s.Length > size Then
                            t = New SqlType(TypeKind.NVarChar, If(s.Length > 4000, -1, 4000)) : size = t.Size
                            If size < 0 Then Exit For
                        End If
                    Next
                End If
                types(k) = t
            Next
            w.ColMetadata(names, types)
            For Each row In rows
                w.Row(types, row)
            Next
            w.Done(doneToken, DoneMore Or DoneCount, CmdSelect, rows.Count)
        End Sub

        Private Shared Function IsColumnRef(expr As List(Of Node)) As Boolean
            If expr.Count = 1 Then Return expr(0).T IsNot Nothing AndAlso expr(0).T.IsIdent
            Return expr.Count = 3 AndAlso expr(1).IsKind(TokKind.Dot) AndAlso expr(2).T IsNot Nothing AndAlso expr(2).T.IsIdent
        End Function

        Private Function RunDml(nodes As List(Of Node)) As Integer
            EnsureSystemTables()
            Dim rw As New Rewriter(Me)
            Dim out = rw.Rewrite(nodes)
            RoundExactNumbers(out)
            out = JoinedUpdateOrDelete(out)
            Using cmd = NewCommand(Emit(out), rw.Variables)
                Dim n = cmd.ExecuteNonQuery()
                Return Math.Max(0, n)
            End Using
        End Function

        ''' <summary>Values written to money/decimal columns by UPDATE … SET or INSERT … VALUES are rounded to the column's scale, as SQL Server stores them
        ''' (SQLite computes in doubles; LINQ's optimistic concurrency compares the stored value with the one it read).</summary>
        Private Sub RoundExactNumbers(out As List(Of Node))
            Dim wrap = Function(expr As List(Of Node), column As String) As List(Of Node)
                           Dim t = ColumnType(column)
                           If t Is Nothing OrElse (t.Kind <> TypeKind.Money AndAlso t.Kind <> TypeKind.Decimal) OrElse expr.Count = 0 Then Return expr
                           Return Call_("ROUND", expr, One(New Tok(TokKind.Num, If(t.Kind = TypeKind.Money, 4, CInt(t.Scale)).ToString())))
                       End Function
            If out(0).IsWord("UPDATE") Then
                Dim setAt = out.FindIndex(Function(x) x.IsWord("SET"))
                If setAt < 0 Then Return
                Dim endAt = out.FindIndex(setAt, Function(x) x.IsWord("FROM", "WHERE", "OUTPUT"))
                If endAt < 0 Then endAt = out.Count
                Dim items = SplitArgs(out.GetRange(setAt + 1, endAt - setAt - 1))
                For Each item In items
                    Dim eq = item.FindIndex(Function(x) x.IsKind(TokKind.Op) AndAlso x.T.Text = "=")
                    If eq < 1 OrElse item(eq - 1).T Is Nothing OrElse Not item(eq - 1).T.IsIdent Then Continue For
                    Dim value = wrap(item.Skip(eq + 1).ToList(), item(eq - 1).T.Name)
                    item.RemoveRange(eq + 1, item.Count - eq - 1)
                    item.AddRange(value)
                Next
                out.RemoveRange(setAt + 1, endAt - setAt - 1)
                out.InsertRange(setAt + 1, JoinArgs(items))
            ElseIf out(0).IsWord("INSERT") Then
                Dim valuesAt = out.FindIndex(Function(x) x.IsWord("VALUES"))
                Dim colsAt = out.FindIndex(Function(x) x.IsGroup)
                If valuesAt < 0 OrElse colsAt < 0 OrElse colsAt > valuesAt Then Return
                Dim cols = SplitArgs(out(colsAt).Kids).Select(Function(c) If(c.Count > 0 AndAlso c.Last().T IsNot Nothing, c.Last().T.Name, "")).ToList()
                For k = valuesAt + 1 To out.Count - 1
                    If Not out(k).IsGroup Then Continue For
                    Dim vals = SplitArgs(out(k).Kids)
                    For v = 0 To Math.Min(vals.Count, cols.Count) - 1
                        vals(v) = wrap(vals(v), cols(v))
                    Next
                    out(k) = New Node(JoinArgs(vals))
                Next
            End If
        End Sub

        ''' <summary>UPDATE … SET … FROM … JOIN and DELETE x FROM … JOIN, in SQLite's forms (UPDATE … FROM, DELETE … WHERE rowid IN).</summary>
        Private Function JoinedUpdateOrDelete(out As List(Of Node)) As List(Of Node)
            Dim isUpdate = out(0).IsWord("UPDATE")
            Dim isDelete = out(0).IsWord("DELETE")
            If Not isUpdate AndAlso Not isDelete Then Return out
            Dim froms = Enumerable.Range(0, out.Count).Where(Function(k) out(k).IsWord("FROM")).ToList()
            Dim fromAt As Integer
            Dim targetAt As Integer
            If isUpdate Then
                If froms.Count = 0 Then Return out
                fromAt = froms(0) : targetAt = 1
            Else
                targetAt = If(out.Count > 1 AndAlso out(1).IsWord("FROM"), 2, 1)
                Dim second = froms.Where(Function(k) k > targetAt).ToList()
                If second.Count = 0 Then Return out
                fromAt = second(0)
            End If
            Dim whereAt = Enumerable.Range(fromAt, out.Count - fromAt).Where(Function(k) out(k).IsWord("WHERE")).DefaultIfEmpty(out.Count).First()
            Dim target = out(targetAt).T.Name
            If targetAt + 2 < out.Count AndAlso out(targetAt + 1).IsKind(TokKind.Dot) Then target = out(targetAt + 2).T.Name
            Dim fromClause = out.GetRange(fromAt + 1, whereAt - fromAt - 1)
            Dim whereClause = If(whereAt < out.Count, out.GetRange(whereAt + 1, out.Count - whereAt - 1), New List(Of Node))
            ' the real table of the target: an alias in the FROM clause, or the table itself
            Dim table = target
            For k = 0 To fromClause.Count - 1
                If fromClause(k).T IsNot Nothing AndAlso fromClause(k).T.IsIdent AndAlso String.Equals(fromClause(k).T.Name, target, StringComparison.OrdinalIgnoreCase) AndAlso k > 0 Then
                    Dim p = k - 1
                    If fromClause(p).IsWord("AS") Then p -= 1
                    If p >= 0 AndAlso fromClause(p).T IsNot Nothing AndAlso fromClause(p).T.IsIdent AndAlso Not fromClause(p).IsWord("JOIN", "FROM", "ON", "AND") Then table = fromClause(p).T.Name
                    Exit For
                End If
            Next
            Dim q = Function(s As String) "[" & s.Replace("]", "]]") & "]"
            Dim sql As String
            If isDelete Then
                sql = "DELETE FROM " & q(table) & " WHERE rowid IN (SELECT " & q(target) & ".rowid FROM " & Emit(fromClause) & If(whereClause.Count > 0, " WHERE " & Emit(whereClause), "") & ")"
            Else
                ' each SET value becomes a column of a subquery over the FROM clause, joined back to the target by rowid
                Dim setAt = out.FindIndex(Function(x) x.IsWord("SET"))
                Dim sets = SplitArgs(out.GetRange(setAt + 1, fromAt - setAt - 1))
                Dim assigns As New List(Of String), columns As New List(Of String)
                For k = 0 To sets.Count - 1
                    Dim s = sets(k)
                    Dim eq = s.FindIndex(Function(x) x.IsKind(TokKind.Op) AndAlso x.T.Text = "=")
                    assigns.Add(q(s(eq - 1).T.Name) & " = [__source].[c" & k & "]")
                    columns.Add(Emit(s.Skip(eq + 1)) & " AS [c" & k & "]")
                Next
                sql = "UPDATE " & q(table) & " AS [__target] SET " & String.Join(", ", assigns) & " FROM (SELECT " & q(target) & ".rowid AS [__rid], " & String.Join(", ", columns) &
                      " FROM " & Emit(fromClause) & If(whereClause.Count > 0, " WHERE " & Emit(whereClause), "") & ") AS [__source] WHERE [__target].rowid = [__source].[__rid]"
            End If
            Return New List(Of Node) From {Raw(sql)}
        End Function

        Private Function EvaluateScalar(nodes As List(Of Node), asCondition As Boolean) As Object
            EnsureSystemTables()
            Dim rw As New Rewriter(Me)
            Dim out = rw.Rewrite(nodes)
            Dim sql = If(asCondition, "SELECT CASE WHEN " & Emit(out) & " THEN 1 ELSE 0 END", "SELECT " & Emit(out))
            Using cmd = NewCommand(sql, rw.Variables)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Sub AssignFromSelect(nodes As List(Of Node))
            ' SELECT @a = expr, @b = expr [FROM …]
            Dim items = Rewriter.SelectItems(nodes)
            Dim targets = items.Select(Function(it) it(0).T.Text).ToList()
            Dim rest = nodes.ToList()
            Dim e = rest.FindIndex(Function(x) x.IsWord("FROM", "WHERE", "ORDER", "GROUP"))
            Dim tail = If(e < 0, New List(Of Node), rest.Skip(e).ToList())
            Dim q As New List(Of Node) From {New Node(New Tok(TokKind.Word, "SELECT"))}
            q.AddRange(JoinArgs(items.Select(Function(it) it.Skip(2).ToList())))
            q.AddRange(tail)
            Dim rw As New Rewriter(Me)
            Dim out = rw.Rewrite(q)
            Using cmd = NewCommand(Emit(out), rw.Variables), rd = cmd.ExecuteReader()
                While rd.Read()
                    For k = 0 To targets.Count - 1
                        GetVariable(targets(k)).Value = If(rd.IsDBNull(k), Nothing, rd.GetValue(k))
                    Next
                End While
            End Using
        End Sub

        Private Function GetVariable(name As String) As Variable
            Dim v As Variable = Nothing
            If Not vars.TryGetValue(name, v) Then Throw New SqlError(137, "Must declare the scalar variable """ & name & """.", 15)
            Return v
        End Function

        Private Sub DeclareVariables(toks As List(Of Tok))
            Dim nodes = BuildTree(toks.Skip(1).ToList())
            For Each d In SplitArgs(nodes)
                If d.Count < 2 OrElse Not d(0).IsKind(TokKind.Var) Then Continue For
                Dim k = 1
                If d(k).IsWord("AS") Then k += 1
                Dim typeText = Emit(d.Skip(k).TakeWhile(Function(x) Not (x.IsKind(TokKind.Op) AndAlso x.T.Text = "=")).ToList())
                ' When SqlType.FromDeclared gives Nothing for the declared type, the variable
                ' becomes nvarchar(4000); SQL Server rejects a variable of a type it cannot find.
                Dim v As New Variable With {.Type = If(SqlType.FromDeclared(typeText), New SqlType(TypeKind.NVarChar, 4000))}
                vars(d(0).T.Text) = v
                Dim eq = d.FindIndex(Function(x) x.IsKind(TokKind.Op) AndAlso x.T.Text = "=")
                If eq > 0 Then v.Value = v.Type.Convert(EvaluateScalar(d.Skip(eq + 1).ToList(), False))
            Next
        End Sub

        ' ---- databases ----

        Private Sub UseDatabase(name As String, w As TokenWriter)
            If Not server.EnsureDatabase(name) Then Throw New SqlError(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
            ' USE rolls back an open transaction here; in SQL Server the transaction stays open
            ' across a change of database context.
            If inTransaction Then RunSql("ROLLBACK") : inTransaction = False
            Dim old = Database
            OpenDatabase(name)
            w.EnvChange(1, Database, old)
            w.Message(TokInfo, 5701, 1, 0, "Changed database context to '" & Database & "'.", ServerName)
        End Sub

        Private Sub BackupOrRestore(backup As Boolean, toks As List(Of Tok))
            Dim db = toks(2).Name
            Dim diskAt = toks.FindIndex(Function(t) t.IsWord("DISK"))
            Dim file = toks.Skip(diskAt).FirstOrDefault(Function(t) t.Kind = TokKind.Str)
            If file Is Nothing Then Throw New SqlError(102, "Incorrect syntax: DISK = '…' expected.", 15)
            Dim target = LocalPath(file.Name)
            If backup Then
                If Not server.DatabaseExists(db) Then Throw New SqlError(911, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
                ' An existing backup file is replaced by a fresh copy of the database. By default
                ' (NOINIT), SQL Server's BACKUP appends a new backup set to an existing file.
                If IO.File.Exists(target) Then IO.File.Delete(target)
                Using c = server.OpenDatabase(db), cmd = c.CreateCommand()
                    cmd.CommandText = "VACUUM INTO @file"
                    cmd.Parameters.AddWithValue("@file", target)
                    cmd.ExecuteNonQuery()
                End Using
            Else
                If Not IO.File.Exists(target) Then Throw New SqlError(3201, "Cannot open backup device '" & file.Name & "'. Operating system error 2(The system cannot find the file specified.).")
                If server.InUseByOthers(db, Me) Then Throw New SqlError(3101, "Exclusive access could not be obtained because the database is in use.")
                ' Restoring the session's own current database closes and reopens it here. SQL
                ' Server refuses this (error 3102) until the session has moved to another
                ' database.
                If String.Equals(db, Database, StringComparison.OrdinalIgnoreCase) Then conn.Dispose() : conn = Nothing
                For Each suffix In {"-wal", "-shm"}
                    If IO.File.Exists(server.DatabasePath(db) & suffix) Then IO.File.Delete(server.DatabasePath(db) & suffix)
                Next
                IO.File.Copy(target, server.DatabasePath(db), True)
                If conn Is Nothing Then OpenDatabase(db)
            End If
        End Sub

        ''' <summary>A file named by the client (often a Windows path) as a path here: as given when its folder exists, else in the data folder.</summary>
        Private Function LocalPath(name As String) As String
            Dim p = name.Replace("\"c, "/"c)
            Dim dir = ""
            Try
                dir = Path.GetDirectoryName(p)
            Catch
            End Try
            ' A path with a drive letter, or one whose folder does not exist here, is reduced to
            ' its file name in the data folder. SQL Server uses the path as given and fails when
            ' its folder is missing.
            If dir <> "" AndAlso Not Regex.IsMatch(p, "^[A-Za-z]:") AndAlso Directory.Exists(dir) Then Return p
            Return Path.Combine(server.Settings.DataFolder, Path.GetFileName(p))
        End Function

        ' ---- DDL ----

        Private Sub RunCreate(toks As List(Of Tok), nodes As List(Of Node), w As TokenWriter)
            Dim k = 1
            If toks(k).IsWord("UNIQUE") Then k += 1
            If toks(k).IsWord("CLUSTERED", "NONCLUSTERED") Then k += 1
            Dim what = toks(k).Text.ToUpperInvariant()
            Select Case what
                Case "DATABASE"
                    Dim name = toks(k + 1).Name
                    If server.DatabaseExists(name) Then Throw New SqlError(1801, "Database '" & name & "' already exists. Choose a different database name.")
                    If name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then Throw New SqlError(102, "Incorrect database name '" & name & "'.", 15)
                    Using c = server.OpenDatabase(name) : End Using
                Case "TABLE"
                    identityTypes.Clear()
                    computedColumns.Clear()
                    Dim sql = CreateTableSql(nodes.Skip(k + 1).ToList())
                    RunSql(sql)
                    If computedColumns.Count > 0 Then
                        ' SQLite's generated columns take no user functions (they are not marked deterministic): computed columns are stored by triggers
                        Dim sets = String.Join(", ", computedColumns.Select(Function(c) "[" & c.Item1 & "] = (" & c.Item2 & ")"))
                        For Each ev In {"INSERT", "UPDATE"}
                            RunSql("CREATE TRIGGER [__computed_" & computedTable.Trim("["c, "]"c) & "_" & ev.ToLowerInvariant() & "] AFTER " & ev & " ON " & computedTable & " BEGIN UPDATE " & computedTable & " SET " & sets & " WHERE rowid = NEW.rowid; END")
                        Next
                    End If
                    For Each it In identityTypes
                        RunSql("CREATE TABLE IF NOT EXISTS __standin_types (tbl TEXT COLLATE NOCASE, col TEXT COLLATE NOCASE, type TEXT, PRIMARY KEY (tbl, col))")
                        Using cmd = conn.CreateCommand()
                            cmd.CommandText = "INSERT OR REPLACE INTO __standin_types VALUES (@t, @c, @y)"
                            cmd.Parameters.AddWithValue("@t", nodes.Skip(k + 1).TakeWhile(Function(x) Not x.IsGroup).Last(Function(x) x.T IsNot Nothing AndAlso x.T.IsIdent).T.Name)
                            cmd.Parameters.AddWithValue("@c", it.Item1)
                            cmd.Parameters.AddWithValue("@y", it.Item2)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    columnCache.Clear() : tableNames = Nothing
                Case "VIEW"
                    Dim asAt = nodes.FindIndex(Function(x) x.IsWord("AS"))
                    Dim rw As New Rewriter(Me)
                    Dim name = rw.Rewrite(nodes.Skip(k + 1).Take(asAt - k - 1).ToList())
                    RunSql("CREATE VIEW " & Emit(name) & " AS " & Emit(rw.Rewrite(nodes.Skip(asAt + 1).ToList())))
                    columnCache.Clear() : tableNames = Nothing
                Case "INDEX"
                    Dim rw As New Rewriter(Me)
                    ' The INCLUDE, WITH and WHERE parts are dropped, so a filtered UNIQUE index
                    ' here checks every row of the table; in SQL Server a filtered index covers
                    ' only the rows its WHERE selects.
                    Dim body = nodes.Skip(k).TakeWhile(Function(x) Not x.IsWord("INCLUDE", "WITH", "WHERE")).Where(Function(x) Not x.IsWord("CLUSTERED", "NONCLUSTERED")).ToList()
                    Dim onAt = body.FindLastIndex(Function(x) x.IsWord("ON"))
                    If onAt > 0 AndAlso onAt = body.Count - 2 AndAlso Not body.Last().IsGroup Then body.RemoveRange(onAt, 2)
                    RunSql("CREATE " & If(toks(1).IsWord("UNIQUE"), "UNIQUE ", "") & Emit(rw.Rewrite(body)))
                Case "PROC", "PROCEDURE"
                    SaveProcedure(toks, k)
                Case "FUNCTION"
                    SaveFunction(toks, k)
                Case "LOGIN"
                    ' CREATE LOGIN [x] WITH PASSWORD = N'…', …: kept in the settings file
                    If Not login.Sysadmin AndAlso Not login.Roles.Contains("securityadmin") Then Throw New SqlError(15247, "User does not have permission to perform this action.")
                    If server.Settings.AddLogin(toks(k + 1).Name, LoginOption(toks, "PASSWORD")) Is Nothing Then Throw New SqlError(15025, "The server principal '" & toks(k + 1).Name & "' already exists.")
                Case Else
                    ' users, schemas, roles, functions, triggers, statistics: accepted, nothing to keep
            End Select
        End Sub

        ''' <summary>CREATE TABLE with SQL Server column types kept as declared (SQLite reports them back), IDENTITY as INTEGER PRIMARY KEY AUTOINCREMENT.</summary>
        Private Function CreateTableSql(rest As List(Of Node)) As String
            Dim rw As New Rewriter(Me)
            Dim g = rest.FindIndex(Function(x) x.IsGroup)
            Dim name = Emit(rw.Rewrite(rest.Take(g).ToList()))
            Dim defs = SplitArgs(rest(g).Kids)
            Dim identity As String = Nothing
            For Each d In defs
                If d.Count > 0 AndAlso Not d(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") AndAlso d.Any(Function(x) x.IsWord("IDENTITY")) Then identity = d(0).T.Name
            Next
            Dim cols As New List(Of String)
            For Each d In defs
                If d.Count = 0 Then Continue For
                Dim k = 0
                If d(0).IsWord("CONSTRAINT") Then k = 2
                If d(k).IsWord("PRIMARY", "UNIQUE") Then
                    Dim grp = d.First(Function(x) x.IsGroup)
                    Dim keyCols = SplitArgs(grp.Kids).Select(Function(c) c(0).T.Name).ToList()
                    If identity IsNot Nothing AndAlso keyCols.Count = 1 AndAlso String.Equals(keyCols(0), identity, StringComparison.OrdinalIgnoreCase) Then Continue For
                    cols.Add(If(d(k).IsWord("PRIMARY") AndAlso identity Is Nothing, "PRIMARY KEY", "UNIQUE") & " (" & String.Join(", ", keyCols.Select(Function(c) "[" & c & "]")) & ")")
                    Continue For
                End If
                ' FOREIGN KEY and CHECK constraints, and inline INDEX definitions, are left out of
                ' the table, so nothing enforces them here, unlike SQL Server.
                If d(k).IsWord("FOREIGN", "CHECK", "INDEX") Then Continue For
                ' a column: name, type, options
                Dim colName = d(0).T.Name
                Dim j = 1
                Dim typeNodes As New List(Of Node)
                If j < d.Count AndAlso d(j).T IsNot Nothing AndAlso d(j).T.IsIdent AndAlso Not d(j).IsWord("NOT", "NULL", "IDENTITY", "DEFAULT", "CONSTRAINT", "PRIMARY", "AS") Then
                    If j + 2 < d.Count AndAlso d(j + 1).IsKind(TokKind.Dot) Then j += 2 ' [dbo].[type]
                    typeNodes.Add(New Node(New Tok(TokKind.Word, d(j).T.Name))) : j += 1
                    If j < d.Count AndAlso d(j).IsGroup Then
                        ' SQLite takes only numbers as type arguments: (MAX) is kept as (-1), which SqlType reads as max
                        typeNodes.Add(New Node(d(j).Kids.Select(Function(x) If(x.IsWord("MAX"), New Node(New Tok(TokKind.Num, "-1")), x)).ToList()))
                        j += 1
                    End If
                End If
                Dim typeText = Emit(typeNodes)
                If typeText = "" Then
                    ' a computed column [X] AS expr: a column of the expression's type, kept up to date by triggers (see RunCreate)
                    Dim asAt = d.FindIndex(Function(x) x.IsWord("AS"))
                    ' A computed column of a temporary (#) table is left out of the table
                    ' entirely, while SQL Server keeps it.
                    If asAt < 0 OrElse name.StartsWith("[#") Then Continue For
                    Dim crw As New Rewriter(Me)
                    Dim savedTables = statementTables
                    columnCache(name.Trim("["c, "]"c)) = defs.Where(Function(x) x.Count > 1 AndAlso x(0).T IsNot Nothing AndAlso x(0).T.IsIdent AndAlso x(1).T IsNot Nothing AndAlso x(1).T.IsIdent AndAlso Not x(1).IsWord("AS")).
                        GroupBy(Function(x) x(0).T.Name, StringComparer.OrdinalIgnoreCase).ToDictionary(Function(x) x.Key, Function(x) Emit(x.First().Skip(1).Take(If(x.First().Count > 2 AndAlso x.First()(2).IsGroup, 2, 1))), StringComparer.OrdinalIgnoreCase)
                    statementTables = New List(Of String) From {name.Trim("["c, "]"c)}
                    Dim expr = crw.Rewrite(d.Skip(asAt + 1).Where(Function(x) Not x.IsWord("PERSISTED")).ToList())
                    Dim ct = If(crw.TypeOf_(expr), New SqlType(TypeKind.NVarChar, 4000))
                    statementTables = savedTables
                    columnCache.Clear()
                    computedColumns.Add(Tuple.Create(colName, Emit(expr)))
                    computedTable = name
                    cols.Add("[" & colName & "] " & MappingShapes.TypeName(ct) & If(ct.IsText, " COLLATE CZ", ""))
                    Continue For
                End If
                If String.Equals(typeText, "integer", StringComparison.OrdinalIgnoreCase) Then typeText = "int"
                If String.Equals(colName, identity, StringComparison.OrdinalIgnoreCase) Then
                    ' SQLite makes only a column typed INTEGER the rowid; another declared size (bigint…) is kept in the side table __standin_types
                    Dim idType = SqlType.FromDeclared(typeText)
                    If idType IsNot Nothing AndAlso idType.Size <> 4 Then identityTypes.Add(Tuple.Create(colName, typeText))
                    ' The seed and increment of IDENTITY(seed, increment) are not used: SQLite's
                    ' AUTOINCREMENT starts at 1 and steps by 1, where SQL Server starts at the
                    ' seed and steps by the increment.
                    cols.Add("[" & colName & "] INTEGER PRIMARY KEY AUTOINCREMENT")
                    Continue For
                End If
                Dim st = SqlType.FromDeclared(typeText)
                ' money and decimals with a scale get SQLite's REAL affinity ("money REAL"), so that whole amounts too divide with their fraction as in SQL Server
                If st IsNot Nothing AndAlso (st.Kind = TypeKind.Money OrElse (st.Kind = TypeKind.Decimal AndAlso st.Scale > 0)) Then typeNodes.Insert(1, New Node(New Tok(TokKind.Word, "REAL"))) : typeText = Emit(typeNodes)
                Dim sb As New Text.StringBuilder("[" & colName & "] " & typeText)
                If st IsNot Nothing AndAlso st.IsText Then sb.Append(" COLLATE CZ")
                While j < d.Count
                    If d(j).IsWord("NOT") AndAlso j + 1 < d.Count AndAlso d(j + 1).IsWord("NULL") Then
                        sb.Append(" NOT NULL") : j += 2
                    ElseIf d(j).IsWord("DEFAULT") AndAlso j + 1 < d.Count Then
                        Dim e = j + 1
                        Dim expr As New List(Of Node) From {d(e)}
                        If e + 1 < d.Count AndAlso d(e + 1).IsGroup AndAlso Not d(e).IsGroup Then expr.Add(d(e + 1)) : e += 1
                        If d(j + 1).IsKind(TokKind.Op) AndAlso e + 1 < d.Count Then expr.Add(d(e + 1)) : e += 1
                        sb.Append(" DEFAULT (" & Emit(rw.Rewrite(expr)) & ")")
                        j = e + 1
                    ElseIf d(j).IsWord("PRIMARY") Then
                        sb.Append(" PRIMARY KEY") : j += 2
                    ElseIf d(j).IsWord("UNIQUE") Then
                        sb.Append(" UNIQUE") : j += 1
                    ElseIf d(j).IsWord("COLLATE", "CONSTRAINT") Then
                        ' A column's own COLLATE clause is skipped: every text column gets COLLATE
                        ' CZ here, while SQL Server uses the collation the column declares.
                        j += 2
                    Else
                        j += 1
                    End If
                End While
                cols.Add(sb.ToString())
            Next
            Return "CREATE " & If(name.StartsWith("[#"), "TEMP ", "") & "TABLE " & name & " (" & String.Join(", ", cols) & ")"
        End Function

        Private Sub RunDrop(toks As List(Of Tok), nodes As List(Of Node))
            Dim what = toks(1).Text.ToUpperInvariant()
            Dim rw As New Rewriter(Me)
            Select Case what
                Case "DATABASE"
                    Dim name = toks(2).Name
                    If Not server.DatabaseExists(name) Then Throw New SqlError(3701, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.", 11)
                    If String.Equals(name, Database, StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(3702, "Cannot drop database """ & name & """ because it is currently in use.")
                    ' Only the session's own current database is refused; other sessions that use
                    ' the database do not stop the drop. SQL Server refuses to drop a database any
                    ' session is using (error 3702).
                    Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
                    For Each suffix In {"", "-wal", "-shm"}
                        If File.Exists(server.DatabasePath(name) & suffix) Then File.Delete(server.DatabasePath(name) & suffix)
                    Next
                Case "TABLE", "VIEW"
                    Dim rest = rw.Rewrite(nodes.Skip(2).ToList())
                    For Each item In SplitArgs(rest)
                        RunSql("DROP " & what & " " & Emit(item))
                    Next
                    columnCache.Clear() : tableNames = Nothing
                Case "INDEX"
                    Dim rest = rw.Rewrite(nodes.Skip(2).ToList())
                    Dim onAt = rest.FindIndex(Function(x) x.IsWord("ON"))
                    If onAt > 0 Then rest = rest.Take(onAt).ToList()
                    If rest.Count = 3 AndAlso rest(1).IsKind(TokKind.Dot) Then rest = rest.Skip(2).ToList()
                    RunSql("DROP INDEX " & Emit(rest))
                Case "PROC", "PROCEDURE", "FUNCTION"
                    Dim name = nodes.Last().T.Name
                    Dim f = If(what = "FUNCTION", server.FunctionFile(Database, name), server.ProcedureFile(Database, name))
                    ' Dropping a procedure or function that has no body file succeeds silently
                    ' here; SQL Server raises error 3701.
                    If File.Exists(f) Then File.Delete(f)
                Case "LOGIN"
                    DropLogin(toks(2).Name)
            End Select
        End Sub

        Private Sub RunAlter(toks As List(Of Tok), nodes As List(Of Node), w As TokenWriter)
            If toks(1).IsWord("PROC", "PROCEDURE", "FUNCTION") Then RunCreate(toks, nodes, w) : Return
            If toks(1).IsWord("LOGIN") Then
                ' ALTER LOGIN [x] WITH PASSWORD = '…' [OLD_PASSWORD = '…']; ENABLE, DISABLE and other options are accepted
                Dim password = LoginOption(toks, "PASSWORD")
                If password IsNot Nothing Then ChangePassword(LoginOption(toks, "OLD_PASSWORD"), password, toks(2).Name)
                Return
            End If
            If toks.Count > 5 AndAlso toks(1).IsWord("SERVER") AndAlso toks(2).IsWord("ROLE") AndAlso toks(4).IsWord("ADD", "DROP") AndAlso toks(5).IsWord("MEMBER") Then
                SetServerRole(toks(6).Name, toks(3).Name, toks(4).IsWord("ADD"))
                Return
            End If
            Dim onAt = nodes.FindIndex(Function(x) x.IsWord("ON")), rebuildAt = nodes.FindIndex(Function(x) x.IsWord("REBUILD"))
            If toks(1).IsWord("INDEX") AndAlso onAt > 0 AndAlso rebuildAt > onAt Then
                ' ALTER INDEX … ON t REBUILD: SQLite rebuilds the table's indexes
                RunSql("REINDEX " & Emit(New Rewriter(Me).Rewrite(nodes.Skip(onAt + 1).Take(rebuildAt - onAt - 1).ToList())))
                Return
            End If
            ' An ALTER of any other object, such as ALTER VIEW or ALTER DATABASE, returns without
            ' changing anything, while SQL Server applies it.
            If Not toks(1).IsWord("TABLE") Then Return
            Dim addAt = nodes.FindIndex(Function(x) x.IsWord("ADD"))
            ' An ALTER TABLE that adds a constraint or default, or that alters or drops a column,
            ' changes nothing here; SQL Server carries these out.
            If addAt < 0 OrElse (addAt + 1 < nodes.Count AndAlso nodes(addAt + 1).IsWord("CONSTRAINT", "PRIMARY", "FOREIGN", "UNIQUE", "CHECK", "DEFAULT")) Then Return
            Dim rw As New Rewriter(Me)
            Dim table = Emit(rw.Rewrite(nodes.Skip(2).Take(addAt - 2).ToList()))
            Dim defs = SplitArgs(nodes.Skip(addAt + 1).ToList())
            For Each d In defs
                If d.Count > 0 AndAlso d(0).IsWord("COLUMN") Then d.RemoveAt(0)
                Dim one = CreateTableSql(New List(Of Node) From {Raw("x"), New Node(d)})
                RunSql("ALTER TABLE " & table & " ADD COLUMN " & one.Substring(one.IndexOf("("c) + 1).TrimEnd(")"c))
            Next
            columnCache.Clear()
        End Sub

        ' ---- procedures ----

        Private Sub RunExec(nodes As List(Of Node), w As TokenWriter, inProc As Boolean)
            Dim i = 0
            Dim rvVar As String = Nothing
            If nodes.Count > 2 AndAlso nodes(0).IsKind(TokKind.Var) AndAlso nodes(1).IsKind(TokKind.Op) AndAlso nodes(1).T.Text = "=" Then
                rvVar = nodes(0).T.Text : i = 2
            End If
            If i < nodes.Count AndAlso nodes(i).IsGroup Then
                ' EXEC ('dynamic sql')
                ExecuteBatch(SqlType.ToText(EvaluateScalar(nodes(i).Kids, False)), w, True)
                Return
            End If
            Dim name = nodes(i).T.Name
            i += 1
            While i + 1 < nodes.Count AndAlso nodes(i).IsKind(TokKind.Dot)
                If nodes(i + 1).T IsNot Nothing AndAlso nodes(i + 1).T.IsIdent Then name = nodes(i + 1).T.Name
                i += 2
            End While
            Dim args As New List(Of ProcArg)
            For Each a In SplitArgs(nodes.Skip(i).ToList())
                If a.Count = 0 Then Continue For
                Dim arg As New ProcArg
                Dim k = 0
                If a.Count > 2 AndAlso a(0).IsKind(TokKind.Var) AndAlso a(1).IsKind(TokKind.Op) AndAlso a(1).T.Text = "=" Then arg.Name = a(0).T.Text : k = 2
                Dim valueNodes = a.Skip(k).ToList()
                If valueNodes.Count > 0 AndAlso valueNodes.Last().IsWord("OUTPUT", "OUT") Then
                    valueNodes.RemoveAt(valueNodes.Count - 1)
                    If valueNodes.Count = 1 AndAlso valueNodes(0).IsKind(TokKind.Var) Then arg.OutputVar = valueNodes(0).T.Text
                End If
                If valueNodes.Count = 1 AndAlso valueNodes(0).IsWord("DEFAULT") Then Continue For
                arg.Value = ArgumentValue(valueNodes)
                arg.Type = If(arg.OutputVar IsNot Nothing AndAlso vars.ContainsKey(arg.OutputVar), vars(arg.OutputVar).Type, SqlType.FromValue(arg.Value))
                args.Add(arg)
            Next
            Dim rv = CallProcedure(name, args, w)
            For Each a In args.Where(Function(x) x.OutputVar IsNot Nothing)
                If vars.ContainsKey(a.OutputVar) Then vars(a.OutputVar).Value = a.Value
            Next
            If rvVar IsNot Nothing Then GetVariable(rvVar).Value = rv
            If inProc Then
                w.Done(TokDoneInProc, DoneMore, 0, 0)
            Else
                w.ReturnStatus(rv)
                w.Done(TokDoneProc, DoneMore, 0, 0)
            End If
        End Sub

        Private Function ArgumentValue(v As List(Of Node)) As Object
            If v.Count = 1 AndAlso v(0).T IsNot Nothing Then
                Dim t = v(0).T
                Select Case t.Kind
                    Case TokKind.Str : Return t.Name
                    Case TokKind.Num
                        Dim l As Long
                        If Long.TryParse(t.Text, l) Then Return If(l >= Integer.MinValue AndAlso l <= Integer.MaxValue, CObj(CInt(l)), l)
                        Return Decimal.Parse(t.Text, NumberStyles.Float, CultureInfo.InvariantCulture)
                    Case TokKind.Var : Return GetVariable(t.Text).Value
                    Case TokKind.Word, TokKind.Quoted
                        If t.IsWord("NULL") Then Return Nothing
                        Return t.Name
                End Select
            End If
            Dim r = EvaluateScalar(v, False)
            Return If(TypeOf r Is DBNull, Nothing, r)
        End Function

        ''' <summary>Runs a procedure: a system procedure, a body file of the database's procedures folder, or (unknown) nothing; returns its RETURN value.</summary>
        Private Function CallProcedure(name As String, args As List(Of ProcArg), w As TokenWriter) As Integer
            Dim arg = Function(i As Integer, argName As String) As Object
                          Dim a = args.FirstOrDefault(Function(x) String.Equals(x.Name, argName, StringComparison.OrdinalIgnoreCase))
                          If a Is Nothing AndAlso i < args.Count AndAlso args(i).Name Is Nothing Then a = args(i)
                          Return If(a Is Nothing, Nothing, a.Value)
                      End Function
            Select Case name.ToLowerInvariant()
                Case "sp_executesql"
                    Dim saved = vars
                    ' OUTPUT parameters of sp_executesql get no value back: the argument values
                    ' are not read from the inner variables before the caller's set returns, so an
                    ' OUTPUT variable keeps the value it passed in. SQL Server returns the inner
                    ' value.
                    vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
                    For Each a In args.Skip(2)
                        vars(a.Name) = New Variable With {.Type = a.Type, .Value = a.Value}
                    Next
                    Try
                        ExecuteBatch(SqlType.ToText(args(0).Value), w, True)
                    Finally
                        vars = saved
                    End Try
                    Return 0
                Case "sp_spaceused"
                    ' Any arguments are ignored, so even sp_spaceused with @objname gives the
                    ' whole-database result. Reserved and data both show the file size, and
                    ' index_size and unused show 0 KB. SQL Server reports the named object's rows
                    ' and pages when @objname is given.
                    SpaceUsed(w)
                    Return 0
                Case "sp_msforeachtable"
                    ' the command once for each table, ? standing for its name
                    Dim command = SqlType.ToText(arg(0, "@command1"))
                    For Each t In SchemaObjects().Where(Function(o) o.Item2 = "table")
                        ExecuteBatch(command.Replace("?", "[dbo].[" & t.Item1.Replace("]", "]]") & "]"), w, True)
                    Next
                    Return 0
                Case "sp_password"
                    ChangePassword(SqlType.ToText(arg(0, "@old")), SqlType.ToText(arg(1, "@new")), If(SqlType.ToText(arg(2, "@loginame")), login.Name))
                    Return 0
                Case "sp_addlogin"
                    Dim loginName = SqlType.ToText(arg(0, "@loginame"))
                    If Not login.Sysadmin AndAlso Not login.Roles.Contains("securityadmin") Then Throw New SqlError(15247, "User does not have permission to perform this action.")
                    If server.Settings.AddLogin(loginName, SqlType.ToText(arg(1, "@passwd"))) Is Nothing Then Throw New SqlError(15025, "The server principal '" & loginName & "' already exists.")
                    Return 0
                Case "sp_droplogin"
                    DropLogin(SqlType.ToText(arg(0, "@loginame")))
                    Return 0
                Case "sp_addsrvrolemember", "sp_dropsrvrolemember"
                    SetServerRole(SqlType.ToText(arg(0, "@loginame")), SqlType.ToText(arg(1, "@rolename")), name.ToLowerInvariant() = "sp_addsrvrolemember")
                    Return 0
                Case "sp_attach_db", "sp_detach_db", "sp_grantdbaccess", "sp_revokedbaccess", "sp_addrolemember", "sp_droprolemember",
                     "sp_updatestats", "sp_adduser", "sp_dropuser", "sp_defaultdb", "sp_changedbowner", "sp_configure", "sp_recompile"
                    ' These procedures return 0 and return no rows and change nothing. For
                    ' example, sp_configure lists no options, and sp_attach_db and sp_detach_db
                    ' attach or detach no file.
                    Return 0
            End Select
            Dim file = server.FindBodyFile(Database, "procedures", name)
            Dim started = DateTime.Now, sw = Stopwatch.StartNew()
            ' A procedure with neither a body file nor a mapping entry runs as an empty one
            ' returning 0; SQL Server raises error 2812 for a procedure it cannot find.
            If file Is Nothing Then
                ' no body: the result sets the mapping declares, without rows
                Dim mapped = server.Shapes.Find(name)
                If mapped IsNot Nothing Then
                    For Each rs In mapped.ResultSets.Where(Function(x) x.Count > 0)
                        w.ColMetadata(rs.Select(Function(c) c.Item1).ToList(), rs.Select(Function(c) c.Item2).ToList())
                        w.Done(TokDoneInProc, DoneMore Or DoneCount, CmdSelect, 0)
                    Next
                End If
                server.CountProcedureCall(Database, name, started, sw.Elapsed)
                Return 0
            End If
            Dim lines = IO.File.ReadAllLines(file)
            Dim paramNames As New List(Of String)
            If lines.Length > 0 AndAlso lines(0).TrimStart().StartsWith("-- params:", StringComparison.OrdinalIgnoreCase) Then
                paramNames = lines(0).Substring(lines(0).IndexOf(":"c) + 1).Split(","c).Select(Function(p) p.Trim()).Where(Function(p) p <> "").ToList()
            End If
            Dim savedVars = vars
            vars = New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
            ' The saved body keeps only parameter names, so a parameter the caller leaves out is
            ' NULL here. SQL Server gives it its declared default, or raises error 201 when it has
            ' none.
            For Each p In paramNames
                vars(p) = New Variable With {.Type = New SqlType(TypeKind.NVarChar, 4000)}
            Next
            For i = 0 To args.Count - 1
                Dim pn = If(args(i).Name, If(i < paramNames.Count, paramNames(i), "@" & (i + 1)))
                args(i).Name = pn
                ' A parameter's declared type is lost: it takes the type of the caller's value, or
                ' nvarchar(4000), where SQL Server converts each argument to the declared type.
                vars(pn) = New Variable With {.Type = If(args(i).Type, New SqlType(TypeKind.NVarChar, 4000)), .Value = args(i).Value}
            Next
            Dim savedReturn = returnValue
            Try
                returnValue = Nothing
                RunStatements(SplitStatements(Tokenize(String.Join(vbLf, lines))), w, True)
                For Each a In args
                    a.Value = vars(a.Name).Value
                Next
                Return If(returnValue, 0)
            Finally
                vars = savedVars
                returnValue = savedReturn
                server.CountProcedureCall(Database, Path.GetFileNameWithoutExtension(file), started, sw.Elapsed)
            End Try
        End Function

        ''' <summary>CREATE PROCEDURE keeps its body as a file of the database's procedures folder.</summary>
        Private Sub SaveProcedure(toks As List(Of Tok), k As Integer)
            Dim j = k + 1
            Dim name = toks(j).Name
            While j + 2 < toks.Count AndAlso toks(j + 1).Kind = TokKind.Dot
                j += 2 : name = toks(j).Name
            End While
            Dim asAt = toks.FindIndex(j, Function(t) t.IsWord("AS"))
            Dim params = toks.Skip(j + 1).Take(asAt - j - 1).Where(Function(t) t.Kind = TokKind.Var).Select(Function(t) t.Text)
            Dim body = String.Join(" ", toks.Skip(asAt + 1).Select(Function(t) t.Text))
            Dim f = server.ProcedureFile(Database, name)
            Directory.CreateDirectory(Path.GetDirectoryName(f))
            ' A plain CREATE PROCEDURE over an existing name overwrites its body file here; SQL
            ' Server raises error 2714 because the object already exists.
            IO.File.WriteAllText(f, "-- params: " & String.Join(", ", params) & vbLf & body & vbLf)
        End Sub

        ''' <summary>CREATE FUNCTION … RETURNS type AS BEGIN … RETURN expr END, or RETURNS TABLE AS RETURN (SELECT …): kept as a body file of the database's functions folder.</summary>
        Private Sub SaveFunction(toks As List(Of Tok), k As Integer)
            Dim j = k + 1
            Dim name = toks(j).Name
            While j + 2 < toks.Count AndAlso toks(j + 1).Kind = TokKind.Dot
                j += 2 : name = toks(j).Name
            End While
            Dim returnsAt = toks.FindIndex(j, Function(t) t.IsWord("RETURNS"))
            Dim params = toks.Skip(j + 1).Take(returnsAt - j - 1).Where(Function(t) t.Kind = TokKind.Var).Select(Function(t) t.Text)
            Dim asAt = toks.FindIndex(returnsAt, Function(t) t.IsWord("AS"))
            Dim returnType = String.Join("", toks.Skip(returnsAt + 1).Take(asAt - returnsAt - 1).Select(Function(t) t.Text))
            Dim retAt = toks.FindLastIndex(Function(t) t.IsWord("RETURN"))
            ' Only the tokens after the last RETURN are kept, so any statements a scalar function
            ' runs before its final RETURN are dropped; SQL Server runs the whole BEGIN … END
            ' body.
            Dim body = toks.Skip(retAt + 1).ToList()
            If body.Count > 0 AndAlso body.Last().IsWord("END") AndAlso Not returnType.Equals("TABLE", StringComparison.OrdinalIgnoreCase) Then body.RemoveAt(body.Count - 1)
            Dim f = server.FunctionFile(Database, name)
            Directory.CreateDirectory(Path.GetDirectoryName(f))
            IO.File.WriteAllText(f, "-- params: " & String.Join(", ", params) & vbLf & If(returnType.Equals("TABLE", StringComparison.OrdinalIgnoreCase), "", "-- returns: " & returnType & vbLf) & String.Join(" ", body.Select(Function(t) t.Text)) & vbLf)
        End Sub

        Public Function UserFunction(name As String) As UserFunctionBody Implements IRewriteContext.UserFunction
            Dim f = server.FindBodyFile(Database, "functions", name)
            If f Is Nothing Then Return Nothing
            Dim uf As New UserFunctionBody
            Dim body As New List(Of String)
            For Each line In IO.File.ReadAllLines(f)
                Dim t = line.Trim()
                If t.StartsWith("-- params:", StringComparison.OrdinalIgnoreCase) Then
                    uf.Params = t.Substring(10).Split(","c).Select(Function(p) p.Trim()).Where(Function(p) p <> "").ToList()
                ElseIf t.StartsWith("-- returns:", StringComparison.OrdinalIgnoreCase) Then
                    uf.ReturnType = t.Substring(11).Trim()
                Else
                    body.Add(line)
                End If
            Next
            uf.Body = String.Join(vbLf, body)
            Return uf
        End Function

        ''' <summary>A function the mapping declares composable but that has no body: NULL of its declared type, or (table-valued) no rows of its columns.</summary>
        Public Function MappedFunction(name As String) As UserFunctionBody Implements IRewriteContext.MappedFunction
            Dim mapped = server.Shapes.Find(name)
            If mapped Is Nothing OrElse Not mapped.IsComposable Then Return Nothing
            Dim uf As New UserFunctionBody With {.Params = mapped.Parameters}
            If mapped.ResultSets.Count > 0 AndAlso mapped.ResultSets(0).Count > 0 Then
                uf.Body = "SELECT " & String.Join(", ", mapped.ResultSets(0).Select(Function(c) "CAST(NULL AS " & MappingShapes.TypeName(c.Item2) & ") AS [" & c.Item1 & "]")) & " WHERE 1 = 0"
            Else
                uf.Body = "NULL"
                uf.ReturnType = If(mapped.ReturnType, "nvarchar(4000)")
            End If
            Return uf
        End Function

        Private Sub ChangePassword(old As String, newPassword As String, loginName As String)
            Dim target = server.Settings.FindLogin(loginName)
            Dim admin = login.Sysadmin OrElse login.Roles.Contains("securityadmin")
            If target Is Nothing OrElse (target IsNot login AndAlso Not admin) Then Throw New SqlError(15151, "Cannot alter the login '" & loginName & "', because it does not exist or you do not have permission.")
            If (old IsNot Nothing OrElse Not admin) AndAlso old <> target.Password Then Throw New SqlError(15151, "Cannot alter the login '" & loginName & "', because the old password is incorrect.")
            server.Settings.SetPassword(target, If(newPassword, ""))
        End Sub

        ''' <summary>The value of an option of CREATE/ALTER LOGIN (PASSWORD = N'…'), or Nothing.</summary>
        Private Shared Function LoginOption(toks As List(Of Tok), name As String) As String
            Dim i = toks.FindIndex(Function(t) t.IsWord(name))
            If i < 0 OrElse i + 2 >= toks.Count OrElse toks(i + 1).Text <> "=" Then Return Nothing
            Return toks(i + 2).Name
        End Function

        Private Sub DropLogin(loginName As String)
            Dim target = server.Settings.FindLogin(loginName)
            If target Is Nothing OrElse (Not login.Sysadmin AndAlso Not login.Roles.Contains("securityadmin")) Then Throw New SqlError(15151, "Cannot drop the login '" & loginName & "', because it does not exist or you do not have permission.")
            server.Settings.DropLogin(target)
        End Sub

        Private Sub SetServerRole(loginName As String, role As String, member As Boolean)
            Dim target = server.Settings.FindLogin(loginName)
            If target Is Nothing Then Throw New SqlError(15151, "Cannot alter the server role '" & role & "', because the login '" & loginName & "' does not exist or you do not have permission.")
            If Not login.Sysadmin AndAlso (Not login.Roles.Contains("securityadmin") OrElse String.Equals(role, "sysadmin", StringComparison.OrdinalIgnoreCase)) Then Throw New SqlError(15247, "User does not have permission to perform this action.")
            server.Settings.SetRole(target, role, member)
        End Sub

        Private Sub SpaceUsed(w As TokenWriter)
            RunSql("PRAGMA wal_checkpoint(PASSIVE)")
            Dim size = New FileInfo(server.DatabasePath(Database)).Length
            Dim mb = Function(b As Long) (b / 1048576.0).ToString("0.00", CultureInfo.InvariantCulture) & " MB"
            Dim kb = Function(b As Long) (b \ 1024).ToString(CultureInfo.InvariantCulture) & " KB"
            Dim v18 = New SqlType(TypeKind.NVarChar, 18)
            Dim t1 = {New SqlType(TypeKind.NVarChar, 128), v18, v18}
            w.ColMetadata({"database_name", "database_size", "unallocated space"}, t1)
            w.Row(t1, {Database, mb(size), mb(0)})
            w.Done(TokDoneInProc, DoneMore Or DoneCount, CmdSelect, 1)
            Dim t2 = {v18, v18, v18, v18}
            w.ColMetadata({"reserved", "data", "index_size", "unused"}, t2)
            w.Row(t2, {kb(size), kb(size), "0 KB", "0 KB"})
            w.Done(TokDoneInProc, DoneMore Or DoneCount, CmdSelect, 1)
        End Sub

        ' ---- types, tables and system answers ----

        Private schemaVersion As Long = -1

        Private Function Tables() As HashSet(Of String)
            ' another session may have changed the schema: the cached names and column types hold only while schema_version stays
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "PRAGMA schema_version"
                Dim v = Convert.ToInt64(cmd.ExecuteScalar())
                If v <> schemaVersion Then
                    schemaVersion = v
                    tableNames = Nothing
                    columnCache.Clear()
                End If
            End Using
            If tableNames Is Nothing Then
                tableNames = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view')"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            tableNames.Add(rd.GetString(0))
                        End While
                    End Using
                End Using
            End If
            Return tableNames
        End Function

        Private Function FindTables(toks As List(Of Tok)) As List(Of String)
            Dim t = Tables()
            ' a name after "alias." or "AS" is a column or an alias (PECE's CISOBEDA), not the table of that name; "dbo." still names a table.
            ' The tables named after FROM, JOIN, INTO, UPDATE (also as [dbo].[x]) come first: they decide a column's type.
            Dim named = Function(i As Integer) i > 0 AndAlso (toks(i - 1).IsWord("FROM", "JOIN", "INTO", "UPDATE") OrElse
                                                             (i > 2 AndAlso toks(i - 1).Kind = TokKind.Dot AndAlso toks(i - 3).IsWord("FROM", "JOIN", "INTO", "UPDATE")))
            Dim found = toks.Select(Function(x, i) Tuple.Create(x, i)).Where(Function(p) p.Item1.IsIdent AndAlso t.Contains(p.Item1.Name) AndAlso
                                        Not (p.Item2 >= 1 AndAlso toks(p.Item2 - 1).IsWord("AS")) AndAlso
                                        Not (p.Item2 >= 2 AndAlso toks(p.Item2 - 1).Kind = TokKind.Dot AndAlso Not String.Equals(toks(p.Item2 - 2).Name, "dbo", StringComparison.OrdinalIgnoreCase))).ToList()
            statementAliases.Clear()
            For Each p In found.Where(Function(x) named(x.Item2))
                Dim j = p.Item2 + If(p.Item2 + 1 < toks.Count AndAlso toks(p.Item2 + 1).IsWord("AS"), 2, 1)
                If j < toks.Count AndAlso toks(j).IsIdent AndAlso Not toks(j).IsWord("WHERE", "ON", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "OUTER", "JOIN", "GROUP", "ORDER", "UNION", "HAVING", "SET", "VALUES", "SELECT", "WITH", "OPTION", "EXCEPT", "INTERSECT", "OUTPUT", "DEFAULT") Then statementAliases(toks(j).Name) = p.Item1.Name
            Next
            Return found.Where(Function(p) named(p.Item2)).Concat(found.Where(Function(p) Not named(p.Item2))).
                Select(Function(p) p.Item1.Name).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
        End Function

        Private Function Columns(table As String) As Dictionary(Of String, String)
            Dim r As Dictionary(Of String, String) = Nothing
            If columnCache.TryGetValue(table, r) Then Return r
            r = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info([" & table.Replace("]", "]]") & "])"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        r(rd.GetString(1)) = If(rd.IsDBNull(2), "", rd.GetString(2))
                    End While
                End Using
            End Using
            If Tables().Contains("__standin_types") Then
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "SELECT col, type FROM __standin_types WHERE tbl = @t"
                    cmd.Parameters.AddWithValue("@t", table)
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            r(rd.GetString(0)) = rd.GetString(1)
                        End While
                    End Using
                End Using
            End If
            columnCache(table) = r
            Return r
        End Function

        Public Function ColumnType(column As String, Optional qualifier As String = Nothing) As SqlType Implements IRewriteContext.ColumnType
            Dim table As String = Nothing
            If qualifier IsNot Nothing AndAlso (statementAliases.TryGetValue(qualifier, table) OrElse Tables().Contains(qualifier)) Then
                Dim declared As String = Nothing
                If Columns(If(table, qualifier)).TryGetValue(column, declared) Then Return SqlType.FromDeclared(declared)
            End If
            For Each t In statementTables
                Dim decl As String = Nothing
                If Columns(t).TryGetValue(column, decl) Then Return SqlType.FromDeclared(decl)
            Next
            Return Nothing
        End Function

        Public Function VariableType(name As String) As SqlType Implements IRewriteContext.VariableType
            Dim v As Variable = Nothing
            If Not vars.TryGetValue(name, v) Then Return Nothing
            If v.Type IsNot Nothing AndAlso v.Type.Kind = TypeKind.NVarChar AndAlso v.Value IsNot Nothing AndAlso Not TypeOf v.Value Is String Then Return SqlType.FromValue(v.Value)
            Return v.Type
        End Function

        Public Function SystemFunction(name As String, args As List(Of Object)) As Node Implements IRewriteContext.SystemFunction
            Dim a0 = If(args.Count > 0 AndAlso args(0) IsNot Nothing, args(0).ToString(), "")
            Select Case name.ToUpperInvariant()
                Case "SERVERPROPERTY"
                    Select Case a0.ToLowerInvariant()
                        Case "servername", "machinename", "computernamephysicalnetbios" : Return New Node(Tok.Literal(ServerName))
                        Case "productversion" : Return New Node(Tok.Literal("15.0.2000.5"))
                        Case "productlevel" : Return New Node(Tok.Literal("RTM"))
                        Case "edition" : Return New Node(Tok.Literal("Express Edition (64-bit)"))
                        Case "engineedition" : Return New Node(New Tok(TokKind.Num, server.Settings.EngineEdition.ToString()))
                        Case "collation" : Return New Node(Tok.Literal("Czech_CI_AS"))
                        Case "isintegratedsecurityonly", "isclustered", "issingleuser" : Return New Node(New Tok(TokKind.Num, "0"))
                    End Select
                    Return New Node(New Tok(TokKind.Word, "NULL"))
                Case "IS_SRVROLEMEMBER", "IS_MEMBER"
                    Dim who = If(args.Count > 1 AndAlso args(1) IsNot Nothing, server.Settings.FindLogin(args(1).ToString()), login)
                    Dim role = If(args.Count > 0 AndAlso args(0) IsNot Nothing, args(0).ToString(), "sysadmin")
                    Return New Node(New Tok(TokKind.Num, If(who IsNot Nothing AndAlso (who.Sysadmin OrElse who.Roles.Contains(role, StringComparer.OrdinalIgnoreCase)), "1", "0")))
                Case "SUSER_SNAME", "SUSER_NAME" : Return New Node(Tok.Literal(login.Name))
                Case "USER_NAME" : Return New Node(Tok.Literal(If(login.Sysadmin, "dbo", login.Name)))
                Case "DB_NAME"
                    If args.Count > 0 AndAlso args(0) IsNot Nothing Then
                        Dim names = server.DatabaseNames()
                        Dim id = CInt(args(0))
                        Return New Node(If(id >= 1 AndAlso id <= names.Count, Tok.Literal(names(id - 1)), New Tok(TokKind.Word, "NULL")))
                    End If
                    Return New Node(Tok.Literal(Database))
                Case "DB_ID"
                    Dim names = server.DatabaseNames()
                    Dim idx = names.FindIndex(Function(n) String.Equals(n, If(args.Count > 0 AndAlso args(0) IsNot Nothing, a0, Database), StringComparison.OrdinalIgnoreCase))
                    Return New Node(If(idx < 0, New Tok(TokKind.Word, "NULL"), New Tok(TokKind.Num, (idx + 1).ToString())))
                Case "HOST_NAME" : Return New Node(Tok.Literal(hostName))
                Case "APP_NAME" : Return New Node(Tok.Literal(appName))
                Case "OBJECT_ID"
                    ' Only the last part of the name is looked up, and a second argument giving
                    ' the object type is not checked. SQL Server matches the database and schema
                    ' parts, and gives NULL when the object's type differs from the one asked for.
                    Dim o = a0
                    If o.Contains(".") Then o = o.Substring(o.LastIndexOf("."c) + 1)
                    o = o.Trim("["c, "]"c)
                    Return Raw("(SELECT rowid + " & ObjectIdBase & " FROM sqlite_master WHERE name = '" & o.Replace("'", "''") & "' COLLATE NOCASE)")
                Case "DATABASEPROPERTYEX"
                    Dim p = If(args.Count > 1 AndAlso args(1) IsNot Nothing, args(1).ToString().ToLowerInvariant(), "")
                    If p = "collation" Then Return New Node(Tok.Literal("Czech_CI_AS"))
                    If p = "status" Then Return New Node(Tok.Literal("ONLINE"))
                    If p = "recovery" Then Return New Node(Tok.Literal("SIMPLE"))
                    Return New Node(New Tok(TokKind.Word, "NULL"))
            End Select
            Return New Node(New Tok(TokKind.Word, "NULL"))
        End Function

        ''' <summary>master.dbo.sysdatabases, sys.databases and INFORMATION_SCHEMA views as temporary tables filled from the stand-in's state.</summary>
        Private Sub EnsureSystemTables()
            Dim storage As New Lazy(Of List(Of Object()))(AddressOf StorageRows)
            For Each t In If(lastStatementNames, New List(Of String))
                Select Case t.ToLowerInvariant()
                    Case "sysdatabases"
                        FillTemp("sysdatabases", "name nvarchar(128), dbid smallint, crdate datetime, filename nvarchar(260), cmptlevel tinyint",
                                 server.DatabaseNames().Select(Function(n, i) New Object() {n, i + 1, File.GetCreationTime(server.DatabasePath(n)), server.DatabasePath(n), 150}))
                    Case "sys_databases"
                        FillTemp("sys_databases", "name nvarchar(128), database_id int, create_date datetime, compatibility_level tinyint, collation_name nvarchar(128), state_desc nvarchar(60), service_broker_guid uniqueidentifier, is_broker_enabled bit",
                                 server.DatabaseNames().Select(Function(n, i) New Object() {n, i + 1, File.GetCreationTime(server.DatabasePath(n)), 150, "Czech_CI_AS", "ONLINE", Server.DatabaseGuid(n), False}))
                    Case "information_schema_tables"
                        FillTemp("information_schema_tables", "TABLE_CATALOG nvarchar(128), TABLE_SCHEMA nvarchar(128), TABLE_NAME nvarchar(128), TABLE_TYPE varchar(10)",
                                 SchemaObjects().Select(Function(o) New Object() {Database, "dbo", o.Item1, If(o.Item2 = "view", "VIEW", "BASE TABLE")}))
                    Case "information_schema_columns"
                        Dim rows As New List(Of Object())
                        For Each o In SchemaObjects()
                            Dim pos = 0
                            For Each c In Columns(o.Item1)
                                pos += 1
                                Dim st = SqlType.FromDeclared(c.Value)
                                Dim dt = If(c.Value.Contains("("), c.Value.Substring(0, c.Value.IndexOf("("c)), c.Value).ToLowerInvariant().Split(" "c)(0)
                                ' IS_NULLABLE is always YES here; SQL Server gives NO for a NOT
                                ' NULL column.
                                rows.Add(New Object() {Database, "dbo", o.Item1, c.Key, pos, "YES", If(dt = "integer", "int", dt), If(st IsNot Nothing AndAlso st.IsText, CObj(st.Size), Nothing)})
                            Next
                        Next
                        FillTemp("information_schema_columns", "TABLE_CATALOG nvarchar(128), TABLE_SCHEMA nvarchar(128), TABLE_NAME nvarchar(128), COLUMN_NAME nvarchar(128), ORDINAL_POSITION int, IS_NULLABLE varchar(3), DATA_TYPE nvarchar(128), CHARACTER_MAXIMUM_LENGTH int", rows)
                    Case "information_schema_key_column_usage"
                        Dim rows As New List(Of Object())
                        For Each o In SchemaObjects().Where(Function(x) x.Item2 = "table")
                            Using cmd = conn.CreateCommand()
                                cmd.CommandText = "PRAGMA table_info([" & o.Item1.Replace("]", "]]") & "])"
                                Using rd = cmd.ExecuteReader()
                                    While rd.Read()
                                        Dim pk = Convert.ToInt32(rd.GetValue(5))
                                        ' Only primary-key columns are listed, under an invented
                                        ' PK_ name; SQL Server's KEY_COLUMN_USAGE also lists the
                                        ' columns of UNIQUE and FOREIGN KEY constraints under
                                        ' their real names.
                                        If pk > 0 Then rows.Add(New Object() {Database, "dbo", "PK_" & o.Item1, Database, "dbo", o.Item1, rd.GetString(1), pk})
                                    End While
                                End Using
                            End Using
                        Next
                        FillTemp("information_schema_key_column_usage", "CONSTRAINT_CATALOG nvarchar(128), CONSTRAINT_SCHEMA nvarchar(128), CONSTRAINT_NAME nvarchar(128), TABLE_CATALOG nvarchar(128), TABLE_SCHEMA nvarchar(128), TABLE_NAME nvarchar(128), COLUMN_NAME nvarchar(128), ORDINAL_POSITION int", rows)
                    Case "sys_tables", "sys_objects", "sys_views"
                        ' The create_date column is the time of the query, not the time the object
                        ' was created as in SQL Server.
                        FillTemp(t.ToLowerInvariant(), "name nvarchar(128), object_id int, type char(2), type_desc nvarchar(60), create_date datetime",
                                 SchemaObjects().Where(Function(o) t.ToLowerInvariant() = "sys_objects" OrElse (o.Item2 = "view") = (t.ToLowerInvariant() = "sys_views")).
                                 Select(Function(o) New Object() {o.Item1, ObjectIdBase + o.Item3, If(o.Item2 = "view", "V", "U"), If(o.Item2 = "view", "VIEW", "USER_TABLE"), DateTime.Now}))
                    Case "sys_indexes"
                        FillTemp("sys_indexes", "object_id int, index_id int, name nvarchar(128), type tinyint, type_desc nvarchar(60)",
                                 storage.Value.Select(Function(x) New Object() {x(0), x(1), x(2), Math.Min(CInt(x(1)), 2), {"HEAP", "CLUSTERED", "NONCLUSTERED"}(Math.Min(CInt(x(1)), 2))}))
                    Case "sys_partitions"
                        FillTemp("sys_partitions", "partition_id bigint, object_id int, index_id int, partition_number int, [rows] bigint",
                                 storage.Value.Select(Function(x) New Object() {CLng(x(0)) * 1000 + CInt(x(1)), x(0), x(1), 1, x(3)}))
                    Case "sys_allocation_units"
                        FillTemp("sys_allocation_units", "allocation_unit_id bigint, type tinyint, type_desc nvarchar(60), container_id bigint, total_pages bigint, used_pages bigint, data_pages bigint",
                                 storage.Value.Select(Function(x) New Object() {CLng(x(0)) * 1000 + CInt(x(1)), 1, "IN_ROW_DATA", CLng(x(0)) * 1000 + CInt(x(1)), x(4), x(5), x(5)}))
                    Case "sys_dm_exec_procedure_stats"
                        Dim names = server.DatabaseNames()
                        SyncLock server.ProcedureStats
                            FillTemp("sys_dm_exec_procedure_stats", "database_id int, object_id int, type char(2), type_desc nvarchar(60), last_execution_time datetime, execution_count bigint, total_elapsed_time bigint",
                                     server.ProcedureStats.Values.Where(Function(p) names.Contains(p.Database, StringComparer.OrdinalIgnoreCase)).
                                     Select(Function(p) New Object() {names.FindIndex(Function(n) String.Equals(n, p.Database, StringComparison.OrdinalIgnoreCase)) + 1, p.ObjectId, "P", "SQL_STORED_PROCEDURE", p.LastExecution, p.ExecutionCount, p.TotalMicroseconds}).ToList())
                        End SyncLock
                    Case "object_names"
                        Dim names = server.DatabaseNames()
                        Dim rows = SchemaObjects().Select(Function(o) New Object() {ObjectIdBase + o.Item3, names.FindIndex(Function(n) String.Equals(n, Database, StringComparison.OrdinalIgnoreCase)) + 1, o.Item1}).ToList()
                        SyncLock server.ProcedureStats
                            rows.AddRange(server.ProcedureStats.Values.Select(Function(p) New Object() {p.ObjectId, names.FindIndex(Function(n) String.Equals(n, p.Database, StringComparison.OrdinalIgnoreCase)) + 1, p.Name}))
                        End SyncLock
                        FillTemp("object_names", "object_id int, database_id int, name nvarchar(128)", rows)
                End Select
            Next
        End Sub

        ''' <summary>Object ids are the rowids of sqlite_master from here on (user objects of SQL Server have ids above 255).</summary>
        Private Const ObjectIdBase As Long = 1000

        ''' <summary>The tables and their indexes as sys.indexes, sys.partitions and sys.allocation_units show them: object id, index id (a table is 1
        ''' with a primary key, else 0 for a heap; its SQLite indexes 2, 3…), name, rows (COUNT), total and used 8 KB pages (SQLite's dbstat).</summary>
        Private Function StorageRows() As List(Of Object())
            Dim bytes As New Dictionary(Of String, Long())(StringComparer.OrdinalIgnoreCase)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, SUM(pgsize), SUM(pgsize - unused) FROM dbstat GROUP BY name"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        bytes(rd.GetString(0)) = {Convert.ToInt64(rd.GetValue(1)), Convert.ToInt64(rd.GetValue(2))}
                    End While
                End Using
            End Using
            Dim pages = Function(name As String, k As Integer) As Long
                            Dim b As Long() = Nothing
                            Return If(bytes.TryGetValue(name, b), (b(k) + 8191) \ 8192, 0L)
                        End Function
            Dim r As New List(Of Object())
            For Each o In SchemaObjects().Where(Function(x) x.Item2 = "table")
                Dim id = ObjectIdBase + o.Item3
                Dim count As Long, hasKey As Boolean
                Dim indexes As New List(Of String)
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = "SELECT COUNT(*) FROM [" & o.Item1.Replace("]", "]]") & "]"
                    count = Convert.ToInt64(cmd.ExecuteScalar())
                    cmd.CommandText = "SELECT COUNT(*) FROM pragma_table_info(@t) WHERE pk > 0"
                    cmd.Parameters.AddWithValue("@t", o.Item1)
                    hasKey = Convert.ToInt64(cmd.ExecuteScalar()) > 0
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'index' AND tbl_name = @t ORDER BY rowid"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            indexes.Add(rd.GetString(0))
                        End While
                    End Using
                End Using
                r.Add(New Object() {id, If(hasKey, 1, 0), If(hasKey, "PK_" & o.Item1, Nothing), count, pages(o.Item1, 0), pages(o.Item1, 1)})
                For k = 0 To indexes.Count - 1
                    r.Add(New Object() {id, k + 2, indexes(k), count, pages(indexes(k), 0), pages(indexes(k), 1)})
                Next
            Next
            Return r
        End Function

        Private lastStatementNames As List(Of String)

        ''' <summary>The system views a statement names (sysdatabases, sys.X, INFORMATION_SCHEMA.X).</summary>
        Private Shared Function SystemNames(toks As List(Of Tok)) As List(Of String)
            Dim r As New List(Of String)
            For i = 0 To toks.Count - 1
                If Not toks(i).IsIdent Then Continue For
                If String.Equals(toks(i).Name, "sysdatabases", StringComparison.OrdinalIgnoreCase) Then r.Add("sysdatabases")
                If String.Equals(toks(i).Name, "OBJECT_NAME", StringComparison.OrdinalIgnoreCase) Then r.Add("object_names")
                If i + 2 < toks.Count AndAlso toks(i + 1).Kind = TokKind.Dot AndAlso toks(i + 2).IsIdent AndAlso
                   (String.Equals(toks(i).Name, "sys", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(toks(i).Name, "INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)) Then
                    r.Add(toks(i).Name.ToLowerInvariant() & "_" & toks(i + 2).Name.ToLowerInvariant())
                End If
            Next
            Return r
        End Function

        Private Function SchemaObjects() As List(Of Tuple(Of String, String, Long))
            Dim r As New List(Of Tuple(Of String, String, Long))
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT name, type, rowid FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%' AND name <> '__standin_types' ORDER BY name"
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        r.Add(Tuple.Create(rd.GetString(0), rd.GetString(1), rd.GetInt64(2)))
                    End While
                End Using
            End Using
            Return r
        End Function

        Private Sub FillTemp(name As String, columnsSql As String, rows As IEnumerable(Of Object()))
            RunSql("DROP TABLE IF EXISTS temp.[" & name & "]")
            RunSql("CREATE TEMP TABLE [" & name & "] (" & columnsSql & ")")
            Dim n = columnsSql.Split(","c).Length
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "INSERT INTO temp.[" & name & "] VALUES (" & String.Join(", ", Enumerable.Range(0, n).Select(Function(i) "@c" & i)) & ")"
                For Each row In rows
                    cmd.Parameters.Clear()
                    For i = 0 To n - 1
                        cmd.Parameters.AddWithValue("@c" & i, SqlType.ToSqlite(row(i)))
                    Next
                    cmd.ExecuteNonQuery()
                Next
            End Using
        End Sub
    End Class

End Namespace
