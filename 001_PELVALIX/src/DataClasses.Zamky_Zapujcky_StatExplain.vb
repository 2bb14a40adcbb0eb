' Defines plain row classes that LINQ to SQL fills from result sets. Each public property carries
' a ColumnAttribute giving the result column (the property name when Name is absent), its SQL type
' and the private field to fill. To load a row, LINQ to SQL creates an instance with the
' parameterless constructor. Because Storage is given, it then writes each column value straight
' into that field rather than through the setter. The classes share no state, inherit from nothing
' but Object and never call one another. Value-typed columns are Nullable, so a database NULL can
' be held as Nothing.
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one result row of five columns; the fields carry no rule between them, so they can be
''' filled in any order.
''' </summary>
Public Class SpSeznamVzdelavaniUcastniciResult
    ''' <summary>
    ''' This and the other Nullable(Of Integer) fields start as Nothing and stay so when the column
    ''' is NULL; reading .Value then throws InvalidOperationException, so callers test HasValue
    ''' first.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _PRACOVNIK_ID As System.Nullable(Of Integer)

    Private _PracovníK As String

    Private _OsobníčíSlo As System.Nullable(Of Integer)

    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' LINQ to SQL calls this public parameterless constructor to create one instance per result
    ''' row; giving it required parameters or removing it would stop rows from loading.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' With no Name given, the column is matched by the property name ID. Storage is a plain string
    ''' naming the field LINQ to SQL writes, so renaming _ID without editing it fails only at run
    ''' time, not at compile time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            ' Returns the stored Nullable unchanged; no default is substituted, so a NULL column
            ' reaches callers as Nothing.
            Return Me._ID

        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable.Equals treats Nothing and Nothing as equal and otherwise compares the
            ' integers. Assigning 5 over 5, or Nothing over Nothing, skips the write; since no
            ' notification is raised, skipping is the check's only effect.
            If (Me._ID.Equals(value) = False) Then

                ' Reached only for assignments made in code, because loading through the Storage
                ' field does not run the setter.
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_ID", DbType:="Int")>
    Public Property PRACOVNIK_ID() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_ID

        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK_ID.Equals(value) = False) Then

                Me._PRACOVNIK_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name must match the result column text exactly, accented letter included, while the property
    ''' uses a different capitalisation. Renaming the property does not change mapping; editing Name
    ''' changes which column is read. The setter accepts strings longer than 36 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Pracovník", Storage:="_PracovníK", DbType:="NVarChar(36)")>
    Public Property PracovníK() As String
        Get
            Return Me._PracovníK

        End Get
        Set(value As String)
            ' The shared String.Equals overload handles Nothing on either side and compares
            ' ordinally with case, so changing "a" to "A" counts as a change and is written.
            If (String.Equals(Me._PracovníK, value) = False) Then

                Me._PracovníK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a space and accented letters, which only the Name argument can
    ''' express; the property name is an identifier form of it and is not used for matching.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>
    Public Property OsobníčíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo

        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._OsobníčíSlo.Equals(value) = False) Then

                Me._OsobníčíSlo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the result set must supply a column named PRACOVNIK_BARVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA

        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK_BARVA.Equals(value) = False) Then

                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds a row with an integer key, two dates and a text column. SpSeznamZamkuKlientResult below
''' has the same four mappings, but the two share no base type, so each must be edited separately.
''' </summary>
Public Class SpSeznamZamkuResult
    Private _ID As System.Nullable(Of Integer)

    Private _DatumOd As System.Nullable(Of Date)

    Private _DatumDo As System.Nullable(Of Date)

    Private _TypZáMku As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Same compare-then-assign rule as the other integer setters: Nothing against Nothing
            ' is equal and skips the write.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to Nullable(Of Date). Either end of the DatumOd/DatumDo pair can be Nothing,
    ''' so code comparing the two must handle an empty side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set(value As System.Nullable(Of Date))
            ' Date equality compares ticks only. A value equal in ticks but different in Kind
            ' counts as the same, so the assignment is skipped and the stored Kind is kept.
            If (Me._DatumOd.Equals(value) = False) Then
                Me._DatumOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DatumDo.Equals(value) = False) Then
                Me._DatumDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(50) is a non-Unicode column type, unlike the NVarChar columns elsewhere here; the
    ''' property itself is an ordinary .NET string of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ zámku", Storage:="_TypZáMku", DbType:="VarChar(50)")>
    Public Property TypZáMku() As String
        Get
            Return Me._TypZáMku
        End Get
        Set(value As String)
            If (String.Equals(Me._TypZáMku, value) = False) Then
                Me._TypZáMku = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Same columns, types and storage fields as SpSeznamZamkuResult. With no shared base type or
''' interface, an instance of one cannot be passed where the other is expected.
''' </summary>
Public Class SpSeznamZamkuKlientResult
    Private _ID As System.Nullable(Of Integer)

    Private _DatumOd As System.Nullable(Of Date)

    Private _DatumDo As System.Nullable(Of Date)

    Private _TypZáMku As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nothing compared with Nothing counts as equal, so the field is written only when a
            ' value is added, removed or changed.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DatumOd.Equals(value) = False) Then
                Me._DatumOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DatumDo.Equals(value) = False) Then
                Me._DatumDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name includes a space and an accented letter, so it is given in Name; Storage
    ''' still points at the identifier-safe field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ zámku", Storage:="_TypZáMku", DbType:="VarChar(50)")>
    Public Property TypZáMku() As String
        Get
            Return Me._TypZáMku
        End Get
        Set(value As String)
            If (String.Equals(Me._TypZáMku, value) = False) Then
                Me._TypZáMku = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Adds a Klient text column to the four columns of SpSeznamZamkuKlientResult. Mapping goes by
''' column name, so the order of columns in the result set does not matter.
''' </summary>
Public Class SpSeznamZamkuKlientVseResult
    Private _ID As System.Nullable(Of Integer)

    Private _DatumOd As System.Nullable(Of Date)

    Private _DatumDo As System.Nullable(Of Date)

    Private _Klient As String

    Private _TypZáMku As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DatumOd.Equals(value) = False) Then
                Me._DatumOd = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DatumDo.Equals(value) = False) Then
                Me._DatumDo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Klient is matched by property name; its NVarChar(36) width is the same as PRAJM in the
    ''' SpStatExplain classes below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Klient", DbType:="NVarChar(36)")>
    Public Property Klient() As String
        Get
            Return Me._Klient
        End Get
        Set(value As String)
            If (String.Equals(Me._Klient, value) = False) Then
                Me._Klient = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Typ zámku", Storage:="_TypZáMku", DbType:="VarChar(50)")>
    Public Property TypZáMku() As String
        Get
            Return Me._TypZáMku
        End Get
        Set(value As String)
            ' Ordinal comparison: text differing only in accents or case is treated as new and
            ' written.
            If (String.Equals(Me._TypZáMku, value) = False) Then
                Me._TypZáMku = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds a row of texts and four Money amounts. Unlike the classes above, it has no integer ID
''' column.
''' </summary>
Public Class SpSeznamZapujcenychVeciResult
    Private _KOD As String

    Private _NAZEV As String

    Private _MNOZSTVI As System.Nullable(Of Decimal)

    Private _PRUMCENA As System.Nullable(Of Decimal)

    Private _CELKCENA As System.Nullable(Of Decimal)

    Private _JEDNOTKA As String

    Private _PRAJM As String

    Private _PUJCOVNE_CELKEM As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="VarChar(10)")>
    Public Property KOD() As String
        Get
            Return Me._KOD

        End Get
        Set(value As String)
            If (String.Equals(Me._KOD, value) = False) Then

                Me._KOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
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

    ''' <summary>
    ''' Money maps to Nullable(Of Decimal); a NULL amount stays Nothing rather than becoming zero,
    ''' so sums over rows must skip or replace empty values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MNOZSTVI", DbType:="Money")>
    Public Property MNOZSTVI() As System.Nullable(Of Decimal)
        Get
            Return Me._MNOZSTVI

        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Decimal equality ignores scale. If the field holds 2.5000 and 2.5 is assigned,
            ' Equals returns True and 2.5000 is kept, which can change how the value prints.
            If (Me._MNOZSTVI.Equals(value) = False) Then

                Me._MNOZSTVI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRUMCENA", DbType:="Money")>
    Public Property PRUMCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._PRUMCENA

        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._PRUMCENA.Equals(value) = False) Then

                Me._PRUMCENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing here derives CELKCENA or PUJCOVNE_CELKEM from the other amounts; each amount is
    ''' copied from its own column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKCENA", DbType:="Money")>
    Public Property CELKCENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKCENA

        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._CELKCENA.Equals(value) = False) Then

                Me._CELKCENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(5) is the narrowest text column in this class. The setter accepts any length; the 5
    ''' only describes the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JEDNOTKA", DbType:="VarChar(5)")>
    Public Property JEDNOTKA() As String
        Get
            Return Me._JEDNOTKA

        End Get
        Set(value As String)
            If (String.Equals(Me._JEDNOTKA, value) = False) Then

                Me._JEDNOTKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(128) here, whereas PRAJM in the SpStatExplain classes is NVarChar(36); the
    ''' two mappings are independent of each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUJCOVNE_CELKEM", DbType:="Money")>
    Public Property PUJCOVNE_CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE_CELKEM

        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._PUJCOVNE_CELKEM.Equals(value) = False) Then

                Me._PUJCOVNE_CELKEM = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds a row keyed by ID with a date, two texts, two Money amounts and two integers. Three
''' columns use Name because their headers carry accented letters; the rest match by property name.
''' </summary>
Public Class SpSeznamZapujcenychVeciKlientResult
    Private _ID As System.Nullable(Of Integer)

    Private _Datum As System.Nullable(Of Date)

    Private _Doklad As String

    Private _Popis As String

    Private _HodnotaVěCí As System.Nullable(Of Decimal)

    Private _PůJčOvné As System.Nullable(Of Decimal)

    Private _ČíSlo As System.Nullable(Of Integer)

    Private _Rok As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID

        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = False) Then

                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL Server smalldatetime keeps minute precision, so Datum loaded from the database has zero
    ''' seconds, while a value assigned in code may carry seconds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="SmallDateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum

        End Get
        Set(value As System.Nullable(Of Date))
            ' Equality is exact to the tick, so 10:30:00 and 10:30:00.5 differ and the later value
            ' is written.
            If (Me._Datum.Equals(value) = False) Then

                Me._Datum = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doklad", DbType:="VarChar(10)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Popis", DbType:="VarChar(80)")>
    Public Property Popis() As String
        Get
            Return Me._Popis

        End Get
        Set(value As String)
            If (String.Equals(Me._Popis, value) = False) Then

                Me._Popis = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name carries the header with a space and accents; the property name is only its identifier
    ''' spelling and plays no part in matching.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Hodnota věcí", Storage:="_HodnotaVěCí", DbType:="Money")>
    Public Property HodnotaVěCí() As System.Nullable(Of Decimal)
        Get
            Return Me._HodnotaVěCí
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Money values compared as Decimal: 100 and 100.0000 are equal, so the assignment is
            ' skipped and the old scale stays.
            If (Me._HodnotaVěCí.Equals(value) = False) Then
                Me._HodnotaVěCí = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Půjčovné", Storage:="_PůJčOvné", DbType:="Money")>
    Public Property PůJčOvné() As System.Nullable(Of Decimal)
        Get
            Return Me._PůJčOvné
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._PůJčOvné.Equals(value) = False) Then
                Me._PůJčOvné = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name starts with an accented capital, so Name is required even though it has no
    ''' space.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo", Storage:="_ČíSlo", DbType:="Int")>
    Public Property ČíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._ČíSlo
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ČíSlo.Equals(value) = False) Then
                Me._ČíSlo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rok has no Name and is matched by the property name; it stays an integer, and any display
    ''' formatting happens outside this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rok", DbType:="Int")>
    Public Property Rok() As System.Nullable(Of Integer)
        Get
            Return Me._Rok

        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Rok.Equals(value) = False) Then

                Me._Rok = value
            End If
        End Set
    End Property


End Class


''' <summary>
''' Holds one row of seven text columns and two dates. Every column is mapped through a lowercase
''' Name while the properties begin with a capital; editing a Name changes which column is read.
''' </summary>
Public Class SpSmlouvaOZapujcceResult
    Private _Jmeno As String

    Private _Prijmeni As String

    Private _Ulice As String

    Private _Psc As String

    Private _Mesto As String

    Private _Rodne As String

    Private _Telefon As String

    Private _Narozendne As System.Nullable(Of Date)

    Private _Datum As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jmeno", Storage:="_Jmeno", DbType:="NVarChar(15)")>
    Public Property Jmeno() As String
        Get
            Return Me._Jmeno
        End Get
        Set(value As String)
            ' Same ordinal, Nothing-tolerant string check as the other text setters; an empty
            ' string and Nothing are different values, so switching between them is written.
            If (String.Equals(Me._Jmeno, value) = False) Then
                Me._Jmeno = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prijmeni", Storage:="_Prijmeni", DbType:="NVarChar(20)")>
    Public Property Prijmeni() As String
        Get
            Return Me._Prijmeni
        End Get
        Set(value As String)
            If (String.Equals(Me._Prijmeni, value) = False) Then
                Me._Prijmeni = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ulice", Storage:="_Ulice", DbType:="NVarChar(40)")>
    Public Property Ulice() As String
        Get
            Return Me._Ulice
        End Get
        Set(value As String)
            If (String.Equals(Me._Ulice, value) = False) Then
                Me._Ulice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value stays a string, so leading zeros survive; the setter accepts any length even
    ''' though the column is NVarChar(5).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="psc", Storage:="_Psc", DbType:="NVarChar(5)")>
    Public Property Psc() As String
        Get
            Return Me._Psc
        End Get
        Set(value As String)
            If (String.Equals(Me._Psc, value) = False) Then
                Me._Psc = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="mesto", Storage:="_Mesto", DbType:="NVarChar(50)")>
    Public Property Mesto() As String
        Get
            Return Me._Mesto
        End Get
        Set(value As String)
            If (String.Equals(Me._Mesto, value) = False) Then
                Me._Mesto = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as NVarChar(13) text, so separators and leading zeros are kept as delivered; this
    ''' class does no parsing or validation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rodne", Storage:="_Rodne", DbType:="NVarChar(13)")>
    Public Property Rodne() As String
        Get
            Return Me._Rodne
        End Get
        Set(value As String)
            If (String.Equals(Me._Rodne, value) = False) Then
                Me._Rodne = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="telefon", Storage:="_Telefon", DbType:="NVarChar(30)")>
    Public Property Telefon() As String
        Get
            Return Me._Telefon
        End Get
        Set(value As String)
            If (String.Equals(Me._Telefon, value) = False) Then
                Me._Telefon = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DateTime column mapped to Nullable(Of Date); a NULL leaves Nothing, and the value keeps
    ''' full DateTime precision.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narozendne", Storage:="_Narozendne", DbType:="DateTime")>
    Public Property Narozendne() As System.Nullable(Of Date)
        Get
            Return Me._Narozendne
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._Narozendne.Equals(value) = False) Then
                Me._Narozendne = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Datum is SmallDateTime while Narozendne is DateTime. Both are Nullable(Of Date) in .NET, so
    ''' the difference shows only in the precision of values the database returns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="datum", Storage:="_Datum", DbType:="SmallDateTime")>
    Public Property Datum() As System.Nullable(Of Date)
        Get
            Return Me._Datum
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._Datum.Equals(value) = False) Then
                Me._Datum = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds rows with a code, a text, two Money amounts and a date. It has no ID column, so any
''' pairing with SpSmlouvaOZapujcceResult rows is left to the caller.
''' </summary>
Public Class SpSmlouvaOZapujcceSubResult
    Private _KOD As String

    Private _NAZEV As String

    Private _POCET As System.Nullable(Of Decimal)

    Private _PUJCOVNE As System.Nullable(Of Decimal)

    Private _DATUM As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KOD", DbType:="VarChar(10)")>
    Public Property KOD() As String
        Get
            Return Me._KOD

        End Get
        Set(value As String)
            If (String.Equals(Me._KOD, value) = False) Then

                Me._KOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(50)")>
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

    ''' <summary>
    ''' POCET is declared Money, so it arrives as Decimal and may hold fractions; code treating it
    ''' as a count must round or convert explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET

        End Get
        Set(value As System.Nullable(Of Decimal))
            ' As with the other Decimal setters, 1.0 and 1.00 are equal, so a change of scale
            ' alone is not written.
            If (Me._POCET.Equals(value) = False) Then

                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUJCOVNE", DbType:="Money")>
    Public Property PUJCOVNE() As System.Nullable(Of Decimal)
        Get
            Return Me._PUJCOVNE

        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._PUJCOVNE.Equals(value) = False) Then

                Me._PUJCOVNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime like Datum in SpSmlouvaOZapujcceResult, but with no Name the column must be
    ''' called DATUM, matched by the property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="SmallDateTime")>
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUM.Equals(value) = False) Then

                Me._DATUM = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds three columns: PRAJM, DATUMOD and CJEDNACI. SpStatExplainKEKONCIResult,
''' SpStatExplainNARUSTResult and SpStatExplainPOCSTAVResult repeat exactly these mappings, and a
''' change to one is not picked up by the others.
''' </summary>
Public Class SpStatExplainCELKSTAVResult
    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' PRAJM is NVarChar(36) in every SpStatExplain class and in
    ''' SpStatistikaUkonuPoOkrsichAKlientechResult; only SpSeznamZapujcenychVeciResult declares it
    ''' NVarChar(128).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' When the column is NULL the property stays Nothing; the default Nullable comparer sorts such
    ''' rows before any dated row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CJEDNACI is NVarChar(40) here; SpStatExplainUBYTEKResult maps the same property name as
    ''' VarChar(50).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Adds a NAZEV column to the three SpStatExplainCELKSTAVResult columns; property order does not
''' affect mapping, which goes by column name.
''' </summary>
Public Class SpStatExplainCELKSTAV_DONATORResult
    Private _NAZEV As String

    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NAZEV is VarChar(200) here but NVarChar(25) in SpStatExplainCELKSTAV_OKRSEKResult, so the
    ''' two declarations differ in both width and character type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(200)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV

        End Get
        Set(value As String)
            ' Ordinal comparison: names differing only in case or accents count as different and
            ' are written.
            If (String.Equals(Me._NAZEV, value) = False) Then

                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Same four properties as SpStatExplainCELKSTAV_DONATORResult, with a narrower Unicode NAZEV
''' column.
''' </summary>
Public Class SpStatExplainCELKSTAV_OKRSEKResult
    Private _NAZEV As String

    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NVarChar(25) is the narrowest NAZEV in the file; the property still accepts a string of any
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Same columns and types as SpStatExplainCELKSTAVResult; each setter writes its field only when
''' the new value differs from the stored one.
''' </summary>
Public Class SpStatExplainKEKONCIResult
    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Same mapping as SpStatExplainCELKSTAVResult, but as a separate type a result set bound to it
''' yields instances of this class only.
''' </summary>
Public Class SpStatExplainNARUSTResult
    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Another class with the PRAJM, DATUMOD, CJEDNACI shape; its setters follow the same
''' compare-then-assign rule and have no other side effects.
''' </summary>
Public Class SpStatExplainPOCSTAVResult
    Private _PRAJM As String

    Private _DATUMOD As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMOD", DbType:="DateTime")>
    Public Property DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._DATUMOD

        End Get
        Set(value As System.Nullable(Of Date))
            ' Nothing against Nothing is equal here too, so clearing an already empty date writes
            ' nothing.
            If (Me._DATUMOD.Equals(value) = False) Then

                Me._DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Differs from the DATUMOD classes only in its date column, so the result set must supply
''' DROZHODNUTI instead of DATUMOD.
''' </summary>
Public Class SpStatExplainROZHODNUTIResult
    Private _PRAJM As String

    Private _DROZHODNUTI As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DROZHODNUTI", DbType:="DateTime")>
    Public Property DROZHODNUTI() As System.Nullable(Of Date)
        Get
            Return Me._DROZHODNUTI

        End Get
        Set(value As System.Nullable(Of Date))
            ' Comparison is by ticks, so a date with a time of day differs from the same date at
            ' midnight and is written.
            If (Me._DROZHODNUTI.Equals(value) = False) Then

                Me._DROZHODNUTI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="NVarChar(40)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Uses DATUMDO instead of DATUMOD and declares CJEDNACI as non-Unicode VarChar(50); it is the only
''' SpStatExplain class with either difference.
''' </summary>
Public Class SpStatExplainUBYTEKResult
    Private _PRAJM As String

    Private _DATUMDO As System.Nullable(Of Date)

    Private _CJEDNACI As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM

        End Get
        Set(value As String)
            If (String.Equals(Me._PRAJM, value) = False) Then

                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUMDO", DbType:="DateTime")>
    Public Property DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._DATUMDO

        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._DATUMDO.Equals(value) = False) Then

                Me._DATUMDO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(50) here against NVarChar(40) in the sibling classes; code that merges rows from
    ''' both should not assume one maximum length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(50)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI

        End Get
        Set(value As String)
            If (String.Equals(Me._CJEDNACI, value) = False) Then

                Me._CJEDNACI = value
            End If
        End Set
    End Property

End Class


''' <summary>
''' Holds a row of three texts and three Money amounts. Every column is mapped through a lowercase
''' Name while the properties begin with a capital.
''' </summary>
Public Class SpStatistikaUkonuPoOkrsichAKlientechResult
    Private _Nazev As String

    Private _Jednotka As String

    Private _Prajm As String

    Private _Pocet As System.Nullable(Of Decimal)

    Private _Cenaukonu As System.Nullable(Of Decimal)

    Private _Celkem As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NAZEV width here is VarChar(150), distinct again from the NAZEV widths of the SpStatExplain
    ''' classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="VarChar(150)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(value As String)
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="jednotka", Storage:="_Jednotka", DbType:="NVarChar(10)")>
    Public Property Jednotka() As String
        Get
            Return Me._Jednotka
        End Get
        Set(value As String)
            If (String.Equals(Me._Jednotka, value) = False) Then
                Me._Jednotka = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set(value As String)
            If (String.Equals(Me._Prajm, value) = False) Then
                Me._Prajm = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Pocet is Money, so fractional quantities are kept as Decimal; because Decimal equality
    ''' ignores trailing zeros, assigning 3.00 over 3 is skipped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocet", Storage:="_Pocet", DbType:="Money")>
    Public Property Pocet() As System.Nullable(Of Decimal)
        Get
            Return Me._Pocet
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._Pocet.Equals(value) = False) Then
                Me._Pocet = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cenaukonu", Storage:="_Cenaukonu", DbType:="Money")>
    Public Property Cenaukonu() As System.Nullable(Of Decimal)
        Get
            Return Me._Cenaukonu
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me._Cenaukonu.Equals(value) = False) Then
                Me._Cenaukonu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Celkem is copied from its own column; the class does not derive it from Pocet or Cenaukonu.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkem", Storage:="_Celkem", DbType:="Money")>
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' A NULL total stays Nothing here; summing rows needs an explicit rule for empty
            ' values, such as GetValueOrDefault.
            If (Me._Celkem.Equals(value) = False) Then
                Me._Celkem = value
            End If
        End Set
    End Property

End Class
