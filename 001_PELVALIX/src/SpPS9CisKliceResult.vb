' Holds one result row of four columns read through LINQ to SQL, shaped like the rows of
' SpPS9CisDietyResult: ID, NáZev, Klientů and AktuáLníKlienti. ColumnAttribute maps each to a
' private field through Storage, and LINQ to SQL writes that field without calling the setter.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisKliceResult

    Private _ID As System.Nullable(Of Integer)

    Private _NáZev As String

    Private _Klientů As System.Nullable(Of Integer)

    Private _AktuáLníKlienti As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Unicode NVarChar(30) column reads into a String that may be Nothing for a NULL value.
    ''' Callers must test for Nothing before calling string methods on it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(30)")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klientů", DbType:="Int")>
    Public Property Klientů() As System.Nullable(Of Integer)
        Get
            Return Me._Klientů
        End Get
        Set
            ' An Integer comparison through Nullable.Equals: 0 over Nothing is a change and is
            ' stored; 0 over 0 is not.
            If (Me._Klientů.Equals(value) = False) Then
                Me._Klientů = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the column Aktuální klienti, whose space and diacritics cannot appear in a
    ''' property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální klienti", Storage:="_AktuáLníKlienti", DbType:="Int")>
    Public Property AktuáLníKlienti() As System.Nullable(Of Integer)
        Get
            Return Me._AktuáLníKlienti
        End Get
        Set
            If (Me._AktuáLníKlienti.Equals(value) = False) Then
                Me._AktuáLníKlienti = value
            End If
        End Set
    End Property
End Class
