' Holds one result row of thirteen columns read through LINQ to SQL. The columns are an ID, a
' TinyInt number, Unicode and NText text, a pair of Int bounds, two NVarChar(36) texts, two Int
' counts and three further Int columns. ColumnAttribute binds each property to a private field
' through Storage, and LINQ to SQL writes those fields directly when building the row. Every
' setter compares with Equals first and assigns only on a change. The class holds values only and
' enforces no relation between its columns.
Imports System.Data.Linq.Mapping

Public Class SpPS9CisOkrskyResult

    Private _ID As System.Nullable(Of Integer)

    Private _ČíSlo As System.Nullable(Of Byte)

    Private _NáZev As String

    Private _PoznáMka As String

    Private _OsobníčíSlaOd As System.Nullable(Of Integer)

    Private _OsobníčíSlaDo As System.Nullable(Of Integer)

    Private _PracovníK As String

    Private _ZáStupce As String

    Private _Klientů As System.Nullable(Of Integer)

    Private _AktuáLníKlienti As System.Nullable(Of Integer)

    ''' <summary>
    ''' Barva, PRACOVNIK_BARVA and ZASTUPCE_BARVA are plain Integers here. The class does not
    ''' interpret or convert them.
    ''' </summary>
    Private _Barva As System.Nullable(Of Integer)

    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)

    Private _ZASTUPCE_BARVA As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt reads into Byte, so ČíSlo holds 0 to 255 or Nothing. Widening it to a larger type
    ''' needs the field, the property and the DbType changed together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo", Storage:="_ČíSlo", DbType:="TinyInt")>
    Public Property ČíSlo() As System.Nullable(Of Byte)
        Get
            Return Me._ČíSlo
        End Get
        Set
            ' Nullable(Of Byte).Equals compares the byte values: 3 over 3 is skipped, 3 over 4 is
            ' stored.
            If (Me._ČíSlo.Equals(value) = False) Then
                Me._ČíSlo = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Název", Storage:="_NáZev", DbType:="NVarChar(25)")>
    Public Property NáZev() As String
        Get
            Return Me._NáZev
        End Get
        Set
            If (String.Equals(Me._NáZev, value) = False) Then
                Me._NáZev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText is an unbounded Unicode text column, so PoznáMka may be long or Nothing. No length is
    ''' assumed anywhere in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Poznámka", Storage:="_PoznáMka", DbType:="NText")>
    Public Property PoznáMka() As String
        Get
            Return Me._PoznáMka
        End Get
        Set
            If (String.Equals(Me._PoznáMka, value) = False) Then
                Me._PoznáMka = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OsobníčíSlaOd and OsobníčíSlaDo are read independently. A row with 100 as the lower column
    ''' and 50 as the upper one is kept exactly as read, and either may be Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní čísla od", Storage:="_OsobníčíSlaOd", DbType:="Int")>
    Public Property OsobníčíSlaOd() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlaOd
        End Get
        Set
            If (Me._OsobníčíSlaOd.Equals(value) = False) Then
                Me._OsobníčíSlaOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní čísla do", Storage:="_OsobníčíSlaDo", DbType:="Int")>
    Public Property OsobníčíSlaDo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlaDo
        End Get
        Set
            If (Me._OsobníčíSlaDo.Equals(value) = False) Then
                Me._OsobníčíSlaDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) texts of up to 36 Unicode characters. PracovníK and ZáStupce are ordinary
    ''' strings with no link between them in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>
    Public Property PracovníK() As String
        Get
            Return Me._PracovníK
        End Get
        Set
            If (String.Equals(Me._PracovníK, value) = False) Then
                Me._PracovníK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Zástupce", Storage:="_ZáStupce", DbType:="NVarChar(36)")>
    Public Property ZáStupce() As String
        Get
            Return Me._ZáStupce
        End Get
        Set
            If (String.Equals(Me._ZáStupce, value) = False) Then
                Me._ZáStupce = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Klientů and AktuáLníKlienti match the count columns of the other result classes here; they
    ''' are stored as read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klientů", DbType:="Int")>
    Public Property Klientů() As System.Nullable(Of Integer)
        Get
            Return Me._Klientů
        End Get
        Set
            If (Me._Klientů.Equals(value) = False) Then
                Me._Klientů = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Aktuální klienti", Storage:="_AktuáLníKlienti", DbType:="Int")>
    Public Property AktuáLníKlienti() As System.Nullable(Of Integer)
        Get
            Return Me._AktuáLníKlienti
        End Get
        Set
            If (Me._AktuáLníKlienti.Equals(value) = False) Then
                Me._AktuáLníKlienti = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name, the result must contain a column called Barva; otherwise the field stays
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barva", DbType:="Int")>
    Public Property Barva() As System.Nullable(Of Integer)
        Get
            Return Me._Barva
        End Get
        Set
            If (Me._Barva.Equals(value) = False) Then
                Me._Barva = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The upper-case property names are also the column names, since no Name is given. Renaming a
    ''' property therefore changes which column it maps to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA
        End Get
        Set
            If (Me._PRACOVNIK_BARVA.Equals(value) = False) Then
                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Storage string must name the field exactly. A typo is not caught at compile time and
    ''' surfaces only when rows are mapped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZASTUPCE_BARVA", DbType:="Int")>
    Public Property ZASTUPCE_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._ZASTUPCE_BARVA
        End Get
        Set
            If (Me._ZASTUPCE_BARVA.Equals(value) = False) Then
                Me._ZASTUPCE_BARVA = value
            End If
        End Set
    End Property
End Class
