' Maps SQL Server views onto plain classes that LINQ to SQL can fill from query results. Each
' class has a Table attribute naming its view, one private field per column, and a property whose
' Column attribute points back to that field through Storage. When a DataContext reads a view, it
' creates the object with the parameterless constructor and writes each column straight into the
' named field, so the property setters run only when application code assigns values. No member is
' marked IsPrimaryKey, so LINQ to SQL can read these rows but cannot insert, update or delete
' through them, and the setters' equality guards raise no change notification. The last two
' classes share one column layout and differ only in the view they read.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

#Region "Trida pro Linq data - vwMsgOdbery"
''' <summary>
''' Binds the class to dbo.vwMsgOdbery, so GetTable(Of VwMsgOdbery) on a DataContext selects from
''' that view. Because no Column here sets IsPrimaryKey, the context keeps no identity cache for
''' these rows, and submitting an insert, update or delete for this type fails.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwMsgOdbery")> _
   Public Class VwMsgOdbery
    Inherits Object

    ''' <summary>
    ''' Each field name must match the Storage string of its Column exactly. LINQ to SQL finds the
    ''' field by that text through reflection, so renaming a field without its attribute compiles
    ''' but breaks the mapping at runtime.
    ''' </summary>
    Private _ID As Integer

    Private _UDALOST As Integer

    Private _UZIVATEL As String

    Private _SEVERITY As Integer

    Private _PRECTENO As Boolean

    Private _PRECTENO_KDY As System.Nullable(Of Date)

    Private _PRECTENO_KDE As String

    Private _HVEZDICKA As Boolean

    Private _NOTIFIKACE As System.Nullable(Of Long)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create each row object before it
    ''' copies the column values into the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IDENTITY appears only in the DbType text. With neither IsPrimaryKey nor IsDbGenerated set,
    ''' ID is read as an ordinary non-null Int. UpdateCheck.Never, used on every column in this
    ''' document, keeps the column out of any optimistic-concurrency comparison.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' The guard stores the value only when it differs: an ID of 7 set to 7 leaves the
            ' field untouched, and 7 set to 8 stores 8. No event or tracking hook is involved, so
            ' the visible result is the same as a plain assignment.
            If ((Me._ID = value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_UDALOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property UDALOST() As Integer
        Get
            Return Me._UDALOST
        End Get
        Set(ByVal value As Integer)
            If ((Me._UDALOST = value) = False) Then
                Me._UDALOST = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False tells LINQ to SQL that the column never yields NULL, so generated SQL may
    ''' treat UZIVATEL as non-null. The String field itself can still hold Nothing if code assigns
    ''' it.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_UZIVATEL", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property UZIVATEL() As String
        Get
            Return Me._UZIVATEL
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Nothing against Nothing is True and skips the write, while Nothing against an empty
            ' string is False and stores the empty string.
            If (String.Equals(Me._UZIVATEL, value) = False) Then
                Me._UZIVATEL = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_SEVERITY", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SEVERITY() As Integer
        Get
            Return Me._SEVERITY
        End Get
        Set(ByVal value As Integer)
            If ((Me._SEVERITY = value) = False) Then
                Me._SEVERITY = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRECTENO", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRECTENO() As Boolean
        Get
            Return Me._PRECTENO
        End Get
        Set(ByVal value As Boolean)
            If ((Me._PRECTENO = value) = False) Then
                Me._PRECTENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A NULL in this DateTime column arrives as a Nullable(Of Date) with no value, so readers must
    ''' test HasValue before touching Value, which would throw.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PRECTENO_KDY", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRECTENO_KDY() As System.Nullable(Of Date)
        Get
            Return Me._PRECTENO_KDY
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals counts two empty values as equal and otherwise compares the
            ' underlying dates. Empty against empty skips the write, while empty against a set
            ' date stores that date.
            If (Me._PRECTENO_KDY.Equals(value) = False) Then
                Me._PRECTENO_KDY = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRECTENO_KDE", DbType:="VarChar(30)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRECTENO_KDE() As String
        Get
            Return Me._PRECTENO_KDE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRECTENO_KDE, value) = False) Then
                Me._PRECTENO_KDE = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_HVEZDICKA", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property HVEZDICKA() As Boolean
        Get
            Return Me._HVEZDICKA
        End Get
        Set(ByVal value As Boolean)
            If ((Me._HVEZDICKA = value) = False) Then
                Me._HVEZDICKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A BigInt column needs the 64-bit Long; values above 2147483647 would not fit an Integer, so
    ''' the Nullable(Of Long) width must be kept if this property is reused.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_NOTIFIKACE", DbType:="BigInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NOTIFIKACE() As System.Nullable(Of Long)
        Get
            Return Me._NOTIFIKACE
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' An empty NOTIFIKACE compared with 0 gives False, so assigning 0 to an empty value
            ' stores 0, and the two stay distinguishable.
            If (Me._NOTIFIKACE.Equals(value) = False) Then
                Me._NOTIFIKACE = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwMsgUdalosti"
''' <summary>
''' Binds to dbo.vwMsgUdalosti. As with the other classes, no member is a key, so rows are
''' materialized as independent objects and are never written back.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwMsgUdalosti")> _
   Public Class VwMsgUdalosti
    Inherits Object

    Private _ID As Integer

    ''' <summary>
    ''' Both dates are NOT NULL and typed as non-nullable Date. If either column returns NULL,
    ''' materialization throws instead of producing Nothing.
    ''' </summary>
    Private _DATUM_VYTVORENI As Date

    Private _DATUM_UDALOSTI As Date

    Private _ZAVAZNOST As Integer

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _ORIGIN As Boolean

    Private _ORIGINATOR As String

    Private _PREDMET As String

    Private _BODY As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUM_VYTVORENI", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUM_VYTVORENI() As Date
        Get
            Return Me._DATUM_VYTVORENI
        End Get
        Set(ByVal value As Date)
            ' Date equality compares ticks only. A value with the same ticks but a different Kind
            ' therefore counts as equal, and the stored Kind is kept.
            If ((Me._DATUM_VYTVORENI = value) = False) Then
                Me._DATUM_VYTVORENI = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUM_UDALOSTI", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUM_UDALOSTI() As Date
        Get
            Return Me._DATUM_UDALOSTI
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUM_UDALOSTI = value) = False) Then
                Me._DATUM_UDALOSTI = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ZAVAZNOST", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ZAVAZNOST() As Integer
        Get
            Return Me._ZAVAZNOST
        End Get
        Set(ByVal value As Integer)
            If ((Me._ZAVAZNOST = value) = False) Then
                Me._ZAVAZNOST = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SKUPINA1 and SKUPINA2 are nullable VarChar(50) columns. The two single-column classes
    ''' further down expose columns with the same names and types.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_ORIGIN", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGIN() As Boolean
        Get
            Return Me._ORIGIN
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ORIGIN = value) = False) Then
                Me._ORIGIN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ORIGINATOR, PREDMET and BODY are the string columns marked CanBeNull:=False here. SKUPINA1
    ''' and SKUPINA2 keep the default, which allows NULL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_ORIGINATOR", DbType:="VarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ORIGINATOR, value) = False) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PREDMET", DbType:="VarChar(255) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property PREDMET() As String
        Get
            Return Me._PREDMET
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PREDMET, value) = False) Then
                Me._PREDMET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText is SQL Server's legacy Unicode large-text type and maps to an unbounded String. SQL
    ''' Server rejects NText in equality comparisons, so a LINQ filter such as BODY = x produces SQL
    ''' the server will not run.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_BODY", DbType:="NText NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property BODY() As String
        Get
            Return Me._BODY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BODY, value) = False) Then
                Me._BODY = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwMsgUdalostiSkupina1"
''' <summary>
''' Maps the one nullable column of dbo.vwMsgUdalostiSkupina1. With no key, every returned row
''' becomes its own object, so repeated or NULL values come back as separate instances.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwMsgUdalostiSkupina1")> _
   Public Class VwMsgUdalostiSkupina1
    Inherits Object

    Private _SKUPINA1 As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing over an existing string compares unequal and clears the field, so
            ' Nothing is a valid value for this column.
            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwMsgUdalostiSkupina2"
''' <summary>
''' Same one-column shape as the previous class, but it reads dbo.vwMsgUdalostiSkupina2 and its
''' SKUPINA2 column.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwMsgUdalostiSkupina2")> _
   Public Class VwMsgUdalostiSkupina2
    Inherits Object

    Private _SKUPINA2 As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwNeodpracPoDnech"
''' <summary>
''' Every column of dbo.vwNeodpracPoDnech is mapped as nullable, including PRACOVNIK. Each property
''' can therefore come back empty, and callers must test HasValue or Nothing before use.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwNeodpracPoDnech")> _
   Public Class VwNeodpracPoDnech
    Inherits Object

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _DENOD As System.Nullable(Of Date)

    Private _DATUMOD As System.Nullable(Of Date)

    Private _DATUMDO As System.Nullable(Of Date)

    Private _DUVOD As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Compares Nullable(Of Integer) values: 12 against 12 skips the write, while 12
            ' against an empty value stores the empty value.
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DENOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DENOD() As System.Nullable(Of Date)
        Get
            Return Me._DENOD
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' DENOD, DATUMOD and DATUMDO use the same nullable date guard, so clearing any of them
            ' to an empty value counts as a change.
            If (Me._DENOD.Equals(value) = False) Then
                Me._DENOD = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUMDO.Equals(value) = False) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DUVOD", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DUVOD() As String
        Get
            Return Me._DUVOD
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DUVOD, value) = False) Then
                Me._DUVOD = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwOdhady"
''' <summary>
''' Maps dbo.vwOdhady. Unlike the message classes, ID is declared without IDENTITY in its DbType,
''' but it is still a non-null Int and not a key.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwOdhady")> _
   Public Class VwOdhady
    Inherits Object

    Private _ID As Integer

    Private _PRAJM As String

    Private _NAZEV As String

    Private _JEDNOTKA As String

    ''' <summary>
    ''' SmallInt maps to Nullable(Of Short), whose range is -32768 to 32767. In Visual Basic, Short
    ''' plus Short yields Short, so 30000 + 5000 overflows unless the values are widened to Integer
    ''' first.
    ''' </summary>
    Private _CAS As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRAJM is non-null NVarChar(36), a Unicode type. NAZEV below is non-Unicode VarChar(150) and
    ''' nullable, so the two string columns differ in both encoding and null rules.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_PRAJM", DbType:="NVarChar(36) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' JEDNOTKA is a nullable NVarChar(10); an empty column comes back as Nothing rather than an
    ''' empty string.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_JEDNOTKA", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then
                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CAS", DbType:="SmallInt", UpdateCheck:=UpdateCheck.Never)> _
    Public Property CAS() As System.Nullable(Of Short)
        Get
            Return Me._CAS
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._CAS.Equals(value) = False) Then
                Me._CAS = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwOdpracNeodpracCastecna"
''' <summary>
''' Maps dbo.vwOdpracNeodpracCastecna. DATUMOD is a non-nullable Date while DATUMDO is nullable, so
''' a row may lack DATUMDO, but a NULL DATUMOD makes the read throw.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwOdpracNeodpracCastecna")> _
   Public Class VwOdpracNeodpracCastecna
    Inherits Object

    Private _PRACOVNIK As System.Nullable(Of Integer)

    ''' <summary>
    ''' An instance made with New holds the default Date here until a query or caller fills it,
    ''' because a non-nullable Date cannot be empty.
    ''' </summary>
    Private _DATUMOD As Date

    Private _DATUMDO As System.Nullable(Of Date)

    Private _POZNAMKA As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMOD() As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date)
            ' A plain Date comparison is used here rather than Equals, since the field is not
            ' Nullable. The same ticks-only rule applies.
            If ((Me._DATUMOD = value) = False) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUMDO.Equals(value) = False) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNAMKA", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwOdpracNeodpracCastecnaPoDnech"
''' <summary>
''' Maps dbo.vwOdpracNeodpracCastecnaPoDnech, which has the same columns as the previous view plus
''' DENOD. Here DATUMOD is nullable as well, so every column of this class can come back empty.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwOdpracNeodpracCastecnaPoDnech")> _
   Public Class VwOdpracNeodpracCastecnaPoDnech
    Inherits Object

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _DENOD As System.Nullable(Of Date)

    Private _DATUMOD As System.Nullable(Of Date)

    Private _DATUMDO As System.Nullable(Of Date)

    Private _POZNAMKA As String

    Public Sub New()
        MyBase.New()
    End Sub

    <System.Data.Linq.Mapping.Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DENOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DENOD() As System.Nullable(Of Date)
        Get
            Return Me._DENOD
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DENOD.Equals(value) = False) Then
                Me._DENOD = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMDO", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DATUMDO.Equals(value) = False) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNAMKA", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwOdpracNeodpracCelodenni"
''' <summary>
''' Maps dbo.vwOdpracNeodpracCelodenni. DATUMOD and DATUMDO are both NOT NULL and non-nullable,
''' while DENOD and PRACOVNIK stay nullable, so only ID and the two range dates are guaranteed to
''' hold values.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwOdpracNeodpracCelodenni")> _
   Public Class VwOdpracNeodpracCelodenni
    Inherits Object

    Private _ID As Integer

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _DATUMOD As Date

    Private _DATUMDO As Date

    Private _POZNAMKA As String

    Private _DENOD As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' As in the message classes, IDENTITY here lives only in DbType text. ID is still read as a
    ''' plain Int and is not treated as a key or a generated value.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_PRACOVNIK", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DATUMOD", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMOD() As Date
        Get
            Return Me._DATUMOD
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMOD = value) = False) Then
                Me._DATUMOD = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DATUMDO is required here, unlike in the two partial-day classes above, where it is nullable.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_DATUMDO", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DATUMDO() As Date
        Get
            Return Me._DATUMDO
        End Get
        Set(ByVal value As Date)
            If ((Me._DATUMDO = value) = False) Then
                Me._DATUMDO = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POZNAMKA", DbType:="VarChar(255)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_DENOD", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DENOD() As System.Nullable(Of Date)
        Get
            Return Me._DENOD
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DENOD.Equals(value) = False) Then
                Me._DENOD = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwPece2010"
''' <summary>
''' Maps dbo.vwPece2010. VwPece2011 below has the same members, types and column mappings, but no
''' shared base type or interface joins them, so code must handle each class separately.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwPece2010")> _
   Public Class VwPece2010
    Inherits Object


    Private _Klient As Integer

    Private _Datum As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _Jednotka As String

    Private _FORMA As Integer

    Private _NAZEV As String

    Private _FAKULTATIVNI As Boolean

    Private _VYHLASKOVA_KATEGORIE As System.Nullable(Of Integer)

    Private _Jezdarma As Integer

    Private _OBEDOVY As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Name:="klient" maps the property to the lower-case column klient. Members without Name use
    ''' their own name as the column name, so FORMA reads column FORMA, and the Name text is what
    ''' goes into the generated SQL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Klient() As Integer
        Get
            Return Me._Klient
        End Get
        Set(ByVal value As Integer)
            If ((Me._Klient = value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallMoney maps to Nullable(Of Decimal) with four decimal places and a range of about
    ''' ±214,748.3648. POCET read from the view therefore stays in that range, and fractions such as
    ''' 0.5 are kept exactly.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so 1.50 and 1.5 count as equal and the
            ' stored scale is kept.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Jednotka, value) = False) Then
                Me._Jednotka = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FORMA() As Integer
        Get
            Return Me._FORMA
        End Get
        Set(ByVal value As Integer)
            If ((Me._FORMA = value) = False) Then
                Me._FORMA = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' FAKULTATIVNI and OBEDOVY are NOT NULL Bit columns mapped to Boolean. A new instance holds
    ''' False until a query fills them.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._FAKULTATIVNI = value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VYHLASKOVA_KATEGORIE is a nullable Int, so an empty value is distinct from 0, and code must
    ''' decide how to treat rows where it is missing.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYHLASKOVA_KATEGORIE() As System.Nullable(Of Integer)
        Get
            Return Me._VYHLASKOVA_KATEGORIE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = False) Then
                Me._VYHLASKOVA_KATEGORIE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Jezdarma maps to column jezdarma as a non-null Int, not a Bit, so it holds an integer value
    ''' rather than a Boolean flag.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Jezdarma() As Integer
        Get
            Return Me._Jezdarma
        End Get
        Set(ByVal value As Integer)
            If ((Me._Jezdarma = value) = False) Then
                Me._Jezdarma = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property OBEDOVY() As Boolean
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As Boolean)
            If ((Me._OBEDOVY = value) = False) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "Trida pro Linq data - vwPece2011"
''' <summary>
''' Reads dbo.vwPece2011 with the same ten columns as VwPece2010, so a query written for one year
''' can target the other by changing only the type it uses.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.vwPece2011")> _
  Public Class VwPece2011
    Inherits Object

    Private _Klient As Integer

    Private _Datum As System.Nullable(Of Date)

    Private _POCET As System.Nullable(Of Decimal)

    Private _Jednotka As String

    Private _FORMA As Integer

    Private _NAZEV As String

    Private _FAKULTATIVNI As Boolean

    Private _VYHLASKOVA_KATEGORIE As System.Nullable(Of Integer)

    Private _Jezdarma As Integer

    Private _OBEDOVY As Boolean

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Klient is a non-nullable Integer, so a NULL klient in this view makes materialization throw,
    ''' while Datum and POCET may come back empty.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="klient", Storage:="_Klient", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Klient() As Integer
        Get
            Return Me._Klient
        End Get
        Set(ByVal value As Integer)
            If ((Me._Klient = value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="datum", Storage:="_Datum", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Decimal).Equals compares values, so replacing an empty POCET with 0 counts as a
    ''' change and stores 0.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_POCET", DbType:="SmallMoney", UpdateCheck:=UpdateCheck.Never)> _
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Jednotka, value) = False) Then
                Me._Jednotka = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_FORMA", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FORMA() As Integer
        Get
            Return Me._FORMA
        End Get
        Set(ByVal value As Integer)
            If ((Me._FORMA = value) = False) Then
                Me._FORMA = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_NAZEV", DbType:="VarChar(150)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_FAKULTATIVNI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property FAKULTATIVNI() As Boolean
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set(ByVal value As Boolean)
            If ((Me._FAKULTATIVNI = value) = False) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An empty VYHLASKOVA_KATEGORIE compared with 0 gives False, so assigning 0 stores it, and 0
    ''' stays distinct from a missing category.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_VYHLASKOVA_KATEGORIE", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property VYHLASKOVA_KATEGORIE() As System.Nullable(Of Integer)
        Get
            Return Me._VYHLASKOVA_KATEGORIE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._VYHLASKOVA_KATEGORIE.Equals(value) = False) Then
                Me._VYHLASKOVA_KATEGORIE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same lower-case column mapping as Klient and Jednotka. Changing the Name text would point
    ''' the property at a different column in the generated SQL.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="jezdarma", Storage:="_Jezdarma", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Jezdarma() As Integer
        Get
            Return Me._Jezdarma
        End Get
        Set(ByVal value As Integer)
            If ((Me._Jezdarma = value) = False) Then
                Me._Jezdarma = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' OBEDOVY closes the shared column layout. Any column added to one of the two yearly views
    ''' needs a matching field and property here for the classes to stay identical.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_OBEDOVY", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property OBEDOVY() As Boolean
        Get
            Return Me._OBEDOVY
        End Get
        Set(ByVal value As Boolean)
            If ((Me._OBEDOVY = value) = False) Then
                Me._OBEDOVY = value
            End If
        End Set
    End Property
End Class
#End Region
