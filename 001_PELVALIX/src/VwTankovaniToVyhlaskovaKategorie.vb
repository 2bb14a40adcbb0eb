' Maps a set of database views and one table to plain classes for LINQ to SQL, so a DataContext
' can turn rows into objects through the Table and Column attributes. Every class from VwTankovani
' down to VwZPUSOBOBEZNAMENISTEZOVATELE is a flat row holder: its properties only store values, it
' raises no change events, and none of its columns is marked as a primary key.
' VYHLASKOVA_KATEGORIE alone is a full entity, with a generated key, change notifications and an
' EntitySet of UKON rows kept in step through attach and detach callbacks. Every setter writes its
' field only when the new value differs from the stored one.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' Row of dbo.vwTankovani. No member is flagged IsPrimaryKey, so LINQ to SQL can read these rows
''' but will not insert, update or delete them through SubmitChanges. Edits made to the properties
''' stay in memory only.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwTankovani")>
Public Class VwTankovani
    Private _ID As Integer

    Private _DATUM As Date

    Private _AUTO_ID As Integer

    Private _AUTO As String

    Private _PALIVO As String

    ''' <summary>
    ''' Nullable because the Money column allows NULL. A row with no value arrives as Nothing, not
    ''' zero, and VB arithmetic with Nothing yields Nothing, so totals over it need HasValue checked
    ''' first.
    ''' </summary>
    Private _KC As Nullable(Of Decimal)

    Private _LITRU As Nullable(Of Decimal)

    Private _CENA1LITRU As Nullable(Of Decimal)

    Private _VZDALENOST As Nullable(Of Integer)

    ''' <summary>
    ''' Int NOT NULL, so unlike VZDALENOST this is a plain Integer that holds 0 on a freshly
    ''' constructed object.
    ''' </summary>
    Private _TACHOMETR As Integer

    Private _PRACOVNIK As String

    Private _SPOTREBA As Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create each row object before
    ''' filling its fields.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Storage points LINQ to SQL at _ID, so rows read from the view fill the field directly and
    ''' the setter runs only when application code assigns. UpdateCheck.Never keeps the column out
    ''' of any optimistic concurrency check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            ' Integers compare by value: assigning 5 over 5 skips the write, while 6 over 5 stores
            ' 6. With no events in this class, the guard only saves a redundant assignment.
            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set(value As Date)

            ' Date equality compares ticks only. Two values for the same instant but with
            ' different Kind count as equal, so the write is skipped and the stored Kind is kept.
            If ((Me._DATUM = value) _
                        = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AUTO_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property AUTO_ID() As Integer
        Get
            Return Me._AUTO_ID
        End Get
        Set(value As Integer)

            If ((Me._AUTO_ID = value) _
                        = False) Then
                Me._AUTO_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False records that the column rejects NULL, even though a String property could
    ''' still be given Nothing in code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AUTO", Storage:="_AUTO", DbType:="VarChar(31) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property AUTO() As String
        Get
            Return Me._AUTO
        End Get
        Set(value As String)

            ' The shared String.Equals is null-safe and ordinal. Nothing against Nothing is equal
            ' and skips the write, while "abc" against "ABC" differs and is stored.
            If (String.Equals(Me._AUTO, value) = False) Then
                Me._AUTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is not NOT NULL, so this property is Nothing for rows whose column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PALIVO", DbType:="VarChar(10)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PALIVO() As String
        Get
            Return Me._PALIVO
        End Get
        Set(value As String)

            If (String.Equals(Me._PALIVO, value) = False) Then
                Me._PALIVO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KC", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property KC() As Nullable(Of Decimal)
        Get
            Return Me._KC
        End Get
        Set(value As Nullable(Of Decimal))

            ' Nullable Equals treats two empty values as equal, so Nothing over Nothing is
            ' skipped, while Nothing over 12.5 and 12.5 over Nothing are stored. Decimal compares
            ' numerically, so 12.50 over 12.5 counts as equal and the old scale is kept.
            If (Me._KC.Equals(value) = False) Then
                Me._KC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LITRU", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property LITRU() As Nullable(Of Decimal)
        Get
            Return Me._LITRU
        End Get
        Set(value As Nullable(Of Decimal))

            If (Me._LITRU.Equals(value) = False) Then
                Me._LITRU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as the view delivers it. Nothing here derives it from KC and LITRU, so the
    ''' three values are independent in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA1LITRU", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CENA1LITRU() As Nullable(Of Decimal)
        Get
            Return Me._CENA1LITRU
        End Get
        Set(value As Nullable(Of Decimal))

            If (Me._CENA1LITRU.Equals(value) = False) Then
                Me._CENA1LITRU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDALENOST", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property VZDALENOST() As Nullable(Of Integer)
        Get
            Return Me._VZDALENOST
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._VZDALENOST.Equals(value) = False) Then
                Me._VZDALENOST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TACHOMETR", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property TACHOMETR() As Integer
        Get
            Return Me._TACHOMETR
        End Get
        Set(value As Integer)

            If ((Me._TACHOMETR = value) _
                        = False) Then
                Me._TACHOMETR = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar maps a Unicode column, unlike the VarChar columns above. The setter checks equality
    ''' only, never length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="NVarChar(36)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRACOVNIK() As String
        Get
            Return Me._PRACOVNIK
        End Get
        Set(value As String)

            If (String.Equals(Me._PRACOVNIK, value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read from the view as a Money value like the other decimals; this class does not compute it
    ''' from LITRU or VZDALENOST.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SPOTREBA", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property SPOTREBA() As Nullable(Of Decimal)
        Get
            Return Me._SPOTREBA
        End Get
        Set(value As Nullable(Of Decimal))

            If (Me._SPOTREBA.Equals(value) = False) Then
                Me._SPOTREBA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwTEST_KLIENT, mapped like VwTankovani: no primary key and no notifications, and the
''' setters only guard against redundant writes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwTEST_KLIENT")>
Public Class VwTEST_KLIENT

    Private _ID As Integer

    Private _KLIENT As Integer

    Private _DATUM As Date

    Private _TEXT As String

    Private _TYP As String

    Private _VYPLNI_BODY_UZIVATEL As Boolean

    Private _VYPLNI_TEST_UZIVATEL As Boolean

    Private _BODY_UZIVATEL As Integer

    Private _CELK_BODY As Nullable(Of Integer)

    Private _OKRSEK As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The IDENTITY text in DbType only describes the column. Without IsDbGenerated or
    ''' IsPrimaryKey, LINQ to SQL treats ID as an ordinary value read from the view.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer)

            If ((Me._KLIENT = value) _
                        = False) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property DATUM() As Date
        Get
            Return Me._DATUM
        End Get
        Set(value As Date)

            If ((Me._DATUM = value) _
                        = False) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False with NOT NULL means a row read from the view carries a string here. An
    ''' object built in code still starts with Nothing until it is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="VarChar(100) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(value As String)

            If (String.Equals(Me._TEXT, value) = False) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(4) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set(value As String)

            If (String.Equals(Me._TYP, value) = False) Then
                Me._TYP = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to a plain Boolean, which is False on a new object until a row fills it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYPLNI_BODY_UZIVATEL", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYPLNI_BODY_UZIVATEL() As Boolean
        Get
            Return Me._VYPLNI_BODY_UZIVATEL
        End Get
        Set(value As Boolean)

            ' Boolean comparison: True over True skips the write, and False over True stores
            ' False.
            If ((Me._VYPLNI_BODY_UZIVATEL = value) _
                        = False) Then
                Me._VYPLNI_BODY_UZIVATEL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VYPLNI_TEST_UZIVATEL", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property VYPLNI_TEST_UZIVATEL() As Boolean
        Get
            Return Me._VYPLNI_TEST_UZIVATEL
        End Get
        Set(value As Boolean)

            If ((Me._VYPLNI_TEST_UZIVATEL = value) _
                        = False) Then
                Me._VYPLNI_TEST_UZIVATEL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BODY_UZIVATEL", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property BODY_UZIVATEL() As Integer
        Get
            Return Me._BODY_UZIVATEL
        End Get
        Set(value As Integer)

            If ((Me._BODY_UZIVATEL = value) _
                        = False) Then
                Me._BODY_UZIVATEL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable, unlike BODY_UZIVATEL, so a NULL total arrives as Nothing. A VB comparison between
    ''' the two then yields Nothing, which an If treats as False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELK_BODY", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property CELK_BODY() As Nullable(Of Integer)
        Get
            Return Me._CELK_BODY
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._CELK_BODY.Equals(value) = False) Then
                Me._CELK_BODY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property OKRSEK() As Integer
        Get
            Return Me._OKRSEK
        End Get
        Set(value As Integer)

            If ((Me._OKRSEK = value) _
                        = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwUkoncenaRozhodnuti, whose columns are lowercase in the view. The Name values on the
''' Column attributes tie the capitalised properties to them.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwUkoncenaRozhodnuti")>
Public Class VwUkoncenaRozhodnuti

    Private _Id As Integer

    Private _Klient As Nullable(Of Integer)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)>
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set(value As Integer)

            If ((Me._Id = value) _
                        = False) Then
                Me._Id = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int, so a row whose klient column is NULL comes back with Klient = Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="klient", Storage:="_Klient", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Klient() As Nullable(Of Integer)
        Get
            Return Me._Klient
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._Klient.Equals(value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Single-column row of dbo.vwUkonSkupina1. The ToString override makes the object show as its
''' SKUPINA1 text wherever it is rendered through ToString instead of an explicit member.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwUkonSkupina1")>
Public Class VwUkonSkupina1

    Private _SKUPINA1 As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set(value As String)

            If (String.Equals(Me._SKUPINA1, value) = False) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns the column value itself, so a NULL SKUPINA1 yields Nothing rather than an empty
    ''' string or the type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return SKUPINA1
    End Function
End Class

''' <summary>
''' Same shape as VwUkonSkupina1, but over dbo.vwUkonSkupina2 and its SKUPINA2 column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwUkonSkupina2")>
Public Class VwUkonSkupina2

    Private _SKUPINA2 As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set(value As String)

            If (String.Equals(Me._SKUPINA2, value) = False) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same rule as VwUkonSkupina1.ToString: the raw SKUPINA2 value, or Nothing when the column is
    ''' NULL.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return SKUPINA2
    End Function
End Class

''' <summary>
''' Row of dbo.vwVydejky. Two of its column names in the view contain spaces or accented letters,
''' and they are bound through explicit Name values on CelkováCena and ČíSlo.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwVydejky")>
Public Class VwVydejky

    Private _Doklad As String

    Private _Datum As Date

    Private _Komu As String

    Private _Sklad As String

    Private _CelkováCena As Nullable(Of Decimal)

    Private _ČíSlo As Nullable(Of Integer)

    Private _Rok As Nullable(Of Integer)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doklad", DbType:="VarChar(10) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property Doklad() As String
        Get
            Return Me._Doklad
        End Get
        Set(value As String)

            If (String.Equals(Me._Doklad, value) = False) Then
                Me._Doklad = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime stores only to the minute and over a narrower range than Date. Values read
    ''' from the view therefore have zero seconds, while a Date set in code can hold more detail
    ''' than the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="SmallDateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property Datum() As Date
        Get
            Return Me._Datum
        End Get
        Set(value As Date)

            If ((Me._Datum = value) _
                        = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Komu", DbType:="VarChar(80)", UpdateCheck:=UpdateCheck.Never)>
    Public Property Komu() As String
        Get
            Return Me._Komu
        End Get
        Set(value As String)

            If (String.Equals(Me._Komu, value) = False) Then
                Me._Komu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sklad", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>
    Public Property Sklad() As String
        Get
            Return Me._Sklad
        End Get
        Set(value As String)

            If (String.Equals(Me._Sklad, value) = False) Then
                Me._Sklad = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name carries the view's column name with its space and accents. Without it, LINQ to SQL
    ''' would look for a column spelled like the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Celková cena", Storage:="_CelkováCena", DbType:="Money", UpdateCheck:=UpdateCheck.Never)>
    Public Property CelkováCena() As Nullable(Of Decimal)
        Get
            Return Me._CelkováCena
        End Get
        Set(value As Nullable(Of Decimal))

            If (Me._CelkováCena.Equals(value) = False) Then
                Me._CelkováCena = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property spelling differs from the column's casing (ČíSlo against Číslo), so the
    ''' explicit Name is what binds them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo", Storage:="_ČíSlo", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property ČíSlo() As Nullable(Of Integer)
        Get
            Return Me._ČíSlo
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._ČíSlo.Equals(value) = False) Then
                Me._ČíSlo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int read as delivered; nothing in this class ties it to Datum.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rok", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property Rok() As Nullable(Of Integer)
        Get
            Return Me._Rok
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._Rok.Equals(value) = False) Then
                Me._Rok = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwVychoziKontakt. Most columns are nullable NVarChar text, while ID, KLIENT and
''' JEVYCHOZI are NOT NULL and so map to non-nullable types that default to 0 or False on a new
''' object.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwVychoziKontakt")>
Public Class VwVychoziKontakt

    Private _ID As Integer

    Private _JMENO As String

    Private _KLIENT As Integer

    Private _MESTO As String

    Private _MOBIL As String

    Private _PRIJMENI As String

    Private _PSC As String

    Private _TEL2 As String

    Private _TELEFON As String

    Private _TEXT As String

    Private _TYPKONTAKTU As Nullable(Of Integer)

    Private _ULICE As String

    Private _VZTAH As Nullable(Of Integer)

    Private _JEVYCHOZI As Boolean

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL IDENTITY", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column holds at most 15 characters, but the setter compares equality only, so longer
    ''' strings can be assigned here without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)", UpdateCheck:=UpdateCheck.Never)>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set(value As String)

            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property KLIENT() As Integer
        Get
            Return Me._KLIENT
        End Get
        Set(value As Integer)

            If ((Me._KLIENT = value) _
                        = False) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set(value As String)

            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MOBIL", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property MOBIL() As String
        Get
            Return Me._MOBIL
        End Get
        Set(value As String)

            If (String.Equals(Me._MOBIL, value) = False) Then
                Me._MOBIL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set(value As String)

            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as text rather than a number; the setter performs no format or length check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)", UpdateCheck:=UpdateCheck.Never)>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set(value As String)

            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEL2", DbType:="NVarChar(20)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TEL2() As String
        Get
            Return Me._TEL2
        End Get
        Set(value As String)

            If (String.Equals(Me._TEL2, value) = False) Then
                Me._TEL2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TELEFON", DbType:="NVarChar(30)", UpdateCheck:=UpdateCheck.Never)>
    Public Property TELEFON() As String
        Get
            Return Me._TELEFON
        End Get
        Set(value As String)

            If (String.Equals(Me._TELEFON, value) = False) Then
                Me._TELEFON = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NText is an unbounded Unicode text column, and the whole value is loaded into the string
    ''' when the row is read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="NText", UpdateCheck:=UpdateCheck.Never)>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(value As String)

            If (String.Equals(Me._TEXT, value) = False) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain nullable integer with no association mapped, so resolving the code to anything else is
    ''' left to the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPKONTAKTU", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property TYPKONTAKTU() As Nullable(Of Integer)
        Get
            Return Me._TYPKONTAKTU
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._TYPKONTAKTU.Equals(value) = False) Then
                Me._TYPKONTAKTU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)", UpdateCheck:=UpdateCheck.Never)>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set(value As String)

            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like TYPKONTAKTU, a bare nullable integer with no mapped association; Nothing when the
    ''' column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZTAH", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property VZTAH() As Nullable(Of Integer)
        Get
            Return Me._VZTAH
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._VZTAH.Equals(value) = False) Then
                Me._VZTAH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL mapped to Boolean. Nothing in this class limits how many rows with the same
    ''' KLIENT may have it True.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEVYCHOZI", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property JEVYCHOZI() As Boolean
        Get
            Return Me._JEVYCHOZI
        End Get
        Set(value As Boolean)

            If ((Me._JEVYCHOZI = value) _
                        = False) Then
                Me._JEVYCHOZI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Two-column row of dbo.vwVzdelani, an ID plus a required VZDELANI text, read-only like the other
''' view rows.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwVzdelani")>
Public Class VwVzdelani

    Private _ID As Integer

    Private _VZDELANI As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDELANI", DbType:="VarChar(37) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property VZDELANI() As String
        Get
            Return Me._VZDELANI
        End Get
        Set(value As String)

            If (String.Equals(Me._VZDELANI, value) = False) Then
                Me._VZDELANI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwVzdelavaciAktivityFormy with a required FORMA text and an optional KOD. Because KOD
''' is Nullable, a missing value is Nothing, not 0.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwVzdelavaciAktivityFormy")>
Public Class VwVzdelavaciAktivityFormy

    Private _ID As Integer

    Private _FORMA As String

    Private _KOD As Nullable(Of Integer)

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FORMA", DbType:="VarChar(62) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property FORMA() As String
        Get
            Return Me._FORMA
        End Get
        Set(value As String)

            If (String.Equals(Me._FORMA, value) = False) Then
                Me._FORMA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>
    Public Property KOD() As Nullable(Of Integer)
        Get
            Return Me._KOD
        End Get
        Set(value As Nullable(Of Integer))

            If (Me._KOD.Equals(value) = False) Then
                Me._KOD = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row of dbo.vwVzdelavaciAktivityStav: an ID and a required STAV text of at most eleven characters
''' in the column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwVzdelavaciAktivityStav")>
Public Class VwVzdelavaciAktivityStav

    Private _ID As Integer

    Private _STAV As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)

            If ((Me._ID = value) _
                        = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="VarChar(11) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property STAV() As String
        Get
            Return Me._STAV
        End Get
        Set(value As String)

            If (String.Equals(Me._STAV, value) = False) Then
                Me._STAV = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A single required NAZEV column and no ID. Unlike the VwUkonSkupina classes it has no ToString
''' override, so it shows as its type name unless a member is bound explicitly.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vwZPUSOBOBEZNAMENISTEZOVATELE")>
Public Class VwZPUSOBOBEZNAMENISTEZOVATELE

    Private _NAZEV As String

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)

            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Updatable entity for dbo.VYHLASKOVA_KATEGORIE. Implementing INotifyPropertyChanging lets LINQ to
''' SQL wait for PropertyChanging to snapshot an object's original values instead of copying each
''' tracked object up front. Every setter therefore raises PropertyChanging before writing its field
''' and PropertyChanged after.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VYHLASKOVA_KATEGORIE")>
Public Class VYHLASKOVA_KATEGORIE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args object with an empty property name, reused for every PropertyChanging raise
    ''' across all instances, so no allocation happens per change. Listeners learn that something
    ''' will change, but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _ID As Integer
    Private _NAZEV As String
    ''' <summary>
    ''' The UKON rows linked by FK_VYHLASKOVA. The set is created once in the constructor with the
    ''' attach and detach callbacks, and the setter below refills it rather than replacing it.
    ''' </summary>
    Private _UKONs As EntitySet(Of UKON)
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        ' The callbacks run whenever a UKON is added to or removed from the set, which keeps each
        ' child's back-reference consistent with this collection.
        _UKONs = New EntitySet(Of UKON)(AddressOf Me.attach_UKONs, AddressOf Me.detach_UKONs)
    End Sub

    ''' <summary>
    ''' Primary key filled by the database. IsDbGenerated leaves it out of the INSERT, and
    ''' AutoSync.OnInsert reads the generated value back into _ID after SubmitChanges, so a new
    ''' object holds 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)>
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' SendPropertyChanging fires before the write so a change tracker still sees the old
            ' value. Going from 3 to 4, Changing listeners observe 3 and Changed listeners observe
            ' 4.
            If ((Me._ID = value) = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)>
    Public Property NAZEV As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' Ordinal, null-safe comparison. Reassigning the same text raises no events, while a
            ' case-only change such as "a" to "A" raises both.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me.SendPropertyChanging()
                Me._NAZEV = value
                Me.SendPropertyChanged("NAZEV")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ThisKey ID is matched against the UKON member named VYHLASKOVA_KATEGORIE, so the set holds
    ''' the UKON rows whose value there equals this ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="FK_VYHLASKOVA", Storage:="_UKONs", ThisKey:="ID", OtherKey:="VYHLASKOVA_KATEGORIE", DeleteRule:="NO ACTION")>
    Public Property UKONs As EntitySet(Of UKON)
        Get
            Return Me._UKONs
        End Get
        Set(value As EntitySet(Of UKON))
            ' Assign replaces the contents of the existing set, not the reference, so the
            ' constructor's callbacks keep firing for each item moved in or out.
            Me._UKONs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a subclass can hook or suppress the notification. The event is raised only
    ''' when a handler is subscribed; otherwise the call does nothing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Changing side, each call builds fresh args carrying the property name, so a
    ''' listener can react to just that property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Runs when a UKON is added to the set. This object first reports a pending change, then
    ''' points the child's back-reference at itself, so both sides of the link agree before
    ''' SubmitChanges.
    ''' </summary>
    Private Sub attach_UKONs(ByVal entity As UKON)
        Me.SendPropertyChanging()
        entity.VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE = Me
    End Sub

    ''' <summary>
    ''' Runs when a UKON is removed from the set. After the same change report as attach_UKONs, the
    ''' child's back-reference is cleared to Nothing.
    ''' </summary>
    Private Sub detach_UKONs(ByVal entity As UKON)
        Me.SendPropertyChanging()
        entity.VYHLASKOVA_KATEGORIEVYHLASKOVA_KATEGORIE = Nothing
    End Sub
End Class
