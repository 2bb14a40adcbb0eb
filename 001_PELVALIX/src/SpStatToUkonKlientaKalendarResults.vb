' Maps rows of query results onto plain .NET objects through LINQ to SQL column attributes, with
' one class per result shape. Each class keeps one private field per column and exposes it through
' a property whose ColumnAttribute names that field as Storage. When LINQ to SQL reads a row, it
' writes straight into the fields, and code then reads them back through the properties. Nothing
' is shared between classes or instances, and no call order is needed: each object starts empty
' from its parameterless constructor and is then filled column by column. Option Strict On makes
' every assignment in these classes type-checked at compile time.
Option Strict On

Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one row made of a text column and six nullable integer columns. Every attribute in this
''' class passes a Name argument, which ties each property to a lowercase column name (nazev,
''' pocstav and so on). The result set therefore has to supply columns under those names for the
''' mapping to find them.
''' </summary>
Public Class SpStatPoctyKlientuResult

    ''' <summary>
    ''' Backing field for Nazev. LINQ to SQL writes the column value here directly because the
    ''' attribute on Nazev names this field as Storage, so renaming the field without also changing
    ''' that string breaks the mapping.
    ''' </summary>
    Private _Nazev As String

    ''' <summary>
    ''' Nullable because the column may come back as NULL. A NULL stays a Nullable without a value
    ''' rather than turning into zero, which keeps "no value" apart from a real count of 0.
    ''' </summary>
    Private _Pocstav As System.Nullable(Of Integer)

    Private _Narust As System.Nullable(Of Integer)

    Private _Ubytek As System.Nullable(Of Integer)

    Private _Celkstav As System.Nullable(Of Integer)

    Private _Kekonci As System.Nullable(Of Integer)

    Private _Rozhodnuti As System.Nullable(Of Integer)

    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create an empty instance before it
    ''' fills the fields. Giving the class only constructors that take arguments would leave the
    ''' mapper nothing to create rows with.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The Name argument maps column nazev while the property keeps its own spelling. DbType
    ''' records the declared SQL type NVarChar(25), but the property enforces no length, so a
    ''' 30-character string assigned from code is kept whole.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(25)")>
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal and does not throw on
            ' Nothing, so Nothing over Nothing, or "abc" over "abc", skips the write. The
            ' comparison is ordinal and case-sensitive, so "Abc" over "abc" does assign.
            If (String.Equals(Me._Nazev, value) = False) Then
                Me._Nazev = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column pocstav, declared Int, onto a nullable Integer. A SQL int fits Integer exactly,
    ''' so no value is narrowed when the row is read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pocstav", Storage:="_Pocstav", DbType:="Int")>
    Public Property Pocstav() As System.Nullable(Of Integer)
        Get
            Return Me._Pocstav
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals compares both the has-value state and the value. With _Pocstav
            ' holding 5, assigning 5 returns True and skips the write, while assigning Nothing
            ' returns False and clears the field. With _Pocstav empty, assigning Nothing returns
            ' True and nothing changes.
            If (Me._Pocstav.Equals(value) = False) Then
                Me._Pocstav = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column narust with the same Storage pattern as Pocstav. A NULL from the database
    ''' arrives as an empty Nullable, and the setter writes only when the new value differs from the
    ''' stored one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="narust", Storage:="_Narust", DbType:="Int")>
    Public Property Narust() As System.Nullable(Of Integer)
        Get
            Return Me._Narust
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Narust.Equals(value) = False) Then
                Me._Narust = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column ubytek. As with every Int column in this class, the getter returns the field
    ''' unchanged, so callers must test HasValue before reading Value, or a NULL row raises
    ''' InvalidOperationException.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ubytek", Storage:="_Ubytek", DbType:="Int")>
    Public Property Ubytek() As System.Nullable(Of Integer)
        Get
            Return Me._Ubytek
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Ubytek.Equals(value) = False) Then
                Me._Ubytek = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column celkstav is carried exactly as read. The class does not derive it from pocstav,
    ''' narust or ubytek, so any arithmetic relation between these values holds only if the query
    ''' itself produces it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="celkstav", Storage:="_Celkstav", DbType:="Int")>
    Public Property Celkstav() As System.Nullable(Of Integer)
        Get
            Return Me._Celkstav
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Celkstav.Equals(value) = False) Then
                Me._Celkstav = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column kekonci. Changing the Name string changes which result column feeds this
    ''' property, and changing the Storage string changes which field receives it. The two must stay
    ''' consistent with the field declared above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="kekonci", Storage:="_Kekonci", DbType:="Int")>
    Public Property Kekonci() As System.Nullable(Of Integer)
        Get
            Return Me._Kekonci
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Kekonci.Equals(value) = False) Then
                Me._Kekonci = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last of the seven mapped columns in this class, rozhodnuti. Like the others, it is held as a
    ''' nullable Integer and is written only by the mapper or by this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="rozhodnuti", Storage:="_Rozhodnuti", DbType:="Int")>
    Public Property Rozhodnuti() As System.Nullable(Of Integer)
        Get
            Return Me._Rozhodnuti
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Only a real change is stored. For example, setting 3 over 3 leaves the field
            ' untouched, and setting 3 over an empty value stores 3.
            If (Me._Rozhodnuti.Equals(value) = False) Then
                Me._Rozhodnuti = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with two text columns. No attribute here gives a Name, so LINQ to SQL matches
''' result columns by the member names TableName and ExportSQL, and renaming either property also
''' renames the column it expects.
''' </summary>
Public Class SpTabulkyKExportuResult

    ''' <summary>
    ''' Backing field that the Storage argument on TableName points to. The mapper fills it
    ''' directly, without going through the setter below.
    ''' </summary>
    Private _TableName As String

    Private _ExportSQL As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NVarChar(128) is only the declared width. The property accepts a longer string set from code
    ''' without truncating it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TableName", DbType:="NVarChar(128)")>
    Public Property TableName() As String
        Get
            Return Me._TableName
        End Get
        Set(ByVal value As String)
            ' Skips the assignment when the incoming text equals the current one under ordinal
            ' comparison, including when both are Nothing.
            If (String.Equals(Me._TableName, value) = False) Then
                Me._TableName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ExportSQL is held as plain text exactly as the query returns it. This class neither checks
    ''' nor runs that text. Its declared width is NVarChar(142).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExportSQL", DbType:="NVarChar(142)")>
    Public Property ExportSQL() As String
        Get
            Return Me._ExportSQL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ExportSQL, value) = False) Then
                Me._ExportSQL = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with three nullable integer columns and two text columns. These are again matched
''' by member name, since no attribute gives a Name, so the upper-case property names have to match
''' the result column names.
''' </summary>
Public Class SpTestSobestacnostiHodnoceniResult

    ''' <summary>
    ''' Backing field named in the Storage argument of CINNOST_ID. The mapper writes here directly,
    ''' so the setter's comparison plays no part when rows are read.
    ''' </summary>
    Private _CINNOST_ID As System.Nullable(Of Integer)

    Private _HODNOCENI_ID As System.Nullable(Of Integer)

    Private _PORADI As System.Nullable(Of Integer)

    Private _TEXT As String

    Private _TYP As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' A NULL in this column leaves CINNOST_ID without a value, which is distinct from an id of 0.
    ''' Callers that join or look up by it have to treat the empty case separately.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CINNOST_ID", DbType:="Int")>
    Public Property CINNOST_ID() As System.Nullable(Of Integer)
        Get
            Return Me._CINNOST_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Setting the same id twice writes once. Setting Nothing over a stored id clears it,
            ' because an empty Nullable and a valued one are not Equal.
            If (Me._CINNOST_ID.Equals(value) = False) Then
                Me._CINNOST_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' HODNOCENI_ID follows the same nullable Int mapping as CINNOST_ID. The class ties the two
    ''' values together in no way beyond holding them in the same row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HODNOCENI_ID", DbType:="Int")>
    Public Property HODNOCENI_ID() As System.Nullable(Of Integer)
        Get
            Return Me._HODNOCENI_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._HODNOCENI_ID.Equals(value) = False) Then
                Me._HODNOCENI_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PORADI is carried as a number only. This class does not sort anything by it, so any ordering
    ''' by PORADI must come from the query or from the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PORADI.Equals(value) = False) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TEXT is VarChar(100), a non-Unicode column on the database side. Once read, it is an
    ''' ordinary .NET String, and the setter compares it ordinally.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEXT", DbType:="VarChar(100)")>
    Public Property TEXT() As String
        Get
            Return Me._TEXT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TEXT, value) = False) Then
                Me._TEXT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TYP is declared VarChar(4). The property neither trims nor pads, so any trailing spaces the
    ''' query returns stay in the string and take part in the setter's ordinal comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(4)")>
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYP, value) = False) Then
                Me._TYP = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with eleven text columns and one nullable integer, all matched by member name.
''' SpTrasaDenResult, SpTrasaDenKodyResult and SpTrasaVikendResult declare the same twelve
''' properties. This class differs from them only in PRAJM's declared width of 41 instead of 36, and
''' it lacks BARCODE, which only SpTrasaDenKodyResult has.
''' </summary>
Public Class SpTrasaResult

    ''' <summary>
    ''' Backing field for PRAJM. As with every field in this class, LINQ to SQL writes it directly
    ''' through the Storage argument and bypasses the setter's comparison.
    ''' </summary>
    Private _PRAJM As String

    Private _ULICEX As String

    Private _MESTOX As String

    Private _PSCX As String

    Private _DVOJAK As String

    Private _DIA As String

    Private _KEY As String

    ''' <summary>
    ''' The only non-string field of the class. A NULL PORADI is kept as an empty Nullable rather
    ''' than 0.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    Private _ZADVERMI As String

    Private _PATRO As String

    Private _POZNAMKA As String

    Private _TYPOBEDA As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Declared NVarChar(41) here but NVarChar(36) in the other three classes with the same
    ''' columns. The property type is String in all of them, so the declared width does not limit
    ''' what any of these properties can hold.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(41)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICEX", DbType:="NVarChar(40)")>
    Public Property ULICEX() As String
        Get
            Return Me._ULICEX
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison, so a change only in letter case still counts as different and is
            ' written.
            If (String.Equals(Me._ULICEX, value) = False) Then
                Me._ULICEX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOX", DbType:="NVarChar(50)")>
    Public Property MESTOX() As String
        Get
            Return Me._MESTOX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTOX, value) = False) Then
                Me._MESTOX = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PSCX is held as a String, not a number, so any leading zeros the column returns are kept as
    ''' they are.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCX", DbType:="NVarChar(5)")>
    Public Property PSCX() As String
        Get
            Return Me._PSCX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSCX, value) = False) Then
                Me._PSCX = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DVOJAK, DIA and KEY are each declared VarChar(1). The properties still accept a string of
    ''' any length, and Nothing when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJAK", DbType:="VarChar(1)")>
    Public Property DVOJAK() As String
        Get
            Return Me._DVOJAK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DVOJAK, value) = False) Then
                Me._DVOJAK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIA", DbType:="VarChar(1)")>
    Public Property DIA() As String
        Get
            Return Me._DIA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIA, value) = False) Then
                Me._DIA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEY", DbType:="VarChar(1)")>
    Public Property KEY() As String
        Get
            Return Me._KEY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KEY, value) = False) Then
                Me._KEY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PORADI is a nullable Integer. Any comparison or sorting on it by callers must handle rows
    ''' where it has no value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing over an empty field counts as equal and is skipped. 0 over an empty field
            ' counts as different and is written, so 0 and "no value" stay distinguishable.
            If (Me._PORADI.Equals(value) = False) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="VarChar(3)")>
    Public Property ZADVERMI() As String
        Get
            Return Me._ZADVERMI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZADVERMI, value) = False) Then
                Me._ZADVERMI = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PATRO is NVarChar(3) while ZADVERMI is VarChar(3). Both become .NET strings, so the Unicode
    ''' difference matters only on the database side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)")>
    Public Property PATRO() As String
        Get
            Return Me._PATRO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me._PATRO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' POZNAMKA allows up to 100 characters by declaration. Whatever text the column returns,
    ''' including Nothing for NULL, is stored unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(100)")>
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

    ''' <summary>
    ''' Last column of the class, TYPOBEDA, declared VarChar(50). Its mapping rests on the member
    ''' name TYPOBEDA and the Storage string _TYPOBEDA matching the field above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPOBEDA", DbType:="VarChar(50)")>
    Public Property TYPOBEDA() As String
        Get
            Return Me._TYPOBEDA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYPOBEDA, value) = False) Then
                Me._TYPOBEDA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same twelve properties, storage fields and column types as SpTrasaResult, except that PRAJM is
''' declared NVarChar(36). The classes share no base type, so code written for SpTrasaResult rows
''' cannot accept instances of this class without copying each property across.
''' </summary>
Public Class SpTrasaDenResult

    ''' <summary>
    ''' Filled directly by LINQ to SQL through the Storage argument on PRAJM. The setter below runs
    ''' only when code assigns the property.
    ''' </summary>
    Private _PRAJM As String

    Private _ULICEX As String

    Private _MESTOX As String

    Private _PSCX As String

    Private _DVOJAK As String

    Private _DIA As String

    Private _KEY As String

    ''' <summary>
    ''' Nullable so that a NULL PORADI is kept apart from position 0.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    Private _ZADVERMI As String

    Private _PATRO As String

    Private _POZNAMKA As String

    Private _TYPOBEDA As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NVarChar(36) here against 41 in SpTrasaResult. The difference lives only in this DbType text
    ''' and has no effect on the String the property holds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set(ByVal value As String)
            ' Writes only when the text differs ordinally from the current value. Two Nothing
            ' values are treated as equal.
            If (String.Equals(Me._PRAJM, value) = False) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICEX", DbType:="NVarChar(40)")>
    Public Property ULICEX() As String
        Get
            Return Me._ULICEX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICEX, value) = False) Then
                Me._ULICEX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOX", DbType:="NVarChar(50)")>
    Public Property MESTOX() As String
        Get
            Return Me._MESTOX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTOX, value) = False) Then
                Me._MESTOX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCX", DbType:="NVarChar(5)")>
    Public Property PSCX() As String
        Get
            Return Me._PSCX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSCX, value) = False) Then
                Me._PSCX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJAK", DbType:="VarChar(1)")>
    Public Property DVOJAK() As String
        Get
            Return Me._DVOJAK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DVOJAK, value) = False) Then
                Me._DVOJAK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIA", DbType:="VarChar(1)")>
    Public Property DIA() As String
        Get
            Return Me._DIA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIA, value) = False) Then
                Me._DIA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEY", DbType:="VarChar(1)")>
    Public Property KEY() As String
        Get
            Return Me._KEY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KEY, value) = False) Then
                Me._KEY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps PORADI by member name. Rows whose column is NULL come back with HasValue False, so
    ''' callers must check it before reading Value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Same Nullable equality as elsewhere: 7 over 7 is skipped, and Nothing over 7 clears
            ' the field.
            If (Me._PORADI.Equals(value) = False) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="VarChar(3)")>
    Public Property ZADVERMI() As String
        Get
            Return Me._ZADVERMI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZADVERMI, value) = False) Then
                Me._ZADVERMI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)")>
    Public Property PATRO() As String
        Get
            Return Me._PATRO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me._PATRO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Free text column of up to 100 declared characters. Nothing here trims or validates it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(100)")>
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

    ''' <summary>
    ''' TYPOBEDA closes the column set that this class shares with SpTrasaResult and
    ''' SpTrasaVikendResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPOBEDA", DbType:="VarChar(50)")>
    Public Property TYPOBEDA() As String
        Get
            Return Me._TYPOBEDA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYPOBEDA, value) = False) Then
                Me._TYPOBEDA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds the twelve columns of SpTrasaDenResult plus BARCODE, declared again in an unrelated class
''' rather than inherited. Any change to a shared column therefore has to be made in each of these
''' classes separately.
''' </summary>
Public Class SpTrasaDenKodyResult

    Private _PRAJM As String

    Private _ULICEX As String

    Private _MESTOX As String

    Private _PSCX As String

    Private _DVOJAK As String

    Private _DIA As String

    Private _KEY As String

    Private _PORADI As System.Nullable(Of Integer)

    Private _ZADVERMI As String

    Private _PATRO As String

    Private _POZNAMKA As String

    Private _TYPOBEDA As String

    ''' <summary>
    ''' Backing field for BARCODE, the one column this class adds. Like the others, it is written
    ''' directly by the mapper through Storage.
    ''' </summary>
    Private _BARCODE As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' PRAJM here has the same NVarChar(36) declaration as in SpTrasaDenResult and
    ''' SpTrasaVikendResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICEX", DbType:="NVarChar(40)")>
    Public Property ULICEX() As String
        Get
            Return Me._ULICEX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICEX, value) = False) Then
                Me._ULICEX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOX", DbType:="NVarChar(50)")>
    Public Property MESTOX() As String
        Get
            Return Me._MESTOX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTOX, value) = False) Then
                Me._MESTOX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCX", DbType:="NVarChar(5)")>
    Public Property PSCX() As String
        Get
            Return Me._PSCX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSCX, value) = False) Then
                Me._PSCX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJAK", DbType:="VarChar(1)")>
    Public Property DVOJAK() As String
        Get
            Return Me._DVOJAK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DVOJAK, value) = False) Then
                Me._DVOJAK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIA", DbType:="VarChar(1)")>
    Public Property DIA() As String
        Get
            Return Me._DIA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIA, value) = False) Then
                Me._DIA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEY", DbType:="VarChar(1)")>
    Public Property KEY() As String
        Get
            Return Me._KEY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KEY, value) = False) Then
                Me._KEY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PORADI stays a nullable Integer here as well, so an empty value is distinct from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PORADI.Equals(value) = False) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="VarChar(3)")>
    Public Property ZADVERMI() As String
        Get
            Return Me._ZADVERMI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZADVERMI, value) = False) Then
                Me._ZADVERMI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)")>
    Public Property PATRO() As String
        Get
            Return Me._PATRO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me._PATRO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(100)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPOBEDA", DbType:="VarChar(50)")>
    Public Property TYPOBEDA() As String
        Get
            Return Me._TYPOBEDA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYPOBEDA, value) = False) Then
                Me._TYPOBEDA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' BARCODE is the widest text column in this file at NVarChar(192). It is matched by the member
    ''' name BARCODE because no Name is given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BARCODE", DbType:="NVarChar(192)")>
    Public Property BARCODE() As String
        Get
            Return Me._BARCODE
        End Get
        Set(ByVal value As String)
            ' Stores the new text only when it differs ordinally from the current one, so
            ' reassigning the same code leaves the field as it is.
            If (String.Equals(Me._BARCODE, value) = False) Then
                Me._BARCODE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Column for column identical to SpTrasaDenResult, PRAJM NVarChar(36) included. Only the type
''' differs, so rows of this class and of SpTrasaDenResult are not interchangeable without copying
''' each property.
''' </summary>
Public Class SpTrasaVikendResult

    ''' <summary>
    ''' Backing field that LINQ to SQL fills through the Storage argument on PRAJM. A renamed field
    ''' needs the matching Storage string changed with it.
    ''' </summary>
    Private _PRAJM As String

    Private _ULICEX As String

    Private _MESTOX As String

    Private _PSCX As String

    Private _DVOJAK As String

    Private _DIA As String

    Private _KEY As String

    ''' <summary>
    ''' Nullable so that a NULL in PORADI survives as "no value" instead of becoming 0.
    ''' </summary>
    Private _PORADI As System.Nullable(Of Integer)

    Private _ZADVERMI As String

    Private _PATRO As String

    Private _POZNAMKA As String

    Private _TYPOBEDA As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Matched by member name PRAJM, with its width declared as NVarChar(36).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICEX", DbType:="NVarChar(40)")>
    Public Property ULICEX() As String
        Get
            Return Me._ULICEX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ULICEX, value) = False) Then
                Me._ULICEX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTOX", DbType:="NVarChar(50)")>
    Public Property MESTOX() As String
        Get
            Return Me._MESTOX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESTOX, value) = False) Then
                Me._MESTOX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PSCX", DbType:="NVarChar(5)")>
    Public Property PSCX() As String
        Get
            Return Me._PSCX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PSCX, value) = False) Then
                Me._PSCX = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DVOJAK", DbType:="VarChar(1)")>
    Public Property DVOJAK() As String
        Get
            Return Me._DVOJAK
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DVOJAK, value) = False) Then
                Me._DVOJAK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIA", DbType:="VarChar(1)")>
    Public Property DIA() As String
        Get
            Return Me._DIA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIA, value) = False) Then
                Me._DIA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEY", DbType:="VarChar(1)")>
    Public Property KEY() As String
        Get
            Return Me._KEY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KEY, value) = False) Then
                Me._KEY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PORADI mapped by member name. Rows with a NULL value return an empty Nullable to callers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PORADI", DbType:="Int")>
    Public Property PORADI() As System.Nullable(Of Integer)
        Get
            Return Me._PORADI
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PORADI.Equals(value) = False) Then
                Me._PORADI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZADVERMI", DbType:="VarChar(3)")>
    Public Property ZADVERMI() As String
        Get
            Return Me._ZADVERMI
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZADVERMI, value) = False) Then
                Me._ZADVERMI = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATRO", DbType:="NVarChar(3)")>
    Public Property PATRO() As String
        Get
            Return Me._PATRO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PATRO, value) = False) Then
                Me._PATRO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POZNAMKA", DbType:="NVarChar(100)")>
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

    ''' <summary>
    ''' TYPOBEDA, the last of the twelve columns shared with the other route classes, is declared
    ''' VarChar(50) here too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPOBEDA", DbType:="VarChar(50)")>
    Public Property TYPOBEDA() As String
        Get
            Return Me._TYPOBEDA
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYPOBEDA, value) = False) Then
                Me._TYPOBEDA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with an integer column Ukony followed by 31 money columns whose result names are
''' the digits 1 to 31. Because such names are not valid Visual Basic identifiers, each property
''' carries a leading underscore and each field a double one, and the Name argument maps them back
''' to the digit names.
''' </summary>
Public Class SpUkonKlientaKalendarResult

    ''' <summary>
    ''' Backing field for Ukony, the only integer column. All other fields here are nullable
    ''' Decimal.
    ''' </summary>
    Private _Ukony As System.Nullable(Of Integer)

    ''' <summary>
    ''' Field for column 1. Its name is the property name _1 with one more underscore, and that is
    ''' the exact string the Storage argument must repeat.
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
    ''' The parameterless constructor lets the mapper create the object before it sets all 32
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' No Name argument, so Ukony is matched by member name, unlike the numbered columns below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Int")>
    Public Property Ukony() As System.Nullable(Of Integer)
        Get
            Return Me._Ukony
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Ukony.Equals(value) = False) Then
                Me._Ukony = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name "1" ties property _1 to the result column called 1, and Storage "__1" to the field. SQL
    ''' money maps to Decimal without loss, keeping its four decimal places, and a NULL becomes an
    ''' empty Nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Decimal Equals compares values: 1.5 over 1.50 counts as equal and is
            ' skipped, and Nothing over 1.5 clears the field.
            If (Me.__1.Equals(value) = False) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>
    Public Property _2() As System.Nullable(Of Decimal)
        Get
            Return Me.__2
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__2.Equals(value) = False) Then
                Me.__2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>
    Public Property _3() As System.Nullable(Of Decimal)
        Get
            Return Me.__3
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__3.Equals(value) = False) Then
                Me.__3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>
    Public Property _4() As System.Nullable(Of Decimal)
        Get
            Return Me.__4
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__4.Equals(value) = False) Then
                Me.__4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>
    Public Property _5() As System.Nullable(Of Decimal)
        Get
            Return Me.__5
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__5.Equals(value) = False) Then
                Me.__5 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each numbered property follows the same three-part pattern: Name is the digits, the property
    ''' name is one underscore plus the digits, and Storage is two underscores plus the digits.
    ''' Breaking any part of that pattern unmaps that column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>
    Public Property _6() As System.Nullable(Of Decimal)
        Get
            Return Me.__6
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__6.Equals(value) = False) Then
                Me.__6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>
    Public Property _7() As System.Nullable(Of Decimal)
        Get
            Return Me.__7
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__7.Equals(value) = False) Then
                Me.__7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>
    Public Property _8() As System.Nullable(Of Decimal)
        Get
            Return Me.__8
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__8.Equals(value) = False) Then
                Me.__8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>
    Public Property _9() As System.Nullable(Of Decimal)
        Get
            Return Me.__9
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__9.Equals(value) = False) Then
                Me.__9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>
    Public Property _10() As System.Nullable(Of Decimal)
        Get
            Return Me.__10
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__10.Equals(value) = False) Then
                Me.__10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>
    Public Property _11() As System.Nullable(Of Decimal)
        Get
            Return Me.__11
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__11.Equals(value) = False) Then
                Me.__11 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column 12 uses the same money-to-Decimal mapping. Empty values must be checked with HasValue
    ''' before any arithmetic across the numbered columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>
    Public Property _12() As System.Nullable(Of Decimal)
        Get
            Return Me.__12
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__12.Equals(value) = False) Then
                Me.__12 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>
    Public Property _13() As System.Nullable(Of Decimal)
        Get
            Return Me.__13
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__13.Equals(value) = False) Then
                Me.__13 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>
    Public Property _14() As System.Nullable(Of Decimal)
        Get
            Return Me.__14
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__14.Equals(value) = False) Then
                Me.__14 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>
    Public Property _15() As System.Nullable(Of Decimal)
        Get
            Return Me.__15
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__15.Equals(value) = False) Then
                Me.__15 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>
    Public Property _16() As System.Nullable(Of Decimal)
        Get
            Return Me.__16
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__16.Equals(value) = False) Then
                Me.__16 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>
    Public Property _17() As System.Nullable(Of Decimal)
        Get
            Return Me.__17
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__17.Equals(value) = False) Then
                Me.__17 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>
    Public Property _18() As System.Nullable(Of Decimal)
        Get
            Return Me.__18
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__18.Equals(value) = False) Then
                Me.__18 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The class sums or combines none of the numbered columns. Any total over _1 to _31 has to be
    ''' computed by the caller, with empty values handled explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>
    Public Property _19() As System.Nullable(Of Decimal)
        Get
            Return Me.__19
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__19.Equals(value) = False) Then
                Me.__19 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>
    Public Property _20() As System.Nullable(Of Decimal)
        Get
            Return Me.__20
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__20.Equals(value) = False) Then
                Me.__20 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>
    Public Property _21() As System.Nullable(Of Decimal)
        Get
            Return Me.__21
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__21.Equals(value) = False) Then
                Me.__21 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>
    Public Property _22() As System.Nullable(Of Decimal)
        Get
            Return Me.__22
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__22.Equals(value) = False) Then
                Me.__22 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>
    Public Property _23() As System.Nullable(Of Decimal)
        Get
            Return Me.__23
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__23.Equals(value) = False) Then
                Me.__23 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>
    Public Property _24() As System.Nullable(Of Decimal)
        Get
            Return Me.__24
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__24.Equals(value) = False) Then
                Me.__24 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>
    Public Property _25() As System.Nullable(Of Decimal)
        Get
            Return Me.__25
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__25.Equals(value) = False) Then
                Me.__25 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>
    Public Property _26() As System.Nullable(Of Decimal)
        Get
            Return Me.__26
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__26.Equals(value) = False) Then
                Me.__26 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column 27, unchanged in pattern. A result set with fewer numbered columns leaves the
    ''' corresponding fields at their default empty Nullable only if the mapper tolerates the
    ''' missing column, which nothing in this class controls.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>
    Public Property _27() As System.Nullable(Of Decimal)
        Get
            Return Me.__27
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__27.Equals(value) = False) Then
                Me.__27 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>
    Public Property _28() As System.Nullable(Of Decimal)
        Get
            Return Me.__28
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__28.Equals(value) = False) Then
                Me.__28 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>
    Public Property _29() As System.Nullable(Of Decimal)
        Get
            Return Me.__29
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__29.Equals(value) = False) Then
                Me.__29 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>
    Public Property _30() As System.Nullable(Of Decimal)
        Get
            Return Me.__30
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__30.Equals(value) = False) Then
                Me.__30 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column 31 is the last numbered column. Together with Ukony it completes the 32 mapped
    ''' properties of the class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Writes only when the value changes. Setting Nothing over an already empty field
            ' leaves it untouched.
            If (Me.__31.Equals(value) = False) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class
