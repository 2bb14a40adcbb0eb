''' <summary>
''' Defines six plain row classes that LINQ to SQL fills from query results, one object per returned
''' row; they hold values and do no computation. Every public property carries a ColumnAttribute
''' whose Storage names its private field, so the library writes fetched values straight into the
''' fields and skips the setters. The setters only matter to code that changes a row after loading,
''' and each one skips the assignment when the new value equals the current one. The classes share
''' no state and do not reference each other; the only order of use is that the library builds an
''' instance with the parameterless constructor and then fills its fields. Nullable value types and
''' strings let a database NULL come through as Nothing instead of a default such as 0 or an empty
''' date.
''' </summary>
Public Class SpPeceKlientiResult
    ''' <summary>
    ''' Backing field for ID, written directly by LINQ to SQL because the mapping on ID names it as
    ''' Storage; a NULL column leaves HasValue False instead of storing 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Holds the DATUM column; being Nullable(Of Date), a NULL value stays Nothing rather than
    ''' becoming Date.MinValue.
    ''' </summary>
    Private _DATUM As System.Nullable(Of Date)

    ''' <summary>
    ''' Integer column kept next to the string column PECOVATELKA_PRAJM; the class does not check
    ''' that the two agree in any way.
    ''' </summary>
    Private _PECOVATELKA As System.Nullable(Of Integer)

    ''' <summary>
    ''' String backing field, so NULL from the database arrives as Nothing; the NVarChar(36) length
    ''' on its mapping is not checked here, and a longer string assigned in code is kept whole.
    ''' </summary>
    Private _PECOVATELKA_PRAJM As String

    ''' <summary>
    ''' Declared as NVarChar(8) on the mapping; as with the other string fields, the length is
    ''' declared, not enforced by this class.
    ''' </summary>
    Private _ZKRATKA As String

    ''' <summary>
    ''' Its mapping declares VarChar(150), a non-Unicode SQL Server type, while the .NET string held
    ''' here is Unicode either way.
    ''' </summary>
    Private _UKON As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _KLIENT As String

    ''' <summary>
    ''' Nullable integer count; Nothing means the column was NULL, which is different from a real
    ''' count of 0.
    ''' </summary>
    Private _CTECKY_POCET As System.Nullable(Of Integer)

    ''' <summary>
    ''' First of two dates read from the row; the class never compares it with CTECKA_DATUMDO, so a
    ''' row whose first date falls after the second is kept unchanged.
    ''' </summary>
    Private _CTECKA_DATUMOD As System.Nullable(Of Date)

    ''' <summary>
    ''' Second date of the pair; kept exactly as read, with no ordering check against
    ''' CTECKA_DATUMOD.
    ''' </summary>
    Private _CTECKA_DATUMDO As System.Nullable(Of Date)

    ''' <summary>
    ''' Parameterless constructor that LINQ to SQL calls to create each row object before it writes
    ''' the column values into the fields; it sets nothing itself, so every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' No Name is given, so the column is matched under the property name ID; Storage makes the
    ''' library assign _ID directly, and DbType Int only declares the SQL type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable.Equals returns True for two Nothing values or two equal numbers, so only a
            ' real change is written; for example, a current 5 with a new 5 is skipped, while a
            ' current 5 with a new Nothing is stored.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DateTime column type keeps the time of day, so two values on the same calendar day but
    ''' at different hours are unequal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            ' Comparing Nothing with a real date yields False, so setting a date on a row whose
            ' DATUM was NULL always takes effect.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="Int")>
    Public Property PECOVATELKA() As System.Nullable(Of Integer)
        Get
            Return Me._PECOVATELKA
        End Get
        Set
            ' Same change-only guard as for ID; nothing else happens in the setter, so skipping an
            ' equal value just avoids a redundant write.
            If (Me._PECOVATELKA.Equals(value) = false) Then
                Me._PECOVATELKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is declared NVarChar(36), a Unicode type, which sets it apart from the VarChar
    ''' columns UKON, SKUPINA1 and SKUPINA2 of this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA_PRAJM", DbType:="NVarChar(36)")>
    Public Property PECOVATELKA_PRAJM() As String
        Get
            Return Me._PECOVATELKA_PRAJM
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally and case-sensitively, so changing "ab" to "AB" is stored, while
            ' Nothing replaced by Nothing is skipped.
            If (String.Equals(Me._PECOVATELKA_PRAJM, value) = false) Then
                Me._PECOVATELKA_PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Short code column declared as NVarChar(8); the mapped property returns whatever string the
    ''' row held, including Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="NVarChar(8)")>
    Public Property ZKRATKA() As String
        Get
            Return Me._ZKRATKA
        End Get
        Set
            If (String.Equals(Me._ZKRATKA, value) = false) Then
                Me._ZKRATKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped as VarChar(150); string comparisons in the setter ignore the SQL collation and use
    ''' exact .NET character equality.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set
            ' Same null-safe, case-sensitive guard as the other string setters of this class.
            If (String.Equals(Me._UKON, value) = false) Then
                Me._UKON = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared VarChar(50); SKUPINA2 below has the identical declaration, and the class links the
    ''' two in no way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
    Public Property SKUPINA1() As String
        Get
            Return Me._SKUPINA1
        End Get
        Set
            If (String.Equals(Me._SKUPINA1, value) = false) Then
                Me._SKUPINA1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second grouping column with the same VarChar(50) shape as SKUPINA1, read independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
    Public Property SKUPINA2() As String
        Get
            Return Me._SKUPINA2
        End Get
        Set
            If (String.Equals(Me._SKUPINA2, value) = false) Then
                Me._SKUPINA2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(36), the same type and length as PECOVATELKA_PRAJM and the PRAJM
    ''' properties of the two list classes below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set
            If (String.Equals(Me._KLIENT, value) = false) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer column read through Storage; code that sets it later goes through the change-only
    ''' guard below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKY_POCET", DbType:="Int")>
    Public Property CTECKY_POCET() As System.Nullable(Of Integer)
        Get
            Return Me._CTECKY_POCET
        End Get
        Set
            ' Nothing versus 0 counts as a change here: a NULL count replaced by 0 is stored.
            If (Me._CTECKY_POCET.Equals(value) = false) Then
                Me._CTECKY_POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the earlier date of the pair; the column type DateTime keeps both date and time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKA_DATUMOD", DbType:="DateTime")>
    Public Property CTECKA_DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._CTECKA_DATUMOD
        End Get
        Set
            If (Me._CTECKA_DATUMOD.Equals(value) = false) Then
                Me._CTECKA_DATUMOD = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the later date of the pair; no check against CTECKA_DATUMOD is made on load or on set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKA_DATUMDO", DbType:="DateTime")>
    Public Property CTECKA_DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._CTECKA_DATUMDO
        End Get
        Set
            If (Me._CTECKA_DATUMDO.Equals(value) = false) Then
                Me._CTECKA_DATUMDO = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Two-column row of an integer key and an NVarChar(36) text; its shape is identical to
''' SpPecePecovatelkyResult, but the two are separate types, so a query built for one cannot return
''' the other.
''' </summary>
Public Class SpPeceKlientiSeznamResult
    ''' <summary>
    ''' NULL key arrives as Nothing, so callers must check HasValue before using Value.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    ''' <summary>
    ''' Parameterless constructor needed for LINQ to SQL to build the row before filling _ID and
    ''' _PRAJM.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Column is matched by the property name ID, and the value goes straight into _ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Change-only write: a current 3 set to 3 is skipped, a current 3 set to 4 is stored.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) text column; the value may be Nothing when the row has NULL here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' Null-safe ordinal comparison, so a case-only difference still counts as a change.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Same ID and PRAJM pair as SpPeceKlientiSeznamResult, with identical types and declared lengths,
''' kept as a distinct result type.
''' </summary>
Public Class SpPecePecovatelkyResult
    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Integer key column filled through Storage into _ID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    ''' <summary>
    ''' Declared NVarChar(36), matching the PRAJM of SpPeceKlientiSeznamResult rather than the
    ''' VarChar(101) PRAJM of the two wide classes below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' Same guard as the other string setters: Nothing to Nothing is skipped, any other
            ' difference is stored.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Row mixing a date, a text column, three Money amounts, an integer count and a short text; the
''' class stores the amounts as read and does not derive any one of them from the others.
''' </summary>
Public Class SpPeceVObdobi2Result
    ''' <summary>
    ''' Field for the Mesic property, whose column is named in lower case by the mapping at its
    ''' property.
    ''' </summary>
    Private _Mesic As System.Nullable(Of Date)

    Private _NAZEV As String

    ''' <summary>
    ''' Money maps to Decimal, so amounts avoid binary floating-point rounding; NULL stays Nothing.
    ''' </summary>
    Private _CENAUKONU As System.Nullable(Of Decimal)

    ''' <summary>
    ''' POCET is declared Money and held as Decimal, not Int, so fractional quantities such as 1.5
    ''' can come back.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Read as a stored amount; if a row has CENAUKONU 100 and POCET 2, CELKEM still holds exactly
    ''' what the column returned, whether or not that is 200.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Integer count, unlike POCET, which is a Decimal; NULL becomes Nothing.
    ''' </summary>
    Private _NAVSTEV As System.Nullable(Of Integer)

    ''' <summary>
    ''' Short text declared VarChar(21); the class gives it no meaning beyond the string returned.
    ''' </summary>
    Private _FAKULTATIVNI As String

    ''' <summary>
    ''' Parameterless constructor used when each row is created, before the fields are filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Name ties the property to the column spelled "mesic", while the property keeps the
    ''' capitalised name Mesic; Storage still points the value at _Mesic.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesic", Storage:="_Mesic", DbType:="DateTime")>
    Public Property Mesic() As System.Nullable(Of Date)
        Get
            Return Me._Mesic
        End Get
        Set
            ' A change in the time part alone is enough to make the new value unequal and get it
            ' stored.
            If (Me._Mesic.Equals(value) = false) Then
                Me._Mesic = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared VarChar(150), the same declaration as UKON in SpPeceKlientiResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set
            If (String.Equals(Me._NAZEV, value) = false) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL Server money has four decimal places, so amounts come back with at most that precision
    ''' into the Decimal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENAUKONU", DbType:="Money")>
    Public Property CENAUKONU() As System.Nullable(Of Decimal)
        Get
            Return Me._CENAUKONU
        End Get
        Set
            ' Decimal equality ignores trailing zeros, so 10.50 and 10.5000 compare equal and the
            ' write is skipped.
            If (Me._CENAUKONU.Equals(value) = false) Then
                Me._CENAUKONU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money column held as Decimal; the class never rounds or converts it to a whole count.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = false) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as read from the row; the setter below does not recompute it when CENAUKONU or POCET
    ''' change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Count as a nullable Integer; Nothing and 0 are distinct values here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAVSTEV", DbType:="Int")>
    Public Property NAVSTEV() As System.Nullable(Of Integer)
        Get
            Return Me._NAVSTEV
        End Get
        Set
            If (Me._NAVSTEV.Equals(value) = false) Then
                Me._NAVSTEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(21) text; comparisons in the setter are exact and case-sensitive.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAKULTATIVNI", DbType:="VarChar(21)")>
    Public Property FAKULTATIVNI() As String
        Get
            Return Me._FAKULTATIVNI
        End Get
        Set
            If (String.Equals(Me._FAKULTATIVNI, value) = false) Then
                Me._FAKULTATIVNI = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Wide row with an integer key, a VarChar(101) text, an integer DIAOBED and 31 Money columns whose
''' column names are the numbers "1" to "31"; each numbered property is independent, and the class
''' adds no total.
''' </summary>
Public Class SpPlachtaCivilistuResult
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Unlike PRAJM in the two list classes, this one is declared VarChar(101), so it holds values
    ''' under a different declared length and type.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Integer column read alongside the numbered amounts; the class ties it to none of them.
    ''' </summary>
    Private _DIAOBED As System.Nullable(Of Integer)

    ''' <summary>
    ''' Field names take a double underscore because the properties are _1 to _31: a VB identifier
    ''' cannot begin with a digit, so the numeric column names need a prefix at both levels.
    ''' </summary>
    Private __1 As System.Nullable(Of Decimal)

    Private __2 As System.Nullable(Of Decimal)

    Private __3 As System.Nullable(Of Decimal)

    Private __4 As System.Nullable(Of Decimal)

    Private __5 As System.Nullable(Of Decimal)

    Private __6 As System.Nullable(Of Decimal)

    Private __7 As System.Nullable(Of Decimal)

    Private __8 As System.Nullable(Of Decimal)

    Private __9 As System.Nullable(Of Decimal)

    Private __10 As System.Nullable(Of Decimal)

    Private __11 As System.Nullable(Of Decimal)

    Private __12 As System.Nullable(Of Decimal)

    Private __13 As System.Nullable(Of Decimal)

    Private __14 As System.Nullable(Of Decimal)

    Private __15 As System.Nullable(Of Decimal)

    Private __16 As System.Nullable(Of Decimal)

    Private __17 As System.Nullable(Of Decimal)

    Private __18 As System.Nullable(Of Decimal)

    Private __19 As System.Nullable(Of Decimal)

    Private __20 As System.Nullable(Of Decimal)

    Private __21 As System.Nullable(Of Decimal)

    Private __22 As System.Nullable(Of Decimal)

    Private __23 As System.Nullable(Of Decimal)

    Private __24 As System.Nullable(Of Decimal)

    Private __25 As System.Nullable(Of Decimal)

    Private __26 As System.Nullable(Of Decimal)

    Private __27 As System.Nullable(Of Decimal)

    Private __28 As System.Nullable(Of Decimal)

    Private __29 As System.Nullable(Of Decimal)

    Private __30 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Last of the 31 numbered Money fields; a row whose query returns fewer numbered columns
    ''' leaves the unmatched ones at Nothing only if the library tolerates the missing column.
    ''' </summary>
    Private __31 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor through which LINQ to SQL creates the row; the 31 numbered fields
    ''' all start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    ''' <summary>
    ''' Declared VarChar(101) rather than the NVarChar(36) of other PRAJM columns in this file.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="VarChar(101)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer column matched under its own property name; NULL gives Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Int")>
    Public Property DIAOBED() As System.Nullable(Of Integer)
        Get
            Return Me._DIAOBED
        End Get
        Set
            If (Me._DIAOBED.Equals(value) = false) Then
                Me._DIAOBED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name:="1" maps the column literally called 1 to the property _1; without it the library
    ''' would look for a column named "_1".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set
            ' Nullable Decimal comparison: Nothing to 0 is a change and is stored, 0 to 0.00 is
            ' not.
            If (Me.__1.Equals(value) = false) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>
    Public Property _2() As System.Nullable(Of Decimal)
        Get
            Return Me.__2
        End Get
        Set
            If (Me.__2.Equals(value) = false) Then
                Me.__2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>
    Public Property _3() As System.Nullable(Of Decimal)
        Get
            Return Me.__3
        End Get
        Set
            If (Me.__3.Equals(value) = false) Then
                Me.__3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>
    Public Property _4() As System.Nullable(Of Decimal)
        Get
            Return Me.__4
        End Get
        Set
            If (Me.__4.Equals(value) = false) Then
                Me.__4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>
    Public Property _5() As System.Nullable(Of Decimal)
        Get
            Return Me.__5
        End Get
        Set
            If (Me.__5.Equals(value) = false) Then
                Me.__5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>
    Public Property _6() As System.Nullable(Of Decimal)
        Get
            Return Me.__6
        End Get
        Set
            If (Me.__6.Equals(value) = false) Then
                Me.__6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>
    Public Property _7() As System.Nullable(Of Decimal)
        Get
            Return Me.__7
        End Get
        Set
            If (Me.__7.Equals(value) = false) Then
                Me.__7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>
    Public Property _8() As System.Nullable(Of Decimal)
        Get
            Return Me.__8
        End Get
        Set
            If (Me.__8.Equals(value) = false) Then
                Me.__8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>
    Public Property _9() As System.Nullable(Of Decimal)
        Get
            Return Me.__9
        End Get
        Set
            If (Me.__9.Equals(value) = false) Then
                Me.__9 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Numbered column "10" mapped through Name, like the others in the 1 to 31 run; the pattern
    ''' stays the same for every number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>
    Public Property _10() As System.Nullable(Of Decimal)
        Get
            Return Me.__10
        End Get
        Set
            If (Me.__10.Equals(value) = false) Then
                Me.__10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>
    Public Property _11() As System.Nullable(Of Decimal)
        Get
            Return Me.__11
        End Get
        Set
            If (Me.__11.Equals(value) = false) Then
                Me.__11 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>
    Public Property _12() As System.Nullable(Of Decimal)
        Get
            Return Me.__12
        End Get
        Set
            If (Me.__12.Equals(value) = false) Then
                Me.__12 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>
    Public Property _13() As System.Nullable(Of Decimal)
        Get
            Return Me.__13
        End Get
        Set
            If (Me.__13.Equals(value) = false) Then
                Me.__13 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>
    Public Property _14() As System.Nullable(Of Decimal)
        Get
            Return Me.__14
        End Get
        Set
            If (Me.__14.Equals(value) = false) Then
                Me.__14 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>
    Public Property _15() As System.Nullable(Of Decimal)
        Get
            Return Me.__15
        End Get
        Set
            If (Me.__15.Equals(value) = false) Then
                Me.__15 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>
    Public Property _16() As System.Nullable(Of Decimal)
        Get
            Return Me.__16
        End Get
        Set
            If (Me.__16.Equals(value) = false) Then
                Me.__16 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>
    Public Property _17() As System.Nullable(Of Decimal)
        Get
            Return Me.__17
        End Get
        Set
            If (Me.__17.Equals(value) = false) Then
                Me.__17 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>
    Public Property _18() As System.Nullable(Of Decimal)
        Get
            Return Me.__18
        End Get
        Set
            If (Me.__18.Equals(value) = false) Then
                Me.__18 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>
    Public Property _19() As System.Nullable(Of Decimal)
        Get
            Return Me.__19
        End Get
        Set
            If (Me.__19.Equals(value) = false) Then
                Me.__19 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>
    Public Property _20() As System.Nullable(Of Decimal)
        Get
            Return Me.__20
        End Get
        Set
            If (Me.__20.Equals(value) = false) Then
                Me.__20 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>
    Public Property _21() As System.Nullable(Of Decimal)
        Get
            Return Me.__21
        End Get
        Set
            If (Me.__21.Equals(value) = false) Then
                Me.__21 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>
    Public Property _22() As System.Nullable(Of Decimal)
        Get
            Return Me.__22
        End Get
        Set
            If (Me.__22.Equals(value) = false) Then
                Me.__22 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>
    Public Property _23() As System.Nullable(Of Decimal)
        Get
            Return Me.__23
        End Get
        Set
            If (Me.__23.Equals(value) = false) Then
                Me.__23 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>
    Public Property _24() As System.Nullable(Of Decimal)
        Get
            Return Me.__24
        End Get
        Set
            If (Me.__24.Equals(value) = false) Then
                Me.__24 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>
    Public Property _25() As System.Nullable(Of Decimal)
        Get
            Return Me.__25
        End Get
        Set
            If (Me.__25.Equals(value) = false) Then
                Me.__25 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>
    Public Property _26() As System.Nullable(Of Decimal)
        Get
            Return Me.__26
        End Get
        Set
            If (Me.__26.Equals(value) = false) Then
                Me.__26 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>
    Public Property _27() As System.Nullable(Of Decimal)
        Get
            Return Me.__27
        End Get
        Set
            If (Me.__27.Equals(value) = false) Then
                Me.__27 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>
    Public Property _28() As System.Nullable(Of Decimal)
        Get
            Return Me.__28
        End Get
        Set
            If (Me.__28.Equals(value) = false) Then
                Me.__28 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>
    Public Property _29() As System.Nullable(Of Decimal)
        Get
            Return Me.__29
        End Get
        Set
            If (Me.__29.Equals(value) = false) Then
                Me.__29 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>
    Public Property _30() As System.Nullable(Of Decimal)
        Get
            Return Me.__30
        End Get
        Set
            If (Me.__30.Equals(value) = false) Then
                Me.__30 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Highest numbered column; the run ends at 31 in both wide classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set
            If (Me.__31.Equals(value) = false) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Same 31 numbered Money columns as SpPlachtaCivilistuResult, with CELKEM in place of DIAOBED; the
''' class keeps CELKEM as read and never sums _1 to _31 into it.
''' </summary>
Public Class SpPlachtaCivilistuPrehledTiskResult
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' VarChar(101) text column, the same declaration as PRAJM in SpPlachtaCivilistuResult.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Money total read from the row; if the numbered amounts are 10 and 20 and the rest are
    ''' Nothing, CELKEM still holds whatever the column returned, not a computed 30.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Double-underscore field behind property _1, following the same naming rule as in the class
    ''' above.
    ''' </summary>
    Private __1 As System.Nullable(Of Decimal)

    Private __2 As System.Nullable(Of Decimal)

    Private __3 As System.Nullable(Of Decimal)

    Private __4 As System.Nullable(Of Decimal)

    Private __5 As System.Nullable(Of Decimal)

    Private __6 As System.Nullable(Of Decimal)

    Private __7 As System.Nullable(Of Decimal)

    Private __8 As System.Nullable(Of Decimal)

    Private __9 As System.Nullable(Of Decimal)

    Private __10 As System.Nullable(Of Decimal)

    Private __11 As System.Nullable(Of Decimal)

    Private __12 As System.Nullable(Of Decimal)

    Private __13 As System.Nullable(Of Decimal)

    Private __14 As System.Nullable(Of Decimal)

    Private __15 As System.Nullable(Of Decimal)

    Private __16 As System.Nullable(Of Decimal)

    Private __17 As System.Nullable(Of Decimal)

    Private __18 As System.Nullable(Of Decimal)

    Private __19 As System.Nullable(Of Decimal)

    Private __20 As System.Nullable(Of Decimal)

    Private __21 As System.Nullable(Of Decimal)

    Private __22 As System.Nullable(Of Decimal)

    Private __23 As System.Nullable(Of Decimal)

    Private __24 As System.Nullable(Of Decimal)

    Private __25 As System.Nullable(Of Decimal)

    Private __26 As System.Nullable(Of Decimal)

    Private __27 As System.Nullable(Of Decimal)

    Private __28 As System.Nullable(Of Decimal)

    Private __29 As System.Nullable(Of Decimal)

    Private __30 As System.Nullable(Of Decimal)

    Private __31 As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor called for each row before the fields are filled directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="VarChar(101)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column matched by the property name CELKEM and written into _CELKEM through Storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Setting CELKEM does not touch any numbered property; the guard only skips an equal
            ' value.
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the numeric column name "1" onto _1, as in the other wide class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set
            If (Me.__1.Equals(value) = false) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>
    Public Property _2() As System.Nullable(Of Decimal)
        Get
            Return Me.__2
        End Get
        Set
            If (Me.__2.Equals(value) = false) Then
                Me.__2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>
    Public Property _3() As System.Nullable(Of Decimal)
        Get
            Return Me.__3
        End Get
        Set
            If (Me.__3.Equals(value) = false) Then
                Me.__3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>
    Public Property _4() As System.Nullable(Of Decimal)
        Get
            Return Me.__4
        End Get
        Set
            If (Me.__4.Equals(value) = false) Then
                Me.__4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>
    Public Property _5() As System.Nullable(Of Decimal)
        Get
            Return Me.__5
        End Get
        Set
            If (Me.__5.Equals(value) = false) Then
                Me.__5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>
    Public Property _6() As System.Nullable(Of Decimal)
        Get
            Return Me.__6
        End Get
        Set
            If (Me.__6.Equals(value) = false) Then
                Me.__6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>
    Public Property _7() As System.Nullable(Of Decimal)
        Get
            Return Me.__7
        End Get
        Set
            If (Me.__7.Equals(value) = false) Then
                Me.__7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>
    Public Property _8() As System.Nullable(Of Decimal)
        Get
            Return Me.__8
        End Get
        Set
            If (Me.__8.Equals(value) = false) Then
                Me.__8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>
    Public Property _9() As System.Nullable(Of Decimal)
        Get
            Return Me.__9
        End Get
        Set
            If (Me.__9.Equals(value) = false) Then
                Me.__9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>
    Public Property _10() As System.Nullable(Of Decimal)
        Get
            Return Me.__10
        End Get
        Set
            If (Me.__10.Equals(value) = false) Then
                Me.__10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>
    Public Property _11() As System.Nullable(Of Decimal)
        Get
            Return Me.__11
        End Get
        Set
            If (Me.__11.Equals(value) = false) Then
                Me.__11 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>
    Public Property _12() As System.Nullable(Of Decimal)
        Get
            Return Me.__12
        End Get
        Set
            If (Me.__12.Equals(value) = false) Then
                Me.__12 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>
    Public Property _13() As System.Nullable(Of Decimal)
        Get
            Return Me.__13
        End Get
        Set
            If (Me.__13.Equals(value) = false) Then
                Me.__13 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>
    Public Property _14() As System.Nullable(Of Decimal)
        Get
            Return Me.__14
        End Get
        Set
            If (Me.__14.Equals(value) = false) Then
                Me.__14 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>
    Public Property _15() As System.Nullable(Of Decimal)
        Get
            Return Me.__15
        End Get
        Set
            If (Me.__15.Equals(value) = false) Then
                Me.__15 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>
    Public Property _16() As System.Nullable(Of Decimal)
        Get
            Return Me.__16
        End Get
        Set
            If (Me.__16.Equals(value) = false) Then
                Me.__16 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>
    Public Property _17() As System.Nullable(Of Decimal)
        Get
            Return Me.__17
        End Get
        Set
            If (Me.__17.Equals(value) = false) Then
                Me.__17 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>
    Public Property _18() As System.Nullable(Of Decimal)
        Get
            Return Me.__18
        End Get
        Set
            If (Me.__18.Equals(value) = false) Then
                Me.__18 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>
    Public Property _19() As System.Nullable(Of Decimal)
        Get
            Return Me.__19
        End Get
        Set
            If (Me.__19.Equals(value) = false) Then
                Me.__19 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>
    Public Property _20() As System.Nullable(Of Decimal)
        Get
            Return Me.__20
        End Get
        Set
            If (Me.__20.Equals(value) = false) Then
                Me.__20 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>
    Public Property _21() As System.Nullable(Of Decimal)
        Get
            Return Me.__21
        End Get
        Set
            If (Me.__21.Equals(value) = false) Then
                Me.__21 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>
    Public Property _22() As System.Nullable(Of Decimal)
        Get
            Return Me.__22
        End Get
        Set
            If (Me.__22.Equals(value) = false) Then
                Me.__22 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>
    Public Property _23() As System.Nullable(Of Decimal)
        Get
            Return Me.__23
        End Get
        Set
            If (Me.__23.Equals(value) = false) Then
                Me.__23 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>
    Public Property _24() As System.Nullable(Of Decimal)
        Get
            Return Me.__24
        End Get
        Set
            If (Me.__24.Equals(value) = false) Then
                Me.__24 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>
    Public Property _25() As System.Nullable(Of Decimal)
        Get
            Return Me.__25
        End Get
        Set
            If (Me.__25.Equals(value) = false) Then
                Me.__25 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>
    Public Property _26() As System.Nullable(Of Decimal)
        Get
            Return Me.__26
        End Get
        Set
            If (Me.__26.Equals(value) = false) Then
                Me.__26 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>
    Public Property _27() As System.Nullable(Of Decimal)
        Get
            Return Me.__27
        End Get
        Set
            If (Me.__27.Equals(value) = false) Then
                Me.__27 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>
    Public Property _28() As System.Nullable(Of Decimal)
        Get
            Return Me.__28
        End Get
        Set
            If (Me.__28.Equals(value) = false) Then
                Me.__28 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>
    Public Property _29() As System.Nullable(Of Decimal)
        Get
            Return Me.__29
        End Get
        Set
            If (Me.__29.Equals(value) = false) Then
                Me.__29 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>
    Public Property _30() As System.Nullable(Of Decimal)
        Get
            Return Me.__30
        End Get
        Set
            If (Me.__30.Equals(value) = false) Then
                Me.__30 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last numbered Money column; like the other 30, it is filled straight into its field and
    ''' changed only through the guarded setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set
            If (Me.__31.Equals(value) = false) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class
