''' <summary>
''' Holds one row of a query result with an ID, a name, address parts, two yes/no flags, a category,
''' a type, a district and three counts. All thirteen properties follow one pattern. A nullable or
''' String field is named as the ColumnAttribute Storage, so LINQ to SQL writes it directly, and the
''' setter assigns only when the new value differs. Nothing is validated or derived here, so any
''' limit comes from the DbType of the query's columns.
''' </summary>
Public Class SpPS9CisPracovisteResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _NáZev As System.String
    
    Private _Ulice As System.String
    
    ''' <summary>
    ''' PSČ is kept as text of at most five characters, not as a number, so a leading zero in it is
    ''' preserved.
    ''' </summary>
    Private _PSČ As System.String
    
    Private _MěSto As System.String
    
    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing for a NULL Bit. Reading
    ''' .Value while it is Nothing throws InvalidOperationException.
    ''' </summary>
    Private _DPS_ As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' TinyInt maps to Byte, so Kategorie is Nothing or a whole number from 0 to 255.
    ''' </summary>
    Private _Kategorie As System.Nullable(Of Byte)
    
    Private _TypBytu As System.String
    
    Private _VýTah_ As System.Nullable(Of Boolean)
    
    Private _Okrsek As System.String
    
    Private _Klientů As System.Nullable(Of Integer)
    
    Private _AktuáLníKlienti As System.Nullable(Of Integer)
    
    Private _ZáZnamů As System.Nullable(Of Integer)
    
    Public Sub New()
        ' LINQ to SQL creates each row object through this parameterless constructor before it
        ' fills the fields. Removing the constructor or giving it required parameters breaks
        ' loading.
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
            ' String.Equals(String, String) is ordinal and case-sensitive, and it accepts Nothing
            ' on either side. "Brno" over "BRNO" is stored, while Nothing over Nothing is skipped.
            If (String.Equals(Me._NáZev, value) = false) Then
                Me._NáZev = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ulice", DbType:="NVarChar(40)")>  _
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
    
    ''' <summary>
    ''' A VB identifier cannot contain the question mark in the column name "DPS?", so the property
    ''' ends in an underscore and Name carries the real column name. If the query renames that
    ''' column, Name must change with it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DPS?", Storage:="_DPS_", DbType:="Bit")>  _
    Public Property DPS_() As System.Nullable(Of Boolean)
        Get
            Return Me._DPS_
        End Get
        Set
            If (Me._DPS_.Equals(value) = false) Then
                Me._DPS_ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kategorie", DbType:="TinyInt")>  _
    Public Property Kategorie() As System.Nullable(Of Byte)
        Get
            Return Me._Kategorie
        End Get
        Set
            If (Me._Kategorie.Equals(value) = false) Then
                Me._Kategorie = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ bytu", Storage:="_TypBytu", DbType:="NVarChar(30)")>  _
    Public Property TypBytu() As System.String
        Get
            Return Me._TypBytu
        End Get
        Set
            If (String.Equals(Me._TypBytu, value) = false) Then
                Me._TypBytu = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped the same way as DPS_: the column is "Výtah?", and it is Name, not the property name,
    ''' that ties the result column to _VýTah_.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Výtah?", Storage:="_VýTah_", DbType:="Bit")>  _
    Public Property VýTah_() As System.Nullable(Of Boolean)
        Get
            Return Me._VýTah_
        End Get
        Set
            If (Me._VýTah_.Equals(value) = false) Then
                Me._VýTah_ = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Okrsek", DbType:="NVarChar(25)")>  _
    Public Property Okrsek() As System.String
        Get
            Return Me._Okrsek
        End Get
        Set
            If (String.Equals(Me._Okrsek, value) = false) Then
                Me._Okrsek = value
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
    ''' Only Name can express a column name that contains a space. Klientů and AktuáLníKlienti are
    ''' separate columns, and nothing here relates one to the other.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Záznamů", Storage:="_ZáZnamů", DbType:="Int")>  _
    Public Property ZáZnamů() As System.Nullable(Of Integer)
        Get
            Return Me._ZáZnamů
        End Get
        Set
            If (Me._ZáZnamů.Equals(value) = false) Then
                Me._ZáZnamů = value
            End If
        End Set
    End Property
End Class
