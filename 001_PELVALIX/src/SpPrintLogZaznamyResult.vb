''' <summary>
''' Carries one row of a LINQ to SQL query result with UZIVATEL, DATUM, AKCE and USER_MACHINE, each
''' property filled through the private field named as its Storage.
''' </summary>
Public Class SpPrintLogZaznamyResult

    Private _UZIVATEL As String

    Private _DATUM As System.Nullable(Of Date)

    Private _AKCE As String

    Private _USER_MACHINE As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' NVarChar(128) is a Unicode column, whereas AKCE and USER_MACHINE come from non-Unicode
    ''' VarChar columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UZIVATEL", DbType:="NVarChar(128)")>
    Public Property UZIVATEL() As String
        Get
            Return Me._UZIVATEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._UZIVATEL, value) = false) Then
                Me._UZIVATEL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The nullable Date comparison checks the full tick value, so two times a millisecond
            ' apart count as different and the new one is stored.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(9) limits the database column to nine characters; nothing here enforces that length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AKCE", DbType:="VarChar(9)")>
    Public Property AKCE() As String
        Get
            Return Me._AKCE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._AKCE, value) = false) Then
                Me._AKCE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_MACHINE", DbType:="VarChar(30)")>
    Public Property USER_MACHINE() As String
        Get
            Return Me._USER_MACHINE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER_MACHINE, value) = false) Then
                Me._USER_MACHINE = value
            End If
        End Set
    End Property
End Class
