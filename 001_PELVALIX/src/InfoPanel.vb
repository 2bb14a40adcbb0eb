''' <summary>
''' Five info panels that derive from clsInfoPanel, each giving its agenda, a display title and a
''' value computed for one record ID from DDataContext. The values are a client's contact count, a
''' formatted client address, a gender image, the days until a worker's name day and the days until
''' a worker's birthday. Each worker panel takes the first PRACOVNIKs row matching the ID, and the
''' text panels return "-" or an empty string when data is missing. The two day counters return
''' "dnes" for zero and an integer otherwise, so callers receive varying object types.
''' </summary>
Public Class InfoPanelKlientKontakty
    Inherits clsInfoPanel
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Klienti
    End Function
    Public Overrides Function GetNazev() As String
        Return "Počet kontaktů klienta"
    End Function
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Return (From k In DB.KONTAKTs Where k.KLIENT = ID Select kontaktID = k.ID).Count
    End Function
End Class

Public Class InfoPanelKlientAdresa
    Inherits clsInfoPanel
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Klienti
    End Function
    Public Overrides Function GetNazev() As String
        Return "Adresa klienta"
    End Function
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Dim adresa = (From k In DB.KLIENTs Where k.ID = ID Select New With {k.ULICE, k.MESTO, k.PSC}).FirstOrDefault
        ' With no matching client, an empty string is returned instead of a partial address.
        If adresa Is Nothing Then Return ""
        Return $"{adresa.ULICE}, {adresa.PSC} {adresa.MESTO}"
    End Function
End Class

Public Class InfoPanelPracovnikPohlavi
    Inherits clsInfoPanel
    Private btmMuz As Bitmap = My.Resources.muz32x32
    Private btmZena As Bitmap = My.Resources.zena32x32
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Pracovnici
    End Function
    Public Overrides Function GetNazev() As String
        Return "Pohlaví"
    End Function
    Public Overrides Function GetFormat() As EnumInfoPanelFormat
        Return EnumInfoPanelFormat.Obrazek
    End Function
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Dim muz = (From k In DB.PRACOVNIKs Where k.ID = ID Select m = k.MUZ).FirstOrDefault
        ' A missing record or a null MUZ falls through to the female image, so only an explicit
        ' True gives the male one.
        If muz.HasValue AndAlso muz.Value Then
            Return btmMuz
        Else
            Return btmZena
        End If
    End Function
End Class

Public Class InfoPanelPracovnikSvatek
    Inherits clsInfoPanel
    Private jmeniny As Lookup(Of String, Date)
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Pracovnici
    End Function
    Public Overrides Function GetNazev() As String
        Return "Počet dnů do svátku"
    End Function
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        ' The lookup is built on the first call and reused by later calls on the same instance.
        If Me.jmeniny Is Nothing Then Me.jmeniny = modul.CreateJmeniny()
        Dim jmeno = (From k In DB.PRACOVNIKs Where k.ID = ID Select j = k.JMENO).FirstOrDefault
        If jmeno Is Nothing OrElse String.IsNullOrEmpty(jmeno) Then Return "-"
        ' The lookup is keyed by the lowercased name, and an absent key yields an empty sequence,
        ' which ends at the Count check.
        Dim jmVm = Me.jmeniny(jmeno.ToLower).ToList
        Dim jmVmLetos As New List(Of Date)
        For Each Jm In jmVm
            Dim jmLetos As New Date(Today.Year, Jm.Month, Jm.Day)
            ' A date already passed this year moves to next year, so a 2 Jan name day seen on 10
            ' Jan counts to next 2 Jan.
            If jmLetos < Today Then
                jmVmLetos.Add(jmLetos.AddYears(1))
            Else
                jmVmLetos.Add(jmLetos)
            End If
        Next
        If jmVmLetos.Count = 0 Then Return "-"
        ' When a name has several dates, the nearest upcoming one wins.
        Dim diff = DateDiff(DateInterval.Day, Today, jmVmLetos.Min)
        If diff = 0 Then
            Return "dnes"
        Else
            Return diff
        End If
    End Function
End Class

Public Class InfoPanelPracovnikNarozeniny
    Inherits clsInfoPanel
    Public Overrides Function GetAgenda() As TypAgendy
        Return TypAgendy.Pracovnici
    End Function
    Public Overrides Function GetNazev() As String
        Return "Počet dnů do narozenin"
    End Function
    Public Overrides Function VypoctiHodnotu(DB As DDataContext, ID As Integer) As Object
        Dim nar = (From k In DB.PRACOVNIKs Where k.ID = ID Select k.NAROZENDNE).FirstOrDefault
        If nar.HasValue Then
            ' The day is clamped to the month's length, so a 29 Feb birthday becomes 28 Feb in a
            ' non-leap year.
            Dim narLetos As New Date(Today.Year, nar.Value.Month, Math.Min(nar.Value.Day, Date.DaysInMonth(Today.Year, nar.Value.Month)))
            Dim diff = narLetos - Today
            If diff.Days < 0 Then diff = narLetos.AddYears(1) - Today
            If diff.Days = 0 Then
                Return "dnes"
            Else
                Return diff.Days
            End If
        Else
            Return "-"
        End If
    End Function
End Class
