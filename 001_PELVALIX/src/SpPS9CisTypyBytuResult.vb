''' <summary>
''' Holds one row of a query result with an ID, a name of up to 30 characters and two client counts,
''' in the same shape as SpPS9CisPohyblivostResult. LINQ to SQL fills the fields named as Storage
''' directly, so the setters run only for assignments made in code.
''' </summary>
Public Class SpPS9CisTypyBytuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    Private _Klientů As System.Nullable(Of Integer)
    
    Private _AktuáLníKlienti As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(30)")>  _
    Public Property NáZev() As System.String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klientů", DbType:="Int")>  _
    Public Property Klientů() As System.Nullable(Of Integer)
        Get
            Return Me._Klientů
        End Get
        Set
            ' A count that stays Nothing is never reassigned, because Nothing equals Nothing.
            ' Assigning 0 over Nothing counts as a change and is stored.
            If (Me._Klientů.Equals(value) = false) Then
                Me._Klientů = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální klienti", Storage:="_AktuáLníKlienti", DbType:="Int")>  _
    Public Property AktuáLníKlienti() As System.Nullable(Of Integer)
        Get
            Return Me._AktuáLníKlienti
        End Get
        Set
            If (Me._AktuáLníKlienti.Equals(value) = false) Then
                Me._AktuáLníKlienti = value
            End If
        End Set
    End Property
End Class
