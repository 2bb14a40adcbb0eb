''' <summary>
''' Holds one row of a stored procedure result for LINQ to SQL: an integer Ukony, a text PRAJM, a
''' money CELKEM and 31 money columns whose result-set names are the digits 1 to 31. The data
''' context creates an instance with the parameterless constructor. It then fills each private field
''' through the Storage name on that field's ColumnAttribute, so loading does not pass through the
''' setters. Callers read the values through the properties afterwards. Every value column is
''' nullable, so a database NULL reaches the caller as Nothing rather than as zero or an error, and
''' no member depends on the order in which the others are set.
''' </summary>
Public Class SpPlachtaKlientuDleTypuTiskAdresyResult

    ''' <summary>
    ''' Nullable because an Int column can return NULL; a NULL stays Nothing here, and
    ''' Ukony.HasValue is how to tell it apart from a real 0.
    ''' </summary>
    Private _Ukony As Nullable(Of Integer)

    ''' <summary>
    ''' Receives NVarChar(128) text; the class itself does not check that length, so a longer string
    ''' assigned in code is kept as given.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Backing store for CELKEM; like every Money field here it is Decimal, which covers the whole
    ''' money range, so four decimal places such as 1234.5678 arrive unrounded.
    ''' </summary>
    Private _CELKEM As Nullable(Of Decimal)

    ''' <summary>
    ''' __1 to __31 back the properties _1 to _31; the mapper finds each field by the Storage string
    ''' on its attribute, so renaming a field without changing that string breaks the mapping for
    ''' that column.
    ''' </summary>
    Private __1 As Nullable(Of Decimal)

    Private __2 As Nullable(Of Decimal)

    Private __3 As Nullable(Of Decimal)

    Private __4 As Nullable(Of Decimal)

    Private __5 As Nullable(Of Decimal)

    Private __6 As Nullable(Of Decimal)

    Private __7 As Nullable(Of Decimal)

    Private __8 As Nullable(Of Decimal)

    Private __9 As Nullable(Of Decimal)

    Private __10 As Nullable(Of Decimal)

    Private __11 As Nullable(Of Decimal)

    Private __12 As Nullable(Of Decimal)

    Private __13 As Nullable(Of Decimal)

    Private __14 As Nullable(Of Decimal)

    Private __15 As Nullable(Of Decimal)

    Private __16 As Nullable(Of Decimal)

    Private __17 As Nullable(Of Decimal)

    Private __18 As Nullable(Of Decimal)

    Private __19 As Nullable(Of Decimal)

    Private __20 As Nullable(Of Decimal)

    Private __21 As Nullable(Of Decimal)

    Private __22 As Nullable(Of Decimal)

    Private __23 As Nullable(Of Decimal)

    Private __24 As Nullable(Of Decimal)

    Private __25 As Nullable(Of Decimal)

    Private __26 As Nullable(Of Decimal)

    Private __27 As Nullable(Of Decimal)

    Private __28 As Nullable(Of Decimal)

    Private __29 As Nullable(Of Decimal)

    Private __30 As Nullable(Of Decimal)

    Private __31 As Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create one instance per result row;
    ''' it only runs the Object constructor, so every field starts as Nothing until the row is
    ''' copied in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' DbType Int fits Nullable(Of Integer) exactly, so every value the column can return,
    ''' including NULL, is representable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ukony", DbType:="Int")>  _
    Public Property Ukony() As Nullable(Of Integer)
        Get
            Return Me._Ukony
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and an empty value as unequal to
            ' any number, so setting Nothing over Nothing is skipped while setting 0 over Nothing
            ' stores 0; the setter raises no event, so the check only decides whether an identical
            ' write is skipped.
            If (Me._Ukony.Equals(value) = false) Then
                Me._Ukony = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Without a Name the column is matched by the property name PRAJM, so the result set must
    ''' return a column of that name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>  _
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally, so changing only the letter case, such as abc to ABC, still
            ' counts as a change and is stored.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also matched by property name; Money maps onto Nullable(Of Decimal) the same way as the
    ''' thirty-one numbered columns below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Worked case: with _CELKEM holding 100.00, setting 100.0000 is skipped because
            ' Decimal equality ignores trailing zeros, while setting Nothing clears the field.
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Visual Basic identifier cannot start with a digit, so the property is _1 while Name:="1"
    ''' ties it to the result column literally named 1; the same pairing repeats through 31.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>  _
    Public Property _1() As Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set
            ' Setting a negative amount such as -5.25 over Nothing stores it; nothing in the class
            ' limits the sign or size of any numbered value.
            If (Me.__1.Equals(value) = false) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>  _
    Public Property _2() As Nullable(Of Decimal)
        Get
            Return Me.__2
        End Get
        Set
            If (Me.__2.Equals(value) = false) Then
                Me.__2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>  _
    Public Property _3() As Nullable(Of Decimal)
        Get
            Return Me.__3
        End Get
        Set
            If (Me.__3.Equals(value) = false) Then
                Me.__3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each numbered property is independent of its neighbours; a row where column 4 is NULL and
    ''' column 5 is 0 keeps that difference as Nothing versus 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>  _
    Public Property _4() As Nullable(Of Decimal)
        Get
            Return Me.__4
        End Get
        Set
            If (Me.__4.Equals(value) = false) Then
                Me.__4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>  _
    Public Property _5() As Nullable(Of Decimal)
        Get
            Return Me.__5
        End Get
        Set
            If (Me.__5.Equals(value) = false) Then
                Me.__5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>  _
    Public Property _6() As Nullable(Of Decimal)
        Get
            Return Me.__6
        End Get
        Set
            If (Me.__6.Equals(value) = false) Then
                Me.__6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>  _
    Public Property _7() As Nullable(Of Decimal)
        Get
            Return Me.__7
        End Get
        Set
            If (Me.__7.Equals(value) = false) Then
                Me.__7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>  _
    Public Property _8() As Nullable(Of Decimal)
        Get
            Return Me.__8
        End Get
        Set
            If (Me.__8.Equals(value) = false) Then
                Me.__8 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reading _9 before the row is loaded, or when the column held NULL, returns Nothing; use
    ''' GetValueOrDefault when a numeric 0 is wanted instead.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>  _
    Public Property _9() As Nullable(Of Decimal)
        Get
            Return Me.__9
        End Get
        Set
            If (Me.__9.Equals(value) = false) Then
                Me.__9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>  _
    Public Property _10() As Nullable(Of Decimal)
        Get
            Return Me.__10
        End Get
        Set
            If (Me.__10.Equals(value) = false) Then
                Me.__10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>  _
    Public Property _11() As Nullable(Of Decimal)
        Get
            Return Me.__11
        End Get
        Set
            If (Me.__11.Equals(value) = false) Then
                Me.__11 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>  _
    Public Property _12() As Nullable(Of Decimal)
        Get
            Return Me.__12
        End Get
        Set
            If (Me.__12.Equals(value) = false) Then
                Me.__12 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>  _
    Public Property _13() As Nullable(Of Decimal)
        Get
            Return Me.__13
        End Get
        Set
            If (Me.__13.Equals(value) = false) Then
                Me.__13 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name is matched by string at run time, so changing it, for example from 14 to 15, would
    ''' silently change which result column fills this property with no compile-time error.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>  _
    Public Property _14() As Nullable(Of Decimal)
        Get
            Return Me.__14
        End Get
        Set
            If (Me.__14.Equals(value) = false) Then
                Me.__14 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>  _
    Public Property _15() As Nullable(Of Decimal)
        Get
            Return Me.__15
        End Get
        Set
            If (Me.__15.Equals(value) = false) Then
                Me.__15 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>  _
    Public Property _16() As Nullable(Of Decimal)
        Get
            Return Me.__16
        End Get
        Set
            If (Me.__16.Equals(value) = false) Then
                Me.__16 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>  _
    Public Property _17() As Nullable(Of Decimal)
        Get
            Return Me.__17
        End Get
        Set
            If (Me.__17.Equals(value) = false) Then
                Me.__17 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>  _
    Public Property _18() As Nullable(Of Decimal)
        Get
            Return Me.__18
        End Get
        Set
            If (Me.__18.Equals(value) = false) Then
                Me.__18 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>  _
    Public Property _19() As Nullable(Of Decimal)
        Get
            Return Me.__19
        End Get
        Set
            If (Me.__19.Equals(value) = false) Then
                Me.__19 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps up to 28 significant digits, so summing _20 over many rows in code does not
    ''' lose the four money decimals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>  _
    Public Property _20() As Nullable(Of Decimal)
        Get
            Return Me.__20
        End Get
        Set
            If (Me.__20.Equals(value) = false) Then
                Me.__20 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>  _
    Public Property _21() As Nullable(Of Decimal)
        Get
            Return Me.__21
        End Get
        Set
            If (Me.__21.Equals(value) = false) Then
                Me.__21 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>  _
    Public Property _22() As Nullable(Of Decimal)
        Get
            Return Me.__22
        End Get
        Set
            If (Me.__22.Equals(value) = false) Then
                Me.__22 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>  _
    Public Property _23() As Nullable(Of Decimal)
        Get
            Return Me.__23
        End Get
        Set
            If (Me.__23.Equals(value) = false) Then
                Me.__23 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>  _
    Public Property _24() As Nullable(Of Decimal)
        Get
            Return Me.__24
        End Get
        Set
            If (Me.__24.Equals(value) = false) Then
                Me.__24 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Equality in the setter is value-based: 3 and 3.00 count as the same Decimal, so re-assigning
    ''' the same amount in another scale leaves the stored scale unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>  _
    Public Property _25() As Nullable(Of Decimal)
        Get
            Return Me.__25
        End Get
        Set
            If (Me.__25.Equals(value) = false) Then
                Me.__25 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>  _
    Public Property _26() As Nullable(Of Decimal)
        Get
            Return Me.__26
        End Get
        Set
            If (Me.__26.Equals(value) = false) Then
                Me.__26 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>  _
    Public Property _27() As Nullable(Of Decimal)
        Get
            Return Me.__27
        End Get
        Set
            If (Me.__27.Equals(value) = false) Then
                Me.__27 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>  _
    Public Property _28() As Nullable(Of Decimal)
        Get
            Return Me.__28
        End Get
        Set
            If (Me.__28.Equals(value) = false) Then
                Me.__28 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>  _
    Public Property _29() As Nullable(Of Decimal)
        Get
            Return Me.__29
        End Get
        Set
            If (Me.__29.Equals(value) = false) Then
                Me.__29 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>  _
    Public Property _30() As Nullable(Of Decimal)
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
    ''' Numbering runs from 1 to 31 with no gaps, and each Name, Storage and property suffix share
    ''' the same digits, which keeps the thirty-one mappings aligned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>  _
    Public Property _31() As Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set
            ' The last numbered setter behaves like the rest: a value differing from __31,
            ' including a change between Nothing and a number, replaces it.
            If (Me.__31.Equals(value) = false) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class
