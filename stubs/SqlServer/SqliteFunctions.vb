' Stand-in for Microsoft SQL Server: T-SQL functions that SQLite lacks, written in .NET and registered with Mono.Data.Sqlite.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace SqlServer

    Public Module TsqlFunctions
        Private registered As Boolean

        Public Sub Register()
            If registered Then Return
            registered = True
            For Each t In GetType(TsqlFunctions).Assembly.GetTypes()
                If t.IsSubclassOf(GetType(SqliteFunction)) AndAlso t.GetCustomAttributes(GetType(SqliteFunctionAttribute), False).Length > 0 Then SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Public Function ToDate(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is DateTime Then Return v
            If TypeOf v Is String Then Return SqlType.ParseDate(CStr(v))
            Return BaseDate.AddDays(System.Convert.ToDouble(v, CultureInfo.InvariantCulture))
        End Function

        Public Function DateOut(d As DateTime) As String
            Return d.ToString(SqlType.DateFormat, CultureInfo.InvariantCulture)
        End Function

        Public Function Part(p As Object) As String
            Select Case CStr(p).ToLowerInvariant().Trim("'"c)
                Case "year", "yy", "yyyy" : Return "year"
                Case "quarter", "qq", "q" : Return "quarter"
                Case "month", "mm", "m" : Return "month"
                Case "dayofyear", "dy", "y" : Return "dayofyear"
                Case "day", "dd", "d" : Return "day"
                ' iso_week folds into week here, so DATEPART(iso_week, …) gives the Sunday-based
                ' week number rather than the ISO 8601 week that SQL Server returns.
                Case "week", "wk", "ww", "iso_week", "isowk", "isoww" : Return "week"
                Case "weekday", "dw", "w" : Return "weekday"
                Case "hour", "hh" : Return "hour"
                Case "minute", "mi", "n" : Return "minute"
                Case "second", "ss", "s" : Return "second"
                Case "millisecond", "ms" : Return "millisecond"
            End Select
            Throw New ArgumentException("Unknown date part " & CStr(p))
        End Function

        Public Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Public Function Num(v As Object) As Double
            If TypeOf v Is String Then Return Double.Parse(CStr(v), CultureInfo.InvariantCulture)
            Return System.Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function
    End Module

    <SqliteFunction(Name:="CZ", FuncType:=FunctionType.Collation)>
    Public Class CzechCollation
        Inherits SqliteFunction
        Private Shared ReadOnly Info As CompareInfo = CultureInfo.GetCultureInfo("cs-CZ").CompareInfo
        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            ' SQL Server ignores trailing spaces when comparing strings
            Return Info.Compare(If(param1, "").TrimEnd(" "c), If(param2, "").TrimEnd(" "c), CompareOptions.IgnoreCase)
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_CONVERT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class ConvertFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim typeName = CStr(args(0))
            Dim v = args(1)
            If IsNull(v) Then Return DBNull.Value
            Dim style = If(args.Length > 2 AndAlso Not IsNull(args(2)), CInt(Num(args(2))), 0)
            Dim t = SqlType.FromDeclared(typeName)
            If t Is Nothing Then Return v
            Dim lower = typeName.ToLowerInvariant()
            Select Case t.Kind
                Case TypeKind.DateTime
                    Dim d = ToDate(If(TypeOf v Is String AndAlso style = 104, SqlType.ParseDate(CStr(v)), v))
                    If d Is Nothing Then Throw New FormatException("Conversion failed when converting date and/or time from character string.")
                    ' time keeps the whole datetime here, and date gives midnight written with a
                    ' time part, where SQL Server returns only the time or only the date.
                    If lower.StartsWith("date") AndAlso Not lower.StartsWith("datetime") Then d = CDate(d).Date
                    Return DateOut(CDate(d))
                Case TypeKind.NVarChar
                    Dim s As String
                    Dim d = If(TypeOf v Is String AndAlso CStr(v).Length >= 10 AndAlso CStr(v)(4) = "-"c AndAlso style > 0, ToDate(v), Nothing)
                    If d IsNot Nothing Then
                        Select Case style
                            Case 104 : s = CDate(d).ToString("dd.MM.yyyy", CultureInfo.InvariantCulture)
                            Case 103 : s = CDate(d).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
                            Case 112 : s = CDate(d).ToString("yyyyMMdd", CultureInfo.InvariantCulture)
                            Case 108 : s = CDate(d).ToString("HH:mm:ss", CultureInfo.InvariantCulture)
                            Case 120 : s = CDate(d).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                            Case Else : s = DateOut(CDate(d))
                        End Select
                    Else
                        s = SqlType.ToText(v)
                    End If
                    ' Without a length in the type name nothing is cut, while SQL Server's CONVERT
                    ' to nvarchar or varchar with no length cuts at 30 characters.
                    If t.Size > 0 AndAlso s.Length > t.Size AndAlso lower.Contains("(") Then s = s.Substring(0, t.Size)
                    Return s
                Case TypeKind.Int
                    ' A date string converted to int gives its day count from the base date here,
                    ' while SQL Server refuses to convert a date string to int.
                    If TypeOf v Is String AndAlso CStr(v).Contains("-") AndAlso CStr(v).Length >= 10 Then Return CLng(Math.Floor((CDate(ToDate(v)) - BaseDate).TotalDays))
                    Return CLng(Math.Truncate(Num(v)))
                Case TypeKind.Bit
                    Return If(CBool(t.Convert(v)), 1L, 0L)
                Case TypeKind.Float, TypeKind.Money, TypeKind.Decimal
                    If t.Kind = TypeKind.Float Then Return If(TypeOf v Is String AndAlso CStr(v).Length >= 10 AndAlso CStr(v)(4) = "-"c, (CDate(ToDate(v)) - BaseDate).TotalDays, Num(v))
                    ' The rounded value is returned as a double, so a decimal or money result
                    ' loses exactness, unlike SQL Server's exact types.
                    Return CDbl(Math.Round(CDec(Num(v)), If(t.Kind = TypeKind.Money, 4, CInt(t.Scale))))
                Case TypeKind.Guid
                    Return SqlType.ToText(t.Convert(v))
            End Select
            Return v
        End Function
    End Class

    <SqliteFunction(Name:="DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class DateAddFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(2))
            If d Is Nothing OrElse IsNull(args(1)) Then Return DBNull.Value
            Dim dt = CDate(d), n = Num(args(1))
            Select Case Part(args(0))
                Case "year" : dt = dt.AddYears(CInt(Math.Truncate(n)))
                Case "quarter" : dt = dt.AddMonths(3 * CInt(Math.Truncate(n)))
                Case "month" : dt = dt.AddMonths(CInt(Math.Truncate(n)))
                Case "day", "dayofyear", "weekday" : dt = dt.AddDays(Math.Truncate(n))
                Case "week" : dt = dt.AddDays(7 * Math.Truncate(n))
                Case "hour" : dt = dt.AddHours(Math.Truncate(n))
                Case "minute" : dt = dt.AddMinutes(Math.Truncate(n))
                Case "second" : dt = dt.AddSeconds(Math.Truncate(n))
                Case "millisecond" : dt = dt.AddMilliseconds(Math.Truncate(n))
            End Select
            Return DateOut(dt)
        End Function
    End Class

    <SqliteFunction(Name:="DATEDIFF", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Public Class DateDiffFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim a = ToDate(args(1)), b = ToDate(args(2))
            If a Is Nothing OrElse b Is Nothing Then Return DBNull.Value
            Dim x = CDate(a), y = CDate(b)
            Select Case Part(args(0))
                Case "year" : Return CLng(y.Year - x.Year)
                Case "quarter" : Return CLng((y.Year - x.Year) * 4 + (y.Month - 1) \ 3 - (x.Month - 1) \ 3)
                Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
                Case "day", "dayofyear", "weekday" : Return CLng((y.Date - x.Date).TotalDays)
                Case "week" : Return CLng((y.Date.AddDays(-CInt(y.DayOfWeek)) - x.Date.AddDays(-CInt(x.DayOfWeek))).TotalDays / 7)
                Case "hour" : Return CLng(Math.Floor((y - x.Date).TotalHours) - Math.Floor(x.TimeOfDay.TotalHours))
                Case "minute" : Return CLng(Math.Floor((y - x.Date).TotalMinutes) - Math.Floor(x.TimeOfDay.TotalMinutes))
                Case "second" : Return CLng(Math.Floor((y - x.Date).TotalSeconds) - Math.Floor(x.TimeOfDay.TotalSeconds))
                Case Else : Return CLng((y - x).TotalMilliseconds)
            End Select
        End Function
    End Class

    <SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class DatePartFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(1))
            If d Is Nothing Then Return DBNull.Value
            Return PartOf(Part(args(0)), CDate(d))
        End Function

        Public Shared Function PartOf(p As String, d As DateTime) As Long
            Select Case p
                Case "year" : Return d.Year
                Case "quarter" : Return (d.Month - 1) \ 3 + 1
                Case "month" : Return d.Month
                Case "dayofyear" : Return d.DayOfYear
                Case "day" : Return d.Day
                Case "week" : Return CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
                ' Sunday is always 1 here, as under SQL Server's default DATEFIRST 7, and SET
                ' DATEFIRST has no effect.
                Case "weekday" : Return CInt(d.DayOfWeek) + 1
                Case "hour" : Return d.Hour
                Case "minute" : Return d.Minute
                Case "second" : Return d.Second
                Case Else : Return d.Millisecond
            End Select
        End Function
    End Class

    <SqliteFunction(Name:="DATENAME", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class DateNameFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(1))
            If d Is Nothing Then Return DBNull.Value
            Dim p = Part(args(0))
            If p = "month" Then Return CDate(d).ToString("MMMM", CultureInfo.InvariantCulture)
            If p = "weekday" Then Return CDate(d).DayOfWeek.ToString()
            Return DatePartFunction.PartOf(p, CDate(d)).ToString(CultureInfo.InvariantCulture)
        End Function
    End Class

    <SqliteFunction(Name:="YEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class YearFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(0))
            Return If(d Is Nothing, CObj(DBNull.Value), CLng(CDate(d).Year))
        End Function
    End Class

    <SqliteFunction(Name:="MONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class MonthFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(0))
            Return If(d Is Nothing, CObj(DBNull.Value), CLng(CDate(d).Month))
        End Function
    End Class

    <SqliteFunction(Name:="DAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class DayFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d = ToDate(args(0))
            Return If(d Is Nothing, CObj(DBNull.Value), CLng(CDate(d).Day))
        End Function
    End Class

    <SqliteFunction(Name:="CHARINDEX", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class CharIndexFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            Dim start = If(args.Length > 2 AndAlso Not IsNull(args(2)), Math.Max(1, CInt(Num(args(2)))), 1)
            Dim s = SqlType.ToText(args(1))
            If start > s.Length Then Return 0L
            ' An empty search string returns the start position here (CHARINDEX('', 'abc') gives
            ' 1), where SQL Server returns 0. The comparison uses the current culture, not a
            ' collation.
            Return CLng(s.IndexOf(SqlType.ToText(args(0)), start - 1, StringComparison.CurrentCultureIgnoreCase) + 1)
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_LEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class LeftFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            ' A negative length is clamped to 0 here, where SQL Server's LEFT and RIGHT raise an
            ' invalid length error.
            Dim s = SqlType.ToText(args(0)), n = Math.Max(0, CInt(Num(args(1))))
            Return s.Substring(0, Math.Min(n, s.Length))
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_RIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class RightFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            Dim s = SqlType.ToText(args(0)), n = Math.Max(0, CInt(Num(args(1))))
            Return s.Substring(s.Length - Math.Min(n, s.Length))
        End Function
    End Class

    <SqliteFunction(Name:="SPACE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class SpaceFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            ' A negative count gives an empty string here, while SQL Server's SPACE returns NULL.
            Return New String(" "c, Math.Max(0, CInt(Num(args(0)))))
        End Function
    End Class

    <SqliteFunction(Name:="REPLICATE", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class ReplicateFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            ' A negative count gives an empty string here, while SQL Server's REPLICATE returns
            ' NULL.
            Return String.Concat(Enumerable.Repeat(SqlType.ToText(args(0)), Math.Max(0, CInt(Num(args(1))))))
        End Function
    End Class

    <SqliteFunction(Name:="ISNUMERIC", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class IsNumericFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return 0L
            Dim d As Double
            ' SQL Server's ISNUMERIC also accepts currency symbols and thousands separators ('$',
            ' '1,000'), but this parse rejects them.
            Return If(Double.TryParse(SqlType.ToText(args(0)), NumberStyles.Float, CultureInfo.InvariantCulture, d), 1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_NEWID", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Public Class NewIdFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return Guid.NewGuid().ToString("D").ToUpperInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="STR", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class StrFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim len = If(args.Length > 1, CInt(Num(args(1))), 10), dec = If(args.Length > 2, CInt(Num(args(2))), 0)
            ' PadLeft never shortens, so a number wider than the length is returned whole, where
            ' SQL Server's STR fills the field with asterisks.
            Return Math.Round(Num(args(0)), dec).ToString("F" & dec, CultureInfo.InvariantCulture).PadLeft(len)
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_FLOOR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class FloorFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            If TypeOf args(0) Is Long Then Return args(0)
            Return Math.Floor(Num(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_CEILING", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class CeilingFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            If TypeOf args(0) Is Long Then Return args(0)
            Return Math.Ceiling(Num(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_ROUND", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class RoundFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim digits = If(args.Length > 1, CInt(Num(args(1))), 0)
            Dim truncate = args.Length > 2 AndAlso Not IsNull(args(2)) AndAlso Num(args(2)) <> 0
            Dim v = CDec(Num(args(0)))
            Dim f = CDec(Math.Pow(10, digits))
            Dim r = If(truncate, Decimal.Truncate(v * f) / f, Math.Round(v * f, MidpointRounding.AwayFromZero) / f)
            If TypeOf args(0) Is Long Then Return CLng(r)
            Return CDbl(r)
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_POWER", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class PowerFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            ' The result is always a double here, so POWER(2, -1) gives 0.5. SQL Server returns
            ' the type of the first argument and gives 0.
            Return Math.Pow(Num(args(0)), Num(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_SQRT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class SqrtFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            ' A negative argument gives NaN here, where SQL Server raises an invalid floating
            ' point operation error.
            Return Math.Sqrt(Num(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="TSQL_SQUARE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class SquareFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return Num(args(0)) * Num(args(0))
        End Function
    End Class

End Namespace

Namespace SqlServer

    <SqliteFunction(Name:="UPPER", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class UpperFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return SqlType.ToText(args(0)).ToUpperInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="LOWER", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class LowerFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return SqlType.ToText(args(0)).ToLowerInvariant()
        End Function
    End Class

    ''' <summary>T-SQL LIKE under a case-insensitive collation: % _ [set] [^set], optional ESCAPE, any letters (SQLite's own folds ASCII only).</summary>
    <SqliteFunction(Name:="LIKE", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Public Class LikeFunction
        Inherits SqliteFunction
        Private Shared ReadOnly Cache As New Concurrent.ConcurrentDictionary(Of String, Text.RegularExpressions.Regex)

        Public Overrides Function Invoke(args() As Object) As Object
            ' like(pattern, text[, escape])
            If IsNull(args(0)) OrElse IsNull(args(1)) Then Return DBNull.Value
            Dim pattern = SqlType.ToText(args(0))
            Dim esc = If(args.Length > 2 AndAlso Not IsNull(args(2)), SqlType.ToText(args(2)), "")
            Dim re = Cache.GetOrAdd(esc & ChrW(0) & pattern, Function(k) New Text.RegularExpressions.Regex(ToRegex(pattern, esc), Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline Or Text.RegularExpressions.RegexOptions.CultureInvariant))
            Return If(re.IsMatch(SqlType.ToText(args(1))), 1L, 0L)
        End Function

        Private Shared Function ToRegex(pattern As String, esc As String) As String
            Dim sb As New Text.StringBuilder("^")
            Dim i = 0
            While i < pattern.Length
                Dim c = pattern(i)
                If esc <> "" AndAlso c = esc(0) AndAlso i + 1 < pattern.Length Then
                    sb.Append(Text.RegularExpressions.Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                End If
                Select Case c
                    Case "%"c : sb.Append(".*")
                    Case "_"c : sb.Append(".")
                    Case "["c
                        Dim e = pattern.IndexOf("]"c, i + 1)
                        If e < 0 Then
                            sb.Append("\[")
                        Else
                            Dim inner = pattern.Substring(i + 1, e - i - 1)
                            Dim neg = inner.StartsWith("^")
                            If neg Then inner = inner.Substring(1)
                            sb.Append("[").Append(If(neg, "^", "")).Append(inner.Replace("\", "\\").Replace("[", "\[")).Append("]")
                            i = e
                        End If
                    Case Else : sb.Append(Text.RegularExpressions.Regex.Escape(c.ToString()))
                End Select
                i += 1
            End While
            Return sb.Append("$").ToString()
        End Function
    End Class

End Namespace
