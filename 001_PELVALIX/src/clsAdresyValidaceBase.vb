''' <summary>
''' Puts address validation behind IAdresyValidace with a lazily chosen inner validator. Each
''' interface call first runs NastavValidator, then delegates, and turns any exception into a
''' fallback result: INVALID, an empty list, Nothing, or no change to the address. A caught
''' exception also clears _validaceFunguje, so the next call builds a fresh validator on the cached
''' DB context. The shared VratVychoziBod picks a starting GPS point from the given address, or from
''' the first OKPs record, and ends at a fixed default coordinate when nothing resolves.
''' clsAdresyValidaceLocal implements the same interface with constant answers.
''' </summary>
Public Class clsAdresyValidaceBase
    Implements IAdresyValidace

    Private validator As IAdresyValidace = Nothing
    ''' <summary>
    ''' True only after a validator has been created; reset to False by any exception caught below.
    ''' </summary>
    Private _validaceFunguje As Boolean = False
    ''' <summary>
    ''' Obtained once through GetContext(False) and then reused; while it is Nothing, no validator
    ''' is created and every call returns its fallback.
    ''' </summary>
    Private DB As DDataContext
    Private myKonfigurace As clsKonfigurace

    Public ReadOnly Property ValidaceFunguje As Boolean
        Get
            Return Me._validaceFunguje
        End Get
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Does nothing while a working validator exists; otherwise creates a local validator whenever
    ''' a DB context is available.
    ''' </summary>
    Private Sub NastavValidator()
        If Me.ValidaceFunguje Then Return

        If DB Is Nothing Then DB = GetContext(False)

        '' local checker 
        If Me.ValidaceFunguje = False And DB IsNot Nothing Then
            Me.validator = New clsAdresyValidaceLocal(DB)
            Me._validaceFunguje = True
        End If

        If Me.ValidaceFunguje = False Then
            Me._validaceFunguje = False
        End If
    End Sub

    ''' <summary>
    ''' Every delegating method follows the same order: set up, bail out with the fallback if setup
    ''' failed, then call the inner validator inside Try.
    ''' </summary>
    Public Function ExistsAdresa(ByVal mesto As String, ByVal ulice As String, ByVal psc As Integer) As ValidaceAdresyEnum Implements IAdresyValidace.ExistsAdresa
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return ValidaceAdresyEnum.INVALID
        Try
            Return Me.validator.ExistsAdresa(mesto, ulice, psc)
        Catch ex As Exception
            ' The error text goes to ChyboveHlaseni only when IsIDE() returns True; otherwise the
            ' exception is swallowed and only the flag records it.
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Me._validaceFunguje = False

            Return ValidaceAdresyEnum.INVALID
        End Try
    End Function

    ''' <summary>
    ''' The fallback here is an empty list rather than Nothing, so callers can iterate without a
    ''' null check.
    ''' </summary>
    Public Function FindUlice(ByVal ulice As String, ByVal cisPopisneEvidencni As String, ByVal cisOrientacni As String, ByVal lat As Double, ByVal lng As Double, ByVal popisneCislo As Boolean) As System.Collections.Generic.List(Of FindUliceResult) Implements IAdresyValidace.FindUlice
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return New List(Of FindUliceResult)()
        Try
            Return Me.validator.FindUlice(ulice, cisPopisneEvidencni, cisOrientacni, lat, lng, popisneCislo)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Me._validaceFunguje = False

            Return New List(Of FindUliceResult)()
        End Try
    End Function

    Public Function FindMesto(ByVal mesto As String) As System.Collections.Generic.List(Of FindMestoResult) Implements IAdresyValidace.FindMesto
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return New List(Of FindMestoResult)()
        Try
            Return Me.validator.FindMesto(mesto)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Me._validaceFunguje = False

            Return New List(Of FindMestoResult)()
        End Try
    End Function

    Public Function FindGPS(ByVal mesto As String, ByVal ulice As String, ByVal psc As Integer) As GPS Implements IAdresyValidace.FindGPS
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return Nothing
        Try
            Return Me.validator.FindGPS(mesto, ulice, psc)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Me._validaceFunguje = False

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The fallback is Nothing, whereas the local validator itself answers with an empty string.
    ''' </summary>
    Public Function FindORP(ByVal mesto As String, ByVal ulice As String, ByVal psc As Integer) As String Implements IAdresyValidace.FindORP
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return Nothing
        Try
            Return Me.validator.FindORP(mesto, ulice, psc)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            Me._validaceFunguje = False

            Return Nothing
        End Try
    End Function

    Public Sub LegalizujAdresu(ByVal adr As clsAdresa) Implements IAdresyValidace.LegalizujAdresu
        ' A blank street, city or postcode makes this a no-op, checked before setup so no DB
        ' context is requested for incomplete addresses.
        If String.IsNullOrWhiteSpace(adr.ulice) = True Or String.IsNullOrWhiteSpace(adr.mesto) = True Or String.IsNullOrWhiteSpace(adr.psc) = True Then Return
        Me.NastavValidator()
        If Me.ValidaceFunguje = False Then Return

        '' Validujeme
        Try
            Me.validator.LegalizujAdresu(adr)
        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
            ' No value to return, so the address is left however the inner validator left it
            ' before failing.
            Me._validaceFunguje = False

        End Try
    End Sub

    ''' <summary>
    ''' Example: psc "" goes to the OKPs record; if its ADRESA_VALID is True and LAT and LNG are
    ''' both nonzero, those coordinates are returned directly. Otherwise the record's own address is
    ''' resolved.
    ''' </summary>
    Public Shared Function VratVychoziBod(ByVal DB As DDataContext, ByVal mesto As String, ByVal ulice As String, ByVal psc As String) As GPS
        If String.IsNullOrEmpty(ulice) Or String.IsNullOrEmpty(mesto) Or String.IsNullOrEmpty(psc) Then
            Dim regSluzba As ZENTETRO = GetRegSluzba(DB)
            ' All three nullable fields must have values before ADRESA_VALID is read as a Boolean
            ' and the coordinates are compared with zero.
            If regSluzba.ADRESA_VALID.HasValue AndAlso regSluzba.LAT.HasValue AndAlso regSluzba.LNG.HasValue AndAlso regSluzba.ADRESA_VALID AndAlso regSluzba.LAT <> 0 AndAlso regSluzba.LNG <> 0 Then Return New GPS() With {.LAT = regSluzba.LAT.Value, .LNG = regSluzba.LNG.Value}

            Return GetVychoziBodGPS(regSluzba.MESTO, regSluzba.ULICE, regSluzba.PSC)
        Else
            Return GetVychoziBodGPS(mesto, ulice, psc)
        End If
    End Function

    ''' <summary>
    ''' Takes the OKPs row with the lowest ID, or an empty ZENTETRO when the table has none, so
    ''' callers never receive Nothing.
    ''' </summary>
    Private Shared Function GetRegSluzba(ByVal DB As DDataContext) As ZENTETRO
        Dim regSluzba As ZENTETRO =
            (From p In DB.OKPs
             Order By p.ID
             Select p
                ).FirstOrDefault()

        If regSluzba Is Nothing Then regSluzba = New ZENTETRO()
        Return regSluzba
    End Function

    Private Shared Function GetVychoziBodGPS(ByVal mesto As String, ByVal ulice As String, ByVal psc As String) As GPS
        Dim valid As clsAdresyValidace = clsAdresyValidace.GetSingleton()
        Dim gpsVychoziBod As GPS
        Dim _psc As Integer = 0
        ' The parse result is ignored: a postcode such as "110 00" or "abc" leaves _psc at 0,
        ' which selects the default point below.
        Int32.TryParse(psc, _psc)
        Try
            ' Any blank part or a zero postcode skips the lookup entirely.
            If String.IsNullOrEmpty(ulice) Or String.IsNullOrEmpty(mesto) Or _psc = 0 Then
                gpsVychoziBod = New GPS() With {.LAT = 50.0815922, .LNG = 14.4272031}
            Else
                gpsVychoziBod = valid.FindGPS(mesto, ulice, _psc)
                If gpsVychoziBod Is Nothing Then gpsVychoziBod = New GPS() With {.LAT = 50.0815922, .LNG = 14.4272031} '' Defaultni pozice
            End If
        Catch ex As Exception
            gpsVychoziBod = New GPS() With {.LAT = 50.0815922, .LNG = 14.4272031} '' Defaultni pozice
        End Try
        Return gpsVychoziBod
    End Function
End Class

''' <summary>
''' Answers each query with a constant: VALID, empty lists, Nothing for GPS and an empty ORP string.
''' </summary>
Public Class clsAdresyValidaceLocal
    Implements IAdresyValidace

    Public DB As DDataContext

    Private stopky As System.Diagnostics.Stopwatch

    Public ReadOnly Property GetCelkovyCas As TimeSpan
        Get
            ' While stopky is Nothing, the elapsed time reads as a zero TimeSpan.
            If stopky Is Nothing Then Return New TimeSpan
            Return stopky.Elapsed
        End Get
    End Property

    Public Sub New(ByVal DB As DDataContext)
        Me.DB = DB
    End Sub

    Public Function ExistsAdresa(mesto As String, ulice As String, psc As Integer) As ValidaceAdresyEnum Implements IAdresyValidace.ExistsAdresa
        Return ValidaceAdresyEnum.VALID
    End Function

    Public Function FindUlice(ulice As String, cisPopisneEvidencni As String, cisOrientacni As String, lat As Double, lng As Double, popisneCislo As Boolean) As System.Collections.Generic.List(Of FindUliceResult) Implements IAdresyValidace.FindUlice
        Return New List(Of FindUliceResult)()
    End Function

    Public Function FindMesto(mesto As String) As System.Collections.Generic.List(Of FindMestoResult) Implements IAdresyValidace.FindMesto
        Return New List(Of FindMestoResult)()
    End Function

    Public Function FindGPS(mesto As String, ulice As String, psc As Integer) As GPS Implements IAdresyValidace.FindGPS
        Return Nothing
    End Function

    Public Function FindORP(mesto As String, ulice As String, psc As Integer) As String Implements IAdresyValidace.FindORP
        Return ""
    End Function

    Public Sub LegalizujAdresu(adr As clsAdresa) Implements IAdresyValidace.LegalizujAdresu
        ' The postcode string is passed to an Integer parameter, and the message is raised only
        ' for a result other than VALID.
        Dim validace As ValidaceAdresyEnum = Me.ExistsAdresa(adr.mesto, adr.ulice, adr.psc)
        If validace <> ValidaceAdresyEnum.VALID Then InformacniHlaseni("Adresa: '{0}' již je legalizovaná.", adr)
    End Sub
End Class
