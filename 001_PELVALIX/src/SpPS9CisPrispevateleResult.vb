''' <summary>
''' Holds one row of a query result with a name, two identification strings, an address, bank
''' details, a longer wording text and two client counts. Each property is backed by the field its
''' ColumnAttribute names as Storage, so LINQ to SQL loads values without running the setters. All
''' nine text columns arrive as String and the three numeric ones as nullable Integer. The class
''' checks no format or length.
''' </summary>
Public Class SpPS9CisPrispevateleResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    ''' <summary>
    ''' DIČ and IČ are held as strings of up to 20 characters, so any leading zeros or letters pass
    ''' through unchanged. Converting them to numbers would lose both.
    ''' </summary>
    Private _DIČ As System.String
    
    Private _IČ As System.String
    
    Private _MěSto As System.String
    
    Private _Ulice As System.String
    
    Private _PSČ As System.String
    
    Private _Banka As System.String
    
    ''' <summary>
    ''' ÚčEt and Banka are separate NVarChar(20) strings, and nothing here joins or validates them
    ''' together.
    ''' </summary>
    Private _ÚčEt As System.String
    
    ''' <summary>
    ''' ZněNí is the longest text column here, NVarChar(255), and is Nothing when the column is
    ''' NULL.
    ''' </summary>
    Private _ZněNí As System.String
    
    Private _Klientů As System.Nullable(Of Integer)
    
    Private _AktuáLníKlienti As System.Nullable(Of Integer)
    
    Public Sub New()
        ' LINQ to SQL needs this parameterless constructor to create each row object before it
        ' fills the fields.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(50)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIČ", DbType:="NVarChar(20)")>  _
    Public Property DIČ() As System.String
        Get
            Return Me._DIČ
        End Get
        Set
            ' String.Equals treats Nothing and a non-empty string as different. Assigning Nothing
            ' over "A1" is stored, while assigning the same text again is skipped.
            If (String.Equals(Me._DIČ, value) = false) Then
                Me._DIČ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IČ", DbType:="NVarChar(20)")>  _
    Public Property IČ() As System.String
        Get
            Return Me._IČ
        End Get
        Set
            If (String.Equals(Me._IČ, value) = false) Then
                Me._IČ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Město", Storage:="_MěSto", DbType:="NVarChar(50)")>  _
    Public Property MěSto() As System.String
        Get
            Return Me._MěSto
        End Get
        Set
            If (String.Equals(Me._MěSto, value) = false) Then
                Me._MěSto = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(50)")>  _
    Public Property Ulice() As System.String
        Get
            Return Me._Ulice
        End Get
        Set
            If (String.Equals(Me._Ulice, value) = false) Then
                Me._Ulice = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSČ", DbType:="NVarChar(5)")>  _
    Public Property PSČ() As System.String
        Get
            Return Me._PSČ
        End Get
        Set
            If (String.Equals(Me._PSČ, value) = false) Then
                Me._PSČ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Banka", DbType:="NVarChar(20)")>  _
    Public Property Banka() As System.String
        Get
            Return Me._Banka
        End Get
        Set
            If (String.Equals(Me._Banka, value) = false) Then
                Me._Banka = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Účet", Storage:="_ÚčEt", DbType:="NVarChar(20)")>  _
    Public Property ÚčEt() As System.String
        Get
            Return Me._ÚčEt
        End Get
        Set
            If (String.Equals(Me._ÚčEt, value) = false) Then
                Me._ÚčEt = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Znění", Storage:="_ZněNí", DbType:="NVarChar(255)")>  _
    Public Property ZněNí() As System.String
        Get
            Return Me._ZněNí
        End Get
        Set
            If (String.Equals(Me._ZněNí, value) = false) Then
                Me._ZněNí = value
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
    
    ''' <summary>
    ''' The result column must be named exactly "Aktuální klienti", including the space, for its
    ''' value to land in _AktuáLníKlienti.
    ''' </summary>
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
