''' <summary>
''' Holds one row of a query result with an ID, an amount and a count, both in small integer types.
''' LINQ to SQL fills them through the Storage fields.
''' </summary>
Public Class SpPS9CisZivMinDomacnostResult
    
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' SmallInt maps to Short, so ČáStka is a whole number from -32,768 to 32,767.
    ''' </summary>
    Private _ČáStka As System.Nullable(Of Short)
    
    ''' <summary>
    ''' TinyInt maps to Byte, so PočEt ranges from 0 to 255.
    ''' </summary>
    Private _PočEt As System.Nullable(Of Byte)
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Částka", Storage:="_ČáStka", DbType:="SmallInt")>  _
    Public Property ČáStka() As System.Nullable(Of Short)
        Get
            Return Me._ČáStka
        End Get
        Set
            If (Me._ČáStka.Equals(value) = false) Then
                Me._ČáStka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet", Storage:="_PočEt", DbType:="TinyInt")>  _
    Public Property PočEt() As System.Nullable(Of Byte)
        Get
            Return Me._PočEt
        End Get
        Set
            If (Me._PočEt.Equals(value) = false) Then
                Me._PočEt = value
            End If
        End Set
    End Property
End Class
