''' <summary>
''' Holds one row of a stored procedure result for LINQ to SQL, with a text PRAJM, a money CELKEM
''' and 31 money columns named 1 to 31 in the result set. The data context builds each instance with
''' the parameterless constructor and copies every column into the private field named by Storage,
''' bypassing the setters. Callers only read the properties afterwards. The shape matches
''' SpPlachtaKlientuDleTypuTiskAdresyResult except that there is no Ukony column, and PRAJM is
''' declared as NVarChar(36) instead of NVarChar(128).
''' </summary>
Public Class SpPlachtaKlientuPrehledTiskResult

    ''' <summary>
    ''' First field because this result has no integer column; a NULL from the database stays
    ''' Nothing, and the 36-character limit on the attribute is not checked in this class.
    ''' </summary>
    Private _PRAJM As String

    ''' <summary>
    ''' Nullable so that a NULL CELKEM is kept apart from a CELKEM of 0.
    ''' </summary>
    Private _CELKEM As Nullable(Of Decimal)

    ''' <summary>
    ''' Backing fields for _1 to _31; each is referenced by string from its attribute's Storage
    ''' value, so field names and Storage strings must stay identical.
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
    ''' Required by LINQ to SQL to create a row object before filling it; the body only calls the
    ''' Object constructor, leaving all 33 fields as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    ''' <summary>
    ''' No Name is given, so the mapper expects a result column called PRAJM; the attribute needs no
    ''' line continuation because Visual Basic lets an attribute stand on its own line before the
    ''' member.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>
    Public Property PRAJM() As String
        Get
            Return Me._PRAJM
        End Get
        Set
            ' String.Equals returns True when both sides are Nothing, so repeated Nothing
            ' assignments are skipped; ordinal comparison means that abc versus abc with a
            ' trailing space counts as a change.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Money maps onto Nullable(Of Decimal) without loss, since Decimal's range and scale exceed
    ''' those of money.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>
    Public Property CELKEM() As Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Worked case: holding 250.50, assigning 250.5 is skipped as equal, while assigning
            ' 250.51 or Nothing replaces the value.
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name:="1" binds the result column named 1, which cannot be a Visual Basic identifier, to the
    ''' property _1; Storage then sends the loaded value straight into __1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>
    Public Property _1() As Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set
            ' Nullable.Equals compares HasValue first and then the values, so Nothing to 0 counts
            ' as a change and 0 to 0.00 does not.
            If (Me.__1.Equals(value) = false) Then
                Me.__1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>
    Public Property _3() As Nullable(Of Decimal)
        Get
            Return Me.__3
        End Get
        Set
            ' The getter returns the Nullable by value, so a caller that changes the returned copy
            ' does not change this row.
            If (Me.__3.Equals(value) = false) Then
                Me.__3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>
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

    ''' <summary>
    ''' Each numbered property stands alone; nothing in this class computes or checks a relation
    ''' between _6, CELKEM and the other columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>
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

    ''' <summary>
    ''' A NULL in column 11 reads as Nothing; calling .Value on it throws InvalidOperationException,
    ''' so callers should test HasValue or use GetValueOrDefault.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>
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

    ''' <summary>
    ''' The match between Name 16 and the result column is made by string when rows are loaded, so a
    ''' mistyped Name surfaces only at run time, not at compile time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>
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

    ''' <summary>
    ''' Negative or zero amounts are stored as given; the setter applies no range check to _21 or
    ''' any other numbered value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>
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

    ''' <summary>
    ''' The setter changes only __26, and the other fields keep their loaded values, so a row object
    ''' can be adjusted column by column in any order.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>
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
    ''' Numbering ends at 31 in both result classes; a column 32 would need its own field, property
    ''' and matching Name and Storage here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>
    Public Property _31() As Nullable(Of Decimal)
        Get
            Return Me.__31
        End Get
        Set
            ' Same guard as the other setters: only a value unequal to __31, including a switch
            ' between Nothing and a number, is written.
            If (Me.__31.Equals(value) = false) Then
                Me.__31 = value
            End If
        End Set
    End Property
End Class
