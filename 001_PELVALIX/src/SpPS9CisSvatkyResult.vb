''' <summary>
''' Holds one row of a query result pairing an ID and a date with a name. LINQ to SQL fills the
''' fields named as Storage without running the setters.
''' </summary>
Public Class SpPS9CisSvatkyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _Datum As System.Nullable(Of Date)
    
    Private _NáZev As System.String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>  _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set
            ' DateTime equality compares ticks only. A value with the same ticks but a different
            ' Kind counts as equal, so the stored value, Kind included, is kept.
            If (Me._Datum.Equals(value) = false) Then
                Me._Datum = value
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
End Class
