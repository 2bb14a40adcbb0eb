''' <summary>
''' Defines plain row classes that LINQ to SQL fills from query results, one class per result shape,
''' with one nullable field and one property for each mapped column. Materialization creates each
''' object through its parameterless constructor. It then writes every column straight into the
''' private field named by that column's Storage value, so the property setters do not run while a
''' row is loaded. Callers then read the values through the properties. The classes share no state
''' and have no required call order. Each setter keeps a value only when it differs from the current
''' one, and there is no change notification, so code that sets properties just overwrites fields in
''' memory.
''' </summary>
Public Class SpObedyPoOkrscichStatResult

    Private _NAZEV As String

    ''' <summary>
    ''' Money maps to Decimal, and the Nullable wrapper lets a NULL from the database arrive as
    ''' Nothing instead of failing conversion; callers must test HasValue before reading Value.
    ''' </summary>
    Private _POCET As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create the row before it fills fields;
    ''' until then every field is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' No Name is given, so the column name defaults to the member name NAZEV; renaming the
    ''' property changes which result column it binds to. The length 25 is column metadata only and
    ''' nothing here checks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>
    Public Property NAZEV() As String
        Get
            Return Me._NAZEV
        End Get
        Set(value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively: Nothing against Nothing is equal and skips the write, while "Abc"
            ' against "abc" differs and is stored.
            If (String.Equals(Me._NAZEV, value) = False) Then
                Me._NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POCET", DbType:="Money")>
    Public Property POCET() As System.Nullable(Of Decimal)
        Get
            Return Me._POCET
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two Nothing values as equal and Nothing against 0D as
            ' different, so clearing a value or setting zero both register as changes. Decimal
            ' equality is by value: with 2.50 stored, setting 2.5 counts as equal, so the stored
            ' scale of two decimals is kept.
            If (Me._POCET.Equals(value) = False) Then
                Me._POCET = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row holding a nullable integer key plus 31 Money columns whose result names are the numbers
''' 1 to 31; every column here is mapped with an explicit Name.
''' </summary>
Public Class SpObedPracovnikaResult

    ''' <summary>
    ''' Nullable so a row whose key column is NULL still loads, with HasValue False.
    ''' </summary>
    Private _Pracovnik As System.Nullable(Of Integer)

    ''' <summary>
    ''' The double underscore follows the pattern of underscore plus property name, and the property
    ''' itself is _1; Storage must match this field name exactly because LINQ to SQL looks the field
    ''' up by name.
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
    ''' Last of the 31 numbered Money fields; together with _Pracovnik the class carries 32 mapped
    ''' members.
    ''' </summary>
    Private __31 As System.Nullable(Of Decimal)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The explicit Name binds the lowercase column pracovnik to the capitalised property, so the
    ''' property can be renamed without changing the column it reads.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="pracovnik", Storage:="_Pracovnik", DbType:="Int")>
    Public Property Pracovnik() As System.Nullable(Of Integer)
        Get
            Return Me._Pracovnik
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Integer Nullable equality compares HasValue first and then the number: Nothing to 5
            ' is a change, 5 to 5 is skipped.
            If (Me._Pracovnik.Equals(value) = False) Then
                Me._Pracovnik = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Visual Basic identifier cannot start with a digit, so the column "1" is carried by
    ''' property _1 and reaches it only through this Name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set(value As System.Nullable(Of Decimal))
            ' This compare-then-assign only matters when code sets the property itself; loaded
            ' rows fill __1 directly through Storage.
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__5.Equals(value) = False) Then
                Me.__5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>
    Public Property _6() As System.Nullable(Of Decimal)
        Get
            Return Me.__6
        End Get
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__9.Equals(value) = False) Then
                Me.__9 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' For each numbered column, Name "n", Storage "__n" and property _n carry the same n; editing
    ''' one without the other two points that property at a different column or field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>
    Public Property _10() As System.Nullable(Of Decimal)
        Get
            Return Me.__10
        End Get
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__11.Equals(value) = False) Then
                Me.__11 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>
    Public Property _12() As System.Nullable(Of Decimal)
        Get
            Return Me.__12
        End Get
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__18.Equals(value) = False) Then
                Me.__18 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>
    Public Property _19() As System.Nullable(Of Decimal)
        Get
            Return Me.__19
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me.__19.Equals(value) = False) Then
                Me.__19 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money columns read as nullable Decimal, so a NULL in column 20 gives Nothing rather than
    ''' zero; sums over _1 to _31 must decide how to treat Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>
    Public Property _20() As System.Nullable(Of Decimal)
        Get
            Return Me.__20
        End Get
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__26.Equals(value) = False) Then
                Me.__26 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>
    Public Property _27() As System.Nullable(Of Decimal)
        Get
            Return Me.__27
        End Get
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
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
        Set(value As System.Nullable(Of Decimal))
            If (Me.__30.Equals(value) = False) Then
                Me.__30 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' _31 closes the run: the numbered columns go 1 to 31 with no gap, each following the same
    ''' Name, Storage and setter pattern as _1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set(value As System.Nullable(Of Decimal))
            If (Me.__31.Equals(value) = False) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Single-column row mapping the VarChar(1) column PISMENO to a String.
''' </summary>
Public Class SpPecAppkaKlientiHledej2Result1

    ''' <summary>
    ''' Holds at most one character when loaded from a VarChar(1) column, but code that sets PISMENO
    ''' can store a longer string because nothing here enforces the length.
    ''' </summary>
    Private _PISMENO As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PISMENO", DbType:="VarChar(1)")>
    Public Property PISMENO() As String
        Get
            Return Me._PISMENO
        End Get
        Set(value As String)
            If (String.Equals(Me._PISMENO, value) = False) Then
                Me._PISMENO = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Five-column row of an ID, three text columns and a Bit flag; every member is nullable, so any
''' column may come back NULL.
''' </summary>
Public Class SpPecAppkaKlientiHledej2Result2

    Private _ID As System.Nullable(Of Integer)

    Private _ULICE As String

    Private _PRAJM As String

    Private _MESTO As String

    ''' <summary>
    ''' Bit maps to Boolean, and the Nullable wrapper gives three states: True, False and Nothing
    ''' for NULL.
    ''' </summary>
    Private _MUZ As System.Nullable(Of Boolean)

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ULICE", DbType:="VarChar(40)")>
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
    ''' Here PRAJM is VarChar(36), while the QR classes below declare it NVarChar(36); both load
    ''' into a String, and the DbType only describes the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="VarChar(36)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESTO", DbType:="VarChar(50)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MUZ", DbType:="Bit")>
    Public Property MUZ() As System.Nullable(Of Boolean)
        Get
            Return Me._MUZ
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' Nothing against False counts as a change, so setting False on a fresh object stores
            ' it instead of leaving the field empty.
            If (Me._MUZ.Equals(value) = False) Then
                Me._MUZ = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Six-column row combining a DateTime, a person-name string, two integer ids and two text columns;
''' SpPecAppkaPracovnikQRResult has the same columns and types.
''' </summary>
Public Class SpPecAppkaKlientQRResult

    ''' <summary>
    ''' DateTime maps to Date; Nothing stands for a NULL timestamp.
    ''' </summary>
    Private _BC_TIMESTAMP As System.Nullable(Of Date)

    Private _PRAJM As String

    Private _PRACOVNIK_ID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _UKON_ID As System.Nullable(Of Integer)

    Private _UKON_JEDNOTKA As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BC_TIMESTAMP", DbType:="DateTime")>
    Public Property BC_TIMESTAMP() As System.Nullable(Of Date)
        Get
            Return Me._BC_TIMESTAMP
        End Get
        Set(value As System.Nullable(Of Date))
            ' Date equality compares ticks and ignores Kind, so a Utc value with the same ticks as
            ' a stored Local value counts as equal and is not written, leaving the old Kind in
            ' place.
            If (Me._BC_TIMESTAMP.Equals(value) = False) Then
                Me._BC_TIMESTAMP = value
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
    ''' NAZEV here is VarChar(150), unlike the NVarChar(25) NAZEV of SpObedyPoOkrscichStatResult;
    ''' the two properties are unrelated beyond their name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_ID", DbType:="Int")>
    Public Property UKON_ID() As System.Nullable(Of Integer)
        Get
            Return Me._UKON_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._UKON_ID.Equals(value) = False) Then
                Me._UKON_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) maps to String and the length is not checked on assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property UKON_JEDNOTKA() As String
        Get
            Return Me._UKON_JEDNOTKA
        End Get
        Set(value As String)
            If (String.Equals(Me._UKON_JEDNOTKA, value) = False) Then
                Me._UKON_JEDNOTKA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same six columns, types and lengths as SpPecAppkaKlientQRResult but a separate class with no
''' shared base, so objects of one cannot be passed where the other is expected, and an edit to one
''' leaves the other unchanged.
''' </summary>
Public Class SpPecAppkaPracovnikQRResult

    Private _BC_TIMESTAMP As System.Nullable(Of Date)

    Private _PRAJM As String

    Private _PRACOVNIK_ID As System.Nullable(Of Integer)

    Private _NAZEV As String

    Private _UKON_ID As System.Nullable(Of Integer)

    Private _UKON_JEDNOTKA As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BC_TIMESTAMP", DbType:="DateTime")>
    Public Property BC_TIMESTAMP() As System.Nullable(Of Date)
        Get
            Return Me._BC_TIMESTAMP
        End Get
        Set(value As System.Nullable(Of Date))
            ' As with the client variant, a Date differing only in Kind is treated as unchanged.
            If (Me._BC_TIMESTAMP.Equals(value) = False) Then
                Me._BC_TIMESTAMP = value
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="VarChar(150)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_ID", DbType:="Int")>
    Public Property UKON_ID() As System.Nullable(Of Integer)
        Get
            Return Me._UKON_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._UKON_ID.Equals(value) = False) Then
                Me._UKON_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON_JEDNOTKA", DbType:="NVarChar(10)")>
    Public Property UKON_JEDNOTKA() As String
        Get
            Return Me._UKON_JEDNOTKA
        End Get
        Set(value As String)
            If (String.Equals(Me._UKON_JEDNOTKA, value) = False) Then
                Me._UKON_JEDNOTKA = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Ten-column row with ids, two Bit flags, a DateTime, a numeric ZAVAZNOST beside a text ZáVažNost,
''' and three text columns whose result names contain diacritics or a space.
''' </summary>
Public Class SpMsgUdalostiKlientResult

    Private _ID As System.Nullable(Of Integer)

    Private _ODBER_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' A nullable Bit flag; Nothing, True and False are all possible on a loaded row.
    ''' </summary>
    Private _HVEZDICKA As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Visual Basic allows Unicode letters in identifiers, so the diacritics in this field name are
    ''' legal and must match the Storage string exactly.
    ''' </summary>
    Private _PřEdměT As String

    Private _NáHledTextu As String

    Private _PRECTENO As System.Nullable(Of Boolean)

    Private _Datum As System.Nullable(Of Date)

    Private _ZAVAZNOST As System.Nullable(Of Integer)

    ''' <summary>
    ''' Visual Basic identifiers ignore case, so replacing á and ž with plain letters would make
    ''' this field and its property clash with _ZAVAZNOST and ZAVAZNOST.
    ''' </summary>
    Private _ZáVažNost As String

    Private _ORIGINATOR As String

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>
    Public Property ODBER_ID() As System.Nullable(Of Integer)
        Get
            Return Me._ODBER_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ODBER_ID.Equals(value) = False) Then
                Me._ODBER_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HVEZDICKA", DbType:="Bit")>
    Public Property HVEZDICKA() As System.Nullable(Of Boolean)
        Get
            Return Me._HVEZDICKA
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._HVEZDICKA.Equals(value) = False) Then
                Me._HVEZDICKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name PřEdměT differs from the column Předmět in letter case, so the explicit
    ''' Name fixes which column is read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Předmět", Storage:="_PřEdměT", DbType:="VarChar(255)")>
    Public Property PřEdměT() As String
        Get
            Return Me._PřEdměT
        End Get
        Set(value As String)
            If (String.Equals(Me._PřEdměT, value) = False) Then
                Me._PřEdměT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "Náhled textu" contains a space, which no identifier can hold, so it reaches
    ''' NáHledTextu only through this Name. VarChar(30) is not checked on assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Náhled textu", Storage:="_NáHledTextu", DbType:="VarChar(30)")>
    Public Property NáHledTextu() As String
        Get
            Return Me._NáHledTextu
        End Get
        Set(value As String)
            If (String.Equals(Me._NáHledTextu, value) = False) Then
                Me._NáHledTextu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>
    Public Property PRECTENO() As System.Nullable(Of Boolean)
        Get
            Return Me._PRECTENO
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._PRECTENO.Equals(value) = False) Then
                Me._PRECTENO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name, the column name defaults to the property name Datum.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>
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

    ''' <summary>
    ''' Int maps to a nullable Integer; a NULL in this column gives Nothing, independent of the text
    ''' column Závažnost.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="Int")>
    Public Property ZAVAZNOST() As System.Nullable(Of Integer)
        Get
            Return Me._ZAVAZNOST
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ZAVAZNOST.Equals(value) = False) Then
                Me._ZAVAZNOST = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the text column Závažnost; the explicit Name keeps it apart from the Int column
    ''' ZAVAZNOST even though the two differ only by diacritics and case.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Závažnost", Storage:="_ZáVažNost", DbType:="VarChar(16)")>
    Public Property ZáVažNost() As String
        Get
            Return Me._ZáVažNost
        End Get
        Set(value As String)
            If (String.Equals(Me._ZáVažNost, value) = False) Then
                Me._ZáVažNost = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(128) maps to String and may be Nothing when the column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set(value As String)
            If (String.Equals(Me._ORIGINATOR, value) = False) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same ten columns, names and types as SpMsgUdalostiKlientResult, declared as a separate class, so
''' the two are not interchangeable and must be edited separately.
''' </summary>
Public Class SpMsgUdalostiPracovnikResult

    Private _ID As System.Nullable(Of Integer)

    Private _ODBER_ID As System.Nullable(Of Integer)

    Private _HVEZDICKA As System.Nullable(Of Boolean)

    Private _PřEdměT As String

    Private _NáHledTextu As String

    Private _PRECTENO As System.Nullable(Of Boolean)

    Private _Datum As System.Nullable(Of Date)

    Private _ZAVAZNOST As System.Nullable(Of Integer)

    Private _ZáVažNost As String

    Private _ORIGINATOR As String

    ''' <summary>
    ''' Parameterless, as LINQ to SQL requires in order to create the row before filling its fields.
    ''' </summary>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ODBER_ID", DbType:="Int")>
    Public Property ODBER_ID() As System.Nullable(Of Integer)
        Get
            Return Me._ODBER_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ODBER_ID.Equals(value) = False) Then
                Me._ODBER_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HVEZDICKA", DbType:="Bit")>
    Public Property HVEZDICKA() As System.Nullable(Of Boolean)
        Get
            Return Me._HVEZDICKA
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._HVEZDICKA.Equals(value) = False) Then
                Me._HVEZDICKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Explicit Name Předmět binds the column whose name carries diacritics to the mixed-case
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Předmět", Storage:="_PřEdměT", DbType:="VarChar(255)")>
    Public Property PřEdměT() As String
        Get
            Return Me._PřEdměT
        End Get
        Set(value As String)
            If (String.Equals(Me._PřEdměT, value) = False) Then
                Me._PřEdměT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The space in "Náhled textu" makes the explicit Name the only link between column and
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Náhled textu", Storage:="_NáHledTextu", DbType:="VarChar(30)")>
    Public Property NáHledTextu() As String
        Get
            Return Me._NáHledTextu
        End Get
        Set(value As String)
            If (String.Equals(Me._NáHledTextu, value) = False) Then
                Me._NáHledTextu = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRECTENO", DbType:="Bit")>
    Public Property PRECTENO() As System.Nullable(Of Boolean)
        Get
            Return Me._PRECTENO
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._PRECTENO.Equals(value) = False) Then
                Me._PRECTENO = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAVAZNOST", DbType:="Int")>
    Public Property ZAVAZNOST() As System.Nullable(Of Integer)
        Get
            Return Me._ZAVAZNOST
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ZAVAZNOST.Equals(value) = False) Then
                Me._ZAVAZNOST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Závažnost", Storage:="_ZáVažNost", DbType:="VarChar(16)")>
    Public Property ZáVažNost() As String
        Get
            Return Me._ZáVažNost
        End Get
        Set(value As String)
            If (String.Equals(Me._ZáVažNost, value) = False) Then
                Me._ZáVažNost = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGINATOR", DbType:="VarChar(128)")>
    Public Property ORIGINATOR() As String
        Get
            Return Me._ORIGINATOR
        End Get
        Set(value As String)
            If (String.Equals(Me._ORIGINATOR, value) = False) Then
                Me._ORIGINATOR = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Thirteen-column row with a row id and date, a numeric PECOVATELKA with a separate name string,
''' an abbreviation, an item text, two group texts, a client id and name, a count, and two dates;
''' every member is nullable.
''' </summary>
Public Class SpPeceDleKlientaResult

    Private _ID As System.Nullable(Of Integer)

    Private _DATUM As System.Nullable(Of Date)

    ''' <summary>
    ''' Integer id held apart from PECOVATELKA_PRAJM; both are nullable, so a row can carry either
    ''' one without the other.
    ''' </summary>
    Private _PECOVATELKA As System.Nullable(Of Integer)

    Private _PECOVATELKA_PRAJM As String

    Private _ZKRATKA As String

    Private _UKON As String

    Private _SKUPINA1 As String

    Private _SKUPINA2 As String

    Private _KLIENT_ID As System.Nullable(Of Integer)

    Private _KLIENT As String

    ''' <summary>
    ''' Nullable Integer; a NULL gives Nothing, which is not the same as a count of 0.
    ''' </summary>
    Private _CTECKY_POCET As System.Nullable(Of Integer)

    ''' <summary>
    ''' CTECKA_DATUMOD and CTECKA_DATUMDO are separate nullable dates; nothing here checks that one
    ''' precedes the other or that both are present.
    ''' </summary>
    Private _CTECKA_DATUMOD As System.Nullable(Of Date)

    Private _CTECKA_DATUMDO As System.Nullable(Of Date)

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA", DbType:="Int")>
    Public Property PECOVATELKA() As System.Nullable(Of Integer)
        Get
            Return Me._PECOVATELKA
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._PECOVATELKA.Equals(value) = False) Then
                Me._PECOVATELKA = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), unlike the VarChar columns around it; both map to String.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PECOVATELKA_PRAJM", DbType:="NVarChar(36)")>
    Public Property PECOVATELKA_PRAJM() As String
        Get
            Return Me._PECOVATELKA_PRAJM
        End Get
        Set(value As String)
            If (String.Equals(Me._PECOVATELKA_PRAJM, value) = False) Then
                Me._PECOVATELKA_PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZKRATKA", DbType:="NVarChar(8)")>
    Public Property ZKRATKA() As String
        Get
            Return Me._ZKRATKA
        End Get
        Set(value As String)
            If (String.Equals(Me._ZKRATKA, value) = False) Then
                Me._ZKRATKA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UKON", DbType:="VarChar(150)")>
    Public Property UKON() As String
        Get
            Return Me._UKON
        End Get
        Set(value As String)
            If (String.Equals(Me._UKON, value) = False) Then
                Me._UKON = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA1", DbType:="VarChar(50)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SKUPINA2", DbType:="VarChar(50)")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT_ID", DbType:="Int")>
    Public Property KLIENT_ID() As System.Nullable(Of Integer)
        Get
            Return Me._KLIENT_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._KLIENT_ID.Equals(value) = False) Then
                Me._KLIENT_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' KLIENT is a 36-character NVarChar text column, loaded independently of KLIENT_ID above it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KLIENT", DbType:="NVarChar(36)")>
    Public Property KLIENT() As String
        Get
            Return Me._KLIENT
        End Get
        Set(value As String)
            If (String.Equals(Me._KLIENT, value) = False) Then
                Me._KLIENT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKY_POCET", DbType:="Int")>
    Public Property CTECKY_POCET() As System.Nullable(Of Integer)
        Get
            Return Me._CTECKY_POCET
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._CTECKY_POCET.Equals(value) = False) Then
                Me._CTECKY_POCET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKA_DATUMOD", DbType:="DateTime")>
    Public Property CTECKA_DATUMOD() As System.Nullable(Of Date)
        Get
            Return Me._CTECKA_DATUMOD
        End Get
        Set(value As System.Nullable(Of Date))
            ' Date comparison uses ticks only, so setting the same instant with another Kind
            ' leaves the stored value unchanged.
            If (Me._CTECKA_DATUMOD.Equals(value) = False) Then
                Me._CTECKA_DATUMOD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CTECKA_DATUMDO", DbType:="DateTime")>
    Public Property CTECKA_DATUMDO() As System.Nullable(Of Date)
        Get
            Return Me._CTECKA_DATUMDO
        End Get
        Set(value As System.Nullable(Of Date))
            ' Same ticks-only comparison as CTECKA_DATUMOD: Nothing to a date is a change, while
            ' an equal tick count is skipped.
            If (Me._CTECKA_DATUMDO.Equals(value) = False) Then
                Me._CTECKA_DATUMDO = value
            End If
        End Set
    End Property
End Class
