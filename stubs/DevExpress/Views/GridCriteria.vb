' Stand-in for DevExpress XtraGrid: a small evaluator of the criteria strings the programs write
' (filters, format conditions, unbound column expressions): [Field], literals, = == != <> < > <= >=,
' + - * /, And Or Not, ToInt/ToDecimal/ToDouble/ToStr/IsNull/IsNullOrEmpty/Iif/Contains/StartsWith/Len/Trim.
Imports System.Globalization

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' Parses a criteria string by recursive descent (or, and, not, comparison, + -, * /, unary
    ''' minus, then literals, fields and calls) into a node tree that Evaluate and Fits walk with a
    ''' field-lookup delegate, imitating DevExpress criteria with a smaller grammar and looser
    ''' syntax checks.
    ''' </summary>
    Friend Class GridCriteria
        Private ReadOnly _text As String
        Private _pos As Integer
        Private _tokens As List(Of String)
        Private _root As Node

        Private MustInherit Class Node
            Public MustOverride Function Eval(getField As Func(Of String, Object)) As Object
        End Class

        Private Class ConstNode
            Inherits Node
            Public Value As Object
            Public Overrides Function Eval(getField As Func(Of String, Object)) As Object
                Return Value
            End Function
        End Class

        Private Class FieldNode
            Inherits Node
            Public Name As String
            Public Overrides Function Eval(getField As Func(Of String, Object)) As Object
                Return getField(Name)
            End Function
        End Class

        Private Class OpNode
            Inherits Node
            Public Op As String
            Public Args As New List(Of Node)
            Public Overrides Function Eval(getField As Func(Of String, Object)) As Object
                Select Case Op
                    Case "and"
                        Return ToBool(Args(0).Eval(getField)) AndAlso ToBool(Args(1).Eval(getField))
                    Case "or"
                        Return ToBool(Args(0).Eval(getField)) OrElse ToBool(Args(1).Eval(getField))
                    Case "not"
                        Return Not ToBool(Args(0).Eval(getField))
                    Case "neg"
                        Dim v = Args(0).Eval(getField)
                        If IsNullValue(v) Then Return Nothing
                        Return -Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                End Select
                Dim vals As New List(Of Object)
                For Each a In Args
                    vals.Add(a.Eval(getField))
                Next
                Return Apply(Op, vals)
            End Function
        End Class

        Public Sub New(text As String)
            _text = If(text, "")
            Tokenize()
            _pos = 0
            ' Parsing stops at the first token no rule takes and the rest is dropped without
            ' error, so text using In, Between, Like or % keeps only what comes before that
            ' operator, while DevExpress's parser accepts those operators and rejects leftover
            ' tokens.
            If _tokens.Count > 0 Then _root = ParseOr()
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _root Is Nothing
            End Get
        End Property

        ''' <summary>Field names referenced in the text.</summary>
        Public Function Fields() As List(Of String)
            Dim result As New List(Of String)
            For Each t In _tokens
                If t.StartsWith("[") Then result.Add(t.Substring(1, t.Length - 2))
            Next
            Return result
        End Function

        Public Function Evaluate(getField As Func(Of String, Object)) As Object
            If _root Is Nothing Then Return Nothing
            Return _root.Eval(getField)
        End Function

        Public Function Fits(getField As Func(Of String, Object)) As Boolean
            If _root Is Nothing Then Return True
            Return ToBool(_root.Eval(getField))
        End Function

        Friend Shared Function IsNullValue(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Friend Shared Function ToBool(v As Object) As Boolean
            If IsNullValue(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Try
                Return Convert.ToBoolean(v, CultureInfo.InvariantCulture)
            Catch
                Return False
            End Try
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
                TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is SByte OrElse
                TypeOf v Is UShort OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong
        End Function

        Friend Shared Function Compare(a As Object, b As Object) As Integer
            If IsNullValue(a) AndAlso IsNullValue(b) Then Return 0
            If IsNullValue(a) Then Return -1
            If IsNullValue(b) Then Return 1
            If IsNumber(a) AndAlso IsNumber(b) Then
                Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            End If
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then
                Return ToBool(a).CompareTo(ToBool(b))
            End If
            If TypeOf a Is Date AndAlso TypeOf b Is String Then
                Dim d As Date
                If Date.TryParse(CStr(b), d) Then Return CDate(a).CompareTo(d)
            End If
            If IsNumber(a) AndAlso TypeOf b Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(b), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return Convert.ToDecimal(a).CompareTo(d)
            End If
            If TypeOf a Is IComparable AndAlso a.GetType() Is b.GetType() Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCulture)
        End Function

        Private Shared Function ToDec(v As Object) As Decimal
            If IsNullValue(v) Then Return 0D
            If TypeOf v Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
                Return 0D
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function Apply(op As String, v As List(Of Object)) As Object
            Select Case op
                Case "=", "=="
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return IsNullValue(v(0)) AndAlso IsNullValue(v(1))
                    Return Compare(v(0), v(1)) = 0
                Case "!=", "<>"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return Not (IsNullValue(v(0)) AndAlso IsNullValue(v(1)))
                    Return Compare(v(0), v(1)) <> 0
                Case "<"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return False
                    Return Compare(v(0), v(1)) < 0
                Case ">"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return False
                    Return Compare(v(0), v(1)) > 0
                Case "<="
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return False
                    Return Compare(v(0), v(1)) <= 0
                Case ">="
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return False
                    Return Compare(v(0), v(1)) >= 0
                Case "+"
                    If TypeOf v(0) Is String OrElse TypeOf v(1) Is String Then Return Convert.ToString(v(0)) & Convert.ToString(v(1))
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return Nothing
                    ' Arithmetic here and in the other operator cases is done in Decimal, so 2 * 3
                    ' gives 6D, while DevExpress keeps integer operands integer.
                    Return ToDec(v(0)) + ToDec(v(1))
                Case "-"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return Nothing
                    Return ToDec(v(0)) - ToDec(v(1))
                Case "*"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) Then Return Nothing
                    Return ToDec(v(0)) * ToDec(v(1))
                Case "/"
                    If IsNullValue(v(0)) OrElse IsNullValue(v(1)) OrElse ToDec(v(1)) = 0D Then Return Nothing
                    Return ToDec(v(0)) / ToDec(v(1))
                Case "toint"
                    If IsNullValue(v(0)) Then Return Nothing
                    Return CInt(Math.Truncate(ToDec(v(0))))
                Case "tolong"
                    If IsNullValue(v(0)) Then Return Nothing
                    Return CLng(Math.Truncate(ToDec(v(0))))
                Case "todecimal", "todouble", "tofloat"
                    If IsNullValue(v(0)) Then Return Nothing
                    Return ToDec(v(0))
                Case "tostr"
                    If IsNullValue(v(0)) Then Return Nothing
                    Return Convert.ToString(v(0), CultureInfo.CurrentCulture)
                Case "isnull"
                    If v.Count = 1 Then Return IsNullValue(v(0))
                    Return If(IsNullValue(v(0)), v(1), v(0))
                Case "isnullorempty"
                    Return IsNullValue(v(0)) OrElse Convert.ToString(v(0)) = ""
                Case "iif"
                    ' Only one condition is read and arguments past the third are ignored, while
                    ' DevExpress's Iif also takes further condition/value pairs.
                    Return If(ToBool(v(0)), v(1), v(2))
                Case "len"
                    Return If(IsNullValue(v(0)), 0, Convert.ToString(v(0)).Length)
                Case "trim"
                    Return If(IsNullValue(v(0)), Nothing, Convert.ToString(v(0)).Trim())
                Case "upper"
                    Return If(IsNullValue(v(0)), Nothing, Convert.ToString(v(0)).ToUpper())
                Case "lower"
                    Return If(IsNullValue(v(0)), Nothing, Convert.ToString(v(0)).ToLower())
                Case "contains"
                    Return Not IsNullValue(v(0)) AndAlso Convert.ToString(v(0)).IndexOf(Convert.ToString(v(1)), StringComparison.CurrentCultureIgnoreCase) >= 0
                Case "startswith"
                    Return Not IsNullValue(v(0)) AndAlso Convert.ToString(v(0)).StartsWith(Convert.ToString(v(1)), StringComparison.CurrentCultureIgnoreCase)
                Case "endswith"
                    Return Not IsNullValue(v(0)) AndAlso Convert.ToString(v(0)).EndsWith(Convert.ToString(v(1)), StringComparison.CurrentCultureIgnoreCase)
            End Select
            Throw New FormatException("Unknown operator or function: " & op)
        End Function

        Private Sub Tokenize()
            _tokens = New List(Of String)
            Dim s = _text
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "["c Then
                    Dim j = s.IndexOf("]"c, i)
                    If j < 0 Then Throw New FormatException("Missing ] in criteria: " & s)
                    _tokens.Add(s.Substring(i, j - i + 1))
                    i = j + 1
                ElseIf c = "'"c Then
                    Dim sb As New System.Text.StringBuilder("'")
                    i += 1
                    While i < s.Length
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                sb.Append("'"c) : i += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(s(i)) : i += 1
                    End While
                    ' An unterminated quote takes the rest of the text as the string with no
                    ' error, where DevExpress fails to parse it.
                    i += 1
                    _tokens.Add(sb.ToString())
                ElseIf c = "#"c Then
                    Dim j = s.IndexOf("#"c, i + 1)
                    If j < 0 Then Throw New FormatException("Missing # in criteria: " & s)
                    _tokens.Add(s.Substring(i, j - i + 1))
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    While j < s.Length AndAlso "mMdDfFlL".IndexOf(s(j)) >= 0
                        j += 1
                    End While
                    _tokens.Add(s.Substring(i, j - i))
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    _tokens.Add(s.Substring(i, j - i))
                    i = j
                Else
                    Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    If two = "==" OrElse two = "!=" OrElse two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "&&" OrElse two = "||" Then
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

        Private Function PeekIs(ParamArray words As String()) As Boolean
            Dim t = Peek()
            If t Is Nothing Then Return False
            For Each w In words
                If String.Equals(t, w, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        Private Function Bin(op As String, a As Node, b As Node) As Node
            Dim n As New OpNode With {.Op = op}
            n.Args.Add(a) : n.Args.Add(b)
            Return n
        End Function

        Private Function ParseOr() As Node
            Dim left = ParseAnd()
            While PeekIs("or", "||")
                _pos += 1
                left = Bin("or", left, ParseAnd())
            End While
            Return left
        End Function

        Private Function ParseAnd() As Node
            Dim left = ParseNot()
            While PeekIs("and", "&&")
                _pos += 1
                left = Bin("and", left, ParseNot())
            End While
            Return left
        End Function

        Private Function ParseNot() As Node
            If PeekIs("not", "!") Then
                _pos += 1
                Dim n As New OpNode With {.Op = "not"}
                n.Args.Add(ParseNot())
                Return n
            End If
            Return ParseCompare()
        End Function

        Private Function ParseCompare() As Node
            Dim left = ParseAdd()
            If PeekIs("=", "==", "!=", "<>", "<", ">", "<=", ">=") Then
                Dim op = Peek()
                _pos += 1
                Return Bin(op, left, ParseAdd())
            End If
            If PeekIs("is") Then
                _pos += 1
                Dim negate = False
                If PeekIs("not") Then negate = True : _pos += 1
                ' The token after IS or IS NOT is skipped without checking that it is NULL, while
                ' DevExpress's parser rejects any other word there.
                _pos += 1 ' null
                Dim n As New OpNode With {.Op = "isnull"}
                n.Args.Add(left)
                If Not negate Then Return n
                Dim nn As New OpNode With {.Op = "not"}
                nn.Args.Add(n)
                Return nn
            End If
            Return left
        End Function

        Private Function ParseAdd() As Node
            Dim left = ParseMul()
            While PeekIs("+", "-")
                Dim op = Peek()
                _pos += 1
                left = Bin(op, left, ParseMul())
            End While
            Return left
        End Function

        Private Function ParseMul() As Node
            Dim left = ParseUnary()
            While PeekIs("*", "/")
                Dim op = Peek()
                _pos += 1
                left = Bin(op, left, ParseUnary())
            End While
            Return left
        End Function

        Private Function ParseUnary() As Node
            If PeekIs("-") Then
                _pos += 1
                Dim n As New OpNode With {.Op = "neg"}
                n.Args.Add(ParseUnary())
                Return n
            End If
            Return ParsePrimary()
        End Function

        Private Function ParsePrimary() As Node
            Dim t = Peek()
            If t Is Nothing Then Throw New FormatException("Incomplete criteria: " & _text)
            _pos += 1
            If t = "(" Then
                Dim n = ParseOr()
                ' The closing parenthesis is assumed, not checked, unlike DevExpress, which raises
                ' a parse error when it is missing.
                _pos += 1 ' )
                Return n
            End If
            If t.StartsWith("[") Then Return New FieldNode With {.Name = t.Substring(1, t.Length - 2)}
            If t.StartsWith("'") Then Return New ConstNode With {.Value = t.Substring(1)}
            If t.StartsWith("#") Then Return New ConstNode With {.Value = Date.Parse(t.Trim("#"c), CultureInfo.InvariantCulture)}
            If Char.IsDigit(t(0)) OrElse t(0) = "."c Then
                Dim num = t.TrimEnd("m"c, "M"c, "d"c, "D"c, "f"c, "F"c, "l"c, "L"c)
                ' Literals with a point become Decimal and the rest Long, whatever the suffix,
                ' while DevExpress reads 1.5 as Double and 1.5m as Decimal.
                If num.Contains(".") Then Return New ConstNode With {.Value = Decimal.Parse(num, CultureInfo.InvariantCulture)}
                Return New ConstNode With {.Value = Long.Parse(num, CultureInfo.InvariantCulture)}
            End If
            If String.Equals(t, "true", StringComparison.OrdinalIgnoreCase) Then Return New ConstNode With {.Value = True}
            If String.Equals(t, "false", StringComparison.OrdinalIgnoreCase) Then Return New ConstNode With {.Value = False}
            If String.Equals(t, "null", StringComparison.OrdinalIgnoreCase) Then Return New ConstNode With {.Value = Nothing}
            If PeekIs("(") Then
                _pos += 1
                Dim fn As New OpNode With {.Op = t.ToLowerInvariant()}
                If Not PeekIs(")") Then
                    fn.Args.Add(ParseOr())
                    While PeekIs(",")
                        _pos += 1
                        fn.Args.Add(ParseOr())
                    End While
                End If
                ' As with grouping, the closing parenthesis of a call is skipped unchecked.
                _pos += 1 ' )
                Return fn
            End If
            Return New FieldNode With {.Name = t}
        End Function
    End Class

End Namespace
