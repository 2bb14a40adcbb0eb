''' <summary>
''' Holds one row of a ten-column LINQ to SQL result with a name, a SmallInt number, identity text,
''' three nullable dates, an Int level and two text columns. Each property is bound to its column
''' through ColumnAttribute, with Name used wherever the column name has spaces, diacritics or a
''' question mark. Setters assign only when the value differs. The class checks no relations between
''' columns, such as date order.
''' </summary>
Public Class SpPs9SeznamObyvatelDPSResult
    Private _ID As System.Nullable(Of Integer)
    Private _PříJmeníAJméNo As String
    Private _ČíSloBytu As System.Nullable(Of Short)
    Private _RodnéČíSlo As String
    Private _DatumNarození As System.Nullable(Of Date)
    Private _BydlíOd As System.Nullable(Of Date)
    Private _BydlíDo As System.Nullable(Of Date)
    Private _StupeňZáVislosti As System.Nullable(Of Integer)
    Private _MáPS_ As String
    Private _DPS As String
    ''' <summary>
    ''' Required by LINQ to SQL to create an empty instance per row before the ten fields are filled
    ''' through Storage.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ID.Equals(value) = false) Then
                Me._ID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' This result declares the name column as NVarChar(33), narrower than the 36 used by the other
    ''' results in this document. The property type is the same String, so the width is not enforced
    ''' here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(33)")>
    Public Property PříJmeníAJméNo() As String
        Get
            Return Me._PříJmeníAJméNo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PříJmeníAJméNo, value) = false) Then
                Me._PříJmeníAJméNo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallInt maps to Nullable(Of Short), with a range of -32768 to 32767. Under Option Strict,
    ''' assigning an Integer needs an explicit CShort, which throws OverflowException above 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Číslo bytu", Storage:="_ČíSloBytu", DbType:="SmallInt")>
    Public Property ČíSloBytu() As System.Nullable(Of Short)
        Get
            Return Me._ČíSloBytu
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._ČíSloBytu.Equals(value) = false) Then
                Me._ČíSloBytu = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' "Rodné Číslo" is kept verbatim as NVarChar(16) text. It is neither parsed nor checked
    ''' against DatumNarození.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Rodné Číslo", Storage:="_RodnéČíSlo", DbType:="NVarChar(16)")>
    Public Property RodnéČíSlo() As String
        Get
            Return Me._RodnéČíSlo
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RodnéČíSlo, value) = false) Then
                Me._RodnéČíSlo = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum narození", Storage:="_DatumNarození", DbType:="DateTime")>
    Public Property DatumNarození() As System.Nullable(Of Date)
        Get
            Return Me._DatumNarození
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DatumNarození.Equals(value) = false) Then
                Me._DatumNarození = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' BydlíOd and BydlíDo are independent nullable dates, and nothing checks that BydlíOd is on or
    ''' before BydlíDo. A NULL BydlíDo reads as HasValue False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bydlí od", Storage:="_BydlíOd", DbType:="DateTime")>
    Public Property BydlíOd() As System.Nullable(Of Date)
        Get
            Return Me._BydlíOd
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._BydlíOd.Equals(value) = false) Then
                Me._BydlíOd = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bydlí do", Storage:="_BydlíDo", DbType:="DateTime")>
    Public Property BydlíDo() As System.Nullable(Of Date)
        Get
            Return Me._BydlíDo
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._BydlíDo.Equals(value) = false) Then
                Me._BydlíDo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' StupeňZáVislosti is a nullable Int with no range check; NULL stays distinct from 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Stupeň závislosti", Storage:="_StupeňZáVislosti", DbType:="Int")>
    Public Property StupeňZáVislosti() As System.Nullable(Of Integer)
        Get
            Return Me._StupeňZáVislosti
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._StupeňZáVislosti.Equals(value) = false) Then
                Me._StupeňZáVislosti = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column name "Má PS?" contains a question mark, which VB identifiers cannot, so the
    ''' property ends in an underscore instead. The value is VarChar(3) text, not a Boolean.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Má PS?", Storage:="_MáPS_", DbType:="VarChar(3)")>
    Public Property MáPS_() As String
        Get
            Return Me._MáPS_
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MáPS_, value) = false) Then
                Me._MáPS_ = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPS", DbType:="NVarChar(50)")>
    Public Property DPS() As String
        Get
            Return Me._DPS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DPS, value) = false) Then
                Me._DPS = value
            End If
        End Set
    End Property
End Class
