''' <summary>
''' Holds one result row whose columns are mapped through LINQ to SQL ColumnAttribute entries. Each
''' Storage names the private backing field, so materialisation fills the fields directly rather
''' than going through the setters. Most columns are nullable, and every mapped setter writes only
''' when the incoming value differs from the stored one. Two derived members turn coordinate pairs
''' into GPS objects: POZICE uses LAT and LNG, and KLIENT_POZICE uses K_LAT and K_LNG. Each returns
''' Nothing unless both halves of its pair hold a value.
''' </summary>
Public Class SpQrVykazResult
    ''' <summary>
    ''' The backing fields are Nullable so that a NULL column stays HasValue = False instead of
    ''' collapsing to zero or a default date.
    ''' </summary>
    Private _ID As System.Nullable(Of Integer)

    Private _CAS As System.Nullable(Of Date)

    Private _LAT As System.Nullable(Of Double)

    Private _LNG As System.Nullable(Of Double)

    Private _P_ID As System.Nullable(Of Integer)

    Private _P_PRAJM As String

    Private _P_OSCIS As System.Nullable(Of Integer)

    Private _K_ID As System.Nullable(Of Integer)

    Private _K_PRAJM As String

    Private _K_OSCIS As System.Nullable(Of Integer)

    Private _K_ULICE As String

    Private _K_MESTO As String

    Private _K_PSC As String

    Private _K_LAT As System.Nullable(Of Double)

    Private _K_LNG As System.Nullable(Of Double)

    Private _U_NAZEV As String

    Private _U_BARVA As System.Nullable(Of Integer)

    Private _STAV As System.Nullable(Of Integer)

    Private _VZDALENOST As System.Nullable(Of Double)

    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)

    ''' <summary>
    ''' Computed from LAT and LNG on every read, so it reflects their current values; it carries no
    ''' ColumnAttribute and is not itself a mapped column.
    ''' </summary>
    Property POZICE As GPS
        Get
            ' Or evaluates both tests, which does no harm because HasValue cannot throw; for
            ' example LAT = 50.08 with LNG = Nothing returns Nothing rather than a half-filled
            ' GPS.
            If Not LAT.HasValue Or Not LNG.HasValue Then Return Nothing
            ' .Value is reached only after both HasValue checks pass, so it cannot raise
            ' InvalidOperationException here.
            Return New GPS With {.LAT = LAT.Value, .LNG = LNG.Value}
        End Get
        Set(value As GPS)

        End Set
    End Property

    ''' <summary>
    ''' Same construction as POZICE but over the K_LAT/K_LNG pair, written as a function, so callers
    ''' must invoke it and it is rebuilt on each call.
    ''' </summary>
    Function KLIENT_POZICE() As GPS
        If Not K_LAT.HasValue Or Not K_LNG.HasValue Then Return Nothing
        Return New GPS With {.LAT = K_LAT.Value, .LNG = K_LNG.Value}
    End Function


    ''' <summary>
    ''' The parameterless constructor lets the mapping create an instance before it fills the
    ''' fields.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Because Storage points at _ID, rows read from the database set the field directly, and the
    ''' setter below runs only for assignments made in code.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and otherwise compares the
            ' underlying numbers, so assigning Nothing over Nothing, or 5 over 5, leaves the field
            ' untouched.
            If Not Me._ID.Equals(value) Then
                Me._ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DateTime column maps to Date, kept nullable so that a missing time stays distinct from
    ''' Date.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="DateTime")>
    Public Property CAS() As System.Nullable(Of Date)
        Get
            Return Me._CAS
        End Get
        Set
            If Not Me._CAS.Equals(value) Then
                Me._CAS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL Server Float defaults to eight bytes, matching Double, so coordinates arrive without
    ''' loss of precision.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float")>
    Public Property LAT() As System.Nullable(Of Double)
        Get
            Return Me._LAT
        End Get
        Set
            ' For Double, Equals treats NaN as equal to NaN, unlike the = operator, so assigning
            ' NaN over NaN also skips the write.
            If Not Me._LAT.Equals(value) Then
                Me._LAT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float")>
    Public Property LNG() As System.Nullable(Of Double)
        Get
            Return Me._LNG
        End Get
        Set
            If Not Me._LNG.Equals(value) Then
                Me._LNG = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ID", DbType:="Int")>
    Public Property P_ID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ID
        End Get
        Set
            If Not Me._P_ID.Equals(value) Then
                Me._P_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36) is only the declared column width; the property itself accepts strings of any
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_PRAJM", DbType:="NVarChar(36)")>
    Public Property P_PRAJM() As String
        Get
            Return Me._P_PRAJM
        End Get
        Set
            ' The shared String.Equals compares ordinally, treats two Nothing values as equal
            ' without throwing, and is case-sensitive, so assigning "abc" over "ABC" still writes.
            If Not String.Equals(Me._P_PRAJM, value) Then
                Me._P_PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_OSCIS", DbType:="Int")>
    Public Property P_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._P_OSCIS
        End Get
        Set
            If Not Me._P_OSCIS.Equals(value) Then
                Me._P_OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ID", DbType:="Int")>
    Public Property K_ID() As System.Nullable(Of Integer)
        Get
            Return Me._K_ID
        End Get
        Set
            If Not Me._K_ID.Equals(value) Then
                Me._K_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PRAJM", DbType:="NVarChar(36)")>
    Public Property K_PRAJM() As String
        Get
            Return Me._K_PRAJM
        End Get
        Set
            If Not String.Equals(Me._K_PRAJM, value) Then
                Me._K_PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_OSCIS", DbType:="Int")>
    Public Property K_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._K_OSCIS
        End Get
        Set
            If Not Me._K_OSCIS.Equals(value) Then
                Me._K_OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ULICE", DbType:="NVarChar(40)")>
    Public Property K_ULICE() As String
        Get
            Return Me._K_ULICE
        End Get
        Set
            If Not String.Equals(Me._K_ULICE, value) Then
                Me._K_ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_MESTO", DbType:="NVarChar(50)")>
    Public Property K_MESTO() As String
        Get
            Return Me._K_MESTO
        End Get
        Set
            If Not String.Equals(Me._K_MESTO, value) Then
                Me._K_MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Five characters wide and held as String rather than a number, so leading zeros in a value
    ''' such as "01234" are kept.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PSC", DbType:="NVarChar(5)")>
    Public Property K_PSC() As String
        Get
            Return Me._K_PSC
        End Get
        Set
            If Not String.Equals(Me._K_PSC, value) Then
                Me._K_PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_LAT", DbType:="Float")>
    Public Property K_LAT() As System.Nullable(Of Double)
        Get
            Return Me._K_LAT
        End Get
        Set
            If Not Me._K_LAT.Equals(value) Then
                Me._K_LAT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_LNG", DbType:="Float")>
    Public Property K_LNG() As System.Nullable(Of Double)
        Get
            Return Me._K_LNG
        End Get
        Set
            If Not Me._K_LNG.Equals(value) Then
                Me._K_LNG = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other text columns, this one is mapped as VarChar rather than NVarChar, though
    ''' the .NET side is String either way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_NAZEV", DbType:="VarChar(150)")>
    Public Property U_NAZEV() As String
        Get
            Return Me._U_NAZEV
        End Get
        Set
            If Not String.Equals(Me._U_NAZEV, value) Then
                Me._U_NAZEV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_BARVA", DbType:="Int")>
    Public Property U_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._U_BARVA
        End Get
        Set
            If Not Me._U_BARVA.Equals(value) Then
                Me._U_BARVA = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAV", DbType:="Int")>
    Public Property STAV() As System.Nullable(Of Integer)
        Get
            Return Me._STAV
        End Get
        Set
            If Not Me._STAV.Equals(value) Then
                Me._STAV = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDALENOST", DbType:="Float")>
    Public Property VZDALENOST() As System.Nullable(Of Double)
        Get
            Return Me._VZDALENOST
        End Get
        Set
            If Not Me._VZDALENOST.Equals(value) Then
                Me._VZDALENOST = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA
        End Get
        Set
            If Not Me._PRACOVNIK_BARVA.Equals(value) Then
                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property
End Class
