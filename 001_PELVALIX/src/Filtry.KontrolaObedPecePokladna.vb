''' <summary>
''' Serializable filter objects, one per kind of list (checks, meals, care, cash desk, login
''' history, records, KSS cards, dependency), each implementing ObecnyFiltr. Each filter holds its
''' criteria as properties, exposes a user name Nazev that defaults to the placeholder "&lt;nezadaný
''' název&gt;", and offers clear() to reset its criteria. ToString builds a Czech one-line summary
''' by appending ", label: value" fragments only for criteria that are set. The month-based filters
''' derive their first and last day from a single Mesic date. The care filter gets a data context
''' once in its constructor and uses it later, when ToString looks up the client's name.
''' </summary>
<System.Serializable()>
Public Class KontrolaFiltr
    Implements ObecnyFiltr

    ''' <summary>
    ''' Contract criterion: 0 means with a valid contract, 1 without one, 2 all clients. It starts
    ''' as the Integer default 0 until clear() sets it to 2.
    ''' </summary>
    Public Property Status As Integer
    ''' <summary>
    ''' Read-state criterion: 1 keeps only read items, 2 only unread ones, and any other value (the
    ''' default 0) adds nothing to the summary.
    ''' </summary>
    Public Property Precteno As Integer = 0
    ''' <summary>
    ''' The default range covers the calendar month current when the instance is created, through
    ''' Prvniho and Posledniho evaluated at construction time.
    ''' </summary>
    Public Property DatumOd As Date = Prvniho(Now)
    Public Property DatumDo As Date = Posledniho(Now)
    ''' <summary>
    ''' Backs the obsolete PoslednichMesicu. The value 999 is only stored here; no other member of
    ''' this class reads it.
    ''' </summary>
    Private _poslednichmesicu As Integer = 999
    Private _klient As String = ""
    Private _provedl As String = ""
    ''' <summary>
    ''' ToString treats this exact placeholder text the same way as an empty name and then falls
    ''' back to a generated description.
    ''' </summary>
    Private _Nazev As String = "<nezadaný název>"
    Public Property Klient() As String
        Get
            Return _klient
        End Get
        Set(ByVal value As String)
            _klient = value
        End Set
    End Property
    Public Property Provedl() As String
        Get
            Return _provedl
        End Get
        Set(ByVal value As String)
            _provedl = value
        End Set
    End Property
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Private _okrsek As String = ""
    Public Property Okrsek() As String
        Get
            Return _okrsek
        End Get
        Set(ByVal value As String)
            _okrsek = value
        End Set
    End Property
    <Obsolete()>
    Public Property PoslednichMesicu() As Integer
        Get
            Return _poslednichmesicu
        End Get
        Set(ByVal value As Integer)
            _poslednichmesicu = value
        End Set
    End Property
    ''' <summary>
    ''' 0 means no importance criterion. Any other value must exist as a key in the importance
    ''' dictionary used by ToString.
    ''' </summary>
    Public Property Dulezitost() As Integer = 0
    Public Property Skupina1() As String = ""
    Public Property Skupina2() As String = ""

    ''' <summary>
    ''' Returns the user-given name when one is set. Otherwise it concatenates the date range with
    ''' each active criterion in a fixed order: read state, contract status, district, DPS,
    ''' performer, importance, and groups 1 and 2.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        Else
            ' For example, Nazev "Březen" returns just "Březen". Nazev "" or the placeholder
            ' produces a text such as "Datum od: 1.3.2024, Datum do: 31.3.2024, Všichni klienti".
            If Nazev IsNot Nothing And Nazev <> "" And Nazev <> "<nezadaný název>" Then
                Return Nazev
            Else
                info = "Datum od: " & Me.DatumOd.ToShortDateString
                info = info & ", Datum do: " & Me.DatumDo.ToShortDateString
                ' The importance labels are rebuilt on every call. They are only needed when
                ' Dulezitost is non-zero.
                Dim subs As Dictionary(Of Integer, String) = PELVALIX.CreateKontrolaDulezitostDictionary(True)
                Select Case Precteno
                    Case 1
                        info &= ", jen přečtené"
                    Case 2
                        info &= ", jen nepřečtené"
                    Case Else
                End Select
                Select Case Status
                    Case 0
                        info &= ", S platnou smlouvou "
                    Case 1
                        info &= ", Bez platné smlouvy"
                    Case 2
                        info &= ", Všichni klienti"
                End Select
                If Me.Okrsek <> "" Then info = info & ", Okrsek: " & Me.Okrsek
                If Me.Klient <> "" Then info = info & ", DPS: " & Me.Klient
                If Me.Provedl <> "" Then info = info & ", Provedl: " & Me.Provedl
                ' Item throws KeyNotFoundException if Dulezitost is non-zero but has no label in
                ' the dictionary.
                If Dulezitost <> 0 Then info = info & ", Důležitost: " & subs.Item(Dulezitost)
                If Me.Skupina1 <> "" Then info = info & ", Skupina1 - " & Me.Skupina1
                If Me.Skupina2 <> "" Then info = info & ", Skupina2 - " & Me.Skupina2
                Return info
            End If
        End If
    End Function

    ''' <summary>
    ''' Resets the contract criterion to "all clients", the range to the current month, and the text
    ''' criteria to empty. Precteno, Dulezitost and Nazev keep their values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.Status = 2
        Me.DatumOd = Prvniho(Now)
        Me.DatumDo = Posledniho(Now)
        Me.Klient = ""
        Me.Provedl = ""
        Me.Okrsek = ""
        Me.Skupina1 = ""
        Me.Skupina2 = ""
    End Sub

End Class
''' <summary>
''' Meal filter for one calendar month, narrowed by delivery route, district and type of diner. The
''' month boundaries come from Mesic.
''' </summary>
<System.Serializable()>
Public Class ObedFiltr
    Implements ObecnyFiltr
    Private _trasa As String = ""
    Private _Nazev As String = "<nezadaný název>"

    Private _okrsek As String = ""
    ''' <summary>
    ''' Defaults to the moment of construction. Only its year and month are used by prvniho and
    ''' posledniho.
    ''' </summary>
    Private _mesic As Date = Now
    Private _stravnici As Integer = 0

    Public Property Mesic() As Date
        Get
            Return _mesic
        End Get
        Set(ByVal value As Date)
            _mesic = value
        End Set
    End Property

    Public ReadOnly Property prvniho() As Date
        Get
            ' Mesic 15.3.2024 gives 1.3.2024. The time of day is dropped because DateSerial builds
            ' a date-only value.
            Return DateSerial(Year(_mesic), Month(_mesic), 1)
        End Get
    End Property

    Public ReadOnly Property posledniho() As Date
        Get
            ' The day part comes from PocetDnu for the month and year of Mesic, which gives the
            ' last day of that month.
            Return DateSerial(Year(_mesic), Month(_mesic), PocetDnu(Month(_mesic), Year(_mesic)))
        End Get
    End Property

    Public Property Trasa() As String
        Get
            Return _trasa
        End Get
        Set(ByVal value As String)
            _trasa = value
        End Set
    End Property

    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property


    Public Property Okrsek() As String
        Get
            Return _okrsek
        End Get
        Set(ByVal value As String)
            _okrsek = value
        End Set
    End Property

    ''' <summary>
    ''' Diner type: 0 all, 1 clients, 2 staff, 3 outside diners. StravniciSlovy and ToString both
    ''' use this mapping.
    ''' </summary>
    Public Property Stravnici() As Integer
        Get
            Return _stravnici
        End Get
        Set(ByVal value As Integer)
            _stravnici = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the diner type. 0 yields an empty string, and any value outside 0–3 falls through
    ''' to Nothing.
    ''' </summary>
    Public ReadOnly Property StravniciSlovy() As String
        Get
            Select Case Me.Stravnici
                Case 0
                    Return ""
                Case 1
                    Return "Klienti"
                Case 2
                    Return "Pracovníci"
                Case 3
                    Return "Cizí strávníci"
            End Select
            Return Nothing
        End Get
    End Property
    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        End If
        ' Starts with the month name and year, formatted by the current culture.
        info = info & Me.Mesic.ToString("MMMM yyyy")
        If Me.Okrsek <> "" Then info = info & ", Okrsek: " & Me.Okrsek
        If Me.Trasa <> "" Then info = info & ", Trasa: " & Me.Trasa
        Select Case Stravnici
            Case 0
                info &= ", všichni strávníci"
            Case 1
                info &= ", pouze klienti"
            Case 2
                info &= ", pouze pracovníci"
            Case 3
                info &= ", pouze cizí strávníci"
            Case Else
        End Select
        Return info
    End Function

    ''' <summary>
    ''' Clears route, district and diner type. Mesic and Nazev are kept.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.Trasa = ""
        Me.Okrsek = ""
        Me.Stravnici = 0
    End Sub

End Class
''' <summary>
''' Care filter for one calendar month, narrowed by payment method, task, district, caregiver, donor
''' office and optionally one client.
''' </summary>
<System.Serializable()>
Public Class PeceFiltr
    Implements ObecnyFiltr
    ''' <summary>
    ''' Obtained once per instance in the constructor. ToString passes it to FindKlient to resolve
    ''' the client name.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    Private _zpusobplaceni As String = ""
    Private _Nazev As String = "<nezadaný název>"
    Private _okrsek As String = ""
    Private _Pecovatelka As String = ""
    Private _ukon As String = ""
    Private _mesic As Date = Now
    ''' <summary>
    ''' Client id. Nothing means no client criterion, and ToString then skips the client lookup.
    ''' </summary>
    Private _klient As Integer? = Nothing
    Private _donator As String = ""

    Public Property Mesic() As Date
        Get
            Return _mesic
        End Get
        Set(ByVal value As Date)
            _mesic = value
        End Set
    End Property

    Public ReadOnly Property prvniho() As Date
        Get
            Return DateSerial(Year(_mesic), Month(_mesic), 1)
        End Get
    End Property

    Public ReadOnly Property posledniho() As Date
        Get
            Return DateSerial(Year(_mesic), Month(_mesic), PocetDnu(Month(_mesic), Year(_mesic)))
        End Get
    End Property

    Public Property ZpusobPlaceni() As String
        Get
            Return _zpusobplaceni
        End Get
        Set(ByVal value As String)
            _zpusobplaceni = value
        End Set
    End Property

    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property

    Public Property Ukon() As String
        Get
            Return _ukon
        End Get
        Set(ByVal value As String)
            _ukon = value
        End Set
    End Property

    Public Property Okrsek() As String
        Get
            Return _okrsek
        End Get
        Set(ByVal value As String)
            _okrsek = value
        End Set
    End Property

    Public Property Pecovatelka() As String
        Get
            Return _Pecovatelka
        End Get
        Set(ByVal value As String)
            _Pecovatelka = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore leaves KLIENT out of XML serialization, so an XML-deserialized instance starts
    ''' with no client selected.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore>
    Public Property KLIENT() As Integer?
        Get
            Return _klient
        End Get
        Set(ByVal value As Integer?)
            _klient = value
        End Set
    End Property

    Public Property Donator() As String
        Get
            Return _donator
        End Get
        Set(ByVal value As String)
            _donator = value
        End Set
    End Property


    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        End If
        info = info & Me.Mesic.ToString("MMMM yyyy")
        If Me.Okrsek <> "" Then info = info & ", Okrsek: " & Me.Okrsek
        If Me.Pecovatelka <> "" Then info = info & ", Pečovatelka: " & Me.Pecovatelka
        If Me.ZpusobPlaceni <> "" Then info = info & ", Způsob placení: " & Me.ZpusobPlaceni
        If Me.Ukon <> "" Then info = info & ", Úkon: " & Me.Ukon
        If Me.Donator <> "" Then info = info & ", Obecní úřad: " & Me.Donator
        ' Resolves the id to the client's PRAJM through the context fetched in the constructor.
        If Me.KLIENT IsNot Nothing Then info = info & ", Klient: " & FindKlient(Me.KLIENT.Value, myContext).PRAJM
        Return info
    End Function

    Public Sub clear() Implements ObecnyFiltr.clear
        Me.ZpusobPlaceni = ""
        Me.Ukon = ""
        Me.Okrsek = ""
        Me.Pecovatelka = ""
        Me.Donator = ""
        Me.KLIENT = Nothing
    End Sub

    ''' <summary>
    ''' Each new instance calls GetContext(False), including instances created by deserializers that
    ''' use this constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        myContext = GetContext(False)
    End Sub

End Class
''' <summary>
''' Cash-desk filter for one calendar month, optionally limited to one cash-desk type.
''' </summary>
<System.Serializable()>
Public Class PokladnaFiltr
    Implements ObecnyFiltr
    Public Sub New()
        MyBase.New()
    End Sub
    Private _Nazev As String = "<nezadaný název>"
    Private _mesic As Date = Now
    Private _druhPokladny As String = ""
    Public Property Mesic() As Date
        Get
            Return _mesic
        End Get
        Set(ByVal value As Date)
            _mesic = value
        End Set
    End Property
    Public Property DruhPokladny() As String
        Get
            Return _druhPokladny
        End Get
        Set(ByVal value As String)
            _druhPokladny = value
        End Set
    End Property
    Public ReadOnly Property prvniho() As Date
        Get
            Return DateSerial(Year(_mesic), Month(_mesic), 1)
        End Get
    End Property
    Public ReadOnly Property posledniho() As Date
        Get
            Return DateSerial(Year(_mesic), Month(_mesic), PocetDnu(Month(_mesic), Year(_mesic)))
        End Get
    End Property
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        End If
        info = info & Me.Mesic.ToString("MMMM yyyy")
        If Me.DruhPokladny <> "" Then info = info & ", Pokladna: " & Me.DruhPokladny
        Return info
    End Function
    ''' <summary>
    ''' Only moves the month back to now. The cash-desk type and Nazev are kept.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        _mesic = Now
    End Sub
End Class
''' <summary>
''' Login-history filter over a date range that starts as the current month.
''' </summary>
<System.Serializable()>
Public Class HistoriePrihlaseniFiltr
    Implements ObecnyFiltr
    Private _Nazev As String = "<nezadaný název>"
    ''' <summary>
    ''' Auto-property initializers run in declaration order, so DatumOd is already the first of the
    ''' month when DatumDo's initializer reads it.
    ''' </summary>
    Public Property DatumOd() As Date = DateSerial(Now.Year, Now.Month, 1)
    Public Property DatumDo() As Date = Posledniho(DatumOd)
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    Public Sub clear() Implements ObecnyFiltr.clear
        Me.DatumOd = DateSerial(Now.Year, Now.Month, 1)
        Me.DatumDo = Posledniho(Me.DatumOd)
    End Sub

    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        Else
            Dim OdDT As DateTime
            ' The date is formatted to text and parsed back with the current culture. If parsing
            ' fails, OdDT keeps its default DateTime value.
            DateTime.TryParse(Me.DatumOd.ToString, OdDT)
            info = info & "Datum od: " & OdDT.ToShortDateString
            Dim DoDT As DateTime
            DateTime.TryParse(Me.DatumDo.ToString, DoDT)
            info = info & "  Datum do: " & DoDT.ToShortDateString
            Return info
        End If
    End Function
End Class
''' <summary>
''' Record filter with optional date bounds and an optional cap on the number of records.
''' </summary>
<System.Serializable()>
Public Class ZaznamyFiltr
    Implements ObecnyFiltr
    Public Sub New()
        MyBase.New()
    End Sub
    Private _Nazev As String = "<nezadaný název>"
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
    ''' <summary>
    ''' Nullable bounds: Nothing leaves that bound out of the summary.
    ''' </summary>
    Public Property DatumOd As Date? = Prvniho(Today)
    Public Property DatumDo As Date? = Posledniho(Today)
    ''' <summary>
    ''' 0 or a negative value means all records. A positive value is the maximum count.
    ''' </summary>
    Public Property PocetZaznamu() As Long = 0
    Public Sub clear() Implements ObecnyFiltr.clear
        DatumOd = Prvniho(Today)
        DatumDo = Posledniho(Today)
    End Sub
    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        Else
            If DatumOd IsNot Nothing Then
                Dim OdDT As DateTime
                DateTime.TryParse(CStr(DatumOd.Value), OdDT)
                info = info & "Datum od: " & OdDT.ToShortDateString
            End If
            If DatumDo IsNot Nothing Then
                Dim DoDT As Date
                Date.TryParse(CStr(DatumDo.Value), DoDT)
                info = info & ", datum do: " + DoDT.ToShortDateString
            End If
            ' For example, PocetZaznamu 50 appends ", prvních 50 záznamů.", while 0 appends ",
            ' všechny záznamy.".
            If PocetZaznamu > 0 Then
                info = info & String.Format(", prvních {0} záznamů.", PocetZaznamu)
            Else
                info = info & ", všechny záznamy."
            End If
            Return info
        End If
    End Function
End Class
''' <summary>
''' KSS card filter with an optional date range and two status codes that are resolved to labels
''' through dictionaries.
''' </summary>
<System.Serializable()>
Public Class KSSFiltr
    Implements ObecnyFiltr
    Public Sub New()
        MyBase.New()
    End Sub
    Private _Nazev As String = "<nezadaný název>"
    Public Property DatumOd() As Date? = Prvniho(Now)
    Public Property DatumDo() As Date? = Posledniho(Now)
    ''' <summary>
    ''' Card status code, used as a key into the KSS status dictionary. The default is 0.
    ''' </summary>
    Public Property Status() As Integer = 0
    ''' <summary>
    ''' Client status code, used as a key into the client status dictionary. The default is 2.
    ''' </summary>
    Public Property StatusKlienta() As Integer = 2
    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        Else
            info = ""
            If DatumOd IsNot Nothing Then
                Dim OdDT As DateTime
                DateTime.TryParse(CStr(DatumOd.Value), OdDT)
                info = info & "Datum od: " & OdDT.ToShortDateString
            End If
            If DatumDo IsNot Nothing Then
                Dim DoDT As Date
                Date.TryParse(CStr(DatumDo.Value), DoDT)
                info = info & " Datum do: " + DoDT.ToShortDateString
            End If
            ' Item throws KeyNotFoundException when Status or StatusKlienta has no entry in its
            ' dictionary.
            Dim subs As Dictionary(Of Integer, String) = PELVALIX.CreateKssStatusDictionary()
            info = info & ", Karty: " & subs.Item(Me.Status)
            Dim subs2 As Dictionary(Of Integer, String) = PELVALIX.CreateKlientStatusDictionary()
            info = info & ", Klienti: " & subs2.Item(Me.StatusKlienta)
            Return info
        End If

    End Function
    ''' <summary>
    ''' Resets only the date range to the current month. The status codes are kept.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        DatumOd = Prvniho(Now)
        DatumDo = Posledniho(Now)
    End Sub
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
End Class

''' <summary>
''' Dependency filter by client status, district and PnP degree, with a choice between showing all
''' PnP records or only the last one.
''' </summary>
<Serializable()>
Public Class ZavislostFiltr
    Implements ObecnyFiltr

    Public Sub New()
        MyBase.New()
    End Sub
    Private _Nazev As String = "<nezadaný název>"

    Public Property StatusKlienta() As Integer = 2
    Public Property Okrsek() As String = ""
    ''' <summary>
    ''' Each flag includes one PnP degree, with PnP0 meaning none. All degrees are included by
    ''' default.
    ''' </summary>
    Public Property PnP0() As Boolean = True
    Public Property PnP1() As Boolean = True
    Public Property PnP2() As Boolean = True
    Public Property PnP3() As Boolean = True
    Public Property PnP4() As Boolean = True
    Public Property PnP5() As Boolean = True
    Public Property ZobrazitVsePnP() As Boolean = True
    Public Property ZobrazitPosledniPnP() As Boolean = False

    Public Overrides Function ToString() As String
        Dim info As String = ""
        If Me Is Nothing Then
            Return "filtr není nastaven"
        Else
            Dim subs As Dictionary(Of Integer, String) = PELVALIX.CreateKlientStatusDictionary()
            info = info & "Klienti: " & subs.Item(Me.StatusKlienta)
            If Okrsek <> "" Then info = info & ", Okrsek: " & Okrsek
            ' Collects the selected degrees in order. For example, only PnP0 and PnP2 set gives ",
            ' Stupně PnP: (nemá), 2". With no flags set, the fragment is omitted.
            Dim span As New List(Of String)
            If PnP0 Then span.Add("(nemá)")
            If PnP1 Then span.Add("1")
            If PnP2 Then span.Add("2")
            If PnP3 Then span.Add("3")
            If PnP4 Then span.Add("4")
            If span.Count > 0 Then info = info & ", Stupně PnP: " & Join(span.ToArray, ", ")
            ' ZobrazitVsePnP takes precedence: ZobrazitPosledniPnP only appears in the summary
            ' when ZobrazitVsePnP is False.
            If ZobrazitVsePnP Then
                info = info & ", zobrazit všechny PnP"
            ElseIf ZobrazitPosledniPnP Then
                info = info & ", zobrazit pouze poslední PnP"
            End If
            Return info
        End If

    End Function
    ''' <summary>
    ''' Restores client status 2, an empty district and flags PnP0–PnP4. PnP5, the two display
    ''' switches and Nazev keep their values.
    ''' </summary>
    Public Sub clear() Implements ObecnyFiltr.clear
        StatusKlienta = 2
        Okrsek = ""
        PnP0 = True
        PnP1 = True
        PnP2 = True
        PnP3 = True
        PnP4 = True
    End Sub
    Public Property Nazev() As String Implements ObecnyFiltr.Nazev
        Get
            Return _Nazev
        End Get
        Set(ByVal value As String)
            _Nazev = value
        End Set
    End Property
End Class
