''' <summary>
''' Splits a T-SQL script into batches at GO in two passes. ParseQuery first scans characters into
''' lexemes. It keeps string literals, N-prefixed literals and comments whole, so GO or whitespace
''' inside them is never treated as a separator. It then joins the lexemes back into text and starts
''' a new batch at each GO lexeme. AddLexem is the shared flush step that turns the pending buffer
''' into a token.
''' </summary>
Public Class clsParser
    Public Function ParseQuery(ByVal query As String) As List(Of String)
        Dim lexemy As New List(Of Lexem)

        ' Buffer for the token being built; AddLexem empties it through its ByRef argument.
        Dim promenna As String = ""

        Dim inStringFlag As Boolean = False
        Dim inUnicodeStringFlag As Boolean = False
        Dim inLineComment As Boolean = False
        Dim inBlockComment As Boolean = False
        Dim blockStart As Integer = 0

        Dim index As Integer = 0
        For Each c As Char In query.ToArray
            If inLineComment AndAlso c <> vbCr AndAlso c <> vbLf Then
                promenna += c
            ElseIf inBlockComment Then
                promenna += c
                If c = "/" AndAlso index > blockStart + 2 AndAlso query(index - 1) = "*" Then
                    inBlockComment = False
                    AddLexem(lexemy, promenna)
                End If
            ElseIf Not inStringFlag AndAlso c = "-" AndAlso index + 1 < query.Count AndAlso query(index + 1) = "-" Then
                inLineComment = True
                AddLexem(lexemy, promenna)
                promenna += c
            ElseIf Not inStringFlag AndAlso c = "/" AndAlso index + 1 < query.Count AndAlso query(index + 1) = "*" Then
                inBlockComment = True
                blockStart = index
                AddLexem(lexemy, promenna)
                promenna += c
            ElseIf c = "'" Then
                If inStringFlag Then
                    promenna += c
                    inStringFlag = False
                    inUnicodeStringFlag = False
                    lexemy.Add(New LexemQuote(promenna))
                    promenna = ""
                Else
                    inStringFlag = True
                    ' After N the buffer already holds N, so it is not flushed and N'x' stays a
                    ' single token.
                    If Not inUnicodeStringFlag Then
                        AddLexem(lexemy, promenna)
                    End If
                    promenna += c
                End If
            ElseIf inStringFlag Then
                promenna += c
            ElseIf c = "N" Then
                If index + 1 < query.Count AndAlso query(index + 1) = "'" Then
                    inUnicodeStringFlag = True
                    AddLexem(lexemy, promenna)
                    promenna += c
                Else
                    promenna += c
                End If
            ElseIf c = vbCr Or (c = vbLf AndAlso Not (index > 0 AndAlso query(index - 1) = vbCr)) Then
                inLineComment = False
                AddLexem(lexemy, promenna)
                lexemy.Add(New LexemNewLine())
            ElseIf Char.IsWhiteSpace(c) Then
                AddLexem(lexemy, promenna)
            Else
                promenna += c
            End If

            index += 1
        Next
        AddLexem(lexemy, promenna)

        'posekej se lexemama
        Dim Commands As New List(Of String)
        Dim SqlText As String = ""
        Dim lexm As Lexem
        ' Example: SELECT 1, newline, GO, newline, SELECT 'a' gives the batches "SELECT 1" and
        ' "SELECT 'a'"; words get a leading space, newline tokens add CRLF, and Trim removes the
        ' edges.
        For i = 0 To lexemy.Count - 1
            lexm = lexemy(i)
            If TypeOf lexm Is LexemGo Then
                ' A GO at the very start adds an empty batch here; SQLRun later drops it as blank.
                Commands.Add(SqlText.Trim)
                SqlText = ""
            ElseIf TypeOf lexm Is LexemQuote Then
                If i <> 0 Then
                    If TypeOf lexemy(i - 1) Is LexemQuote Then
                        SqlText += lexm.text
                    Else
                        SqlText += " " & lexm.text
                    End If
                Else
                    SqlText = SqlText & lexm.text
                End If
            ElseIf TypeOf lexm Is LexemNewLine Then
                SqlText += lexm.text
            Else
                SqlText += " " + lexm.text
            End If
        Next

        ' Text after the last GO is kept even if it holds only newlines, in which case the trimmed
        ' batch is empty.
        If Not String.IsNullOrEmpty(SqlText) Then
            Commands.Add(SqlText.Trim)
        End If

        Return Commands
    End Function

    Private Sub AddLexem(ByRef lexemy As List(Of Lexem), ByRef text As String)
        If String.IsNullOrEmpty(text) Then Exit Sub
        ' The comparison ignores case, so GO, Go and go all separate batches, but only as a whole
        ' token: GO; does not.
        Dim lowerText As String = text.ToLower
        If lowerText = "go" Then
            lexemy.Add(New LexemGo())
        Else
            lexemy.Add(New LexemCommand(text))
        End If

        text = ""
    End Sub
End Class
