''' <summary>
''' Holds one mapped row of worker location data: a timestamp, optional coordinates, worker, client,
''' client address, an action name and an integer colour value. LINQ to SQL fills the data
''' properties through the storage fields named in their column attributes. SHORT_INFO, INFO and
''' UKON_INFO build display text from those fields each time they are read, and their empty setters
''' discard any value assigned to them. QrDispecerEqualityComparer treats two rows as the same when
''' their ID values match.
''' </summary>
Public Class SpQrDispecerResult1
    ''' <summary>
    ''' Starts at -1; nothing in this file assigns it afterwards.
    ''' </summary>
    Public Property IS_NEW As Integer = -1
    Public Property SHORT_INFO As String
        Get
            ' CAS is shown as 24-hour time, and a Nothing worker name is replaced by "(neznámý)".
            ' For example, CAS 14:05:09 with P_PRAJM Nothing and K_PRAJM "K" gives "14:05:09 -
            ' (neznámý) je u K". A Nothing CAS formats as an empty time.
            Return String.Format("{0:HH:mm:ss} - {1} je u {2}", CAS, If(P_PRAJM, "(neznámý)"), K_PRAJM)
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property INFO As String
        Get
            ' `And` evaluates both checks, which is harmless here. Coordinates are appended only
            ' when both LAT and LNG have values, so a row with a single coordinate gets the
            ' shorter text.
            If LAT.HasValue And LNG.HasValue Then
                ' Coordinates are formatted with the en-US culture so the decimal separator is
                ' always a dot, whatever the current culture is. For example, 50.08 stays "50.08"
                ' rather than becoming "50,08" under Czech settings.
                Return String.Format("<b>Čas:</b> {0:HH:mm:ss}<br>Pracovník <b>{1}</b> je u klienta <b>{2}</b> na adrese <b>{3}, {4}</b> ({5}, {6})", CAS, If(P_PRAJM, "(neznámý)"), K_PRAJM, K_ULICE, K_MESTO, LAT.Value.ToString(Globalization.CultureInfo.CreateSpecificCulture("en-US")), LNG.Value.ToString(Globalization.CultureInfo.CreateSpecificCulture("en-US")))
            Else
                Return String.Format("<b>Čas:</b> {0:HH:mm:ss}<br>Pracovník <b>{1}</b> je u klienta <b>{2}</b> na adrese <b>{3}, {4}</b>", CAS, If(P_PRAJM, "(neznámý)"), K_PRAJM, K_ULICE, K_MESTO)
            End If
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property UKON_INFO As String
        Get
            ' U_NAZEV is inserted inside italic tags as it stands, and a Nothing value leaves the
            ' tags empty.
            Return String.Format("Provádí úkon: <i>{0}</i>", U_NAZEV)
        End Get
        Set(value As String)
        End Set
    End Property
#Region " Data Properties "

    Private _ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' The Storage setting makes LINQ to SQL write _ID directly, so loading rows skips the setter's
    ''' comparison.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", DbType:="Int")>
    Public Property ID() As System.Nullable(Of Integer)
        Get
            Return Me._ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals compares the wrapped values, and two empty values count as equal, so
            ' assigning an unchanged value, Nothing included, leaves the field alone.
            If Not (Me._ID.Equals(value)) Then
                Me._ID = value
            End If
        End Set
    End Property

    Private _CAS As System.Nullable(Of Date)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAS", DbType:="DateTime")>
    Public Property CAS() As System.Nullable(Of Date)
        Get
            Return Me._CAS
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not (Me._CAS.Equals(value)) Then
                Me._CAS = value
            End If
        End Set
    End Property

    Private _LAT As System.Nullable(Of Double)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT", DbType:="Float")>
    Public Property LAT() As System.Nullable(Of Double)
        Get
            Return Me._LAT
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If Not (Me._LAT.Equals(value)) Then
                Me._LAT = value
            End If
        End Set
    End Property

    Private _LNG As System.Nullable(Of Double)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG", DbType:="Float")>
    Public Property LNG() As System.Nullable(Of Double)
        Get
            Return Me._LNG
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If Not (Me._LNG.Equals(value)) Then
                Me._LNG = value
            End If
        End Set
    End Property

    Private _P_ID As System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ID", DbType:="Int")>
    Public Property P_ID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not (Me._P_ID.Equals(value)) Then
                Me._P_ID = value
            End If
        End Set
    End Property

    Private _P_PRAJM As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_PRAJM", DbType:="NVarChar(36)")>
    Public Property P_PRAJM() As String
        Get
            Return Me._P_PRAJM
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing and "" count as different.
            If Not String.Equals(Me._P_PRAJM, value) Then
                Me._P_PRAJM = value
            End If
        End Set
    End Property

    Private _P_OSCIS As System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_OSCIS", DbType:="Int")>
    Public Property P_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._P_OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not (Me._P_OSCIS.Equals(value)) Then
                Me._P_OSCIS = value
            End If
        End Set
    End Property

    Private _K_ID As System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ID", DbType:="Int")>
    Public Property K_ID() As System.Nullable(Of Integer)
        Get
            Return Me._K_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not (Me._K_ID.Equals(value)) Then
                Me._K_ID = value
            End If
        End Set
    End Property

    Private _K_PRAJM As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_PRAJM", DbType:="NVarChar(36)")>
    Public Property K_PRAJM() As String
        Get
            Return Me._K_PRAJM
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._K_PRAJM, value) Then
                Me._K_PRAJM = value
            End If
        End Set
    End Property

    Private _K_OSCIS As System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_OSCIS", DbType:="Int")>
    Public Property K_OSCIS() As System.Nullable(Of Integer)
        Get
            Return Me._K_OSCIS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not (Me._K_OSCIS.Equals(value)) Then
                Me._K_OSCIS = value
            End If
        End Set
    End Property

    Private _K_ULICE As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_ULICE", DbType:="NVarChar(40)")>
    Public Property K_ULICE() As String
        Get
            Return Me._K_ULICE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._K_ULICE, value) Then
                Me._K_ULICE = value
            End If
        End Set
    End Property

    Private _K_MESTO As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_MESTO", DbType:="NVarChar(50)")>
    Public Property K_MESTO() As String
        Get
            Return Me._K_MESTO
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._K_MESTO, value) Then
                Me._K_MESTO = value
            End If
        End Set
    End Property

    Private _U_NAZEV As String

    ''' <summary>
    ''' Unlike the other text columns, this one is mapped as VarChar rather than NVarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_NAZEV", DbType:="VarChar(150)")>
    Public Property U_NAZEV() As String
        Get
            Return Me._U_NAZEV
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._U_NAZEV, value) Then
                Me._U_NAZEV = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this file reads U_BARVA.
    ''' </summary>
    Private _U_BARVA As System.Nullable(Of Integer)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_U_BARVA", DbType:="Int")>
    Public Property U_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._U_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not (Me._U_BARVA.Equals(value)) Then
                Me._U_BARVA = value
            End If
        End Set
    End Property


#End Region

End Class

''' <summary>
''' Lets set operations such as Distinct or Union on these rows keep one row per ID, ignoring all
''' other fields.
''' </summary>
Friend Class QrDispecerEqualityComparer
    Implements IEqualityComparer(Of SpQrDispecerResult1)
    Public Function Equals1(x As SpQrDispecerResult1, y As SpQrDispecerResult1) As Boolean Implements IEqualityComparer(Of SpQrDispecerResult1).Equals
        ' Nullable comparison applies here, so two rows whose ID are both Nothing are treated as
        ' equal.
        If x.ID.Equals(y.ID) Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function GetHashCode1(obj As SpQrDispecerResult1) As Integer Implements IEqualityComparer(Of SpQrDispecerResult1).GetHashCode
        ' An ID with no value hashes to 0, which agrees with Equals treating all empty IDs as one
        ' key.
        Return obj.ID.GetHashCode()
    End Function
End Class
