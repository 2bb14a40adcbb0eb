' Defines three row shapes that LINQ to SQL fills from stored-procedure result sets. Each class
' pairs a private backing field with a public property, and the property's ColumnAttribute names
' that field as Storage and gives the SQL Server column type. To read a row, LINQ to SQL creates
' an instance through the parameterless constructor and writes column values straight into the
' named fields, so the property setters run only when application code assigns a value. Each
' setter compares the incoming value with the stored one, writes only when they differ, and raises
' no change events. SpPS9BeginObedResult and SpPS9BeginObedVResult declare the same columns with
' the same types; SpPS9BeginObedNEWResult adds six columns and widens three string columns.
Imports System
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Data.Linq.Mapping

'######## PS9
Partial Public Class SpPS9BeginObedResult
    ''' <summary>
    ''' Each backing field is written directly by LINQ to SQL through the Storage string on its
    ''' property. Renaming a field without changing that string breaks the mapping for that column
    ''' when the query runs, not when the code compiles. Nullable(Of T) fields hold a database NULL
    ''' as Nothing rather than as zero.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Integer)

    ''' <summary>
    ''' Declared Nullable like the other Int columns, so code reading ID must test HasValue before
    ''' using Value, or Value throws InvalidOperationException on a NULL row.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' String fields keep a NULL column as Nothing; this class never turns it into an empty string,
    ''' so callers must handle both Nothing and "" where either can occur.
    ''' </summary>
    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As System.Nullable(Of Integer)

    Private _OBEDY As System.Nullable(Of Integer)

    Private _MAPLATIT As System.Nullable(Of Integer)

    Private _BUDEPLATIT As System.Nullable(Of Integer)

    ''' <summary>
    ''' Decimal because the column is declared Money. POCET, CENA and Zaplaceno all use this type,
    ''' which holds the four decimal places of a SQL money value exactly, with no binary rounding.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _CENA As System.Nullable(Of Decimal)

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _SLOZENKA As System.Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    ''' <summary>
    ''' Byte matches the TinyInt column type, so this field can hold only 0 to 255, or Nothing for
    ''' NULL.
    ''' </summary>
    Private _OKRSEK As System.Nullable(Of Byte)

    Private _OKRSEKID As System.Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    Private _IDTRASY As System.Nullable(Of Integer)

    Private _NAZEVTRASY As String

    ''' <summary>
    ''' The mixed-case field name differs from the lower-case result column; the property's
    ''' ColumnAttribute bridges the two through its Name argument.
    ''' </summary>
    Private _Zaplaceno As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per result row.
    ''' This one does nothing beyond calling the Object constructor, so every field starts as
    ''' Nothing until materialization fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Storage points LINQ to SQL at _DVOJICE, so loading a row bypasses the setter below. DbType
    ''' Int maps to Integer, wrapped in Nullable so a NULL column can be represented.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")>
    Public Property DVOJICE() As System.Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against a number as
            ' unequal. With Nothing stored, assigning Nothing skips the write; with 3 stored,
            ' assigning Nothing stores Nothing; assigning 3 again leaves the field untouched.
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Same compare-then-store rule as DVOJICE. Because no event is raised and no flag is
            ' set, code that changes ID has no way to learn afterwards whether the value was
            ' altered.
            If (Me._ID.Equals(value) = False) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) records the column width for the mapping only. The setter checks no length, so
    ''' a longer string assigned in code is kept in full.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' The shared String.Equals overload compares ordinally, case-sensitively and without
            ' error on Nothing. "Ab" against "ab" counts as a change, Nothing against Nothing does
            ' not, and Nothing against "" does, so the two stay distinct.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            ' The comparison only avoids a redundant store. The field ends up holding the new
            ' value either way, so removing the check would not change what the getter returns.
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PSC is typed String and declared NVarChar(5), so a value such as "01234" keeps its leading
    ''' zero, which a numeric column would drop; five characters is the declared width, not a
    ''' checked one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar is a non-Unicode SQL type, but the property is an ordinary .NET String, so
    ''' characters outside the column's code page can be assigned here even though the column could
    ''' not store them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")>
    Public Property NEOBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set
            ' Integer columns such as this one allow negative values and zero; nothing in the
            ' setter limits the range beyond what Integer itself permits.
            If (Me._NEOBEDY.Equals(value) = False) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")>
    Public Property OBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set
            If (Me._OBEDY.Equals(value) = False) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")>
    Public Property MAPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set
            If (Me._MAPLATIT.Equals(value) = False) Then
                Me._MAPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")>
    Public Property BUDEPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set
            If (Me._BUDEPLATIT.Equals(value) = False) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps to Decimal, so a fractional value such as 2.5 comes through exactly, even though
    ''' the neighbouring count-style columns are plain Int.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            ' Decimal equality compares numeric value, not scale. With 1.50 stored, assigning 1.5
            ' counts as equal, so the field keeps 1.50 and its two-digit scale, which shows up
            ' when the value is formatted with ToString.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(15) here and in SpPS9BeginObedVResult, but NVarChar(50) in
    ''' SpPS9BeginObedNEWResult, so strings taken from that class may exceed this width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(20); SpPS9BeginObedNEWResult declares the same column as NVarChar(50).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another Money column read as Decimal. Arithmetic with POCET or Zaplaceno needs a NULL check
    ''' first, because any Nullable operand that is Nothing makes the whole result Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Plain nullable Integer column; the class attaches no lookup or validation to it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Typed Integer rather than Boolean, so any Int value from the procedure passes through
    ''' unchanged, not just 0 and 1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set
            If (Me._SLOZENKA.Equals(value) = False) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(25). It is compared like every other string field, so a change in letter
    ''' case alone counts as a new value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(13) and held as text, so any characters the procedure returns are kept
    ''' exactly as sent, with no parsing or reformatting in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A one-character column kept as String rather than Char, so NULL maps to Nothing and an empty
    ''' string remains a separate possible value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte. Converting an Integer outside 0 to 255 with CByte throws
    ''' OverflowException before this setter is reached, so callers must range-check wider values
    ''' first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")>
    Public Property OKRSEK() As System.Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A separate Int column from the Byte-typed OKRSEK. The two are mapped independently, and
    ''' nothing in this class keeps them consistent with each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")>
    Public Property OKRSEKID() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set
            If (Me._OKRSEKID.Equals(value) = False) Then
                Me._OKRSEKID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(25); like the other text columns it is filled by the procedure and never
    ''' derived from OKRSEK or OKRSEKID here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Int column whose value is stored independently of NAZEVTRASY; changing one does not
    ''' update the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>
    Public Property IDTRASY() As System.Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set
            If (Me._IDTRASY.Equals(value) = False) Then
                Me._IDTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(34) in all three classes, unlike PRAJM, JMENO and PRIJMENI, whose widths
    ''' differ between them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")>
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name ties this property to the result column zaplaceno, while the property and field use
    ''' different capitalization. Without Name, the mapping would use the property name Zaplaceno as
    ''' the column name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")>
    Public Property Zaplaceno() As System.Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set
            ' The same Decimal rule applies: with 100.00 stored, assigning 100 is equal and
            ' skipped, so the stored scale is kept.
            If (Me._Zaplaceno.Equals(value) = False) Then
                Me._Zaplaceno = value
            End If
        End Set
    End Property

End Class


Partial Public Class SpPS9BeginObedNEWResult
    ''' <summary>
    ''' Follows the pattern of SpPS9BeginObedResult: each column has one field and one property with
    ''' the same compare-then-store setter. It has six extra columns, and PRAJM, JMENO and PRIJMENI
    ''' are declared wider.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Integer)

    ''' <summary>
    ''' A one-character VarChar column, held as String so NULL stays Nothing.
    ''' </summary>
    Private _ENTITA As String

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As System.Nullable(Of Integer)

    Private _OBEDY As System.Nullable(Of Integer)

    Private _MAPLATIT As System.Nullable(Of Integer)

    Private _BUDEPLATIT As System.Nullable(Of Integer)

    Private _POCET As System.Nullable(Of Decimal)

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _CENA As System.Nullable(Of Decimal)

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _SLOZENKA As System.Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    Private _OKRSEK As System.Nullable(Of Byte)

    Private _OKRSEKID As System.Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    ''' <summary>
    ''' Extra Int column not present in the other two classes; it stays Nothing if the result set
    ''' does not supply it.
    ''' </summary>
    Private _OKRSEK_BARVA As System.Nullable(Of Integer)

    Private _IDTRASY As System.Nullable(Of Integer)

    Private _NAZEVTRASY As String

    ''' <summary>
    ''' Like OKRSEK_BARVA, this extra Int column exists only in this class and is loaded directly
    ''' into this field.
    ''' </summary>
    Private _TRASA_BARVA As System.Nullable(Of Integer)

    Private _Zaplaceno As System.Nullable(Of Decimal)

    Private _POZNAMKA As String

    ''' <summary>
    ''' Loaded from its own result column rather than built from _ENTITA and _ID in this class.
    ''' </summary>
    Private _ENTITA_A_ID As String

    Private _STRAVNIK As String

    ''' <summary>
    ''' Parameterless constructor required for LINQ to SQL materialization; every field starts as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")>
    Public Property DVOJICE() As System.Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(1): a single non-Unicode character per row, compared ordinally like the other string
    ''' columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA", DbType:="VarChar(1)")>
    Public Property ENTITA() As String
        Get
            Return Me._ENTITA
        End Get
        Set
            ' Nothing and "" are different here too, so a row with an empty ENTITA and one with
            ' NULL ENTITA compare as distinct values.
            If (String.Equals(Me._ENTITA, value) = False) Then
                Me._ENTITA = value
            End If
        End Set
    End Property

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
    ''' Width 101 here against 36 in the other two classes. Code that copies PRAJM from this class
    ''' into one of them can carry a string longer than their declared width, and their setters keep
    ''' it whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(101)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' Ordinal comparison means a PRAJM differing only by a trailing space, for example "A
            ' " against "A", is treated as a change and stored.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")>
    Public Property NEOBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set
            If (Me._NEOBEDY.Equals(value) = False) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")>
    Public Property OBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set
            If (Me._OBEDY.Equals(value) = False) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")>
    Public Property MAPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set
            If (Me._MAPLATIT.Equals(value) = False) Then
                Me._MAPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")>
    Public Property BUDEPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set
            If (Me._BUDEPLATIT.Equals(value) = False) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) here versus NVarChar(15) in the other two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(50)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) here versus NVarChar(20) in the other two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(50)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set
            If (Me._SLOZENKA.Equals(value) = False) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Byte-typed as in the other classes, with the same 0 to 255 range and Nothing for NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")>
    Public Property OKRSEK() As System.Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")>
    Public Property OKRSEKID() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set
            If (Me._OKRSEKID.Equals(value) = False) Then
                Me._OKRSEKID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as a plain nullable Integer; this class applies no conversion to the value it receives.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK_BARVA", DbType:="Int")>
    Public Property OKRSEK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEK_BARVA
        End Get
        Set
            ' Same Nullable rule: stored Nothing and incoming Nothing are equal, so the write is
            ' skipped.
            If (Me._OKRSEK_BARVA.Equals(value) = False) Then
                Me._OKRSEK_BARVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>
    Public Property IDTRASY() As System.Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set
            If (Me._IDTRASY.Equals(value) = False) Then
                Me._IDTRASY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")>
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another extra Int column, mapped and compared the same way as OKRSEK_BARVA.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TRASA_BARVA", DbType:="Int")>
    Public Property TRASA_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._TRASA_BARVA
        End Get
        Set
            If (Me._TRASA_BARVA.Equals(value) = False) Then
                Me._TRASA_BARVA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' As in the other two classes, Name maps the mixed-case property to the lower-case column
    ''' zaplaceno.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")>
    Public Property Zaplaceno() As System.Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set
            If (Me._Zaplaceno.Equals(value) = False) Then
                Me._Zaplaceno = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(10), non-Unicode in the database but an ordinary String here, with no length check
    ''' in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="VarChar(10)")>
    Public Property POZNAMKA() As String
        Get
            Return Me._POZNAMKA
        End Get
        Set
            If (String.Equals(Me._POZNAMKA, value) = False) Then
                Me._POZNAMKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Not computed from ENTITA and ID. It is read from its own column, so the three values can
    ''' disagree if the procedure returns them that way, and changing ENTITA or ID does not update
    ''' this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITA_A_ID", DbType:="VarChar(31)")>
    Public Property ENTITA_A_ID() As String
        Get
            Return Me._ENTITA_A_ID
        End Get
        Set
            If (String.Equals(Me._ENTITA_A_ID, value) = False) Then
                Me._ENTITA_A_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(9) text column present only in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="VarChar(9)")>
    Public Property STRAVNIK() As String
        Get
            Return Me._STRAVNIK
        End Get
        Set
            ' The compare-then-store pattern ends here for this class; no property in it notifies
            ' listeners or records that a change took place.
            If (String.Equals(Me._STRAVNIK, value) = False) Then
                Me._STRAVNIK = value
            End If
        End Set
    End Property

End Class


Partial Public Class SpPS9BeginObedVResult
    ''' <summary>
    ''' The column set and DbTypes match SpPS9BeginObedResult one for one, but the two are separate
    ''' types. A row of one cannot be assigned to a variable of the other without copying each
    ''' property.
    ''' </summary>
    Private _DVOJICE As System.Nullable(Of Integer)

    Private _ID As System.Nullable(Of Integer)

    Private _PRAJM As String

    Private _TITUL As String

    Private _OSCIS As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _PSC As String

    Private _MESTO As String

    Private _MESICROK As String

    Private _NEOBEDY As System.Nullable(Of Integer)

    Private _OBEDY As System.Nullable(Of Integer)

    Private _MAPLATIT As System.Nullable(Of Integer)

    Private _BUDEPLATIT As System.Nullable(Of Integer)

    Private _POCET As System.Nullable(Of Decimal)

    Private _JMENO As String

    Private _PRIJMENI As String

    Private _CENA As System.Nullable(Of Decimal)

    Private _PRACOVNIK As System.Nullable(Of Integer)

    Private _SLOZENKA As System.Nullable(Of Integer)

    Private _ZPUSOBUHRADY As String

    Private _RODNE As String

    Private _CJEDNACI As String

    Private _OKRSEK As System.Nullable(Of Byte)

    Private _OKRSEKID As System.Nullable(Of Integer)

    Private _NAZEVOKRSKU As String

    Private _IDTRASY As System.Nullable(Of Integer)

    Private _NAZEVTRASY As String

    Private _Zaplaceno As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Parameterless constructor used by LINQ to SQL to create each row; every field starts as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJICE", DbType:="Int")>
    Public Property DVOJICE() As System.Nullable(Of Integer)
        Get
            Return Me._DVOJICE
        End Get
        Set
            If (Me._DVOJICE.Equals(value) = False) Then
                Me._DVOJICE = value
            End If
        End Set
    End Property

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
    ''' NVarChar(36), matching SpPS9BeginObedResult rather than the wider 101 in
    ''' SpPS9BeginObedNEWResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TITUL", DbType:="NVarChar(10)")>
    Public Property TITUL() As String
        Get
            Return Me._TITUL
        End Get
        Set
            If (String.Equals(Me._TITUL, value) = False) Then
                Me._TITUL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OSCIS", DbType:="Int")>
    Public Property OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._OSCIS
        End Get
        Set
            If (Me._OSCIS.Equals(value) = False) Then
                Me._OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="NVarChar(40)")>
    Public Property ULICE() As String
        Get
            Return Me._ULICE
        End Get
        Set
            If (String.Equals(Me._ULICE, value) = False) Then
                Me._ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSC", DbType:="NVarChar(5)")>
    Public Property PSC() As String
        Get
            Return Me._PSC
        End Get
        Set
            If (String.Equals(Me._PSC, value) = False) Then
                Me._PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="NVarChar(50)")>
    Public Property MESTO() As String
        Get
            Return Me._MESTO
        End Get
        Set
            If (String.Equals(Me._MESTO, value) = False) Then
                Me._MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(4) held as String; the value is stored exactly as returned, with no parsing into
    ''' numbers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESICROK", DbType:="VarChar(4)")>
    Public Property MESICROK() As String
        Get
            Return Me._MESICROK
        End Get
        Set
            If (String.Equals(Me._MESICROK, value) = False) Then
                Me._MESICROK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEOBEDY", DbType:="Int")>
    Public Property NEOBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._NEOBEDY
        End Get
        Set
            If (Me._NEOBEDY.Equals(value) = False) Then
                Me._NEOBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBEDY", DbType:="Int")>
    Public Property OBEDY() As System.Nullable(Of Integer)
        Get
            Return Me._OBEDY
        End Get
        Set
            If (Me._OBEDY.Equals(value) = False) Then
                Me._OBEDY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAPLATIT", DbType:="Int")>
    Public Property MAPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._MAPLATIT
        End Get
        Set
            If (Me._MAPLATIT.Equals(value) = False) Then
                Me._MAPLATIT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUDEPLATIT", DbType:="Int")>
    Public Property BUDEPLATIT() As System.Nullable(Of Integer)
        Get
            Return Me._BUDEPLATIT
        End Get
        Set
            If (Me._BUDEPLATIT.Equals(value) = False) Then
                Me._BUDEPLATIT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money mapped to Decimal, as in the other classes, so values match exactly when copied
    ''' between them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_JMENO", DbType:="NVarChar(15)")>
    Public Property JMENO() As String
        Get
            Return Me._JMENO
        End Get
        Set
            If (String.Equals(Me._JMENO, value) = False) Then
                Me._JMENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIJMENI", DbType:="NVarChar(20)")>
    Public Property PRIJMENI() As String
        Get
            Return Me._PRIJMENI
        End Get
        Set
            If (String.Equals(Me._PRIJMENI, value) = False) Then
                Me._PRIJMENI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Decimal value comparison: with 10.0 stored, assigning 10 is equal and the write is
    ''' skipped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CENA", DbType:="Money")>
    Public Property CENA() As System.Nullable(Of Decimal)
        Get
            Return Me._CENA
        End Get
        Set
            If (Me._CENA.Equals(value) = False) Then
                Me._CENA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK", DbType:="Int")>
    Public Property PRACOVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK
        End Get
        Set
            If (Me._PRACOVNIK.Equals(value) = False) Then
                Me._PRACOVNIK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SLOZENKA", DbType:="Int")>
    Public Property SLOZENKA() As System.Nullable(Of Integer)
        Get
            Return Me._SLOZENKA
        End Get
        Set
            If (Me._SLOZENKA.Equals(value) = False) Then
                Me._SLOZENKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZPUSOBUHRADY", DbType:="NVarChar(25)")>
    Public Property ZPUSOBUHRADY() As String
        Get
            Return Me._ZPUSOBUHRADY
        End Get
        Set
            If (String.Equals(Me._ZPUSOBUHRADY, value) = False) Then
                Me._ZPUSOBUHRADY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RODNE", DbType:="NVarChar(13)")>
    Public Property RODNE() As String
        Get
            Return Me._RODNE
        End Get
        Set
            If (String.Equals(Me._RODNE, value) = False) Then
                Me._RODNE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CJEDNACI", DbType:="VarChar(1)")>
    Public Property CJEDNACI() As String
        Get
            Return Me._CJEDNACI
        End Get
        Set
            If (String.Equals(Me._CJEDNACI, value) = False) Then
                Me._CJEDNACI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt mapped to Byte: Nothing for NULL, otherwise 0 to 255.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEK", DbType:="TinyInt")>
    Public Property OKRSEK() As System.Nullable(Of Byte)
        Get
            Return Me._OKRSEK
        End Get
        Set
            If (Me._OKRSEK.Equals(value) = False) Then
                Me._OKRSEK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OKRSEKID", DbType:="Int")>
    Public Property OKRSEKID() As System.Nullable(Of Integer)
        Get
            Return Me._OKRSEKID
        End Get
        Set
            If (Me._OKRSEKID.Equals(value) = False) Then
                Me._OKRSEKID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVOKRSKU", DbType:="NVarChar(25)")>
    Public Property NAZEVOKRSKU() As String
        Get
            Return Me._NAZEVOKRSKU
        End Get
        Set
            If (String.Equals(Me._NAZEVOKRSKU, value) = False) Then
                Me._NAZEVOKRSKU = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDTRASY", DbType:="Int")>
    Public Property IDTRASY() As System.Nullable(Of Integer)
        Get
            Return Me._IDTRASY
        End Get
        Set
            If (Me._IDTRASY.Equals(value) = False) Then
                Me._IDTRASY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEVTRASY", DbType:="NVarChar(34)")>
    Public Property NAZEVTRASY() As String
        Get
            Return Me._NAZEVTRASY
        End Get
        Set
            If (String.Equals(Me._NAZEVTRASY, value) = False) Then
                Me._NAZEVTRASY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps this property to the column zaplaceno, as in the other two classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zaplaceno", Storage:="_Zaplaceno", DbType:="Money")>
    Public Property Zaplaceno() As System.Nullable(Of Decimal)
        Get
            Return Me._Zaplaceno
        End Get
        Set
            ' As everywhere in this document, the setter writes only when the value differs and
            ' raises no event.
            If (Me._Zaplaceno.Equals(value) = False) Then
                Me._Zaplaceno = value
            End If
        End Set
    End Property

End Class
