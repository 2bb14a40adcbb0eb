''' <summary>
''' Holds one row of a LINQ to SQL query result: an ID, a name and two client counts. The class has
''' no TableAttribute, so it maps to no table and serves only as the shape of a result row. Each
''' ColumnAttribute names a private field as Storage. LINQ to SQL therefore fills the fields
''' directly when it loads a row, and the setters run only when application code assigns a value.
''' </summary>
Public Class SpPS9CisPohyblivostResult
    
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
            ' Nullable.Equals treats two Nothing values as equal. Assigning Nothing over Nothing,
            ' or 5 over 5, skips the write, while 5 over Nothing is stored. No event is raised in
            ' either case.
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
