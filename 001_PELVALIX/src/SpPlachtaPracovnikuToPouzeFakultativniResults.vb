' Defines result-row classes that LINQ to SQL fills from query or stored-procedure output. Each
' public property has a ColumnAttribute that names its database column and SQL type, and a Storage
' name that points at its private backing field. When rows are materialized, the mapping writes
' those backing fields directly, so the setters run only when application code assigns a property
' afterwards. No class holds shared state, refers to another class or marks a key, so each row
' object stands alone. Option Strict Off lets code in this file use implicit narrowing conversions
' and late binding without compile errors.
Option Strict Off
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' Holds one row with an ID, a PRAJM string, a CELKEM money value and 31 money columns whose
''' database names are the bare numerals "1" to "31". A VB identifier cannot begin with a digit, so
''' each numbered column is exposed as _1 … _31. Each is backed by a field with a second leading
''' underscore, __1 … __31. The ColumnAttribute Name ties each property back to its column. A field
''' rename must be matched in its Storage string, because the mapping finds the field by that text.
''' </summary>
Public Class SpPlachtaPracovnikuTiskResult
    
    ''' <summary>
    ''' Stays Nothing (HasValue False) when the ID column comes back NULL, rather than defaulting to
    ''' 0.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Declared NVarChar(36) in the mapping, but nothing in this class truncates or rejects a
    ''' longer string.
    ''' </summary>
    Private _PRAJM As String
    
    ''' <summary>
    ''' SQL money maps to Decimal, which holds the full money range and its four fractional digits
    ''' without rounding.
    ''' </summary>
    Private _CELKEM As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The first of 31 numbered backing fields. The double underscore comes from adding the usual
    ''' field underscore to the property name _1, and the Storage value on _1 must spell it the same
    ''' way.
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
    
    ''' <summary>
    ''' Fields __1 to __31 are independent of each other and of _CELKEM. Any sum or other relation
    ''' among them holds only if the query that fills the row produces it.
    ''' </summary>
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
    ''' The last numbered field. No member of this class maps a column named "32".
    ''' </summary>
    Private __31 As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' LINQ to SQL needs this public parameterless constructor to create an instance before it
    ''' fills the backing fields. Keeping it allows materialization even if other constructors are
    ''' added.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Without Name, the column name defaults to the property name, so the result set must have a
    ''' column called ID. DbType Int describes the SQL side and is not checked when the property is
    ''' assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
    Public Property ID() As System.Nullable(Of Integer)
        Get
            ' Returns the Nullable unchanged. Reading .Value when the column was NULL throws
            ' InvalidOperationException, so test HasValue first.
            Return Me._ID
        End Get
        Set
            ' Nullable(Of Integer).Equals treats two Nothing values as equal and Nothing versus 5
            ' as unequal, so the assignment below runs only on a real change. The class raises no
            ' change notification, so the test only avoids a redundant write.
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' PRAJM is declared NVarChar(36) here, NVarChar(128) in SpPlachtaPracovnikuTiskAdresyResult
    ''' and NVarChar(129) in SpPlanPracePecovatelkyResult. Code that moves PRAJM between these rows
    ''' cannot assume one maximum length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
    Public Property PRAJM() As String
        Get
            ' Returns Nothing when the column was NULL, so string members such as Trim need a
            ' Nothing check before they are called on the result.
            Return Me._PRAJM
        End Get
        Set
            ' The shared String.Equals is used so that a Nothing current value does not throw. It
            ' compares ordinally and case-sensitively, so "abc" replacing "ABC" counts as a
            ' change, and Nothing versus an empty string also counts as different.
            If (String.Equals(Me._PRAJM, value) = false) Then
                Me._PRAJM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Decimal.Equals compares numeric value and ignores scale. If _CELKEM holds 2.5 and
            ' 2.50 is assigned, Equals is True and the field keeps 2.5, so ToString() shows "2.5"
            ' rather than "2.50".
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Name:="1" is the literal column name in the result set, and Storage:="__1" is the field that
    ''' receives it. Both strings carry the same numeral as the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>  _
    Public Property _1() As System.Nullable(Of Decimal)
        Get
            Return Me.__1
        End Get
        Set
            ' An empty Nullable is not equal to zero. Assigning Nothing over Nothing is skipped,
            ' but assigning 0 over Nothing is written.
            If (Me.__1.Equals(value) = false) Then
                Me.__1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>  _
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
    
    ''' <summary>
    ''' From _11 on, the pattern is the same and only the numeral changes. The numeral in Name,
    ''' Storage and the field must all agree for column "11" to land in _11.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>  _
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
    ''' Column "31" is the highest numbered column this class maps.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>  _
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
''' Has the same row shape as SpPlachtaPracovnikuTiskResult, except that an integer DIAOBED takes
''' the place of CELKEM and PRAJM is declared wider. The two classes share no base type, so code
''' that handles both must treat them separately or copy values one property at a time.
''' </summary>
Public Class SpPlachtaPracovnikuTiskAdresyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
    ''' <summary>
    ''' An integer column, not money. A NULL DIAOBED stays Nothing, which is distinct from a stored
    ''' 0.
    ''' </summary>
    Private _DIAOBED As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The numbered money fields match those of the previous class one for one, with the same
    ''' double-underscore naming.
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
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(128)")>  _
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
    ''' Maps the column named DIAOBED as SQL Int, which matches Integer's 32-bit range exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIAOBED", DbType:="Int")>  _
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
    ''' Column "1" maps here as it does in the previous class. The two classes can be filled from
    ''' different result sets that share only these column names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="1", Storage:="__1", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="2", Storage:="__2", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="3", Storage:="__3", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="4", Storage:="__4", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="5", Storage:="__5", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="6", Storage:="__6", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="7", Storage:="__7", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="8", Storage:="__8", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="9", Storage:="__9", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="10", Storage:="__10", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="11", Storage:="__11", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="12", Storage:="__12", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="13", Storage:="__13", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="14", Storage:="__14", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="15", Storage:="__15", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="16", Storage:="__16", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="17", Storage:="__17", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="18", Storage:="__18", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="19", Storage:="__19", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="20", Storage:="__20", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="21", Storage:="__21", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="22", Storage:="__22", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="23", Storage:="__23", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="24", Storage:="__24", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="25", Storage:="__25", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="26", Storage:="__26", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="27", Storage:="__27", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="28", Storage:="__28", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="29", Storage:="__29", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="30", Storage:="__30", DbType:="Money")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="31", Storage:="__31", DbType:="Money")>  _
    Public Property _31() As System.Nullable(Of Decimal)
        Get
            ' Like every numbered getter, returns Nothing for a NULL column. Sum over Nullable(Of
            ' Decimal) values, such as _1 to _31 across rows, skips Nothing entries rather than
            ' counting them as zero.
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
''' A three-column row: ID, Prajm and Nazev. Its database column names are lower case (prajm, nazev)
''' and are set through Name, while the properties use mixed case.
''' </summary>
Public Class SpPlanPracePecovatelkyResult
    
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Must match Storage:="_Prajm". The attribute's Name:="prajm" names the column, not this
    ''' field.
    ''' </summary>
    Private _Prajm As String
    
    Private _Nazev As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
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
    ''' NVarChar(129) is the widest PRAJM declaration in this file.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(129)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The NVarChar(194) length is only mapping metadata. A longer Nazev assigned in code is stored
    ''' here as is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="nazev", Storage:="_Nazev", DbType:="NVarChar(194)")>  _
    Public Property Nazev() As String
        Get
            Return Me._Nazev
        End Get
        Set
            ' Assigning an equal string that is a different instance keeps the old instance. This
            ' matters only to code that compares references with Is.
            If (String.Equals(Me._Nazev, value) = false) Then
                Me._Nazev = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A two-column row that pairs a MESIC string with a CELKEM money value. MESIC is VarChar(61), a
''' non-Unicode SQL type that still arrives as a .NET String.
''' </summary>
Public Class SpPoctyObeduPoMesicichResult
    
    ''' <summary>
    ''' MESIC is text, so sorting rows by MESIC in .NET orders them character by character and not
    ''' by any date value.
    ''' </summary>
    Private _MESIC As String
    
    Private _CELKEM As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESIC", DbType:="VarChar(61)")>  _
    Public Property MESIC() As String
        Get
            Return Me._MESIC
        End Get
        Set
            ' String.Equals without a comparison argument does not depend on culture, so this test
            ' gives the same result under any thread culture.
            If (String.Equals(Me._MESIC, value) = false) Then
                Me._MESIC = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CELKEM", DbType:="Money")>  _
    Public Property CELKEM() As System.Nullable(Of Decimal)
        Get
            Return Me._CELKEM
        End Get
        Set
            ' Nothing here means CELKEM came back NULL. A lifted comparison such as CELKEM > 0
            ' then yields Nothing, which an If statement treats as False.
            If (Me._CELKEM.Equals(value) = false) Then
                Me._CELKEM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A row with a NAZEV label and two integer columns, Muzu and Zen, read from the lower-case columns
''' muzu and zen.
''' </summary>
Public Class SpPohlaviResult
    
    Private _NAZEV As String
    
    Private _Muzu As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Adding Muzu and Zen with + gives Nothing if either one is Nothing, because VB arithmetic on
    ''' Nullable values carries Nothing through.
    ''' </summary>
    Private _Zen As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' NAZEV is NVarChar(25) here, much narrower than Nazev in SpPlanPracePecovatelkyResult. The
    ''' two are mapped independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAZEV", DbType:="NVarChar(25)")>  _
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
    ''' Name:="muzu" maps the lower-case column, while the property keeps an initial capital.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="muzu", Storage:="_Muzu", DbType:="Int")>  _
    Public Property Muzu() As System.Nullable(Of Integer)
        Get
            Return Me._Muzu
        End Get
        Set
            If (Me._Muzu.Equals(value) = false) Then
                Me._Muzu = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zen", Storage:="_Zen", DbType:="Int")>  _
    Public Property Zen() As System.Nullable(Of Integer)
        Get
            ' Returns Nothing when the column was NULL. Use GetValueOrDefault() when a zero
            ' fallback is wanted for display or totals.
            Return Me._Zen
        End Get
        Set
            If (Me._Zen.Equals(value) = false) Then
                Me._Zen = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' The widest row in the file. It has an ID, two dates (DATUM and OBDOBI), STRAVNIK, PRAJM and
''' POPIS. It also has four money columns paired as PREDPIS_ and UHRADA_ for UKONY and OBEDY, plus
''' DLUZIUKONY, DLUZIOBEDY and DLUZI. The class does no arithmetic among these columns.
''' </summary>
Public Class SpPohybyUctuKlientaResult
    
    Private _ID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' SQL DateTime becomes Nullable(Of Date). A NULL DATUM stays Nothing instead of turning into
    ''' Date.MinValue.
    ''' </summary>
    Private _DATUM As System.Nullable(Of Date)
    
    ''' <summary>
    ''' An integer column held apart from ID. Nothing in the class links the two.
    ''' </summary>
    Private _STRAVNIK As System.Nullable(Of Integer)
    
    Private _PRAJM As String
    
    Private _POPIS As String
    
    ''' <summary>
    ''' PREDPIS_UKONY and UHRADA_UKONY are separate Nullable values. Subtracting one from the other
    ''' yields Nothing if either is NULL.
    ''' </summary>
    Private _PREDPIS_UKONY As System.Nullable(Of Decimal)
    
    Private _UHRADA_UKONY As System.Nullable(Of Decimal)
    
    Private _PREDPIS_OBEDY As System.Nullable(Of Decimal)
    
    Private _UHRADA_OBEDY As System.Nullable(Of Decimal)
    
    Private _OBDOBI As System.Nullable(Of Date)
    
    Private _DLUZIUKONY As System.Nullable(Of Decimal)
    
    Private _DLUZIOBEDY As System.Nullable(Of Decimal)
    
    Private _DLUZI As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>  _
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
    ''' SQL datetime values carry no time-zone information, so a Date read through this mapping has
    ''' Kind Unspecified.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATUM", DbType:="DateTime")>  _
    Public Property DATUM() As System.Nullable(Of Date)
        Get
            Return Me._DATUM
        End Get
        Set
            ' Date equality compares ticks only. Assigning the same instant with a different Kind
            ' counts as no change: a stored Unspecified value stays Unspecified when an equal Utc
            ' value is assigned.
            If (Me._DATUM.Equals(value) = false) Then
                Me._DATUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRAVNIK", DbType:="Int")>  _
    Public Property STRAVNIK() As System.Nullable(Of Integer)
        Get
            Return Me._STRAVNIK
        End Get
        Set
            If (Me._STRAVNIK.Equals(value) = false) Then
                Me._STRAVNIK = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRAJM", DbType:="NVarChar(36)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_POPIS", DbType:="VarChar(19)")>  _
    Public Property POPIS() As String
        Get
            Return Me._POPIS
        End Get
        Set
            If (String.Equals(Me._POPIS, value) = false) Then
                Me._POPIS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDPIS_UKONY", DbType:="Money")>  _
    Public Property PREDPIS_UKONY() As System.Nullable(Of Decimal)
        Get
            Return Me._PREDPIS_UKONY
        End Get
        Set
            If (Me._PREDPIS_UKONY.Equals(value) = false) Then
                Me._PREDPIS_UKONY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UHRADA_UKONY", DbType:="Money")>  _
    Public Property UHRADA_UKONY() As System.Nullable(Of Decimal)
        Get
            Return Me._UHRADA_UKONY
        End Get
        Set
            If (Me._UHRADA_UKONY.Equals(value) = false) Then
                Me._UHRADA_UKONY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREDPIS_OBEDY", DbType:="Money")>  _
    Public Property PREDPIS_OBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._PREDPIS_OBEDY
        End Get
        Set
            If (Me._PREDPIS_OBEDY.Equals(value) = false) Then
                Me._PREDPIS_OBEDY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UHRADA_OBEDY", DbType:="Money")>  _
    Public Property UHRADA_OBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._UHRADA_OBEDY
        End Get
        Set
            If (Me._UHRADA_OBEDY.Equals(value) = false) Then
                Me._UHRADA_OBEDY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A second DateTime column, independent of DATUM. The two may differ, and either may be
    ''' Nothing while the other has a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBDOBI", DbType:="DateTime")>  _
    Public Property OBDOBI() As System.Nullable(Of Date)
        Get
            Return Me._OBDOBI
        End Get
        Set
            If (Me._OBDOBI.Equals(value) = false) Then
                Me._OBDOBI = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DLUZIUKONY", DbType:="Money")>  _
    Public Property DLUZIUKONY() As System.Nullable(Of Decimal)
        Get
            Return Me._DLUZIUKONY
        End Get
        Set
            If (Me._DLUZIUKONY.Equals(value) = false) Then
                Me._DLUZIUKONY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DLUZIOBEDY", DbType:="Money")>  _
    Public Property DLUZIOBEDY() As System.Nullable(Of Decimal)
        Get
            Return Me._DLUZIOBEDY
        End Get
        Set
            If (Me._DLUZIOBEDY.Equals(value) = false) Then
                Me._DLUZIOBEDY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DLUZI is a column in its own right. Nothing here checks it against DLUZIUKONY and DLUZIOBEDY
    ''' or against the PREDPIS_ and UHRADA_ values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DLUZI", DbType:="Money")>  _
    Public Property DLUZI() As System.Nullable(Of Decimal)
        Get
            Return Me._DLUZI
        End Get
        Set
            If (Me._DLUZI.Equals(value) = false) Then
                Me._DLUZI = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A four-column row with the lower-case column names id, prajm, fakultativni and zakladni. Each
''' maps through Name to a mixed-case property.
''' </summary>
Public Class SpPouzeFakultativniResult
    
    ''' <summary>
    ''' Spelled _Id rather than _ID as in the other classes. The Storage string on Id uses this
    ''' exact spelling and must change along with it.
    ''' </summary>
    Private _Id As System.Nullable(Of Integer)
    
    Private _Prajm As String
    
    Private _Fakultativni As System.Nullable(Of Decimal)
    
    Private _Zakladni As System.Nullable(Of Decimal)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="id", Storage:="_Id", DbType:="Int")>  _
    Public Property Id() As System.Nullable(Of Integer)
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id.Equals(value) = false) Then
                Me._Id = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="prajm", Storage:="_Prajm", DbType:="NVarChar(36)")>  _
    Public Property Prajm() As String
        Get
            Return Me._Prajm
        End Get
        Set
            If (String.Equals(Me._Prajm, value) = false) Then
                Me._Prajm = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A money column mapped from the lower-case name fakultativni.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="fakultativni", Storage:="_Fakultativni", DbType:="Money")>  _
    Public Property Fakultativni() As System.Nullable(Of Decimal)
        Get
            Return Me._Fakultativni
        End Get
        Set
            ' Fakultativni and Zakladni are independent Nullable values, so a row can have one
            ' filled and the other Nothing.
            If (Me._Fakultativni.Equals(value) = false) Then
                Me._Fakultativni = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="zakladni", Storage:="_Zakladni", DbType:="Money")>  _
    Public Property Zakladni() As System.Nullable(Of Decimal)
        Get
            Return Me._Zakladni
        End Get
        Set
            ' Assigning Nothing over a stored value clears it, because Nothing and any Decimal are
            ' unequal and the assignment below runs.
            If (Me._Zakladni.Equals(value) = false) Then
                Me._Zakladni = value
            End If
        End Set
    End Property
End Class
