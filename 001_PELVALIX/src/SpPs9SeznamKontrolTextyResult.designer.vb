Public Class SpPs9SeznamKontrolTextyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As String
    
    Private _TextHodnocení As String
    
    Private _VýChozí As System.Nullable(Of Boolean)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="VarChar(25)")>  _
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Text hodnocení", Storage:="_TextHodnocení", DbType:="VarChar(30)")>  _
    Public Property TextHodnocení() As String
        Get
            Return Me._TextHodnocení
        End Get
        Set
            If (String.Equals(Me._TextHodnocení, value) = false) Then
                Me._TextHodnocení = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výchozí", Storage:="_VýChozí", DbType:="Bit")>  _
    Public Property VýChozí() As System.Nullable(Of Boolean)
        Get
            Return Me._VýChozí
        End Get
        Set
            If (Me._VýChozí.Equals(value) = false) Then
                Me._VýChozí = value
            End If
        End Set
    End Property
End Class
