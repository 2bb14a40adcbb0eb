''' <summary>
''' Report row type. Every column is nullable, and each setter compares before it assigns, so
''' setting a value equal to the current one leaves the field unchanged.
''' </summary>
Public Class SpQrVykazScammersResult


    ''' <summary>
    ''' Full DateTime, not a date only; time-of-day parts take part in every comparison.
    ''' </summary>
    Private _CAS As System.Nullable(Of Date)


    ''' <summary>
    ''' The P_ and K_ fields form parallel groups of ID, PRAJM and OSCIS, and the K_ group also
    ''' carries ULICE, MESTO and PSC; each group is filled from its own result columns, and nothing
    ''' here links them.
    ''' </summary>
    Private _P_ID As System.Nullable(Of Integer)


    Private _P_PRAJM As String


    ''' <summary>
    ''' Nullable Int: P_OSCIS = K_OSCIS gives Nothing when either is Nothing, and an If treats that
    ''' as False.
    ''' </summary>
    Private _P_OSCIS As System.Nullable(Of Integer)


    Private _K_ID As System.Nullable(Of Integer)


    Private _K_PRAJM As String


    Private _K_OSCIS As System.Nullable(Of Integer)


    Private _K_ULICE As String


    Private _K_MESTO As String


    Private _K_PSC As String


    ''' <summary>
    ''' Non-Unicode VarChar(150) column held in a String; the setter accepts any length.
    ''' </summary>
    Private _U_NAZEV As String


    ''' <summary>
    ''' Float maps to Double, which is binary floating point: 0.1 + 0.2 gives 0.30000000000000004,
    ''' not 0.3, so compare with a tolerance.
    ''' </summary>
    Private _VZDALENOST As System.Nullable(Of Double)


    ''' <summary>
    ''' LINQ to SQL builds rows through this parameterless constructor and writes the Storage fields
    ''' directly, so these setters do not run during reading.
    ''' </summary>
    Public Sub New()
        ' Only the Object constructor runs, so all twelve fields start as Nothing.
        MyBase.New
    End Sub


    ''' <summary>
    ''' No Name attributes in this class, so every result column must carry the property name
    ''' exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="DateTime")>
    Public Property CAS() As System.Nullable(Of Date)
        Get
            Return Me._CAS
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' DateTime equality ignores Kind, so a Utc value with the same ticks as the stored
            ' Local one is skipped and the field keeps Kind Local.
            If (Me._CAS.Equals(value) = False) Then
                Me._CAS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ID", DbType:="Int")>
    Public Property P_ID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals: 7 over 7 is skipped, Nothing over 7 stores Nothing, and 0 over
            ' Nothing stores 0.
            If (Me._P_ID.Equals(value) = False) Then
                Me._P_ID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(36), the same declared size as K_PRAJM; neither setter checks length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_PRAJM", DbType:="NVarChar(36)")>
    Public Property P_PRAJM() As String
        Get
            Return Me._P_PRAJM
        End Get
        Set(ByVal value As String)
            ' Ordinal and case-sensitive: "abc" over "ABC" is written, and Nothing over "" is
            ' written too.
            If (String.Equals(Me._P_PRAJM, value) = False) Then
                Me._P_PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_OSCIS", DbType:="Int")>
    Public Property P_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._P_OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._P_OSCIS.Equals(value) = False) Then
                Me._P_OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ID", DbType:="Int")>
    Public Property K_ID() As System.Nullable(Of Integer)
        Get
            Return Me._K_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' K_ID is compared only with its own field; setting it equal to P_ID has no effect on
            ' P_ID.
            If (Me._K_ID.Equals(value) = False) Then
                Me._K_ID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PRAJM", DbType:="NVarChar(36)")>
    Public Property K_PRAJM() As String
        Get
            Return Me._K_PRAJM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._K_PRAJM, value) = False) Then
                Me._K_PRAJM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_OSCIS", DbType:="Int")>
    Public Property K_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._K_OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._K_OSCIS.Equals(value) = False) Then
                Me._K_OSCIS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ULICE", DbType:="NVarChar(40)")>
    Public Property K_ULICE() As String
        Get
            Return Me._K_ULICE
        End Get
        Set(ByVal value As String)
            ' Trailing spaces count: "ab" and "ab " differ, so that write is stored.
            If (String.Equals(Me._K_ULICE, value) = False) Then
                Me._K_ULICE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_MESTO", DbType:="NVarChar(50)")>
    Public Property K_MESTO() As String
        Get
            Return Me._K_MESTO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._K_MESTO, value) = False) Then
                Me._K_MESTO = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Kept as a string, so leading zeros are preserved: "01234" does not become 1234.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PSC", DbType:="NVarChar(5)")>
    Public Property K_PSC() As String
        Get
            Return Me._K_PSC
        End Get
        Set(ByVal value As String)
            ' A six-character value passes this setter although DbType declares five.
            If (String.Equals(Me._K_PSC, value) = False) Then
                Me._K_PSC = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_NAZEV", DbType:="VarChar(150)")>
    Public Property U_NAZEV() As String
        Get
            Return Me._U_NAZEV
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._U_NAZEV, value) = False) Then
                Me._U_NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Float maps to Nullable(Of Double); a NULL reads as Nothing, and Nothing plus any Double
    ''' gives Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VZDALENOST", DbType:="Float")>
    Public Property VZDALENOST() As System.Nullable(Of Double)
        Get
            Return Me._VZDALENOST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Double.Equals treats NaN as equal to NaN, so assigning NaN over NaN skips the
            ' assignment.
            If (Me._VZDALENOST.Equals(value) = False) Then
                ' 0.0 and -0.0 compare equal, so writing -0.0 over a stored 0.0 is skipped and the
                ' field keeps positive zero.
                Me._VZDALENOST = value
            End If
        End Set
    End Property

End Class
