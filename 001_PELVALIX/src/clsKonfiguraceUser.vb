' Holds one user's settings as plain properties with defaults, kept as a single shared instance
' for the whole process. GetSingleton creates that instance on its first call by reading the
' "userconfig" entry through ObjectFromXML, and uses a fresh default object if nothing comes back.
' Later calls return the same object. Callers change its properties in place and call Save, which
' writes the whole object back under the same key. Colors are stored as Integer properties, and
' XmlIgnore Color wrappers expose them with the alpha byte forced to fully opaque on read.
Option Strict On
Option Explicit On


Imports System.Xml.Serialization
Imports System.ComponentModel


<Serializable()>
Public Class clsKonfiguraceUser

    ''' <summary>
    ''' The values are explicit, and ooaskfortemplate has no initializer, so a fresh instance starts
    ''' at AFTNever (0).
    ''' </summary>
    Public Enum AskForTemplateEnum
        AFTNever = 0
        AFTAlways = 1
        AFTIfNotAvailable = 2
    End Enum

    ''' <summary>
    ''' This is Nothing until the first GetSingleton call and is then shared by every caller, so a
    ''' change made through one reference is seen by all.
    ''' </summary>
    Private Shared _thisInstance As clsKonfiguraceUser

    ''' <summary>
    ''' Only the first call touches storage; every later call returns the cached object even if the
    ''' stored data has changed since.
    ''' </summary>
    Public Shared Function GetSingleton() As clsKonfiguraceUser
        If (_thisInstance Is Nothing) Then
            _thisInstance = CType(ObjectFromXML(GetType(clsKonfiguraceUser), "userconfig"), clsKonfiguraceUser)
            ' A Nothing result from the loader falls back to a default instance, so callers never
            ' receive Nothing.
            If _thisInstance Is Nothing Then _thisInstance = New clsKonfiguraceUser
        End If
        Return _thisInstance
    End Function

    ''' <summary>
    ''' This writes the current state of this object under the same "userconfig" key that
    ''' GetSingleton reads, so the next load sees these values.
    ''' </summary>
    Public Sub Save()
        ObjectToXML(Me, "userconfig")
    End Sub

    ''' <summary>
    ''' Being Protected, this constructor keeps outside code from creating a second configuration
    ''' with New. The field initializers below run in it, so defaults based on Today and Now take
    ''' the moment of creation.
    ''' </summary>
    Protected Sub New()

    End Sub

    Public Property DlazdiceTrzby As Integer = 1

    Public Property DispecerQrInterval As Integer = 30
    Public Property DispecerQrZvuk As Boolean = True
    Public Property DispecerQrWidth As Integer = 245
    Public Property DispecerQrHeight As Integer = 346
    Public Property DispecerQrLeft As Integer = 0
    Public Property DispecerQrTop As Integer = 0


    Public Property VykazQrPracovnik As Integer = 0
    ''' <summary>
    ''' Today is evaluated when the instance is constructed, not when the property is read.
    ''' </summary>
    Public Property VykazQrDatum As Date = Today
    Public Property VykazQrWidth As Integer = 800
    Public Property VykazQrHeight As Integer = 400
    Public Property VykazQrLeft As Integer = 0
    Public Property VykazQrTop As Integer = 0


    Public Property Pece80HodinDatum As Date = Today

    Public Property FiltrKlientUdalosti As Integer = 1                 '0 zadne, 1 aktivni, 2 cekajici, 3 stornovane a neukoncene, 4 neukoncene, 5 stornovane
    Public Property FiltrKlientKontrolyPrecteno As Integer = 0         '0 vsechny, 1 aktivni, 2 stornovane, 3 necinne 
    Public Property FiltrPracovnikUdalosti As Integer = 1
    Public Property FiltrPracovnikNeodprac As Integer = 1

    Public Property Certifikat As String
    Public Property CisloSmlouvy As String

    Public Property pokladna_Datum As Nullable(Of Date)                    'datum zobrazeni před posledním vložen0 
    Public Property pokladna_Obdobi As Nullable(Of Date)                    'datum zobrazeni před posledním vložen0 

    Public Property OrganizatorTrasaVsedni As Integer = 0
    Public Property OrganizatorTrasaSoNe As Integer = 0

    ''' <summary>
    ''' This is the first day of the month current at construction, built from the year and month of
    ''' Now with day 1.
    ''' </summary>
    Public Property PlachtaMesic As Date = DateSerial(Year(Now), Month(Now), 1)
    Public Property PlachtaTrasa As Integer = 0
    Public Property PlachtaUkon As Integer = 0
    Public Property PlachtaTypobeda As Integer = 0
    Public Property PlachtaRazeni As Byte = 0

    Public Property GrafFiltrMesice As Integer = 3
    Public Property GrafKlient As Integer = 1
    Public Property GrafPracovnik As Integer = 1

    ''' <summary>
    ''' The value is a raw ARGB Integer with a zero alpha byte, so only the low three bytes matter
    ''' to the wrapper below.
    ''' </summary>
    Private _barva As Integer = &HC0C0C0
    Public Property BARVA As Integer
        Get
            Return _barva
        End Get
        Set(ByVal Value As Integer)
            _barva = Value
        End Set
    End Property

    <XmlIgnore()> Public Property BarvaPozadiTab As Color
        Get
            ' ORing with &HFF000000 sets the alpha byte to 255; that literal is a negative Integer
            ' in VB, so the result stays Integer under Option Strict. For example, the default
            ' &HC0C0C0 becomes &HFFC0C0C0, an opaque gray.
            Return Color.FromArgb(BARVA Or &HFF000000)
        End Get
        Set(value As Color)
            ' ToArgb keeps the alpha byte, so stored values usually carry &HFF in the top byte,
            ' and the getter's OR then changes nothing.
            BARVA = value.ToArgb
        End Set
    End Property

    ''' <summary>
    ''' With the ARGB byte order, &amp;HF0 is blue 240 with red and green 0.
    ''' </summary>
    Public Property BARVA_OZNACENY_RADEK As Integer = &HF0

    <XmlIgnore()> Public Property BarvaOznacenyRadekTab As Color
        Get
            Return Color.FromArgb(BARVA_OZNACENY_RADEK Or &HFF000000)
        End Get
        Set(value As Color)
            BARVA_OZNACENY_RADEK = value.ToArgb
        End Set
    End Property

    Public Property BARVA_AKTIVNI_RADEK As Integer = &HF0

    <XmlIgnore()> Public Property BarvaAktivniRadekTab As Color
        Get
            Return Color.FromArgb(BARVA_AKTIVNI_RADEK Or &HFF000000)
        End Get
        Set(value As Color)
            BARVA_AKTIVNI_RADEK = value.ToArgb
        End Set
    End Property

    ''' <summary>
    ''' Only the two alpha properties below read this value. It is subtracted from 100, so larger
    ''' values give lower alpha.
    ''' </summary>
    Public Property PRUHLEDNOST As Integer = 88

    <XmlIgnore()> Public ReadOnly Property AlphaOznacenyRadekTab As Integer
        Get
            ' Below 10 the offset is 0, giving alpha 255. Otherwise 5 is subtracted first: with
            ' the default 88, a = 83 and CInt(2.55 * 17) = 43.
            Dim a As Integer = If(PRUHLEDNOST < 10, 0, PRUHLEDNOST - 5)
            Return CInt(2.55 * (100 - a))
        End Get
    End Property

    <XmlIgnore()> Public ReadOnly Property AlphaAktivniRadekTab As Integer
        Get
            ' This subtracts 10 instead of 5, so for any PRUHLEDNOST of 10 or more it gives a
            ' higher alpha than AlphaOznacenyRadekTab, and the same 255 below 10. With 88, a = 78
            ' and CInt(2.55 * 22) = 56.
            Dim a As Integer = If(PRUHLEDNOST - 10 < 0, 0, PRUHLEDNOST - 10)
            Return CInt(2.55 * (100 - a))
        End Get
    End Property

    Public Property BARVA_LICHY_RADEK As Integer = &HFFFFFF
    ''' <summary>
    ''' This uses the same opaque-on-read, ARGB-on-write pattern as BarvaPozadiTab.
    ''' </summary>
    <XmlIgnore()> Public Property BarvaLichyRadekTab As Color
        Get
            Return Color.FromArgb(BARVA_LICHY_RADEK Or &HFF000000)
        End Get
        Set(value As Color)
            BARVA_LICHY_RADEK = value.ToArgb
        End Set
    End Property

    Public Property BARVA_SUDY_RADEK As Integer = &HF8F8FF
    ''' <summary>
    ''' With the default &amp;HF8F8FF the getter returns &amp;HFFF8F8FF, and a Color set here is
    ''' stored with its own alpha byte.
    ''' </summary>
    <XmlIgnore()> Public Property BarvaSudyRadekTab As Color
        Get
            Return Color.FromArgb(BARVA_SUDY_RADEK Or &HFF000000)
        End Get
        Set(value As Color)
            BARVA_SUDY_RADEK = value.ToArgb
        End Set
    End Property



    ''' <summary>
    ''' The filter objects are created along with each instance, so on a fresh configuration these
    ''' properties are never Nothing.
    ''' </summary>
    Public Property VizualizaceSmenyFiltr As New VizualizaceSmenyFiltr

    Public Property VizualizaceCteckyFiltr As New VizualizaceFiltr
    Public Property VizualizaceCteckyKlientFiltr As New VizualizaceKlientFiltr
    Public Property VizualizaceCteckyWidth As Integer = 800
    Public Property VizualizaceCteckyHeight As Integer = 600
    Public Property VizualizaceCteckyLeft As Integer = 0
    Public Property VizualizaceCteckyTop As Integer = 0

    Public Property Tabulka3Width As Integer = 1000
    Public Property Tabulka3Height As Integer = 700
    Public Property Tabulka3Left As Integer = 0
    Public Property Tabulka3Top As Integer = 0


    Public Property KSSWidth As Integer = 800
    Public Property KSSHeight As Integer = 600
    Public Property KSSLeft As Integer = 0
    Public Property KSSTop As Integer = 0
    Public Property KSSSplitterDistance As Integer = 260


    Public Property InfoPanelKlientPohlavi As Boolean = True
    Public Property InfoPanelKlientSvatek As Boolean = True
    Public Property InfoPanelKlientNarozeniny As Boolean = True
    Public Property InfoPanelKlientKontakty As Boolean = True


    Public Property InfoPanelPracovnikPohlavi As Boolean = True
    Public Property InfoPanelPracovnikSvatek As Boolean = True
    Public Property InfoPanelPracovnikNarozeniny As Boolean = True

    Public Property InfoPanelSmenyPlan As Boolean = True

    ''' <summary>
    ''' These arrays have no initializer and stay Nothing until assigned, so readers must check for
    ''' Nothing.
    ''' </summary>
    Public Property ZalozkyKlient As ZalozkaKonfig()
    Public Property ZalozkyPracovnik As ZalozkaKonfig()

    Public Property adresa1slozenka As String
    Public Property adresa2slozenka As String
    Public Property adresa3slozenka As String

    'poradi sloupcu v prehledu Pokladna
    Public Property cmbPokladnaRazeni As Integer

    Public Property ucet1 As String
    Public Property ucet2 As String
    Public Property kodbanky As String
    Public Property nazevasidlobanky As String
    Public Property adresamajitele2 As String
    Public Property adresamajitele1 As String
    Public Property ks As String
    'majitele pro OSS
    Public Property ulicemajitele As String
    Public Property ObecMajitele As String
    Public Property PscMajitele As String
    Public Property ZpusobDistribuce As String
    Public Property csssslozenka As String
    Public Property cestaksablonam As String
    Public Property kancelarskyBalikOOO As Boolean
    Public Property MailyOutlook As Boolean = True
    Public Property ThunderbirdExe As String = ""

    Public Property fsplatnost As Double


    Public Property NazevSouboru As String

    Public Property ooaskfortemplate As AskForTemplateEnum

    Public Property frmObdobiLibDatumOd As Date
    Public Property frmObdobiLibDatumDo As Date

    Public Property pokladna_Castka As Nullable(Of Decimal)
    Public Property pokladna_Sloupec As Nullable(Of Integer)
    Public Property prvs As Decimal = 30
    Public Property prne As Decimal = 30
    Public Property typ As Integer
    Public Property vs As Decimal = 30
    Public Property ne As Decimal = 30
    Public Property zvolenasestava As String
    ''' <summary>
    ''' This collection is Nothing on a fresh instance, unlike the filter objects above.
    ''' </summary>
    Public Property oblibenesestavy As Specialized.StringCollection
    Public Property cmbMesic As Integer
    Public Property cmbMesicDo As Integer
    Public Property cmbMesicOd As Integer
    Public Property jideldatum As Date
    Public Property cstyp As String
    Public Property csusess As String
    Public Property csvs As String
    Public Property csss As String
    ''' <summary>
    ''' Vzor pole TYP na fakturách (stejné zástupné znaky jako csvs a csss).
    ''' </summary>
    Public Property csys As String

    Public Property NadpisStvrzenkyUkony As String = "Stvrzenka"
    Public Property NadpisStvrzenkyObedy As String = "Stvrzenka"

    Public Property cstypslozenka As String
    Public Property csusessslozenka As String
    Public Property csvsslozenka As String
    Public Property podporalogin As String
    Public Property aleft As Single
    Public Property atop As Single
    Public Property atopalonz As Single
    Public Property atrkod As String
    Public Property poznamkaktrase As String
    Public Property ucetslozenka As String

    Public Property narozeniny As Integer
    Public Property nevyuzivajici As Integer
    Public Property MoznostiTab As Integer = 0

    Public Property verze4 As String = "4.000"

    Public Property proxy As String = ""
    ''' <summary>
    ''' The default is a fixed tick count rather than a clock reading, so every fresh instance
    ''' starts with the same value.
    ''' </summary>
    Public Property LastUpdateCheck As Date = New Date(624511296000000000)

    Public Property frmPeceDetail_Focus As String

    Public Property zmigrovano As Boolean = False
    ''' <summary>
    ''' These take the previous and current year at construction, so the range always spans two
    ''' consecutive years.
    ''' </summary>
    Public Property viceLetRok1 As Integer = Now.Year - 1
    Public Property viceLetRok2 As Integer = Now.Year

    ''' <summary>
    ''' Both defaults are computed through mod9 from the date when the instance is constructed.
    ''' </summary>
    Public Property DatumOd As Date = mod9.Prvniho(Now.Date)
    Public Property DatumDo As Date = mod9.Posledniho(Now.Date)

    Public Property Rok1 As Integer = Now.Year
    Public Property Rok As Integer = Now.Year

    Public Property RokOd As Integer = Now.Year - 1
    Public Property RokDo As Integer = Now.Year

    Public Property ABO_width As Integer = 900
    Public Property ABO_height As Integer = 500
    Public Property ABO_left As Integer = 0
    Public Property ABO_top As Integer = 0

    Public Property Tabulka3_PredchoziMesic As Boolean = False
    Public Property Tabulka3_AktualniMesic As Boolean = True
    Public Property Tabulka3_DalsiMesic As Boolean = False

    ''' <summary>
    ''' These are initialized to empty strings rather than Nothing, so string operations on a fresh
    ''' instance need no null check.
    ''' </summary>
    Public Property Aktualizace_JMENO As String = ""
    Public Property Aktualizace_HESLO As String = ""

    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, which is the value left when nothing has
    ''' been recorded.
    ''' </summary>
    Public Property PosledniZalohaSablon As Date = Nothing
End Class
