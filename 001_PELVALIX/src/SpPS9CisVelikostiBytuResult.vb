''' <summary>
''' Holds one row of a query result in the same four-column shape as SpPS9CisTypyBytuResult. The
''' name column is limited to NVarChar(15), the shortest name column among these classes. Values are
''' loaded into the Storage fields and nothing is validated here.
''' </summary>
Public Class SpPS9CisVelikostiBytuResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    Private _Klientů As System.Nullable(Of Integer)
    
    Private _AktuáLníKlienti As System.Nullable(Of Integer)
    
    Public Sub New()
        ' LINQ to SQL uses this parameterless constructor to create each row object before filling
        ' its fields.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(15)")>  _
    Public Property NáZev() As System.String
        Get
            Return Me._NáZev
        End Get
        Set
            ' The comparison is ordinal, so a name that differs only in case, such as "Abc"
            ' against "ABC", counts as a different value and is stored.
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
