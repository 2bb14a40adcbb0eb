''' <summary>
''' Holds one row of a 25-column LINQ to SQL result combining two text labels, two Int keys, person
''' fields, a date range with a text time and Money hours, counts, a Bit flag and two GPS ids with
''' two latitude and longitude pairs. Each property maps to its column through ColumnAttribute, with
''' Name supplying exact column names that contain spaces, diacritics or a period. Storage sends
''' materialized values straight into the fields. Setters store a new value only when it differs. No
''' property is computed from another; every value is exactly what the query returned.
''' </summary>
Public Class Spps9SeznamOdpracResult
    Private _Agenda As String
    Private _TYP As String
    Private _ID As System.Nullable(Of Integer)
    Private _PRACOVNIK_ID As System.Nullable(Of Integer)
    Private _PříJmeníAJméNo As String
    Private _OsobníčíSlo As System.Nullable(Of Integer)
    Private _Funkce As String
    Private _Pozice As String
    Private _Den As String
    Private _SONESV As System.Nullable(Of Integer)
    Private _DatumOd As System.Nullable(Of Date)
    Private _DatumDo As System.Nullable(Of Date)
    Private _ČAs As String
    Private _Hodin As System.Nullable(Of Decimal)
    Private _PoznáMka As String
    Private _PláN_Klienti As System.Nullable(Of Integer)
    Private _NEODPRAC As System.Nullable(Of Integer)
    Private _ZAMEK As System.Nullable(Of Boolean)
    Private _PRACOVNIK_BARVA As System.Nullable(Of Integer)
    Private _GPS_OD As System.Nullable(Of Integer)
    Private _GPS_DO As System.Nullable(Of Integer)
    Private _LAT_OD As System.Nullable(Of Double)
    Private _LNG_OD As System.Nullable(Of Double)
    Private _LAT_DO As System.Nullable(Of Double)
    Private _LNG_DO As System.Nullable(Of Double)
    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL build one instance per row before filling all
    ''' 25 fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' Agenda is VarChar(13) text and is not validated against any list here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Agenda", DbType:="VarChar(13)")>
    Public Property Agenda() As String
        Get
            Return Me._Agenda
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Agenda, value) = false) Then
                Me._Agenda = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' TYP is declared VarChar(1) but held as a String, not a Char. Comparisons use one-character
    ''' strings, and a NULL column gives Nothing, not an empty string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYP", DbType:="VarChar(1)")>
    Public Property TYP() As String
        Get
            Return Me._TYP
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TYP, value) = false) Then
                Me._TYP = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ID and PRACOVNIK_ID are separate Int columns; neither is derived from the other or checked
    ''' against it.
    ''' </summary>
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
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_ID", DbType:="Int")>
    Public Property PRACOVNIK_ID() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK_ID.Equals(value) = false) Then
                Me._PRACOVNIK_ID = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Příjmení a jméno", Storage:="_PříJmeníAJméNo", DbType:="NVarChar(36)")>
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
    ''' Maps the exact column name "Osobní číslo". As with other Int columns, NULL reads as HasValue
    ''' False, not 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Osobní číslo", Storage:="_OsobníčíSlo", DbType:="Int")>
    Public Property OsobníčíSlo() As System.Nullable(Of Integer)
        Get
            Return Me._OsobníčíSlo
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._OsobníčíSlo.Equals(value) = false) Then
                Me._OsobníčíSlo = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Funkce", DbType:="NVarChar(30)")>
    Public Property Funkce() As String
        Get
            Return Me._Funkce
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Funkce, value) = false) Then
                Me._Funkce = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Pozice is VarChar(59) text, independent of Funkce, which is a separate NVarChar(30) column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pozice", DbType:="VarChar(59)")>
    Public Property Pozice() As String
        Get
            Return Me._Pozice
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Pozice, value) = false) Then
                Me._Pozice = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Den is text (NVarChar(30)), not a date, so ordering rows by it sorts alphabetically.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Den", DbType:="NVarChar(30)")>
    Public Property Den() As String
        Get
            Return Me._Den
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Den, value) = false) Then
                Me._Den = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SONESV is kept as a raw nullable Int and is not interpreted here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SONESV", DbType:="Int")>
    Public Property SONESV() As System.Nullable(Of Integer)
        Get
            Return Me._SONESV
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._SONESV.Equals(value) = false) Then
                Me._SONESV = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' DatumOd and DatumDo are independent nullable dates, with no check that DatumOd precedes
    ''' DatumDo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum od", Storage:="_DatumOd", DbType:="DateTime")>
    Public Property DatumOd() As System.Nullable(Of Date)
        Get
            Return Me._DatumOd
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DatumOd.Equals(value) = false) Then
                Me._DatumOd = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Datum do", Storage:="_DatumDo", DbType:="DateTime")>
    Public Property DatumDo() As System.Nullable(Of Date)
        Get
            Return Me._DatumDo
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DatumDo.Equals(value) = false) Then
                Me._DatumDo = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ČAs is VarChar(20) text returned by the query, not produced by formatting DatumOd and
    ''' DatumDo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Čas", Storage:="_ČAs", DbType:="VarChar(20)")>
    Public Property ČAs() As String
        Get
            Return Me._ČAs
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ČAs, value) = false) Then
                Me._ČAs = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hodin comes from a Money column and is not computed from the date range. For example, if
    ''' DatumOd is 8:00 and DatumDo is 12:30, Hodin is 4.5 only if the query returns 4.5. Decimal
    ''' keeps such values exact.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Hodin", DbType:="Money")>
    Public Property Hodin() As System.Nullable(Of Decimal)
        Get
            Return Me._Hodin
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._Hodin.Equals(value) = false) Then
                Me._Hodin = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Poznámka is VarChar(255) text. The setter does not trim or limit it, so longer strings set
    ''' in code are held as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Poznámka", Storage:="_PoznáMka", DbType:="VarChar(255)")>
    Public Property PoznáMka() As String
        Get
            Return Me._PoznáMka
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PoznáMka, value) = false) Then
                Me._PoznáMka = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The column name "Plán. klienti" contains a period and a space, so Name is required. The
    ''' property stands in an underscore for both.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Plán. klienti", Storage:="_PláN_Klienti", DbType:="Int")>
    Public Property PláN_Klienti() As System.Nullable(Of Integer)
        Get
            Return Me._PláN_Klienti
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PláN_Klienti.Equals(value) = false) Then
                Me._PláN_Klienti = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NEODPRAC is a separate Int column, not derived from Hodin or the dates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEODPRAC", DbType:="Int")>
    Public Property NEODPRAC() As System.Nullable(Of Integer)
        Get
            Return Me._NEODPRAC
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NEODPRAC.Equals(value) = false) Then
                Me._NEODPRAC = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' ZAMEK is a three-state Bit: True, False, or no value for NULL. Reading .Value on a NULL row
    ''' throws.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZAMEK", DbType:="Bit")>
    Public Property ZAMEK() As System.Nullable(Of Boolean)
        Get
            Return Me._ZAMEK
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._ZAMEK.Equals(value) = false) Then
                Me._ZAMEK = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' PRACOVNIK_BARVA is a raw Int held as returned, with no conversion in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRACOVNIK_BARVA", DbType:="Int")>
    Public Property PRACOVNIK_BARVA() As System.Nullable(Of Integer)
        Get
            Return Me._PRACOVNIK_BARVA
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._PRACOVNIK_BARVA.Equals(value) = false) Then
                Me._PRACOVNIK_BARVA = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' GPS_OD and GPS_DO are Int columns stored apart from the LAT and LNG pairs. The class does
    ''' not keep them consistent with the coordinates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GPS_OD", DbType:="Int")>
    Public Property GPS_OD() As System.Nullable(Of Integer)
        Get
            Return Me._GPS_OD
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._GPS_OD.Equals(value) = false) Then
                Me._GPS_OD = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GPS_DO", DbType:="Int")>
    Public Property GPS_DO() As System.Nullable(Of Integer)
        Get
            Return Me._GPS_DO
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._GPS_DO.Equals(value) = false) Then
                Me._GPS_DO = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SQL Float maps to Double, so coordinates carry about 15 to 17 significant digits.
    ''' Double.Equals, used by Nullable.Equals here, treats NaN as equal to NaN and 0.0 as equal to
    ''' -0.0, so those assignments skip the write.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_OD", DbType:="Float")>
    Public Property LAT_OD() As System.Nullable(Of Double)
        Get
            Return Me._LAT_OD
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LAT_OD.Equals(value) = false) Then
                Me._LAT_OD = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' LAT_OD and LNG_OD are each nullable on their own, so a row can have one with a value and the
    ''' other without. Callers using them as a point should check both HasValue flags.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_OD", DbType:="Float")>
    Public Property LNG_OD() As System.Nullable(Of Double)
        Get
            Return Me._LNG_OD
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LNG_OD.Equals(value) = false) Then
                Me._LNG_OD = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' LAT_DO and LNG_DO form the second coordinate pair. They follow the same Float-to-Double
    ''' mapping and independent NULL handling as the first pair.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAT_DO", DbType:="Float")>
    Public Property LAT_DO() As System.Nullable(Of Double)
        Get
            Return Me._LAT_DO
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LAT_DO.Equals(value) = false) Then
                Me._LAT_DO = value
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LNG_DO", DbType:="Float")>
    Public Property LNG_DO() As System.Nullable(Of Double)
        Get
            Return Me._LNG_DO
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._LNG_DO.Equals(value) = false) Then
                Me._LNG_DO = value
            End If
        End Set
    End Property
End Class
