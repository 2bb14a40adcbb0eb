' Holds one result row of four columns read through LINQ to SQL: ID, NáZev, Klientů and
' AktuáLníKlienti. LINQ to SQL writes each column straight into the private field named by
' Storage. The setters assign only when the new value differs from the stored one.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisDietyResult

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
    ''' NVarChar(30) is a Unicode column, so text with diacritics reads back intact. The
    ''' 30-character limit belongs to the database and is not checked here.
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
            If (Me._Klientů.Equals(value) = False) Then
                Me._Klientů = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Klientů and AktuáLníKlienti are separate counts taken from the row. The class neither
    ''' compares them nor requires one to be at most the other.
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
