''' <summary>
''' Holds one row of a query result with an ID, a SmallInt amount and a pair of TinyInt bounds,
''' Dolní and Horní. Nothing checks that Dolní is at most Horní, so a row with Dolní 15 and Horní 6
''' is held exactly as returned.
''' </summary>
Public Class SpPS9CisZivMinVyzivaResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _ČáStka As System.Nullable(Of Short)
    
    ''' <summary>
    ''' As a Byte, each bound lies between 0 and 255, or is Nothing when the column is NULL.
    ''' </summary>
    Private _Dolní As System.Nullable(Of Byte)
    
    Private _Horní As System.Nullable(Of Byte)
    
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
            ' Nullable.Equals compares the Short values, so 500 over 500 is skipped and 500 over
            ' Nothing is stored.
            If (Me._ČáStka.Equals(value) = false) Then
                Me._ČáStka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dolní", DbType:="TinyInt")>  _
    Public Property Dolní() As System.Nullable(Of Byte)
        Get
            Return Me._Dolní
        End Get
        Set
            If (Me._Dolní.Equals(value) = false) Then
                Me._Dolní = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Horní", DbType:="TinyInt")>  _
    Public Property Horní() As System.Nullable(Of Byte)
        Get
            Return Me._Horní
        End Get
        Set
            If (Me._Horní.Equals(value) = false) Then
                Me._Horní = value
            End If
        End Set
    End Property
End Class
