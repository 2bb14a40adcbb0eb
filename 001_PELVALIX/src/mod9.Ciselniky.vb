' Module-wide shared state: a SQL connection, three cache objects and many public lookup
' collections, all held as module fields that any code in the program can read or replace. The
' properties in the region hold no data of their own. Each read passes straight through to
' PracovniciCache, so callers always get whatever that cache returns at that moment.
Imports System.Data.SqlClient

Partial Public Module mod9
    ''' <summary>
    ''' Stays Nothing until some code assigns it, and the one instance is then shared by every
    ''' caller of the module.
    ''' </summary>
    Public myConnection As SqlConnection

    ''' <summary>
    ''' Each cache is created once, when the module is first initialized, so the whole program
    ''' shares a single instance of each.
    ''' </summary>
    Public PracovniciCache As New CachePracovnici
    Public KlientiCache As New CacheKlienti
    Public KlientiExtra As New CacheKlientiExtra

    Private aaa As DDataContext

    ''' <summary>
    ''' This and the following lookup fields start as Nothing, so they must be assigned before
    ''' anything reads them.
    ''' </summary>
    Public VsichniDonatori As IQueryable(Of DONATOR)

    Public VsechnyTypykontaktu As IQueryable(Of TYPKONTAKTU)
    Public VsechnyVztahy As IQueryable(Of PRIBUZNY)
    Public VsechnyKlice As IQueryable(Of KLIC)
    Public VsechnyFunkce As IQueryable(Of FUNKCE)
    Public VsechnyOkrsky As IQueryable(Of OKRSEK)
    Public VsechnyTrasy As IQueryable(Of TRASY)
    Public VsechnyTrasyVS As IQueryable(Of TRASY)
    Public VsechnyTrasyNE As IQueryable(Of TRASY)
    Public VsichniLekari As IQueryable(Of LEKAR)
    Public VsechnaDPS As IQueryable(Of PRACOVISTE)
    Public VsechnyTypyZamku As IQueryable(Of TYPYZAMKU)
    Public VsechnaPracoviste As IQueryable(Of PRACOVISTE)
    Public VsechnyOsobniCile As IQueryable(Of OSOBNICILE)
    Public VsechnyDiety As IQueryable(Of DIETA)
    Public VsechnyPohyblivosti As IQueryable(Of POHYBLIVOST)

    Public VsechnyRSablony As IQueryable(Of RSABLONA)

    Public VsechnyTypyBytu As IQueryable(Of TYPBYTU)
    Public VsechnyVelikostiBytu As IQueryable(Of VELBYTU)
    Public VsechnyZpusobyPlaceni As IQueryable(Of PLACENI)

    Public VsechnyPojistovny As Dictionary(Of Integer, String)
    Public VsechnyOperace As Dictionary(Of Integer, String)
    Public VsechnyStavy As Dictionary(Of Integer, String)
    Public VsechnyDuvodyUkonceni As IQueryable(Of UKONCENI)
    Public VsechnySvatky As IQueryable(Of SVATKY)
    Public VsechnyUkony As IQueryable(Of UKON)
    Public VsechnySkupinyUkonu As IQueryable(Of Skupinaukonu)
    Public VsechnaCislaObedu As IQueryable(Of CISOBEDA)
    Public VsechnySklady As IQueryable(Of SKLADY)

    Public VsechnyZTPTP As IQueryable(Of ZTPTP)

    Public VsechnyPokladny As IQueryable(Of DRUHpokladny)

    Public VsechnySocialniSluzby As IQueryable(Of OKPSLUZBY)


#Region "Vsichni pracovníci"

    ''' <summary>
    ''' Returns exactly what VsechnyPecovatelky returns, so both properties give the same
    ''' dictionary.
    ''' </summary>
    Public ReadOnly Property VsichniKlicovi As Dictionary(Of Integer, String)
        Get
            Return VsechnyPecovatelky
        End Get
    End Property

    ''' <summary>
    ''' Calls PracovniciCache.GetDictionary on every read, so nothing is kept at this level.
    ''' </summary>
    Public ReadOnly Property VsechnyPecovatelky As Dictionary(Of Integer, String)
        Get
            Return PracovniciCache.GetDictionary
        End Get
    End Property

    ''' <summary>
    ''' Uses GetDictionaryAktualni, a different cache method from the one behind VsechnyPecovatelky.
    ''' </summary>
    Public ReadOnly Property VsechnyAktualniPecovatelky As Dictionary(Of Integer, String)
        Get
            Return PracovniciCache.GetDictionaryAktualni
        End Get
    End Property


    Public ReadOnly Property VsechnyPecovatelkyList As List(Of SpSeznamPracovnikuComboCheckSumResult1)
        Get
            Return PracovniciCache.GetList
        End Get
    End Property


#End Region

End Module
