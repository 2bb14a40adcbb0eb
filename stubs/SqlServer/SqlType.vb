' Stand-in for Microsoft SQL Server: the SQL types the stand-in sends and receives, and value conversion between TDS, SQLite and .NET.
Imports System.Globalization

Namespace SqlServer

    Public Enum TypeKind
        Int
        Bit
        DateTime
        Money
        [Decimal]
        Float
        NVarChar
        VarBinary
        Guid
    End Enum

    Public Class SqlType
        Public Kind As TypeKind
        ''' <summary>Bytes for Int/Float/Money; characters for NVarChar and bytes for VarBinary (-1 = max).</summary>
        Public Size As Integer
        Public Precision As Byte = 18
        Public Scale As Byte

        Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

        Public Sub New(kind As TypeKind, Optional size As Integer = 0, Optional precision As Byte = 18, Optional scale As Byte = 0)
            Me.Kind = kind : Me.Size = size : Me.Precision = precision : Me.Scale = scale
        End Sub

        Public ReadOnly Property IsText As Boolean
            Get
                Return Kind = TypeKind.NVarChar
            End Get
        End Property

        ''' <summary>A T-SQL type name as written in DDL or CONVERT (int, nvarchar(50), money, decimal(18,2)…); Nothing when unknown.</summary>
        Public Shared Function FromDeclared(declared As String) As SqlType
            If String.IsNullOrWhiteSpace(declared) Then Return Nothing
            Dim t = declared.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
            Dim args As String() = {}
            Dim p = t.IndexOf("("c)
            If p >= 0 Then
                Dim q = t.IndexOf(")"c, p)
                args = t.Substring(p + 1, If(q > p, q, t.Length) - p - 1).Split(","c).Select(Function(a) a.Trim()).ToArray()
                t = t.Substring(0, p).Trim()
            End If
            Dim n = Function(i As Integer, def As Integer) As Integer
                        If args.Length <= i Then Return def
                        If args(i) = "max" Then Return -1
                        Dim v As Integer
                        Return If(Integer.TryParse(args(i), v), v, def)
                    End Function
            t = t.Split(" "c)(0)
            Select Case t
                Case "int", "integer", "int identity" : Return New SqlType(TypeKind.Int, 4)
                Case "bigint" : Return New SqlType(TypeKind.Int, 8)
                Case "smallint" : Return New SqlType(TypeKind.Int, 2)
                Case "tinyint" : Return New SqlType(TypeKind.Int, 1)
                Case "bit", "boolean" : Return New SqlType(TypeKind.Bit, 1)
                ' In SQL Server date, time, datetime2 and datetimeoffset are distinct types: time
                ' has no date part and datetimeoffset keeps an offset. Here all of them become one
                ' 8-byte DateTime kind.
                Case "datetime", "smalldatetime", "date", "datetime2", "time", "datetimeoffset" : Return New SqlType(TypeKind.DateTime, 8)
                Case "money", "smallmoney" : Return New SqlType(TypeKind.Money, 8)
                Case "decimal", "numeric", "dec" : Return New SqlType(TypeKind.Decimal, 17, CByte(Math.Min(38, n(0, 18))), CByte(Math.Max(0, n(1, 0))))
                ' real is a 4-byte float in SQL Server, but here it is 8 bytes like float.
                Case "float", "double", "real" : Return New SqlType(TypeKind.Float, 8)
                Case "nvarchar", "varchar", "nchar", "char", "sysname", "character"
                    Dim len = If(t = "sysname", 128, n(0, 1))
                    ' SQL Server allows varchar and char up to 8000 and pads char and nchar to
                    ' their length. Here every length over 4000 becomes max, and nothing is
                    ' padded.
                    Return New SqlType(TypeKind.NVarChar, If(len < 0 OrElse len > 4000, -1, len))
                Case "ntext", "text", "xml", "clob" : Return New SqlType(TypeKind.NVarChar, -1)
                ' timestamp and rowversion are binary(8) in SQL Server, but here they are
                ' varbinary(max).
                Case "varbinary", "binary", "image", "timestamp", "rowversion", "blob" : Return New SqlType(TypeKind.VarBinary, -1)
                Case "uniqueidentifier" : Return New SqlType(TypeKind.Guid, 16)
            End Select
            Return Nothing
        End Function

        ''' <summary>The type of a .NET value when no declaration is known.</summary>
        Public Shared Function FromValue(v As Object) As SqlType
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte : Return New SqlType(TypeKind.Int, 1)
                Case TypeCode.Int16 : Return New SqlType(TypeKind.Int, 2)
                Case TypeCode.Int32 : Return New SqlType(TypeKind.Int, 4)
                Case TypeCode.Int64 : Return New SqlType(TypeKind.Int, If(CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue, 4, 8))
                Case TypeCode.Boolean : Return New SqlType(TypeKind.Bit, 1)
                Case TypeCode.DateTime : Return New SqlType(TypeKind.DateTime, 8)
                Case TypeCode.Decimal : Return New SqlType(TypeKind.Decimal, 17, 38, CByte(Math.Min(10, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)))
                Case TypeCode.Double, TypeCode.Single : Return New SqlType(TypeKind.Float, 8)
                Case TypeCode.String : Return New SqlType(TypeKind.NVarChar, If(CStr(v).Length > 4000, -1, 4000))
            End Select
            If TypeOf v Is Byte() Then Return New SqlType(TypeKind.VarBinary, -1)
            If TypeOf v Is Guid Then Return New SqlType(TypeKind.Guid, 16)
            Return New SqlType(TypeKind.NVarChar, 4000)
        End Function

        ''' <summary>Widens this type so that it can carry another value of the same column.</summary>
        Public Function Widen(other As SqlType) As SqlType
            If other Is Nothing Then Return Me
            If other.Kind <> Kind Then
                If Kind = TypeKind.Int AndAlso (other.Kind = TypeKind.Float OrElse other.Kind = TypeKind.Decimal) Then Return other
                If other.Kind = TypeKind.NVarChar Then Return other
                Return Me
            End If
            If Kind = TypeKind.Int AndAlso other.Size > Size Then Return other
            If Kind = TypeKind.NVarChar AndAlso other.Size = -1 Then Return other
            If Kind = TypeKind.Decimal AndAlso other.Scale > Scale Then Return other
            Return Me
        End Function

        ''' <summary>A value of this type as stored in SQLite.</summary>
        Public Shared Function ToSqlite(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Decimal Then Return CDbl(CDec(v))
            If TypeOf v Is Guid Then Return CType(v, Guid).ToString("D").ToUpperInvariant()
            Return v
        End Function

        ''' <summary>A value read from SQLite (or a literal) as a .NET value of this type.</summary>
        Public Function Convert(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Dim inv = CultureInfo.InvariantCulture
            Select Case Kind
                Case TypeKind.Int
                    Dim l As Long
                    If TypeOf v Is String Then
                        Dim d As Double
                        ' SQL Server rejects a string such as '3.7' for an int. Here it is parsed
                        ' as a number and truncated to 3, and an unparseable string gives Nothing
                        ' instead of an error.
                        If Not Double.TryParse(CStr(v), NumberStyles.Float, inv, d) Then Return Nothing
                        l = CLng(Math.Truncate(d))
                    ElseIf TypeOf v Is Boolean Then
                        l = If(CBool(v), 1, 0)
                    ElseIf TypeOf v Is DateTime Then
                        l = CLng((CDate(v) - New DateTime(1900, 1, 1)).TotalDays)
                    Else
                        l = CLng(Math.Truncate(System.Convert.ToDouble(v, inv)))
                    End If
                    Select Case Size
                        ' A tinyint outside 0–255 wraps here (300 gives 44), where SQL Server
                        ' raises an arithmetic overflow.
                        Case 1 : Return CByte(l And &HFF)
                        Case 2 : Return CShort(l)
                        Case 4 : Return CInt(l)
                        Case Else : Return l
                    End Select
                Case TypeKind.Bit
                    If TypeOf v Is Boolean Then Return v
                    If TypeOf v Is String Then
                        Dim s = CStr(v).Trim().ToLowerInvariant()
                        If s = "true" Then Return True
                        If s = "false" Then Return False
                        Dim d As Double
                        Return Double.TryParse(s, NumberStyles.Float, inv, d) AndAlso d <> 0
                    End If
                    Return System.Convert.ToDouble(v, inv) <> 0
                Case TypeKind.DateTime
                    If TypeOf v Is DateTime Then Return v
                    If TypeOf v Is String Then Return ParseDate(CStr(v))
                    Return New DateTime(1900, 1, 1).AddDays(System.Convert.ToDouble(v, inv))
                Case TypeKind.Money, TypeKind.Decimal
                    Dim d As Decimal
                    If TypeOf v Is String Then
                        If Not Decimal.TryParse(CStr(v), NumberStyles.Float, inv, d) Then Return Nothing
                    ElseIf TypeOf v Is Boolean Then
                        d = If(CBool(v), 1D, 0D)
                    Else
                        d = System.Convert.ToDecimal(v, inv)
                    End If
                    ' Math.Round rounds half to even, so 2.125 into decimal(18,2) gives 2.12 here,
                    ' while SQL Server rounds half away from zero to 2.13.
                    Return Math.Round(d, If(Kind = TypeKind.Money, 4, CInt(Scale)))
                Case TypeKind.Float
                    If TypeOf v Is String Then
                        Dim d As Double
                        Return If(Double.TryParse(CStr(v), NumberStyles.Float, inv, d), d, Nothing)
                    End If
                    If TypeOf v Is Boolean Then Return If(CBool(v), 1.0, 0.0)
                    Return System.Convert.ToDouble(v, inv)
                Case TypeKind.NVarChar
                    Return ToText(v)
                Case TypeKind.VarBinary
                    If TypeOf v Is Byte() Then Return v
                    If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
                    Return Text.Encoding.Unicode.GetBytes(ToText(v))
                Case TypeKind.Guid
                    If TypeOf v Is Guid Then Return v
                    If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length = 16 Then Return New Guid(CType(v, Byte()))
                    Dim g As Guid
                    ' An unparseable uniqueidentifier gives Nothing here, where SQL Server raises
                    ' a conversion error.
                    Return If(Guid.TryParse(ToText(v), g), g, Nothing)
            End Select
            Return v
        End Function

        Public Shared Function ToText(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
            If TypeOf v Is Byte() Then Return Text.Encoding.Unicode.GetString(CType(v, Byte()))
            If TypeOf v Is Guid Then Return CType(v, Guid).ToString("D").ToUpperInvariant()
            If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
            Return v.ToString()
        End Function

        Private Shared ReadOnly DateFormats As String() = {DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss",
            "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "d.M.yyyy", "d.M.yyyy H:mm:ss", "d.M.yyyy H:mm", "HH:mm:ss", "HH:mm"}

        Public Shared Function ParseDate(s As String) As Object
            Dim d As DateTime
            If DateTime.TryParseExact(s.Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Return Nothing
        End Function
    End Class

End Namespace
