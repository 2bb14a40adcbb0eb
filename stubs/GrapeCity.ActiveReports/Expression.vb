' Stand-in for GrapeCity ActiveReports: the small expression language of DataField "=..." and calculated field formulas as the reports write them (field names, numbers, "text", + - * /, comparisons, ? :, System.DBNull.Value).
Imports System.Globalization

Namespace GrapeCity.ActiveReports

    Friend Class ExpressionEvaluator
        Private ReadOnly _tokens As New List(Of String)
        Private _pos As Integer
        Private ReadOnly _resolve As Func(Of String, Object)

        Private Sub New(text As String, resolve As Func(Of String, Object))
            _resolve = resolve
            Tokenize(text)
        End Sub

        Public Shared Function Evaluate(text As String, resolve As Func(Of String, Object)) As Object
            Dim ev As New ExpressionEvaluator(text.TrimStart("="c), resolve)
            Dim result = ev.Ternary()
            If ev._pos < ev._tokens.Count Then Throw New FormatException("Unexpected '" & ev._tokens(ev._pos) & "' in expression: " & text)
            Return result
        End Function

        Private Sub Tokenize(s As String)
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = """"c Then
                    Dim sb As New Text.StringBuilder("""")
                    i += 1
                    While i < s.Length
                        If s(i) = """"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                                sb.Append(""""c) : i += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(s(i)) : i += 1
                    End While
                    i += 1
                    _tokens.Add(sb.ToString())
                ElseIf Char.IsDigit(c) Then
                    Dim st = i
                    While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c)
                        i += 1
                    End While
                    _tokens.Add(s.Substring(st, i - st))
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "["c Then
                    Dim st = i
                    While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c OrElse s(i) = "."c OrElse s(i) = "["c OrElse s(i) = "]"c)
                        i += 1
                    End While
                    _tokens.Add(s.Substring(st, i - st).Replace("[", "").Replace("]", ""))
                Else
                    Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    If {"==", "!=", "<>", "<=", ">=", "&&", "||"}.Contains(two) Then
                        _tokens.Add(two) : i += 2
                    Else
                        _tokens.Add(c.ToString()) : i += 1
                    End If
                End If
            End While
        End Sub

        Private Function Peek() As String
            Return If(_pos < _tokens.Count, _tokens(_pos), Nothing)
        End Function

        Private Function Take() As String
            _pos += 1
            Return _tokens(_pos - 1)
        End Function

        Private Function Ternary() As Object
            Dim cond = OrExpr()
            If Peek() = "?" Then
                Take()
                Dim a = Ternary()
                If Take() <> ":" Then Throw New FormatException("':' expected")
                Dim b = Ternary()
                Return If(ToBool(cond), a, b)
            End If
            Return cond
        End Function

        Private Function OrExpr() As Object
            Dim l = AndExpr()
            While Peek() = "||"
                Take()
                Dim r = AndExpr()
                l = ToBool(l) OrElse ToBool(r)
            End While
            Return l
        End Function

        Private Function AndExpr() As Object
            Dim l = Compare()
            While Peek() = "&&"
                Take()
                Dim r = Compare()
                l = ToBool(l) AndAlso ToBool(r)
            End While
            Return l
        End Function

        Private Function Compare() As Object
            Dim l = Additive()
            While {"=", "==", "!=", "<>", "<", ">", "<=", ">="}.Contains(Peek())
                Dim op = Take()
                Dim r = Additive()
                Dim c = CompareValues(l, r)
                Select Case op
                    Case "=", "==" : l = (c = 0)
                    Case "!=", "<>" : l = (c <> 0)
                    Case "<" : l = (c < 0)
                    Case ">" : l = (c > 0)
                    Case "<=" : l = (c <= 0)
                    Case ">=" : l = (c >= 0)
                End Select
            End While
            Return l
        End Function

        Private Function Additive() As Object
            Dim l = Multiplicative()
            While Peek() = "+" OrElse Peek() = "-"
                Dim op = Take()
                Dim r = Multiplicative()
                If op = "+" AndAlso (TypeOf l Is String OrElse TypeOf r Is String) Then
                    l = AsText(l) & AsText(r)
                ElseIf IsNull(l) OrElse IsNull(r) Then
                    l = DBNull.Value
                Else
                    l = If(op = "+", ToNumber(l) + ToNumber(r), ToNumber(l) - ToNumber(r))
                End If
            End While
            Return l
        End Function

        Private Function Multiplicative() As Object
            Dim l = Unary()
            While Peek() = "*" OrElse Peek() = "/"
                Dim op = Take()
                Dim r = Unary()
                If IsNull(l) OrElse IsNull(r) Then
                    l = DBNull.Value
                Else
                    l = If(op = "*", ToNumber(l) * ToNumber(r), ToNumber(l) / ToNumber(r))
                End If
            End While
            Return l
        End Function

        Private Function Unary() As Object
            If Peek() = "-" Then Take() : Return -ToNumber(Unary())
            If Peek() = "!" Then Take() : Return Not ToBool(Unary())
            Return Primary()
        End Function

        Private Function Primary() As Object
            Dim t = Take()
            If t = "(" Then
                Dim v = Ternary()
                If Take() <> ")" Then Throw New FormatException("')' expected")
                Return v
            End If
            If t.StartsWith("""") Then Return t.Substring(1)
            If Char.IsDigit(t(0)) Then Return Decimal.Parse(t, CultureInfo.InvariantCulture)
            Select Case t.ToLowerInvariant()
                Case "system.dbnull.value", "dbnull.value" : Return DBNull.Value
                Case "true" : Return True
                Case "false" : Return False
                Case "null", "nothing" : Return Nothing
            End Select
            Return _resolve(t)
        End Function

        Private Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Private Shared Function AsText(v As Object) As String
            Return If(IsNull(v), "", Convert.ToString(v))
        End Function

        Private Shared Function ToNumber(v As Object) As Decimal
            If IsNull(v) Then Return 0
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            Return Convert.ToDecimal(v, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function ToBool(v As Object) As Boolean
            If IsNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Return ToNumber(v) <> 0
        End Function

        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            If IsNull(a) OrElse IsNull(b) Then Return If(IsNull(a) AndAlso IsNull(b), 0, If(IsNull(a), -1, 1))
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not (TypeOf a Is String AndAlso TypeOf b Is String) Then
                Return ToNumber(a).CompareTo(ToNumber(b))
            End If
            If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return CDate(a).CompareTo(CDate(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
        End Function

        Private Shared Function IsNumeric(v As Object) As Boolean
            If TypeOf v Is Boolean Then Return True
            If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single Then Return True
            Dim d As Decimal
            Return TypeOf v Is String AndAlso Decimal.TryParse(CStr(v), d)
        End Function
    End Class

End Namespace
