' Stand-in for Microsoft SQL Server: a small T-SQL tokenizer, statement splitter and rewriter to SQLite's dialect.
Imports System.Globalization
Imports System.Text

Namespace SqlServer

    ''' <summary>
    ''' T-SQL text is not run by SQL Server here: Tokenize, SplitStatements and BuildTree turn it
    ''' into a tree of tokens and parenthesised groups, which Rewriter.Rewrite changes into SQLite's
    ''' dialect and Emit turns back into text, so any construct the rewrite passes through unchanged
    ''' behaves as SQLite defines it, not as SQL Server does.
    ''' </summary>
    Public Enum TokKind
        Word
        Quoted
        Str
        Num
        Var
        Op
        LPar
        RPar
        Comma
        Dot
        Semi
        Raw
    End Enum

    Public Class Tok
        Public Kind As TokKind
        Public Text As String
        ''' <summary>Identifier name without brackets, or the value of a string literal.</summary>
        Public Name As String

        Public Sub New(kind As TokKind, text As String, Optional name As String = Nothing)
            Me.Kind = kind : Me.Text = text : Me.Name = If(name, text)
        End Sub

        Public ReadOnly Property IsIdent As Boolean
            Get
                Return Kind = TokKind.Word OrElse Kind = TokKind.Quoted
            End Get
        End Property

        Public Function IsWord(ParamArray words As String()) As Boolean
            If Kind <> TokKind.Word Then Return False
            For Each w In words
                If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Public Shared Function Literal(s As String) As Tok
            Return New Tok(TokKind.Str, "'" & s.Replace("'", "''") & "'", s)
        End Function

        Public Shared Function FromValue(v As Object) As Tok
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return New Tok(TokKind.Word, "NULL")
            If TypeOf v Is Boolean Then Return New Tok(TokKind.Num, If(CBool(v), "1", "0"))
            If TypeOf v Is String OrElse TypeOf v Is DateTime OrElse TypeOf v Is Guid Then Return Literal(SqlType.ToText(v))
            Return New Tok(TokKind.Num, SqlType.ToText(v))
        End Function

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A token, or a parenthesised group of nodes.</summary>
    Public Class Node
        Public T As Tok
        Public Kids As List(Of Node)

        Public Sub New(t As Tok)
            Me.T = t
        End Sub
        Public Sub New(kids As List(Of Node))
            Me.Kids = kids
        End Sub
        Public ReadOnly Property IsGroup As Boolean
            Get
                Return Kids IsNot Nothing
            End Get
        End Property
        Public Function IsWord(ParamArray words As String()) As Boolean
            Return T IsNot Nothing AndAlso T.IsWord(words)
        End Function
        Public Function IsKind(k As TokKind) As Boolean
            Return T IsNot Nothing AndAlso T.Kind = k
        End Function
    End Class

    Public Module Tsql

        Public Function Tokenize(sql As String) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i = 0
            Dim n = sql.Length
            While i < n
                Dim c = sql(i)
                If Char.IsWhiteSpace(c) OrElse c = "}"c Then
                    i += 1
                ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                    While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                    Dim e = sql.IndexOf("*/", i + 2)
                    i = If(e < 0, n, e + 2)
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                    If c <> "'"c Then i += 1
                    Dim sb As New StringBuilder()
                    i += 1
                    While i < n
                        If sql(i) = "'"c Then
                            If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                            i += 1 : Exit While
                        End If
                        sb.Append(sql(i)) : i += 1
                    End While
                    r.Add(Tok.Literal(sb.ToString()))
                ElseIf c = "["c Then
                    Dim sb As New StringBuilder()
                    i += 1
                    While i < n
                        If sql(i) = "]"c Then
                            If i + 1 < n AndAlso sql(i + 1) = "]"c Then sb.Append("]"c) : i += 2 : Continue While
                            i += 1 : Exit While
                        End If
                        sb.Append(sql(i)) : i += 1
                    End While
                    r.Add(New Tok(TokKind.Quoted, "[" & sb.ToString() & "]", sb.ToString()))
                ElseIf c = """"c Then
                    Dim e = sql.IndexOf(""""c, i + 1)
                    If e < 0 Then e = n
                    Dim name = sql.Substring(i + 1, e - i - 1)
                    r.Add(New Tok(TokKind.Quoted, "[" & name & "]", name))
                    i = e + 1
                ElseIf c = "{"c Then
                    ' ODBC escapes: {d '…'}, {ts '…'}, {t '…'}, {fn …}
                    i += 1
                    While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                    Dim j = i
                    While j < n AndAlso Char.IsLetter(sql(j)) : j += 1 : End While
                    Dim kind = sql.Substring(i, j - i).ToLowerInvariant()
                    i = j
                    If kind = "d" OrElse kind = "ts" OrElse kind = "t" Then
                        Dim q1 = sql.IndexOf("'"c, i), q2 = sql.IndexOf("'"c, q1 + 1)
                        Dim text = sql.Substring(q1 + 1, q2 - q1 - 1)
                        Dim d = SqlType.ParseDate(text)
                        r.Add(Tok.Literal(If(d Is Nothing, text, SqlType.ToText(d))))
                        i = q2 + 1
                    End If
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    Dim j = i
                    If c = "0"c AndAlso i + 1 < n AndAlso (sql(i + 1) = "x"c OrElse sql(i + 1) = "X"c) Then
                        j = i + 2
                        While j < n AndAlso Uri.IsHexDigit(sql(j)) : j += 1 : End While
                        ' 0x0 is one byte: SQLite wants whole bytes (X'00')
                        r.Add(New Tok(TokKind.Raw, "X'" & If((j - i) Mod 2 = 1, "0", "") & sql.Substring(i + 2, j - i - 2) & "'"))
                    Else
                        While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                        If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                            j += 2
                            While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                        End If
                        r.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
                    End If
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    Dim j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c) : j += 1 : End While
                    Dim w = sql.Substring(i, j - i)
                    If c = "#"c Then
                        r.Add(New Tok(TokKind.Quoted, "[" & w & "]", w)) ' a temporary table (SQLite's temp schema)
                    Else
                        r.Add(New Tok(If(c = "@"c, TokKind.Var, TokKind.Word), w))
                    End If
                    i = j
                ElseIf c = "("c Then
                    r.Add(New Tok(TokKind.LPar, "(")) : i += 1
                ElseIf c = ")"c Then
                    r.Add(New Tok(TokKind.RPar, ")")) : i += 1
                ElseIf c = ","c Then
                    r.Add(New Tok(TokKind.Comma, ",")) : i += 1
                ElseIf c = "."c Then
                    r.Add(New Tok(TokKind.Dot, ".")) : i += 1
                ElseIf c = ";"c Then
                    r.Add(New Tok(TokKind.Semi, ";")) : i += 1
                Else
                    Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                        r.Add(New Tok(TokKind.Op, two)) : i += 2
                    Else
                        r.Add(New Tok(TokKind.Op, c.ToString())) : i += 1
                    End If
                End If
            End While
            Return r
        End Function

        Private ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "EXEC", "EXECUTE", "USE", "SET", "DECLARE", "BEGIN",
            "COMMIT", "ROLLBACK", "PRINT", "IF", "WHILE", "BREAK", "CONTINUE", "TRUNCATE", "DBCC", "BACKUP", "RESTORE", "GRANT", "REVOKE", "DENY", "RETURN", "WAITFOR", "MERGE"}

        ''' <summary>Splits a batch into statements; ELSE and the END of a block become statements of their own.</summary>
        Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
            Dim result As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim depth = 0, caseDepth = 0
            Dim flush = Sub()
                            If cur.Count > 0 Then result.Add(cur)
                            cur = New List(Of Tok)
                            caseDepth = 0
                        End Sub
            For i = 0 To toks.Count - 1
                Dim t = toks(i)
                If t.Kind = TokKind.LPar Then depth += 1
                If t.Kind = TokKind.RPar Then depth -= 1
                If cur.Count > 1 AndAlso cur(0).IsWord("CREATE", "ALTER") AndAlso cur(1).IsWord("PROC", "PROCEDURE", "FUNCTION", "TRIGGER", "VIEW") Then
                    cur.Add(t) : Continue For
                End If
                If t.Kind = TokKind.Semi AndAlso depth = 0 Then flush() : Continue For
                If t.IsWord("CASE") Then caseDepth += 1
                If t.IsWord("END") Then
                    If caseDepth > 0 Then
                        caseDepth -= 1 : cur.Add(t) : Continue For
                    End If
                    flush() : cur.Add(t) : flush() : Continue For
                End If
                If t.IsWord("ELSE") AndAlso caseDepth = 0 AndAlso depth = 0 Then
                    flush() : cur.Add(t) : flush() : Continue For
                End If
                If depth = 0 AndAlso cur.Count > 0 AndAlso t.Kind = TokKind.Word AndAlso Starters.Contains(t.Text) AndAlso StartsNew(cur, t, If(i > 0, toks(i - 1), Nothing)) Then flush()
                cur.Add(t)
                If cur.Count = 1 AndAlso t.IsWord("BEGIN") AndAlso Not (i + 1 < toks.Count AndAlso toks(i + 1).IsWord("TRAN", "TRANSACTION", "DISTRIBUTED", "TRY", "CATCH")) Then flush()
            Next
            flush()
            Return result
        End Function

        Private Function StartsNew(cur As List(Of Tok), t As Tok, prev As Tok) As Boolean
            Dim first = cur(0)
            If first.IsWord("WITH") Then
                ' WITH cte AS (…) verb …: the statement is the verb's
                first = MainVerb(cur)
                If first Is Nothing Then Return Not t.IsWord("SELECT", "INSERT", "UPDATE", "DELETE")
            End If
            If prev IsNot Nothing AndAlso (prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "FOR") OrElse prev.Kind = TokKind.LPar) Then Return False
            If prev IsNot Nothing AndAlso prev.IsWord("ON") AndAlso t.IsWord("DELETE", "UPDATE") Then Return False
            If first.IsWord("IF", "WHILE") Then
                ' the condition ends where a statement begins, except for a SELECT inside it
                Return Not t.IsWord("SELECT")
            End If
            If t.IsWord("SELECT") Then
                If first.IsWord("INSERT") AndAlso Not TopLevel(cur).Any(Function(x) x.IsWord("VALUES", "SELECT")) Then Return False
                If first.IsWord("DECLARE") AndAlso prev IsNot Nothing AndAlso prev.IsWord("CURSOR") Then Return False
            End If
            If t.IsWord("SET") AndAlso first.IsWord("UPDATE") Then Return False
            If t.IsWord("EXEC", "EXECUTE", "SELECT") AndAlso first.IsWord("INSERT") AndAlso Not TopLevel(cur).Any(Function(x) x.IsWord("VALUES", "SELECT")) Then Return False
            If first.IsWord("GRANT", "REVOKE", "DENY") AndAlso t.IsWord("SELECT", "INSERT", "UPDATE", "DELETE", "EXECUTE", "EXEC", "ALTER", "CREATE") Then Return False
            If first.IsWord("ALTER", "CREATE") AndAlso t.IsWord("SET") Then Return False
            Return True
        End Function

        ''' <summary>The first SELECT/INSERT/UPDATE/DELETE outside parentheses (the verb of a WITH statement).</summary>
        Private Function TopLevel(toks As List(Of Tok)) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim depth = 0
            For Each t In toks
                If t.Kind = TokKind.LPar Then depth += 1
                If depth = 0 Then r.Add(t)
                If t.Kind = TokKind.RPar Then depth -= 1
            Next
            Return r
        End Function

        Public Function MainVerb(toks As List(Of Tok)) As Tok
            Dim depth = 0
            For Each t In toks
                If t.Kind = TokKind.LPar Then depth += 1
                If t.Kind = TokKind.RPar Then depth -= 1
                If depth = 0 AndAlso t.IsWord("SELECT", "INSERT", "UPDATE", "DELETE") Then Return t
            Next
            Return Nothing
        End Function

        Public Function BuildTree(toks As List(Of Tok)) As List(Of Node)
            Dim i = 0
            Return BuildTree(toks, i)
        End Function

        Private Function BuildTree(toks As List(Of Tok), ByRef i As Integer) As List(Of Node)
            Dim r As New List(Of Node)
            While i < toks.Count
                Dim t = toks(i)
                i += 1
                If t.Kind = TokKind.LPar Then
                    r.Add(New Node(BuildTree(toks, i)))
                ElseIf t.Kind = TokKind.RPar Then
                    Return r
                Else
                    r.Add(New Node(t))
                End If
            End While
            Return r
        End Function

        Public Function Emit(nodes As IEnumerable(Of Node)) As String
            Dim sb As New StringBuilder()
            Dim prevNoSpace = True
            For Each n In nodes
                If n.IsGroup Then
                    sb.Append("(").Append(Emit(n.Kids)).Append(")")
                    prevNoSpace = False
                Else
                    Dim tight = n.T.Kind = TokKind.Dot OrElse n.T.Kind = TokKind.Comma
                    If Not prevNoSpace AndAlso Not tight Then sb.Append(" ")
                    sb.Append(n.T.Text)
                    prevNoSpace = n.T.Kind = TokKind.Dot
                End If
            Next
            Return sb.ToString()
        End Function

        Public Function SplitArgs(nodes As List(Of Node)) As List(Of List(Of Node))
            Dim r As New List(Of List(Of Node))
            Dim cur As New List(Of Node)
            For Each n In nodes
                If n.IsKind(TokKind.Comma) Then
                    r.Add(cur) : cur = New List(Of Node)
                Else
                    cur.Add(n)
                End If
            Next
            If cur.Count > 0 OrElse r.Count > 0 Then r.Add(cur)
            Return r
        End Function

        Public Function JoinArgs(args As IEnumerable(Of List(Of Node))) As List(Of Node)
            Dim r As New List(Of Node)
            For Each a In args
                If r.Count > 0 Then r.Add(New Node(New Tok(TokKind.Comma, ",")))
                r.AddRange(a)
            Next
            Return r
        End Function

        Public Function Call_(name As String, ParamArray args As List(Of Node)()) As List(Of Node)
            Return New List(Of Node) From {New Node(New Tok(TokKind.Word, name)), New Node(JoinArgs(args))}
        End Function

        Public Function One(t As Tok) As List(Of Node)
            Return New List(Of Node) From {New Node(t)}
        End Function

        Public Function Raw(text As String) As Node
            Return New Node(New Tok(TokKind.Raw, text))
        End Function

        Public Function Parse(sql As String) As List(Of Node)
            Return BuildTree(Tokenize(sql))
        End Function
    End Module

    ''' <summary>What the rewriter asks of the session: variables, column types and system values.</summary>
    Public Interface IRewriteContext
        Function VariableType(name As String) As SqlType
        ''' <summary>A column's declared type; a qualified column (F.FORMA) first from the table or view its qualifier names.</summary>
        Function ColumnType(column As String, Optional qualifier As String = Nothing) As SqlType
        Function SystemFunction(name As String, args As List(Of Object)) As Node
        ''' <summary>A user function with a body file: its parameter names, result type (may be Nothing) and body; Nothing when it has none.</summary>
        Function UserFunction(name As String) As UserFunctionBody
        ''' <summary>A schema-qualified function without a body, as its declared shape gives it (see Session.MappedFunction); Nothing when unknown.</summary>
        Function MappedFunction(name As String) As UserFunctionBody
    End Interface

    Public Class UserFunctionBody
        Public Params As New List(Of String)
        ''' <summary>The declared result type of a scalar function (as written, e.g. datetime), or Nothing.</summary>
        Public ReturnType As String
        Public Body As String
    End Class

    ''' <summary>Rewrites one T-SQL statement (as a node tree) into SQLite's dialect.</summary>
    Public Class Rewriter
        Private ReadOnly ctx As IRewriteContext
        Public ReadOnly Variables As New List(Of String)

        Public Sub New(ctx As IRewriteContext)
            Me.ctx = ctx
        End Sub

        ''' <summary>
        ''' DATALENGTH becomes SQLite's LENGTH, which counts characters for text, so
        ''' DATALENGTH(N'ab') gives 2 in this stub, unlike SQL Server, which counts bytes and gives
        ''' 4 for that nvarchar value.
        ''' </summary>
        Private Shared ReadOnly Renames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"ISNULL", "IFNULL"}, {"SUBSTRING", "SUBSTR"}, {"LEFT", "TSQL_LEFT"}, {"RIGHT", "TSQL_RIGHT"}, {"DATALENGTH", "LENGTH"},
            {"COUNT_BIG", "COUNT"}, {"NEWID", "TSQL_NEWID"}, {"NCHAR", "CHAR"}, {"CEILING", "TSQL_CEILING"}, {"FLOOR", "TSQL_FLOOR"},
            {"POWER", "TSQL_POWER"}, {"SQUARE", "TSQL_SQUARE"}, {"SQRT", "TSQL_SQRT"}, {"ROUND", "TSQL_ROUND"}}

        Private Shared ReadOnly DatePartFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"DATEADD", "DATEDIFF", "DATEPART", "DATENAME"}
        Private Shared ReadOnly SystemFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SERVERPROPERTY", "IS_SRVROLEMEMBER", "IS_MEMBER", "SUSER_SNAME", "SUSER_NAME", "USER_NAME", "DB_NAME", "DB_ID", "HOST_NAME", "APP_NAME", "OBJECT_ID", "DATABASEPROPERTYEX"}

        Public Function Rewrite(nodes As List(Of Node)) As List(Of Node)
            Dim out As New List(Of Node)
            Dim limit As List(Of Node) = Nothing
            Dim i = 0
            While i < nodes.Count
                Dim n = nodes(i)
                If n.IsGroup Then
                    out.Add(New Node(Rewrite(n.Kids))) : i += 1 : Continue While
                End If
                Dim t = n.T
                Dim nextNode = If(i + 1 < nodes.Count, nodes(i + 1), Nothing)
                ' identifier chains: drop database and dbo parts; sys.X and INFORMATION_SCHEMA.X become one name
                If t.IsIdent AndAlso nextNode IsNot Nothing AndAlso nextNode.IsKind(TokKind.Dot) Then
                    Dim parts As New List(Of Tok) From {t}
                    Dim j = i + 1
                    While j + 1 < nodes.Count AndAlso nodes(j).IsKind(TokKind.Dot) AndAlso (nodes(j + 1).T IsNot Nothing AndAlso (nodes(j + 1).T.IsIdent OrElse nodes(j + 1).IsKind(TokKind.Dot) OrElse nodes(j + 1).T.Text = "*"))
                        If nodes(j + 1).IsKind(TokKind.Dot) Then j += 1 : Continue While ' db..table
                        parts.Add(nodes(j + 1).T) : j += 2
                    End While
                    Dim dbo = parts.FindLastIndex(Function(p) String.Equals(p.Name, "dbo", StringComparison.OrdinalIgnoreCase))
                    If dbo >= 0 AndAlso dbo < parts.Count - 1 Then parts = parts.Skip(dbo + 1).ToList()
                    If parts.Count = 2 AndAlso (String.Equals(parts(0).Name, "sys", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(parts(0).Name, "INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)) Then
                        Dim nm = parts(0).Name.ToLowerInvariant() & "_" & parts(1).Name.ToLowerInvariant()
                        parts = New List(Of Tok) From {New Tok(TokKind.Quoted, "[" & nm & "]", nm)}
                    ElseIf parts.Count > 2 Then
                        parts = parts.Skip(parts.Count - 2).ToList()
                    End If
                    If parts.Count = 1 AndAlso j < nodes.Count AndAlso nodes(j).IsGroup Then
                        ' a user function dbo.fnX(...)
                        out.AddRange(RewriteCall(parts(0), nodes(j).Kids, True)) : i = j + 1 : Continue While
                    End If
                    For k = 0 To parts.Count - 1
                        If k > 0 Then out.Add(New Node(New Tok(TokKind.Dot, ".")))
                        out.Add(New Node(parts(k)))
                    Next
                    i = j : Continue While
                End If
                If t.Kind = TokKind.Word AndAlso nextNode IsNot Nothing AndAlso nextNode.IsGroup AndAlso Not IsKeywordBeforeGroup(t) Then
                    out.AddRange(RewriteCall(t, nextNode.Kids)) : i += 2 : Continue While
                End If
                ' TOP n becomes a LIMIT n at the end of the statement; a following PERCENT or WITH
                ' TIES is skipped. As a result, TOP 10 PERCENT returns 10 rows in this stub,
                ' unlike SQL Server, which returns ten percent of the rows, and WITH TIES adds no
                ' tied rows here.
                If t.IsWord("TOP") AndAlso out.Count > 0 AndAlso out.Last().IsWord("SELECT", "DISTINCT", "ALL") AndAlso nextNode IsNot Nothing Then
                    limit = If(nextNode.IsGroup, Rewrite(nextNode.Kids), New List(Of Node) From {nextNode})
                    i += 2
                    If i < nodes.Count AndAlso nodes(i).IsWord("PERCENT") Then i += 1
                    If i + 1 < nodes.Count AndAlso nodes(i).IsWord("WITH") AndAlso nodes(i + 1).IsWord("TIES") Then i += 2
                    Continue While
                End If
                If t.IsWord("OUTER", "CROSS") AndAlso i + 2 < nodes.Count AndAlso nodes(i + 1).IsWord("APPLY") AndAlso nodes(i + 2).IsGroup Then
                    Dim aliasAt = If(i + 3 < nodes.Count AndAlso nodes(i + 3).IsWord("AS"), i + 4, i + 3)
                    If aliasAt < nodes.Count AndAlso nodes(aliasAt).T IsNot Nothing AndAlso nodes(aliasAt).T.IsIdent Then
                        Dim joined = ApplyAsJoin(t.IsWord("OUTER"), Rewrite(nodes(i + 2).Kids), nodes(aliasAt).T.Text)
                        If joined IsNot Nothing Then
                            out.Add(joined) : i = aliasAt + 1 : Continue While
                        End If
                    End If
                End If
                ' COLLATE and the collation name after it are dropped, so the expression keeps
                ' SQLite's default comparison, unlike SQL Server, which compares under the named
                ' collation.
                If t.IsWord("COLLATE") Then i += 2 : Continue While
                If t.IsWord("CURRENT_TIMESTAMP") Then out.AddRange(Now_(True)) : i += 1 : Continue While
                If t.Kind = TokKind.Var Then
                    If t.Text.StartsWith("@@") Then
                        out.AddRange(GlobalVariable(t.Text.Substring(2)))
                    Else
                        If Not Variables.Contains(t.Text, StringComparer.OrdinalIgnoreCase) Then Variables.Add(t.Text)
                        out.Add(n)
                    End If
                    i += 1 : Continue While
                End If
                out.Add(n) : i += 1
            End While
            If limit IsNot Nothing Then
                out.Add(New Node(New Tok(TokKind.Word, "LIMIT")))
                out.Add(New Node(limit))
            End If
            Return Concatenation(out)
        End Function

        Private Shared Function IsKeywordBeforeGroup(t As Tok) As Boolean
            Return t.IsWord("IN", "EXISTS", "AS", "VALUES", "AND", "OR", "NOT", "ON", "FROM", "JOIN", "SELECT", "WHERE", "THEN", "ELSE", "WHEN", "OVER", "INTO", "TABLE", "BY",
                            "KEY", "UNION", "ALL", "IS", "LIKE", "BETWEEN", "CASE", "END", "SET", "RETURN", "TOP", "APPLY", "WITH", "REFERENCES", "DEFAULT", "CHECK", "UNIQUE", "INCLUDE", "IF", "PRINT", "OUTPUT", "EXEC", "EXECUTE", "USING", "DISTINCT")
        End Function

        ''' <summary>OUTER/CROSS APPLY (SELECT [TOP n] cols FROM table [alias] [WHERE …] [ORDER BY …]) as a LEFT/INNER JOIN of the table on the rowids
        ''' the correlated query picks (SQLite has no APPLY); Nothing for other shapes (joins, grouping, aggregates).</summary>
        Private Shared Function ApplyAsJoin(outer As Boolean, inner As List(Of Node), applyAlias As String) As Node
            If inner.Count = 0 OrElse Not inner(0).IsWord("SELECT") Then Return Nothing
            Dim fromAt = inner.FindIndex(Function(x) x.IsWord("FROM"))
            If fromAt < 0 Then Return Nothing
            Dim restAt = inner.FindIndex(fromAt, Function(x) x.IsWord("WHERE", "ORDER", "LIMIT", "GROUP", "HAVING", "JOIN", "UNION") OrElse x.IsKind(TokKind.Comma))
            If restAt < 0 Then restAt = inner.Count
            If restAt < inner.Count AndAlso Not inner(restAt).IsWord("WHERE", "ORDER", "LIMIT") Then Return Nothing
            If inner.Skip(restAt).Any(Function(x) x.IsWord("GROUP", "HAVING", "JOIN", "UNION")) Then Return Nothing
            Dim selectList = inner.GetRange(1, fromAt - 1)
            If selectList.Count > 0 AndAlso selectList(0).IsWord("DISTINCT") Then Return Nothing
            For k = 0 To selectList.Count - 2
                If selectList(k).IsWord("COUNT", "SUM", "MIN", "MAX", "AVG") AndAlso selectList(k + 1).IsGroup Then Return Nothing
            Next
            Dim tableRef = inner.GetRange(fromAt + 1, restAt - fromAt - 1)
            If tableRef.Count = 0 OrElse tableRef.Any(Function(x) x.IsGroup) Then Return Nothing
            Dim innerAlias = Emit({tableRef.Last()})
            Return Raw(If(outer, "LEFT", "INNER") & " JOIN (SELECT " & Emit(selectList) & ", " & innerAlias & ".rowid AS [__rid] FROM " & Emit(tableRef) & ") AS " & applyAlias &
                       " ON " & applyAlias & ".[__rid] IN (SELECT " & innerAlias & ".rowid FROM " & Emit(tableRef) & " " & Emit(inner.Skip(restAt)) & ")")
        End Function

        Private Function Now_(local As Boolean) As List(Of Node)
            If local Then Return Call_("strftime", One(Tok.Literal("%Y-%m-%d %H:%M:%f")), One(Tok.Literal("now")), One(Tok.Literal("localtime")))
            Return Call_("strftime", One(Tok.Literal("%Y-%m-%d %H:%M:%f")), One(Tok.Literal("now")))
        End Function

        Private Function GlobalVariable(name As String) As List(Of Node)
            Select Case name.ToUpperInvariant()
                Case "IDENTITY" : Return Call_("last_insert_rowid")
                ' @@ROWCOUNT becomes SQLite's changes(), which counts only rows changed by the
                ' last INSERT, UPDATE or DELETE, unlike SQL Server, where @@ROWCOUNT after a
                ' SELECT gives the number of rows it returned.
                Case "ROWCOUNT" : Return Call_("changes")
                ' These are fixed at 0 in this stub, unlike SQL Server, where @@TRANCOUNT counts
                ' open transactions, @@ERROR holds the last statement's error number and
                ' @@NESTLEVEL gives the current procedure nesting level.
                Case "TRANCOUNT", "ERROR", "NESTLEVEL" : Return One(New Tok(TokKind.Num, "0"))
                ' A fixed session id, unlike SQL Server, where @@SPID is the id of the current
                ' session and differs between connections.
                Case "SPID" : Return One(New Tok(TokKind.Num, "51"))
                Case "VERSION" : Return One(Tok.Literal("Microsoft SQL Server 2019 (RTM) - 15.0.2000.5 (stand-in over SQLite)"))
                Case "SERVERNAME" : Return New List(Of Node) From {ctx.SystemFunction("SERVERPROPERTY", New List(Of Object) From {"ServerName"})}
                ' Always us_english here, unlike SQL Server, where @@LANGUAGE reports the
                ' session's current language setting.
                Case "LANGUAGE" : Return One(Tok.Literal("us_english"))
                ' Always 7 here, even after SET DATEFIRST, unlike SQL Server, where @@DATEFIRST
                ' reflects that setting.
                Case "DATEFIRST" : Return One(New Tok(TokKind.Num, "7"))
            End Select
            ' Any other @@ name gives NULL in this stub, unlike SQL Server, which raises an error
            ' for a global variable it does not know.
            Return One(New Tok(TokKind.Word, "NULL"))
        End Function

        Private Function RewriteCall(name As Tok, argNodes As List(Of Node), Optional qualified As Boolean = False) As List(Of Node)
            Dim fn = name.Name.ToUpperInvariant()
            If fn = "CAST" OrElse fn = "TRY_CAST" Then
                Dim asAt = argNodes.FindLastIndex(Function(x) x.IsWord("AS"))
                Dim typeText = Emit(argNodes.Skip(asAt + 1))
                Dim value = Rewrite(argNodes.Take(asAt).ToList())
                ' to binary: SQLite's own CAST … AS BLOB keeps the bytes of a substr/|| of blobs, which SQLite hands over as text
                If typeText.TrimStart("["c).StartsWith("varbinary", StringComparison.OrdinalIgnoreCase) OrElse typeText.TrimStart("["c).StartsWith("binary", StringComparison.OrdinalIgnoreCase) Then
                    value.Add(New Node(New Tok(TokKind.Word, "AS"))) : value.Add(New Node(New Tok(TokKind.Word, "BLOB")))
                    value = Call_("CAST", value)
                End If
                Return Call_("TSQL_CONVERT", One(Tok.Literal(typeText)), value)
            End If
            Dim args = SplitArgs(argNodes)
            If fn = "CONVERT" OrElse fn = "TRY_CONVERT" Then
                Dim conv As New List(Of List(Of Node)) From {One(Tok.Literal(Emit(args(0))))}
                conv.AddRange(args.Skip(1).Select(Function(a) Rewrite(a)))
                Return Call_("TSQL_CONVERT", conv.ToArray())
            End If
            If DatePartFunctions.Contains(fn) AndAlso args.Count > 0 AndAlso args(0).Count = 1 AndAlso args(0)(0).T IsNot Nothing AndAlso args(0)(0).T.IsIdent Then
                args(0) = One(Tok.Literal(args(0)(0).T.Name))
            End If
            If SystemFunctions.Contains(fn) Then
                Dim values = args.Select(Function(a) If(a.Count = 1 AndAlso a(0).T IsNot Nothing AndAlso a(0).T.Kind = TokKind.Str, CObj(a(0).T.Name), If(a.Count = 1 AndAlso a(0).T IsNot Nothing AndAlso a(0).T.Kind = TokKind.Num, CObj(a(0).T.Text), Nothing))).ToList()
                Return New List(Of Node) From {ctx.SystemFunction(fn, values)}
            End If
            Dim rargs = args.Select(Function(a) Rewrite(a)).ToArray()
            ' A user function body is inlined only while fewer than 8 expansions are open; deeper
            ' calls skip the body lookup and fall through to the by-name call below. SQL Server
            ' allows nesting up to 32 levels.
            Dim uf = If(depth < 8, ctx.UserFunction(name.Name), Nothing)
            If uf Is Nothing AndAlso qualified Then uf = ctx.MappedFunction(name.Name)
            If uf IsNot Nothing Then
                ' a user function: its body (an expression, or a SELECT for a table-valued one) in parentheses, parameters replaced by the arguments
                Dim values As New Dictionary(Of String, List(Of Node))(StringComparer.OrdinalIgnoreCase)
                For k = 0 To uf.Params.Count - 1
                    values(uf.Params(k)) = If(k < rargs.Length, rargs(k), One(New Tok(TokKind.Word, "NULL")))
                Next
                Dim body = Substitute(Parse(uf.Body), values)
                depth += 1
                Try
                    Dim expanded = New List(Of Node) From {New Node(Rewrite(body))}
                    If uf.ReturnType Is Nothing Then Return expanded
                    Return Call_("TSQL_CONVERT", One(Tok.Literal(uf.ReturnType)), expanded)
                Finally
                    depth -= 1
                End Try
            End If
            Select Case fn
                Case "GETDATE", "SYSDATETIME" : Return Now_(True)
                Case "GETUTCDATE", "SYSUTCDATETIME" : Return Now_(False)
                Case "LEN" : Return Call_("LENGTH", Call_("RTRIM", rargs(0)))
                Case "SCOPE_IDENTITY" : Return Call_("last_insert_rowid")
                Case "OBJECT_NAME"
                    ' from the session's list of objects (temp.object_names: tables, views, procedures run), in the given or the current database
                    Dim dbId = If(rargs.Length > 1, rargs(1), New List(Of Node) From {ctx.SystemFunction("DB_ID", New List(Of Object))})
                    Dim q = Parse("SELECT name FROM temp.object_names WHERE object_id =")
                    q.Add(New Node(rargs(0)))
                    q.AddRange(Parse("AND database_id ="))
                    q.Add(New Node(dbId))
                    Return New List(Of Node) From {New Node(q)}
                Case "IDENT_CURRENT"
                    Dim tn = Tsql.Emit(rargs(0)).Trim("'"c)
                    If tn.Contains(".") Then tn = tn.Substring(tn.LastIndexOf("."c) + 1)
                    Return New List(Of Node) From {Raw("(SELECT seq FROM sqlite_sequence WHERE name = '" & tn.Trim("["c, "]"c).Replace("'", "''") & "' COLLATE NOCASE)")}
            End Select
            Dim newName As String = Nothing
            If Not Renames.TryGetValue(fn, newName) Then newName = name.Text
            Return Call_(newName, rargs)
        End Function

        Private depth As Integer

        Private Shared Function Substitute(nodes As List(Of Node), values As Dictionary(Of String, List(Of Node))) As List(Of Node)
            Dim r As New List(Of Node)
            For Each n In nodes
                Dim v As List(Of Node) = Nothing
                If n.IsGroup Then
                    r.Add(New Node(Substitute(n.Kids, values)))
                ElseIf n.IsKind(TokKind.Var) AndAlso values.TryGetValue(n.T.Text, v) Then
                    r.Add(New Node(v))
                Else
                    r.Add(n)
                End If
            Next
            Return r
        End Function

        Private Shared ReadOnly TextFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "LTRIM", "RTRIM", "TRIM", "UPPER", "LOWER", "SUBSTR", "TSQL_LEFT", "TSQL_RIGHT", "REPLACE", "STR", "SPACE", "REPLICATE", "CHAR", "DATENAME", "TSQL_NEWID", "CONCAT", "REVERSE", "QUOTENAME", "STUFF"}

        ''' <summary>Turns T-SQL's string + into SQLite's || where an operand is text.</summary>
        Private Function Concatenation(nodes As List(Of Node)) As List(Of Node)
            If Not nodes.Any(Function(x) x.IsKind(TokKind.Op) AndAlso x.T.Text = "+") Then Return nodes
            ' the branches of a CASE … END are expressions of their own (CASE WHEN … ELSE a + ' ' + b END)
            Dim k = 0
            While k < nodes.Count
                If nodes(k).IsWord("CASE") Then
                    Dim depth = 1, e = k + 1
                    While e < nodes.Count
                        If nodes(e).IsWord("CASE") Then depth += 1
                        If nodes(e).IsWord("END") Then depth -= 1
                        If depth = 0 Then Exit While
                        e += 1
                    End While
                    Dim inner = Concatenation(nodes.GetRange(k + 1, e - k - 1))
                    For j = 0 To inner.Count - 1 : nodes(k + 1 + j) = inner(j) : Next
                    k = e
                End If
                k += 1
            End While
            ' split into runs separated by chain breakers; within a run, operands separated by +
            Dim i = 0
            While i < nodes.Count
                Dim start = i
                Dim plusAt As New List(Of Integer)
                Dim anyText = False
                Dim anyBinary = False
                Dim opStart = i
                Dim caseDepth = 0
                While i < nodes.Count
                    Dim n = nodes(i)
                    If n.IsWord("CASE") Then caseDepth += 1
                    If n.IsWord("END") AndAlso caseDepth > 0 Then caseDepth -= 1 : i += 1 : Continue While
                    If caseDepth = 0 AndAlso IsBreaker(n) Then Exit While
                    If caseDepth = 0 AndAlso n.IsKind(TokKind.Op) AndAlso n.T.Text = "+" Then
                        If IsTextOperand(nodes.GetRange(opStart, i - opStart)) Then anyText = True
                        If IsBinaryOperand(nodes.GetRange(opStart, i - opStart)) Then anyBinary = True
                        plusAt.Add(i) : opStart = i + 1
                    End If
                    i += 1
                End While
                If plusAt.Count > 0 Then
                    If IsTextOperand(nodes.GetRange(opStart, i - opStart)) Then anyText = True
                    If IsBinaryOperand(nodes.GetRange(opStart, i - opStart)) Then anyBinary = True
                    If anyText OrElse anyBinary Then
                        For Each p In plusAt
                            nodes(p) = New Node(New Tok(TokKind.Op, "||"))
                        Next
                    End If
                    If anyBinary AndAlso Not anyText Then
                        ' varbinary + joins the bytes: SQLite's || gives them as text, the CAST keeps them a BLOB
                        nodes.Insert(i, Raw(" AS BLOB)"))
                        nodes.Insert(start, Raw("CAST("))
                        i += 2
                    End If
                End If
                i += 1
            End While
            Return nodes
        End Function

        Private Shared Function IsBreaker(n As Node) As Boolean
            If n.T Is Nothing Then Return False
            Select Case n.T.Kind
                Case TokKind.Comma, TokKind.Semi : Return True
                Case TokKind.Op : Return n.T.Text <> "+" AndAlso n.T.Text <> "-" AndAlso n.T.Text <> "*" AndAlso n.T.Text <> "/" AndAlso n.T.Text <> "%" AndAlso n.T.Text <> "||"
                Case TokKind.Word
                    Return n.IsWord("SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "WHEN", "THEN", "ELSE", "END", "AS", "ON", "LIKE", "IN", "BETWEEN", "IS", "SET", "VALUES",
                                    "ORDER", "GROUP", "BY", "HAVING", "UNION", "JOIN", "INNER", "LEFT", "OUTER", "CROSS", "ESCAPE", "LIMIT", "ASC", "DESC", "EXISTS", "INTO", "CASE", "DISTINCT", "RETURN", "PRINT")
            End Select
            Return False
        End Function

        Private Function IsTextOperand(op As List(Of Node)) As Boolean
            Dim t = TypeOf_(op, False)
            Return t IsNot Nothing AndAlso t.IsText
        End Function

        Private Function IsBinaryOperand(op As List(Of Node)) As Boolean
            Dim t = TypeOf_(op, False)
            Return t IsNot Nothing AndAlso t.Kind = TypeKind.VarBinary
        End Function

        ''' <summary>The SQL type of an expression of the rewritten tree, when it can be told without running it.</summary>
        Public Function TypeOf_(op As List(Of Node), Optional columnsAreStrong As Boolean = True) As SqlType
            If op.Count = 0 Then Return Nothing
            If op.Count = 1 Then
                Dim n = op(0)
                If n.IsGroup Then
                    If n.Kids.Count > 0 AndAlso n.Kids(0).IsWord("SELECT") Then
                        Dim items = SelectItems(n.Kids)
                        Return If(items IsNot Nothing AndAlso items.Count > 0, TypeOf_(StripAlias(items(0))), Nothing)
                    End If
                    Return TypeOf_(n.Kids)
                End If
                Select Case n.T.Kind
                    Case TokKind.Str : Return New SqlType(TypeKind.NVarChar, Math.Max(1, Math.Min(4000, n.T.Name.Length)))
                    Case TokKind.Num
                        If n.T.Text.Contains(".") Then
                            Dim sc = n.T.Text.Length - n.T.Text.IndexOf("."c) - 1
                            Return New SqlType(TypeKind.Decimal, 17, CByte(Math.Min(38, Math.Max(sc + 1, n.T.Text.Length - 1))), CByte(sc))
                        End If
                        Dim l As Long
                        Return New SqlType(TypeKind.Int, If(Long.TryParse(n.T.Text, l) AndAlso (l > Integer.MaxValue OrElse l < Integer.MinValue), 8, 4))
                    Case TokKind.Var : Return ctx.VariableType(n.T.Text)
                    Case TokKind.Word, TokKind.Quoted
                        If n.IsWord("NULL") Then Return Nothing
                        Return ctx.ColumnType(n.T.Name)
                End Select
                Return Nothing
            End If
            ' column reference a.b
            If op.Count = 3 AndAlso op(1).IsKind(TokKind.Dot) AndAlso op(2).T IsNot Nothing AndAlso op(2).T.IsIdent Then Return ctx.ColumnType(op(2).T.Name, If(op(0).T IsNot Nothing AndAlso op(0).T.IsIdent, op(0).T.Name, Nothing))
            ' function call
            If op.Count = 2 AndAlso op(0).T IsNot Nothing AndAlso op(0).T.Kind = TokKind.Word AndAlso op(1).IsGroup Then
                Dim fn = op(0).T.Text.ToUpperInvariant()
                Dim args = SplitArgs(op(1).Kids)
                Select Case fn
                    Case "TSQL_CONVERT" : Return SqlType.FromDeclared(args(0)(0).T.Name)
                    Case "COUNT", "LENGTH", "CHARINDEX", "DATEDIFF", "DATEPART", "YEAR", "MONTH", "DAY", "INSTR", "ISNUMERIC", "ROW_NUMBER", "RANK", "DENSE_RANK", "UNICODE", "ASCII"
                        Return New SqlType(TypeKind.Int, If(fn = "ROW_NUMBER", 8, 4))
                    Case "STRFTIME", "DATEADD" : Return New SqlType(TypeKind.DateTime, 8)
                    Case "LAST_INSERT_ROWID" : Return New SqlType(TypeKind.Decimal, 17, 38, 0)
                    Case "IFNULL", "COALESCE", "SUM", "MIN", "MAX", "ABS", "TSQL_ROUND", "TSQL_FLOOR", "TSQL_CEILING", "NULLIF"
                        For Each a In args
                            Dim at = TypeOf_(a)
                            If at IsNot Nothing Then Return at
                        Next
                        Return Nothing
                    Case "AVG"
                        Return TypeOf_(args(0))
                    Case "TSQL_POWER", "TSQL_SQRT", "TSQL_SQUARE", "RANDOM" : Return New SqlType(TypeKind.Float, 8)
                End Select
                If TextFunctions.Contains(fn) Then Return New SqlType(TypeKind.NVarChar, 4000)
                Return Nothing
            End If
            If op(0).IsWord("CASE") Then
                For k = 0 To op.Count - 2
                    If op(k).IsWord("THEN", "ELSE") Then
                        Dim e = k + 1
                        While e < op.Count AndAlso Not op(e).IsWord("WHEN", "ELSE", "END") : e += 1 : End While
                        Dim rt = TypeOf_(op.GetRange(k + 1, e - k - 1))
                        If rt IsNot Nothing Then Return rt
                    End If
                Next
                Return Nothing
            End If
            ' arithmetic or concatenation: combine the operands' types
            Dim result As SqlType = Nothing
            Dim operand As New List(Of Node)
            Dim known = True
            For k = 0 To op.Count
                If k = op.Count OrElse (op(k).IsKind(TokKind.Op) AndAlso "+-*/%||".Contains(op(k).T.Text)) Then
                    If operand.Count > 0 Then
                        Dim ot = TypeOf_(operand)
                        If ot Is Nothing Then
                            known = False
                        ElseIf ot.IsText OrElse (k < op.Count AndAlso op(k).T.Text = "||") Then
                            Return New SqlType(TypeKind.NVarChar, 4000)
                        ElseIf result Is Nothing Then
                            result = ot
                        Else
                            result = Higher(result, ot)
                        End If
                    End If
                    operand = New List(Of Node)
                    If k < op.Count AndAlso op(k).T.Text = "||" Then Return New SqlType(TypeKind.NVarChar, 4000)
                Else
                    operand.Add(op(k))
                End If
            Next
            Return If(known, result, Nothing)
        End Function

        Private Shared Function Higher(a As SqlType, b As SqlType) As SqlType
            Dim rank = Function(t As SqlType) Array.IndexOf({TypeKind.Bit, TypeKind.Int, TypeKind.Money, TypeKind.Decimal, TypeKind.Float, TypeKind.DateTime}, t.Kind)
            If rank(b) > rank(a) Then Return b
            If rank(b) = rank(a) Then Return a.Widen(b)
            Return a
        End Function

        ''' <summary>The items of a SELECT list at the top of a statement or subquery (Nothing when * is among them).</summary>
        Public Shared Function SelectItems(nodes As List(Of Node)) As List(Of List(Of Node))
            Dim i = 0
            If nodes.Count = 0 OrElse Not nodes(0).IsWord("SELECT") Then Return Nothing
            i = 1
            If i < nodes.Count AndAlso nodes(i).IsWord("DISTINCT", "ALL") Then i += 1
            Dim e = i
            While e < nodes.Count AndAlso Not nodes(e).IsWord("FROM", "INTO", "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "LIMIT", "EXCEPT", "INTERSECT")
                e += 1
            End While
            Dim items = SplitArgs(nodes.GetRange(i, e - i))
            If items.Any(Function(it) it.Count > 0 AndAlso it.Last().T IsNot Nothing AndAlso it.Last().T.Text = "*") Then Return Nothing
            Return items
        End Function

        ''' <summary>T-SQL's "SELECT alias = expr" items as "expr AS [alias]" (SQLite would read a comparison).</summary>
        Public Shared Function AliasAssignments(nodes As List(Of Node)) As List(Of Node)
            Dim items = SelectItems(nodes)
            If items Is Nothing Then Return nodes
            If Not items.Any(Function(it) it.Count > 2 AndAlso it(0).T IsNot Nothing AndAlso (it(0).T.IsIdent OrElse it(0).T.Kind = TokKind.Str) AndAlso it(1).IsKind(TokKind.Op) AndAlso it(1).T.Text = "=") Then Return nodes
            Dim start = If(nodes.Count > 1 AndAlso nodes(1).IsWord("DISTINCT", "ALL"), 2, 1)
            Dim listEnd = start
            While listEnd < nodes.Count AndAlso Not nodes(listEnd).IsWord("FROM", "INTO", "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "LIMIT", "EXCEPT", "INTERSECT")
                listEnd += 1
            End While
            Dim rebuilt = items.Select(Function(it)
                                           If it.Count > 2 AndAlso it(0).T IsNot Nothing AndAlso (it(0).T.IsIdent OrElse it(0).T.Kind = TokKind.Str) AndAlso it(1).IsKind(TokKind.Op) AndAlso it(1).T.Text = "=" Then
                                               Dim r = it.Skip(2).ToList()
                                               r.Add(New Node(New Tok(TokKind.Word, "AS")))
                                               r.Add(New Node(New Tok(TokKind.Quoted, "[" & it(0).T.Name.Replace("]", "]]") & "]", it(0).T.Name)))
                                               Return r
                                           End If
                                           Return it
                                       End Function).ToList()
            Dim result = nodes.Take(start).ToList()
            result.AddRange(JoinArgs(rebuilt))
            result.AddRange(nodes.Skip(listEnd))
            Return result
        End Function

        Public Shared Function StripAlias(item As List(Of Node)) As List(Of Node)
            If item.Count >= 3 AndAlso item(item.Count - 2).IsWord("AS") Then Return item.Take(item.Count - 2).ToList()
            If item.Count >= 2 AndAlso item.Last().T IsNot Nothing AndAlso item.Last().T.IsIdent AndAlso Not item(item.Count - 2).IsKind(TokKind.Dot) AndAlso
               Not (item(item.Count - 2).T IsNot Nothing AndAlso item(item.Count - 2).T.Kind = TokKind.Op) AndAlso Not item.Last().IsWord("END") Then Return item.Take(item.Count - 1).ToList()
            If item.Count >= 3 AndAlso item(1).IsKind(TokKind.Op) AndAlso item(1).T.Text = "=" AndAlso item(0).T IsNot Nothing AndAlso item(0).T.IsIdent Then Return item.Skip(2).ToList()
            Return item
        End Function

    End Class

End Namespace
