''' <summary>
''' Holds the program's settings as one serializable object: how to reach a remote address server,
''' the price rounding mode, invoice numbering and payment symbol values, texts printed on receipts,
''' invoices and postal orders, SIPO codes, the issuing company's identity and bank account, the
''' e-mail template, and several display and map flags. Field initializers give every value its
''' default on a freshly constructed instance. Almost every member is a plain get/set pair with no
''' validation, so callers must supply values in the expected form. The one computed member, fIBAN,
''' has no backing field and derives a Czech IBAN from fucet each time it is read. It returns an
''' empty string whenever the account is missing or cannot be turned into an IBAN.
''' </summary>
<System.Serializable()>
Public Class clsKonfigurace
    ''' <summary>
    ''' Each rounding mode has an explicit number, so a stored integer keeps meaning the same mode
    ''' even if the members are reordered.
    ''' </summary>
    Public Enum ZpusobZaokrouhlovaniEnum
        ''' <summary>
        ''' vždy zaokrouhlovat dolů
        ''' </summary>
        Dolu = 0
        ''' <summary>
        ''' matematické zaokrouhlování
        ''' </summary>
        Matematicky = 1
        ''' <summary>
        ''' vždy zaokrouhlovat nahoru
        ''' </summary>
        Nahoru = 2
    End Enum
    ''' <summary>
    ''' The server, port, user and password fields together describe one connection to the remote
    ''' address server; each has a default that applies until a setter overrides it.
    ''' </summary>
    Private _RemoteAddressesServer_server As String = "addresses.example"
    Public Property RemoteAddressesServer_server() As String
        Get
            Return _RemoteAddressesServer_server
        End Get
        Set(ByVal Value As String)
            _RemoteAddressesServer_server = Value
        End Set
    End Property
    Private _RemoteAddressesServer_port As Integer = 17007
    Public Property RemoteAddressesServer_port() As Integer
        Get
            Return _RemoteAddressesServer_port
        End Get
        Set(ByVal Value As Integer)
            _RemoteAddressesServer_port = Value
        End Set
    End Property
    Private _RemoteAddressesServer_user As String = "addressuser"
    Public Property RemoteAddressesServer_user() As String
        Get
            Return _RemoteAddressesServer_user
        End Get
        Set(ByVal Value As String)
            _RemoteAddressesServer_user = Value
        End Set
    End Property
    Private _RemoteAddressesServer_password As String = "<REMOTE_ADDRESSES_PASSWORD>"
    Public Property RemoteAddressesServer_password() As String
        Get
            Return _RemoteAddressesServer_password
        End Get
        Set(ByVal Value As String)
            _RemoteAddressesServer_password = Value
        End Set
    End Property
    ''' <summary>
    ''' New configurations round mathematically unless another mode is set.
    ''' </summary>
    Private _zaokr As ZpusobZaokrouhlovaniEnum = ZpusobZaokrouhlovaniEnum.Matematicky
    Public Property ZpusobZaokrouhlovani() As ZpusobZaokrouhlovaniEnum
        Get
            Return _zaokr
        End Get
        Set(ByVal Value As ZpusobZaokrouhlovaniEnum)
            _zaokr = Value
        End Set
    End Property
    ''' <summary>
    ''' Has no initializer, so the invoice prefix starts at 0.
    ''' </summary>
    Private _prefixFaktury As Integer
    Public Property PrefixFaktury() As Integer
        Get
            Return _prefixFaktury
        End Get
        Set(ByVal Value As Integer)
            _prefixFaktury = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored as a text pattern; nothing in this class expands or checks it.
    ''' </summary>
    Private _vsFaktury As String = "RAyyyy"
    Public Property VsFaktury() As String
        Get
            Return _vsFaktury
        End Get
        Set(ByVal Value As String)
            _vsFaktury = Value
        End Set
    End Property
    ''' <summary>
    ''' The specific symbol starts empty rather than Nothing.
    ''' </summary>
    Private _ssFaktury As String = ""
    Public Property SSFaktury() As String
        Get
            Return _ssFaktury
        End Get
        Set(ByVal Value As String)
            _ssFaktury = Value
        End Set
    End Property
    ''' <summary>
    ''' Computed on every read from fucet, with no caching, so it always follows the current account
    ''' value. The result is either a full IBAN string or an empty string, and the getter never
    ''' throws for a malformed account.
    ''' </summary>
    Public ReadOnly Property fIBAN As String
        Get
            ' VB string comparison treats Nothing as equal to "", so an unset account also yields
            ' an empty IBAN.
            If fucet = "" Then
                fIBAN = ""
            Else
                Dim cc As clsBankovniUcet
                ' Only UcetException from parsing the account is turned into an empty result; any
                ' other exception from the clsBankovniUcet constructor still reaches the caller.
                Try
                    cc = New clsBankovniUcet(fucet)
                Catch ex As UcetException
                    Return ""
                End Try
                Dim b As SinKien.IBAN4Net.Iban
                ' Builds a Czech IBAN from the bank code, prefix and base part split out by
                ' clsBankovniUcet; any failure inside the builder, such as a part of the wrong
                ' length, returns "" instead of propagating.
                Try
                    b = (New SinKien.IBAN4Net.IbanBuilder()).CountryCode(SinKien.IBAN4Net.CountryCode.GetCountryCode("CZ")).
                        BankCode(cc.kodBanky).
                        AccountNumberPrefix(cc.predcisli).
                        AccountNumber(cc.zakladniCast).Build()
                Catch ex As Exception
                    Return ""
                End Try
                ' Assigning to the property name sets the getter's return value, just as Return
                ' would.
                fIBAN = b.ToString
            End If
        End Get
    End Property
    Private _StvrzenkaNadpis As String
    ''' <summary>
    ''' Nazev firmy pro potvrzenku
    ''' </summary>
    Public Property StvrzenkaNadpis() As String
        Get
            Return _StvrzenkaNadpis
        End Get
        Set(ByVal Value As String)
            _StvrzenkaNadpis = Value
        End Set
    End Property
    Private _StvrzenkaAdresa As String
    ''' <summary>
    ''' Adresa vypisana pod nazvem na potvrzenkach
    ''' </summary>
    Public Property StvrzenkaAdresa() As String
        Get
            Return _StvrzenkaAdresa
        End Get
        Set(ByVal Value As String)
            _StvrzenkaAdresa = Value
        End Set
    End Property
    ''' <summary>
    ''' This and the other receipt and invoice texts below have no initializer, so they start as
    ''' Nothing, not "", unlike the company fields further down.
    ''' </summary>
    Private _StvrzenkaTextVlevo As String
    Public Property StvrzenkaTextVlevo() As String
        Get
            Return _StvrzenkaTextVlevo
        End Get
        Set(value As String)
            _StvrzenkaTextVlevo = value
        End Set
    End Property
    Private _StvrzenkaTextVpravo As String
    Public Property StvrzenkaTextVpravo() As String
        Get
            Return _StvrzenkaTextVpravo
        End Get
        Set(value As String)
            _StvrzenkaTextVpravo = value
        End Set
    End Property
    Private _FakturaTextVlevo As String
    Public Property FakturaTextVlevo() As String
        Get
            Return _FakturaTextVlevo
        End Get
        Set(value As String)
            _FakturaTextVlevo = value
        End Set
    End Property
    Private _FakturaTextVpravo As String
    Public Property FakturaTextVpravo() As String
        Get
            Return _FakturaTextVpravo
        End Get
        Set(value As String)
            _FakturaTextVpravo = value
        End Set
    End Property

    ''' <summary>
    ''' 0 is the explicit starting value for the invoice recipient ID.
    ''' </summary>
    Private _FakturaPrijemceID As Integer = 0
    Public Property FakturaPrijemceID() As Integer
        Get
            Return _FakturaPrijemceID
        End Get
        Set(ByVal Value As Integer)
            _FakturaPrijemceID = Value
        End Set
    End Property

    ''' <summary>
    ''' The two postal order texts start as Nothing until set.
    ''' </summary>
    Private _SlozenkaUcelPlatby As String
    Public Property SlozenkaUcelPlatby() As String
        Get
            Return _SlozenkaUcelPlatby
        End Get
        Set(ByVal Value As String)
            _SlozenkaUcelPlatby = Value
        End Set
    End Property
    Private _SlozenkaZpravaProPrijemce As String
    Public Property SlozenkaZpravaProPrijemce() As String
        Get
            Return _SlozenkaZpravaProPrijemce
        End Get
        Set(ByVal Value As String)
            _SlozenkaZpravaProPrijemce = Value
        End Set
    End Property
    ''' <summary>
    ''' The SIPO organisation number and fee code are kept as strings and are not validated here.
    ''' </summary>
    Private _SIPOCisloOrganizace As String
    Public Property SIPOCisloOrganizace() As String
        Get
            Return _SIPOCisloOrganizace
        End Get
        Set(ByVal Value As String)
            _SIPOCisloOrganizace = Value
        End Set
    End Property

    Private _SIPOKodPoplatku As String
    Public Property SIPOKodPoplatku() As String
        Get
            Return _SIPOKodPoplatku
        End Get
        Set(ByVal Value As String)
            _SIPOKodPoplatku = Value
        End Set
    End Property

    ''' <summary>
    ''' The SIPO offset defaults to 2; the setter accepts any integer, including negative values.
    ''' </summary>
    Private _SIPOOffset As Integer = 2
    Public Property SIPOOffset() As Integer
        Get
            Return _SIPOOffset
        End Get
        Set(ByVal Value As Integer)
            _SIPOOffset = Value
        End Set
    End Property

    ''' <summary>
    ''' All of the company identity fields start as "", so callers reading them on a new instance
    ''' get an empty string rather than Nothing.
    ''' </summary>
    Private _fnazev As String = ""
    Public Property fnazev() As String
        Get
            Return _fnazev
        End Get
        Set(ByVal Value As String)
            _fnazev = Value
        End Set
    End Property
    Private _fjmeno As String = ""
    Public Property fjmeno() As String
        Get
            Return _fjmeno
        End Get
        Set(ByVal Value As String)
            _fjmeno = Value
        End Set
    End Property
    Private _fprijmeni As String = ""
    Public Property fprijmeni() As String
        Get
            Return _fprijmeni
        End Get
        Set(ByVal Value As String)
            _fprijmeni = Value
        End Set
    End Property
    Private _fulice As String = ""
    Public Property fulice() As String
        Get
            Return _fulice
        End Get
        Set(ByVal Value As String)
            _fulice = Value
        End Set
    End Property
    Private _fpsc As String = ""
    Public Property fpsc() As String
        Get
            Return _fpsc
        End Get
        Set(ByVal Value As String)
            _fpsc = Value
        End Set
    End Property
    Private _fmesto As String = ""
    Public Property fmesto() As String
        Get
            Return _fmesto
        End Get
        Set(ByVal Value As String)
            _fmesto = Value
        End Set
    End Property
    Private _fico As String = ""
    Public Property fico() As String
        Get
            Return _fico
        End Get
        Set(ByVal Value As String)
            _fico = Value
        End Set
    End Property
    Private _fdic As String = ""
    Public Property fdic() As String
        Get
            Return _fdic
        End Get
        Set(ByVal Value As String)
            _fdic = Value
        End Set
    End Property
    Private _fbanka As String = ""
    Public Property fbanka() As String
        Get
            Return _fbanka
        End Get
        Set(ByVal Value As String)
            _fbanka = Value
        End Set
    End Property
    ''' <summary>
    ''' fucet is the source for fIBAN; changing it changes the next IBAN read at once.
    ''' </summary>
    Private _fucet As String = ""
    Public Property fucet() As String
        Get
            Return _fucet
        End Get
        Set(ByVal Value As String)
            _fucet = Value
        End Set
    End Property
    Private _fks As String = ""
    Public Property fks() As String
        Get
            Return _fks
        End Get
        Set(ByVal Value As String)
            _fks = Value
        End Set
    End Property

    ''' <summary>
    ''' Default e-mail subject used until the configuration sets another.
    ''' </summary>
    Private _emailPredmet As String = "Vyúčtování"
    Public Property emailPredmet() As String
        Get
            Return _emailPredmet
        End Get
        Set(ByVal Value As String)
            _emailPredmet = Value
        End Set
    End Property

    ''' <summary>
    ''' The default body text holds the literal placeholder pattern; this class does not substitute
    ''' anything into it.
    ''' </summary>
    Private _emailtext As String = "Posíláme Vám vyúčtování péče za měsíc mmmm/yyyy."
    Public Property emailtext() As String
        Get
            Return _emailtext
        End Get
        Set(ByVal Value As String)
            _emailtext = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any integer, so values outside the documented codes are stored unchanged;
    ''' a new instance starts at 0.
    ''' </summary>
    Private _ctecky_zaokrouhleni As Integer
    ''' <summary>
    ''' V jakém formatu má být uváděno čtení z čtecek.
    ''' </summary>
    ''' <value>0 - bez zaokrouhlení na desetiny
    ''' 1 - zaokrouhleno na desetiny
    ''' 2 - jen přibližná hodnota
    ''' </value>
    Public Property ctecky_zaokrouhleni() As Integer
        Get
            Return _ctecky_zaokrouhleni
        End Get
        Set(ByVal Value As Integer)
            _ctecky_zaokrouhleni = Value
        End Set
    End Property
    ''' <summary>
    ''' Both hour-format flags default to True; the invoice and receipt flags are independent, so
    ''' one document type can use the other format.
    ''' </summary>
    Private _NovyFormatHodinFaktura As Boolean = True
    ''' <summary>
    ''' Tato polozka urcuje pri vystaveni faktury, zda budeme pouzivat novy format hodin,
    ''' tedy hodina 16->17
    ''' nebo to bude ukazane jako hodina 17, bez odecitani
    ''' </summary>
    ''' <value>True..pouze jedna varianta
    ''' </value>
    Public Property NovyFormatHodinFaktura() As Boolean
        Get
            Return _NovyFormatHodinFaktura
        End Get
        Set(ByVal Value As Boolean)
            _NovyFormatHodinFaktura = Value
        End Set
    End Property

    Private _NovyFormatHodinStvrzenka As Boolean = True
    ''' <summary>
    ''' Tato polozka urcuje pri vystaveni stvrzenky, zda budeme pouzivat novy format hodin,
    ''' tedy hodina 16->17
    ''' nebo to bude ukazane jako hodina 17, bez odecitani
    ''' </summary>
    ''' <value>True..pouze jedna varianta
    ''' </value>
    Public Property NovyFormatHodinStvrzenka() As Boolean
        Get
            Return _NovyFormatHodinStvrzenka
        End Get
        Set(ByVal Value As Boolean)
            _NovyFormatHodinStvrzenka = Value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False, the case without employment relationships.
    ''' </summary>
    Private _MPSVZamestnanciPomery As Boolean = False
    ''' <summary>
    ''' Tato polozka urcuje, jestli se v projektu pracuje s pracovnim pomerem. Jestli jde tedy
    ''' o zamestnanecke pomery mezi firmou a asistentem. Rovnez je to akceptovano i u MPSV, kdy
    ''' pri exportu se generuje vzdy o dilu klienta a dilu asistenta.
    ''' </summary>
    ''' <value>
    ''' False - klasicke obcanske sml. bez pracovnich pomeru
    ''' True - sml. pomer je pouze na firmu - klienta, asistenta nekdo zamestnava
    ''' </value>
    Public Property MPSVZamestnanciPomery() As Boolean
        Get
            Return _MPSVZamestnanciPomery
        End Get
        Set(ByVal Value As Boolean)
            _MPSVZamestnanciPomery = Value
        End Set
    End Property
    ''' <summary>
    ''' The three map source flags are separate booleans with no coupling; only mapy.cz is on by
    ''' default, and nothing here stops several from being True at once or all from being False.
    ''' </summary>
    Private _MapyPodkladyMapyCz As Boolean = True
    ''' <summary>
    ''' Nastaveni, jestli se maji v programu mapy.cz jako mapove podklady pro geolokalizace
    ''' </summary>
    Public Property MapyPodkladyMapyCz() As Boolean
        Get
            Return _MapyPodkladyMapyCz
        End Get
        Set(ByVal Value As Boolean)
            _MapyPodkladyMapyCz = Value
        End Set
    End Property
    Private _MapyPodkladyOpenStreet As Boolean = False
    ''' <summary>
    ''' Nastaveni, jestli se maji v programu OpenStreetMap jako mapove podklady pro geolokalizace
    ''' </summary>
    Public Property MapyPodkladyOpenStreet() As Boolean
        Get
            Return _MapyPodkladyOpenStreet
        End Get
        Set(ByVal Value As Boolean)
            _MapyPodkladyOpenStreet = Value
        End Set
    End Property
    ''' <summary>
    ''' Google Maps stays off by default, like OpenStreetMap above.
    ''' </summary>
    Private _MapyPodkladyGoogleMaps As Boolean = False
    ''' <summary>
    ''' Nastaveni, jestli se maji v programu Google Maps jako mapove podklady pro geolokalizace
    ''' </summary>
    Public Property MapyPodkladyGoogleMaps() As Boolean
        Get
            Return _MapyPodkladyGoogleMaps
        End Get
        Set(ByVal Value As Boolean)
            _MapyPodkladyGoogleMaps = Value
        End Set
    End Property

End Class
