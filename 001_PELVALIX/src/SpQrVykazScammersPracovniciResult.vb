''' <summary>
''' Maps a result row with four database columns, three of whose names contain spaces or diacritics.
''' For those three, each ColumnAttribute gives the real column name in Name and the backing field
''' in Storage, which lets the VB identifiers differ from the column names. Vybrat is an unmapped
''' Boolean that exists only on the object; the constructor sets it to False. Its setter writes
''' unconditionally, unlike the mapped setters, which skip assignments equal to the current value.
''' Code can therefore flag rows through Vybrat without any effect on the mapped columns.
''' </summary>
Public Class SpQrVykazScammersPracovniciResult
    Private _Vybrat As Boolean
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PracovníK As String
    
    Private _Os_číSlo As System.Nullable(Of Integer)
    
    Private _PočEtQR As System.Nullable(Of Integer)

    Public Property Vybrat As Boolean
        Get
            Return _Vybrat
        End Get
        Set(value As Boolean)
            _Vybrat = value
        End Set
    End Property

    Public Sub New()
        Vybrat = False
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>  _
    Public Property PracovníK() As String
        Get
            Return Me._PracovníK
        End Get
        Set
            If Not String.Equals(Me._PracovníK, value) Then
                Me._PracovníK = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Os. číslo", Storage:="_Os_číSlo", DbType:="Int")>  _
    Public Property Os_číSlo() As System.Nullable(Of Integer)
        Get
            Return Me._Os_číSlo
        End Get
        Set
            If Not Me._Os_číSlo.Equals(value) Then
                Me._Os_číSlo = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Počet QR", Storage:="_PočEtQR", DbType:="Int")>  _
    Public Property PočEtQR() As System.Nullable(Of Integer)
        Get
            Return Me._PočEtQR
        End Get
        Set
            If Not Me._PočEtQR.Equals(value) Then
                Me._PočEtQR = value
            End If
        End Set
    End Property
End Class
