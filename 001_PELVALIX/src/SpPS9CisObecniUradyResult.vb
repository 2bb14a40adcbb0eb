' Holds one result row of four columns read through LINQ to SQL: ID, the VarChar(200) ObecníúřAd,
' Klientů and AktuáLníKlienti. ColumnAttribute maps each to a private field through Storage. Each
' setter replaces the field only when the incoming value is different.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisObecniUradyResult

    Private _ID As System.Nullable(Of Integer)

    Private _ObecníúřAd As String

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
    ''' Name holds the column text Obecní úřad, including its space, which the property name
    ''' ObecníúřAd cannot contain. VarChar(200) is non-Unicode, so its text depends on the database
    ''' code page.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Obecní úřad", Storage:="_ObecníúřAd", DbType:="VarChar(200)")>
    Public Property ObecníúřAd() As String
        Get
            Return Me._ObecníúřAd
        End Get
        Set
            If (String.Equals(Me._ObecníúřAd, value) = False) Then
                Me._ObecníúřAd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klientů", DbType:="Int")>
    Public Property Klientů() As System.Nullable(Of Integer)
        Get
            Return Me._Klientů
        End Get
        Set
            ' Nullable.Equals makes this assignment a no-op for an equal count, including Nothing
            ' over Nothing.
            If (Me._Klientů.Equals(value) = False) Then
                Me._Klientů = value
            End If
        End Set
    End Property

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
