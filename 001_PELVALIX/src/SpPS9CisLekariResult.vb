' Holds one result row of five columns read through LINQ to SQL: an ID, two NVarChar(30) text
' columns and two Int counts. LINQ to SQL fills each private field directly through the Storage
' name in its ColumnAttribute. Assigning through a property changes the field only when the value
' differs from the stored one.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisLekariResult

    Private _ID As System.Nullable(Of Integer)

    Private _JméNo As String

    Private _Telefon As String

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
    ''' JméNo maps through Name to the column Jméno. Its ordinal comparison means a change of letter
    ''' case alone is stored as a new value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Jméno", Storage:="_JméNo", DbType:="NVarChar(30)")>
    Public Property JméNo() As String
        Get
            Return Me._JméNo
        End Get
        Set
            If (String.Equals(Me._JméNo, value) = False) Then
                Me._JméNo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Telefon is held as text, not a number, so leading zeros, spaces and a plus sign survive as
    ''' written. No format is enforced.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Telefon", DbType:="NVarChar(30)")>
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set
            If (String.Equals(Me._Telefon, value) = False) Then
                Me._Telefon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Klientů has no Name, so its column in the result must be called Klientů.
    ''' </summary>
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
    ''' The two counts come from the row as they are; nothing here checks that they are non-negative
    ''' or ordered.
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
