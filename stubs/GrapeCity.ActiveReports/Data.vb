' Stand-in for GrapeCity ActiveReports data access: fields and the SQL data sources of section reports. The SQL runs through System.Data.SqlClient with the given connection string.
Imports System.Data
Imports System.Data.SqlClient

Namespace GrapeCity.ActiveReports.Data

    Public Enum FieldTypeEnum
        None = 0
    End Enum

    ''' <summary>A report field: a column of the current record, a calculated Formula, or a value put in by code.</summary>
    Public Class Field
        Private _value As Object
        Private _hasValue As Boolean

        Public Property Name As String = ""
        Public Property DefaultValue As String = ""
        Public Property FieldType As FieldTypeEnum = FieldTypeEnum.None
        Public Property Formula As String = ""
        Public Property Tag As Object
        Friend Property Report As SectionReport
        Friend Property IsBound As Boolean

        Public Property Value As Object
            Get
                If _hasValue Then Return _value
                If Not String.IsNullOrEmpty(Formula) AndAlso Report IsNot Nothing Then Return Report.Evaluate(Formula)
                If IsBound AndAlso Report IsNot Nothing Then Return Report.CurrentRowValue(Name)
                Return _value
            End Get
            Set(value As Object)
                _value = value
                _hasValue = True
            End Set
        End Property

        ''' <summary>Forgets a value put in by code, so a bound field reads the record again.</summary>
        Friend Sub ResetValue()
            If IsBound Then _hasValue = False : _value = Nothing
        End Sub
    End Class

    ''' <summary>Common part of the SQL data sources: runs SQL on SQL Server through SqlClient.</summary>
    Public MustInherit Class SqlDataSourceBase
        Public Property ConnectionString As String = ""
        Public Property SQL As String = ""
        Public Property CommandTimeout As Integer = 30

        ''' <summary>True when there is a query to run.</summary>
        Friend ReadOnly Property HasQuery As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(SQL)
            End Get
        End Property

        Friend Function Fill() As DataTable
            Dim table As New DataTable
            Using cn As New SqlConnection(ClientConnectionString(ConnectionString))
                Using cmd As New SqlCommand(SQL, cn)
                    cmd.CommandTimeout = CommandTimeout
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(table)
                    End Using
                End Using
            End Using
            Return table
        End Function

        ''' <summary>An OLE DB connection string keeps its server, database and login; its Provider part is dropped.</summary>
        Private Shared Function ClientConnectionString(cs As String) As String
            If String.IsNullOrEmpty(cs) Then Return cs
            Dim parts = cs.Split(";"c).Where(Function(p) Not p.Trim().StartsWith("Provider", StringComparison.OrdinalIgnoreCase) AndAlso p.Trim() <> "")
            Return String.Join(";", parts)
        End Function
    End Class

    Public Class SqlDBDataSource
        Inherits SqlDataSourceBase
    End Class

    Public Class OleDBDataSource
        Inherits SqlDataSourceBase
    End Class

End Namespace
