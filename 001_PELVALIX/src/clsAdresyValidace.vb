Imports System.Threading

''' <summary>
''' Routes address checks and lookups (address existence, street and town search, GPS, ORP, address
''' legalization) to a remote validator when it reports remote validation as configured, and
''' otherwise to a local validator. Both validators are built once in the constructor from the same
''' data context and loaded configuration, and callers reach the single instance through
''' GetSingleton. Each method sets ValidaceFunguje to True on entry and to False only when no
''' validator produced an answer. Callers can therefore read the flag after a call to tell a real
''' result from the empty default. Validator exceptions are swallowed, not propagated.
''' </summary>
Public Class clsAdresyValidace
    Implements IAdresyValidace

    Private vlaknoRemote As Thread
    Private vlaknoStop As Boolean = False
    Private lockVlaknoStop As New Object
    Private validatorRemote As clsAdresyValidaceRemote2
    Private validatorLocal As clsAdresyValidaceLocal
    Private validaceFungujeRemote As Boolean = False
    Private validaceFungujeLocal As Boolean = False
    ''' <summary>
    ''' Holds the outcome of the most recent call only, whichever method it was, because every
    ''' lookup overwrites it.
    ''' </summary>
    Private _validaceFunguje As Boolean = False
    Private DB As DDataContext

    Private myKonfigurace As clsKonfigurace

    Private Shared _thisInstance As clsAdresyValidace

    Public ReadOnly Property ValidaceFunguje As Boolean
        Get
            Return _validaceFunguje
        End Get
    End Property

    Public Shared Function GetSingleton() As clsAdresyValidace
        ' The instance is created lazily on the first call and reused afterwards.
        If _thisInstance Is Nothing Then _thisInstance = New clsAdresyValidace()
        Return _thisInstance
    End Function

    Protected Sub New()
        ' DB must be assigned first because LoadDBConfig and both validator constructors receive
        ' it.
        DB = GetContext(False)
        myKonfigurace = LoadDBConfig(DB)
        'nejdřív se připojím na remote, pokud to nejde, tak lokálně
        validatorRemote = New clsAdresyValidaceRemote2(DB, myKonfigurace)
        ZkusValidatorLocal()
    End Sub

    ''' <summary>
    ''' If construction fails, validatorLocal stays Nothing and validaceFungujeLocal stays False, so
    ''' every later method skips the local path instead of calling a null validator.
    ''' </summary>
    Private Sub ZkusValidatorLocal()
        Dim valLoc As clsAdresyValidaceLocal = Nothing
        Dim fungujeLocal As Boolean
        Try
            valLoc = New clsAdresyValidaceLocal(DB)
            fungujeLocal = True
        Catch ex As Exception
            ' The error message is shown only when IsIDE() is true, so in other runs the failure
            ' is silent.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            fungujeLocal = False
        End Try
        validaceFungujeLocal = fungujeLocal
        validatorLocal = valLoc
    End Sub

    Function ExistsAdresa(mesto As String, ulice As String, psc As Integer) As ValidaceAdresyEnum Implements IAdresyValidace.ExistsAdresa
        _validaceFunguje = True
        Try
            ' Local fallback is reached in two cases: remote validation is not configured, or the
            ' remote call throws.
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Return validatorRemote.ExistsAdresa(mesto, ulice, psc)
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                Return validatorLocal.ExistsAdresa(mesto, ulice, psc)
            Catch ex As Exception
            End Try
        End If
        ' Reached only when neither validator answered. INVALID then looks like a genuine negative
        ' result, and only the flag tells the two apart.
        _validaceFunguje = False
        Return ValidaceAdresyEnum.INVALID
    End Function

    Function FindUlice(ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, lat As Double, lng As Double, popisneCislo As Boolean) As List(Of FindUliceResult) Implements IAdresyValidace.FindUlice
        _validaceFunguje = True
        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Return validatorRemote.FindUlice(ulice, cisPopisneEvidencni, cisOrientacni, lat, lng, popisneCislo)
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                Return validatorLocal.FindUlice(ulice, cisPopisneEvidencni, cisOrientacni, lat, lng, popisneCislo)
            Catch ex As Exception
            End Try
        End If
        _validaceFunguje = False
        Return New List(Of FindUliceResult)
    End Function

    Function FindMesto(mesto As String) As List(Of FindMestoResult) Implements IAdresyValidace.FindMesto
        _validaceFunguje = True
        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Return validatorRemote.FindMesto(mesto)
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                Return validatorLocal.FindMesto(mesto)
            Catch ex As Exception
            End Try
        End If
        _validaceFunguje = False
        Return New List(Of FindMestoResult)
    End Function

    Function FindGPS(mesto As String, ulice As String, psc As Integer) As GPS Implements IAdresyValidace.FindGPS
        _validaceFunguje = True
        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Dim gps As GPS = validatorRemote.FindGPS(mesto, ulice, psc)
                ' Unlike ExistsAdresa, a Nothing from the remote validator also falls through to
                ' the local one.
                If gps IsNot Nothing Then Return gps
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                Return validatorLocal.FindGPS(mesto, ulice, psc)
            Catch ex As Exception
            End Try
        End If
        _validaceFunguje = False
        Return Nothing
    End Function
    ''' <summary>
    ''' This method is remote only and has no local fallback. It also has no Implements clause, so
    ''' it is reachable only through the concrete class.
    ''' </summary>
    Function FindGPSHardcore(mesto As String, ulice As String, psc As Integer) As GPS
        _validaceFunguje = True
        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Dim gps As GPS = validatorRemote.FindGPSHardcore(mesto, ulice, psc)
                If gps IsNot Nothing Then Return gps
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        _validaceFunguje = False
        Return Nothing
    End Function


    Function FindORP(mesto As String, ulice As String, psc As Integer) As String Implements IAdresyValidace.FindORP
        _validaceFunguje = True
        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                Dim re As String = validatorRemote.FindORP(mesto, ulice, psc)
                ' A Nothing result from the remote validator triggers the local fallback, as in
                ' FindGPS.
                If Not re Is Nothing Then Return re
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                Return validatorLocal.FindORP(mesto, ulice, psc)
            Catch ex As Exception
            End Try
        End If
        _validaceFunguje = False
        Return Nothing
    End Function

    Sub LegalizujAdresu(adr As clsAdresa) Implements IAdresyValidace.LegalizujAdresu
        _validaceFunguje = True
        ' Or, not OrElse, evaluates all three tests. When the method returns early here, the flag
        ' stays True, so skipping an incomplete address is not reported as a failure.
        If String.IsNullOrWhiteSpace(adr.ulice) Or String.IsNullOrWhiteSpace(adr.mesto) Or String.IsNullOrWhiteSpace(adr.psc.ToString) Then Exit Sub

        Try
            If validatorRemote.GetJeNastavenaValidaceRemote Then
                ' The address object is changed in place, and Exit Sub stops the local validator
                ' from processing it a second time.
                validatorRemote.LegalizujAdresu(adr)
                Exit Sub
            End If
        Catch ex As Exception
            validaceFungujeRemote = False
        End Try
        If Me.validaceFungujeLocal Then
            Try
                validatorLocal.LegalizujAdresu(adr)
            Catch ex As Exception
                _validaceFunguje = False
            End Try
        Else
            _validaceFunguje = False
        End If
    End Sub

    Sub OtevriCustomAdresu(mesto As String, ulice As String, psc As Integer)
    End Sub


    ''' <summary>
    ''' Převede timespan do čitelného řetězce.
    ''' </summary>
    ''' <param name="cas">čas k převedení do čitelného řetězce</param>
    ''' <returns>po složkách zapsaný od hodin po ms vypuštěním 0 hodnot (je-li to den a víc, tak to jen konvertuje)</returns>
    Private Function TimeToString(cas As TimeSpan) As String
        ' Negative spans also return "0s" because TotalMilliseconds is then below zero.
        If cas.TotalMilliseconds <= 0 Then Return "0s" 'bez toho tam tu 0s pro nulový cas neukazalo, to nechci
        ' From 24 hours up, the default TimeSpan format is used; for example, 26 hours gives
        ' "1.02:00:00".
        If cas.TotalHours >= 24 Then Return cas.ToString
        Dim casy As New List(Of String)
        If cas.Hours > 0 Then casy.Add(cas.Hours & "h")
        If cas.Minutes > 0 Then casy.Add(cas.Minutes & "min")
        If cas.Seconds > 0 Then casy.Add(cas.Seconds & "s")
        If cas.Milliseconds > 0 Then casy.Add(cas.Milliseconds & "ms")
        ' Zero components are dropped, so 1h 0min 5s 20ms gives "1h 5s 20ms". A span under 1 ms,
        ' such as 0.5 ms, passes the first check but has no whole components, so it yields an
        ' empty string.
        Return String.Join(" ", casy.ToArray)
    End Function


End Class
