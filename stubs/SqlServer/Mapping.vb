' Stand-in for Microsoft SQL Server: the declared shapes of procedures and functions that have no body here, read from a program's LINQ to SQL mapping.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Reflection

Namespace SqlServer

    ''' <summary>A procedure or function as a DataContext maps it: its parameters, its scalar result type and its result sets.</summary>
    Public Class MappedRoutine
        Public Parameters As New List(Of String)
        ''' <summary>The declared type of a scalar function's result (e.g. "Int"), or Nothing.</summary>
        Public ReturnType As String
        Public IsComposable As Boolean
        Public ResultSets As New List(Of List(Of Tuple(Of String, SqlType)))
    End Class

    ''' <summary>The procedures and functions that the DataContext classes of the settings' Mapping program map (by name without schema).</summary>
    Public Class MappingShapes
        Private ReadOnly routines As New Dictionary(Of String, MappedRoutine)(StringComparer.OrdinalIgnoreCase)

        Public Function Find(name As String) As MappedRoutine
            Dim r As MappedRoutine = Nothing
            routines.TryGetValue(name, r)
            Return r
        End Function

        Public Shared Function Load(path As String) As MappingShapes
            Dim shapes As New MappingShapes
            If String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(path) Then Return shapes
            Try
                Dim asm = Assembly.LoadFrom(path)
                Dim types As Type()
                Try
                    types = asm.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
                End Try
                Dim source As New AttributeMappingSource()
                For Each t In types.Where(Function(x) GetType(DataContext).IsAssignableFrom(x) AndAlso Not x.IsAbstract)
                    For Each f In source.GetModel(t).GetFunctions()
                        Dim r As New MappedRoutine With {.IsComposable = f.IsComposable}
                        r.Parameters.AddRange(f.Parameters.Select(Function(p) If(p.MappedName.StartsWith("@"), p.MappedName, "@" & p.MappedName)))
                        If f.ReturnParameter IsNot Nothing AndAlso f.ReturnParameter.ParameterType IsNot GetType(Void) Then
                            r.ReturnType = If(f.ReturnParameter.DbType, TypeName(ClrType(f.ReturnParameter.ParameterType)))
                        End If
                        For Each rowType In f.ResultRowTypes
                            r.ResultSets.Add(rowType.DataMembers.Where(Function(m) m.IsPersistent).
                                             Select(Function(m) Tuple.Create(m.MappedName, If(SqlType.FromDeclared(m.DbType), ClrType(m.Type)))).ToList())
                        Next
                        Dim name = f.MappedName
                        ' Routines are keyed by their name alone, with the schema and brackets
                        ' dropped and case ignored, so two mapped routines that differ only in
                        ' schema share one entry and the later one wins; SQL Server keeps them
                        ' apart by schema.
                        If name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
                        shapes.routines(name.Trim("["c, "]"c)) = r
                    Next
                Next
            Catch ex As Exception
                Console.Error.WriteLine("SqlServer: mapping " & path & ": " & ex.Message)
            End Try
            Return shapes
        End Function

        ''' <summary>The SQL type that carries a mapped member's .NET type.</summary>
        Private Shared Function ClrType(t As Type) As SqlType
            t = If(Nullable.GetUnderlyingType(t), t)
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte : Return New SqlType(TypeKind.Int, 1)
                Case TypeCode.Int16 : Return New SqlType(TypeKind.Int, 2)
                Case TypeCode.Int32 : Return New SqlType(TypeKind.Int, 4)
                Case TypeCode.Int64 : Return New SqlType(TypeKind.Int, 8)
                Case TypeCode.Boolean : Return New SqlType(TypeKind.Bit, 1)
                Case TypeCode.DateTime : Return New SqlType(TypeKind.DateTime, 8)
                ' A decimal member without a declared DbType becomes money here, while LINQ to
                ' SQL's own default for System.Decimal is decimal(29,4).
                Case TypeCode.Decimal : Return New SqlType(TypeKind.Money, 8)
                Case TypeCode.Double, TypeCode.Single : Return New SqlType(TypeKind.Float, 8)
            End Select
            If t Is GetType(Byte()) OrElse t Is GetType(Binary) Then Return New SqlType(TypeKind.VarBinary, -1)
            If t Is GetType(Guid) Then Return New SqlType(TypeKind.Guid, 16)
            Return New SqlType(TypeKind.NVarChar, 4000)
        End Function

        ''' <summary>A T-SQL type name for a SqlType (for CAST(NULL AS …)).</summary>
        Public Shared Function TypeName(t As SqlType) As String
            Select Case t.Kind
                Case TypeKind.Decimal : Return "decimal(" & t.Precision & "," & t.Scale & ")"
                Case TypeKind.NVarChar : Return "nvarchar(" & If(t.Size < 0, "max", t.Size.ToString()) & ")"
                Case TypeKind.Int : Return If(t.Size = 8, "bigint", If(t.Size = 2, "smallint", If(t.Size = 1, "tinyint", "int")))
                Case TypeKind.Bit : Return "bit"
                Case TypeKind.DateTime : Return "datetime"
                Case TypeKind.Money : Return "money"
                Case TypeKind.Float : Return "float"
                Case TypeKind.VarBinary : Return "varbinary(max)"
                Case TypeKind.Guid : Return "uniqueidentifier"
            End Select
            Return "nvarchar(4000)"
        End Function
    End Class

End Namespace
