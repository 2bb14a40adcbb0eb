' Holds one result row of three columns, PRAJM, OKRSEK and OSCIS, which LINQ to SQL writes
' straight into the private fields named by Storage; the shape matches the other SpKontrolaOSCIS
' result classes column for column.
Partial Public Class SpKontrolaOSCIS2009Result

    Private _PRAJM As String

    Private _OKRSEK As String

    Private _OSCIS As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="NVarChar(25)")>
    Public Property OKRSEK() As String
        Get
            Return Me._OKRSEK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OKRSEK, value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL Int yields an OSCIS with HasValue False, and reading Value then throws, so test
    ''' HasValue first; setting Nothing on an empty field skips the write.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property
End Class
