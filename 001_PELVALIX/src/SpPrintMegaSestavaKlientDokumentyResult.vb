''' <summary>
''' Carries one row of a LINQ to SQL query result with POPIS, NAZEV, VELIKOST and DATUM, each
''' property filled through the private Storage field named in its ColumnAttribute.
''' </summary>
Public Class SpPrintMegaSestavaKlientDokumentyResult

    Private _POPIS As String

    Private _NAZEV As String

    ''' <summary>
    ''' Long rather than Integer because the column is BigInt, whose values can exceed the 32-bit
    ''' range, for example 3000000000.
    ''' </summary>
    Private _VELIKOST As System.Nullable(Of Long)

    Private _DATUM As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' NVarChar(260) holds Unicode text, so characters outside a single code page arrive unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="NVarChar(260)")>
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POPIS, value) = false) Then
                Me._POPIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(260)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VELIKOST", DbType:="BigInt")>
    Public Property VELIKOST() As System.Nullable(Of Long)
        Get
            Return Me._VELIKOST
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' Nullable(Of Long).Equals treats two Nothing values as equal, so clearing an already
            ' empty VELIKOST does nothing.
            If (Me._VELIKOST.Equals(value) = false) Then
                Me._VELIKOST = value
            End If
        End Set
    End Property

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
End Class
