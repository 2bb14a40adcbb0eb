' Holds one row of a query result made of an integer key, one text column, thirty-one money
' columns named "1" to "31" and a money column named "celkem". Each public property has a LINQ to
' SQL Column attribute whose Storage names the private field behind it, so LINQ to SQL fills those
' fields directly when it builds a row and the setters run only when other code assigns values. No
' member reads another, nothing is computed here, and the order in which properties are set has no
' effect. A NULL in any column leaves the matching property as Nothing.
Imports System.Data.Linq.Mapping
Public Class SpExcelKrizovyRozborPecovatelekResult

    ''' <summary>
    ''' Nullable, so a NULL Int value arrives as Nothing rather than 0, and code reading it must
    ''' allow for that.
    ''' </summary>
    Private _ORDERKEY As System.Nullable(Of Integer)

    ''' <summary>
    ''' The column is NVarChar(36), so values read from the database hold at most 36 characters, but
    ''' the property sets no length limit on strings assigned in code.
    ''' </summary>
    Private _PečOvatelka As String

    ''' <summary>
    ''' The fields __1 to __31 carry a double underscore because their properties are _1 to _31, and
    ''' a Visual Basic identifier cannot begin with a digit. Each Storage string must match its
    ''' field name exactly, so renaming a field without its Storage string breaks the mapping.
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
    ''' Taken as stored in the "celkem" column. This class never derives it from __1 to __31.
    ''' </summary>
    Private _Celkem As System.Nullable(Of Decimal)

    ''' <summary>
    ''' LINQ to SQL creates each result object through a public parameterless constructor and then
    ''' fills its fields. Removing this one, or leaving only constructors that take arguments, would
    ''' stop rows from being built.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' With no Name given, the column is matched by the member name, ORDERKEY.
    ''' </summary>
    <Column(Storage:="_ORDERKEY", DbType:="Int")>
    Public Property ORDERKEY() As System.Nullable(Of Integer)
        Get
            Return Me._ORDERKEY
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals is True when both sides are Nothing or both hold the same value.
            ' Assigning 5 over 5, or Nothing over Nothing, skips the write. Nothing else in the
            ' class depends on this check.
            If (Me._ORDERKEY.Equals(value) = False) Then
                Me._ORDERKEY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name gives the real column spelling with its diacritic. The property's own spelling,
    ''' PečOvatelka, may differ from it, because only the Name string has to match the result
    ''' column.
    ''' </summary>
    <Column(Name:="Pečovatelka", Storage:="_PečOvatelka", DbType:="NVarChar(36)")>
    Public Property PečOvatelka() As String
        Get
            Return Me._PečOvatelka
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side without throwing, and it
            ' compares ordinally and case-sensitively. "Abc" assigned over "abc" is written, and
            ' Nothing assigned over a text value is written too.
            If (String.Equals(Me._PečOvatelka, value) = False) Then
                Me._PečOvatelka = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name "1" is required because the member name _1 does not match the column. A Money column
    ''' holds four decimal places and stays within ±922,337,203,685,477.5808.
    ''' </summary>
    <Column(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality compares values and ignores scale. If __1 holds 1.0 and 1.00 is
            ' assigned, the two compare equal and 1.0 is kept, so ToString still gives "1.0".
            If (Me.__1.Equals(value) = False) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Column(Name:="2", Storage:="__2", DbType:="Money")>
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

    <Column(Name:="3", Storage:="__3", DbType:="Money")>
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

    <Column(Name:="4", Storage:="__4", DbType:="Money")>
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

    <Column(Name:="5", Storage:="__5", DbType:="Money")>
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
    ''' Name, Storage and property must all carry the same number. Name "6" paired with Storage
    ''' "__7" would put column 6 into _7 without any error.
    ''' </summary>
    <Column(Name:="6", Storage:="__6", DbType:="Money")>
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

    <Column(Name:="7", Storage:="__7", DbType:="Money")>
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

    <Column(Name:="8", Storage:="__8", DbType:="Money")>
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

    <Column(Name:="9", Storage:="__9", DbType:="Money")>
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

    <Column(Name:="10", Storage:="__10", DbType:="Money")>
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

    ''' <summary>
    ''' LINQ to SQL matches result columns by name, not position, so the order of these declarations
    ''' does not decide which value goes where.
    ''' </summary>
    <Column(Name:="11", Storage:="__11", DbType:="Money")>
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

    <Column(Name:="12", Storage:="__12", DbType:="Money")>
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

    <Column(Name:="13", Storage:="__13", DbType:="Money")>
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

    <Column(Name:="14", Storage:="__14", DbType:="Money")>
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

    <Column(Name:="15", Storage:="__15", DbType:="Money")>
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

    ''' <summary>
    ''' Nothing here means the column was NULL, which differs from 0. Visual Basic's lifted
    ''' arithmetic gives Nothing for Nothing + 5, so a sum over these properties becomes Nothing
    ''' unless each term is defaulted first, for example with GetValueOrDefault.
    ''' </summary>
    <Column(Name:="16", Storage:="__16", DbType:="Money")>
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

    <Column(Name:="17", Storage:="__17", DbType:="Money")>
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

    <Column(Name:="18", Storage:="__18", DbType:="Money")>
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

    <Column(Name:="19", Storage:="__19", DbType:="Money")>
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

    <Column(Name:="20", Storage:="__20", DbType:="Money")>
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

    ''' <summary>
    ''' A Nullable(Of Decimal) field starts as Nothing, so an object made with New and never filled
    ''' reports Nothing for every numbered property.
    ''' </summary>
    <Column(Name:="21", Storage:="__21", DbType:="Money")>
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

    <Column(Name:="22", Storage:="__22", DbType:="Money")>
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

    <Column(Name:="23", Storage:="__23", DbType:="Money")>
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

    <Column(Name:="24", Storage:="__24", DbType:="Money")>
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

    <Column(Name:="25", Storage:="__25", DbType:="Money")>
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

    ''' <summary>
    ''' Money values map to Decimal without rounding, because Decimal holds the column's four
    ''' decimal places and its whole range.
    ''' </summary>
    <Column(Name:="26", Storage:="__26", DbType:="Money")>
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

    <Column(Name:="27", Storage:="__27", DbType:="Money")>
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

    <Column(Name:="28", Storage:="__28", DbType:="Money")>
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

    <Column(Name:="29", Storage:="__29", DbType:="Money")>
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

    <Column(Name:="30", Storage:="__30", DbType:="Money")>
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
    ''' _31 closes the numbered series. Code that walks the columns by number must stop at 31
    ''' because no property exists past it.
    ''' </summary>
    <Column(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me.__31.Equals(value) = False) Then
                Me.__31 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The lowercase Name "celkem" ties this property to that column, while the property itself is
    ''' spelled Celkem.
    ''' </summary>
    <Column(Name:="celkem", Storage:="_Celkem", DbType:="Money")>
    Public Property Celkem() As System.Nullable(Of Decimal)
        Get
            Return Me._Celkem
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Setting 0 over Nothing counts as a change and is written, because Nullable Equals
            ' treats Nothing and 0 as different.
            If (Me._Celkem.Equals(value) = False) Then
                Me._Celkem = value
            End If
        End Set
    End Property

End Class
