''' <summary>
''' Carries one row of a LINQ to SQL query result with the nullable integer POCET, the nullable
''' DATUM and a TEXT column.
''' </summary>
Public Class SpPrintMegaSestavaKlientKontrolaResult

    Private _POCET As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    Private _TEXT As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Int")>
    Public Property POCET() As System.Nullable(Of Integer)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing compared with Nothing gives True, so resetting an empty POCET leaves it
            ' untouched.
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime column, Nothing when NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText is an unbounded Unicode type, so, unlike the VarChar TEXT columns of the other result
    ''' classes, no length is declared here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="NText")>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEXT, value) = false) Then
                Me._TEXT = value
            End If
        End Set
    End Property
End Class
