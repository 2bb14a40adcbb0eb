''' <summary>
''' Typy agend
''' </summary>
Public Enum TypAgendy

    ''' <summary>
    ''' Uživatelé
    ''' </summary>
    Uzivatele

    ''' <summary>
    ''' Klienti
    ''' </summary>
    Klienti

    ''' <summary>
    ''' Kontakty
    ''' </summary>
    Kontakty

    ''' <summary>
    ''' Kniha DPS
    ''' </summary>
    KnihaDPS

    ''' <summary>
    ''' Kontroly
    ''' </summary>
    Kontroly

    ''' <summary>
    ''' Members without an explicit value are numbered by position from 0, so inserting, removing or
    ''' reordering any member shifts the value of every member after it.
    ''' </summary>
    KontrolyTexty
    KontrolyDokumenty

    ''' <summary>
    ''' Trasy
    ''' </summary>
    Trasy

    ''' <summary>
    ''' Sěřízení strávníci
    ''' </summary>
    Setreni

    ''' <summary>
    ''' Obědy
    ''' </summary>
    Obedy


    ''' <summary>
    ''' Péče
    ''' </summary>
    Pece

    ''' <summary>
    ''' Smlouvy klientů
    ''' </summary>
    Smlouvy

    ''' <summary>
    ''' Pracovnící
    ''' </summary>
    Pracovnici

    ''' <summary>
    ''' Směny pracovníků
    ''' </summary>
    Smeny

    SmenyZamek
    PlanKlienti

    ''' <summary>
    ''' Zadávání vkladů za a čerpání poplatků jednoho klienta
    ''' </summary>
    Pokladna_JedenKlient

    ''' <summary>
    ''' Zadávání vkladů za a čerpání poplatků všech klientů
    ''' </summary>
    Pokladna_VsichniKlienti

    ''' <summary>
    ''' Platby ieScreen - klasický
    ''' </summary>
    Platba_Klasicky


    ''' <summary>
    ''' Platby ieScreen - pokročilý spojený
    ''' </summary>
    Platba_Spojeny

    Platba_Spojeny_Dopredu

    Platba_Spojeny_Dopredu_Vratka

    ''' <summary>
    ''' Úkony všech klientů
    ''' </summary>
    Ukony

    UkonySmlouvy
    CiloveSkupiny
    Zamky
    ZamkyKlienti
    ZamkyKontroly
    ZamkyIPP
    TestySobestacnosti

    Klienti_Smlouvy
    Zavislost
    Klienti_Zavislost
    Klienti_Kontrola
    Klienti_Kontakty
    Klienti_IPP
    Klienti_Udalosti
    Klienti_Dokumenty
    Klienti_Zapujcky
    Klienti_Zamky
    Pracovnici_Dokumenty
    Pracovnici_Udalosti

    HistoriePrihlaseni
    HistorieZaznamu
    HistorieTisku
    Stiznosti
    Civilisti
    Cisobeda

    ''' <summary>
    ''' Vzdělávací aktivita
    ''' </summary>
    VzdelavaciAktivita

    ''' <summary>
    ''' Klíčové schopnosti smluv
    ''' </summary>
    KSS

    ''' <summary>
    ''' Způsoby podpory
    ''' </summary>
    KSS_ZpusobyPodpory

    ''' <summary>
    ''' Rizika
    ''' </summary>
    KSS_Rizika

    ''' <summary>
    ''' Pomůcky
    ''' </summary>
    KSS_Pomucky

    MsgUdalosti
    Pracoviste
    Okrsky
    SkupinyUkonu
    KategorieUkonu
    OsobniCile
    ObecniUrady
    ZpusobyPlaceni
    Klice
    Duchody
    TypyBytu
    VelikostiBytu
    Pohyblivost
    Diety
    Lekari
    DuvodyUkonceni
    Funkce
    Svatky
    Pokladny
    ZdrojKontaktu
    PlatyPracovniku
    ZivMinVyziva
    ZivMinDomacnost
    Prispevovatele

    Auta
    Paliva
    Tankovani

    Prijemky
    Vydejky
    Zapujcky
    PolozkySkladu
    Sklady

    UkonyMimoEvid

    Dokumenty

    IPP
    ''' <summary>
    ''' Add new members after this one; appending leaves every existing numeric value unchanged.
    ''' </summary>
    Pece2023
End Enum

Public Enum ReportSeznamStravnikuTyp
    DEN
    TRASY
    SKUPINA_TRAS
End Enum
Public Enum RptUdalostiInvolveEnum
    KLIENT
    PRACOVNIK
End Enum
''' <summary>
''' Zadny is first and therefore 0, the value a variable of this type holds before it is assigned.
''' </summary>
Public Enum PozadujeKalendar
    Zadny
    JedenDen
    JedenMesic
    ViceMesicu
    LibovolneObdobi
    JedenRok
    ViceLet
End Enum

Public Enum ReportDatasourceTyp
    ''' <summary>
    ''' ZADNY is 0, so an unassigned variable of this type equals ZADNY.
    ''' </summary>
    ZADNY
    SQL
    OBECNY
End Enum

Public Enum TypKSS
    ''' <summary>
    ''' Values start at 1, so 0, the default of an unassigned variable, matches no member and
    ''' Enum.IsDefined returns False for it.
    ''' </summary>
    OBLAST = 1
    TEMA = 2
    POTREBA = 3
    POTREBA_CUSTOMIZED = 4
End Enum

Public Enum TypKategorie
    Oblibene
    Zakladni
    Pokrocile
    Exporty
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://isdoc.cz/namespace/2013")>  _
Public Enum VATCalculationMethodType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("0")>  _
    Item0

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
End Enum

Namespace stormware
'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.stormware.cz/schema/pamica/dochazka.xsd", IncludeInSchema:=False)>  _
Public Enum ItemChoiceType As Integer
    ''' <summary>
    ''' XmlSerializer maps each member name to the element of the same name in the choice, so names
    ''' must match the schema elements exactly. IncludeInSchema False keeps this enum out of any
    ''' generated schema.
    ''' </summary>
    naduvazek_den_klidu
    naduvazek_pracovni_den
    prescas_den_klidu
    prescas_pracovni_den
End Enum

End Namespace

''' <summary>
''' Druh sociální služby poskytovatele (ZENTETRO.OKPSLUZBA). Hodnoty jsou kódy číselníku OKPSLUZBY,
''' stejné jako v DruhSocialniSluzbyEnum (4 pečovatelská služba je výchozí hodnota v frmKSS).
''' </summary>
Public Enum OKPSSlozkaEnum
    OA = 3
    Pecovatelska = 4
    ODL = 8
    CDS = 9
    DS = 10
End Enum

''' <summary>
''' Sloupec pokladny (POKLADNA.SLOUPEC), do kterého spojené úhrady předepisují závazek klienta: -1 předpis
''' obědů, -2 předpis úkonů, stejně jako předpisy úhrad za úkony a obědů (mod9.VsechnyOperace).
''' </summary>
Public Enum ePlatbaVztazeno
    DavkaNaPecovatelskouSluzbu_Vyuctovani = -1
    DavkaNaPecovatelskouSluzbu_Rozhodnuti = -2
End Enum

''' <summary>
''' Číslo agendy v DOKLAD.AGENDA; 0 znamená agendu bez dokladů.
''' </summary>
Public Enum FiltrPageEnum
    PlatbaKlasicky = 1
    PlatbaSpojeny = 2
    PlatbaSpojenyDopredu = 3
    PlatbaSpojenyDopreduVratka = 4
    Obedy = 5
End Enum

''' <summary>
''' Typ rozhodnutí (ROZHODNUTI.TYP), stejná čísla jako v frmSmlouva a v grafu smluv podle typu.
''' </summary>
Public Enum TYPSML
    ZAHAJIT = 0
    NADALE = 1
    OMEZIT = 2
    ROZSIRIT = 3
    UKONCIT = 4
End Enum

''' <summary>
''' Stav vzdělávací aktivity (VZDELAVANI.STAV), klíče CreateVzdelavaciAktivityStavDictionary:
''' 1 plánovaná, 3 zrušená.
''' </summary>
Public Enum VzdelavaciAktivityStavy As Short
    Predvolena = 1
    Rusena = 3
End Enum

''' <summary>
''' Forma vzdělávací aktivity (VZDELAVANI.FORMA), ID z pohledu VwVzdelavaciAktivityFormy.
''' </summary>
Public Enum VzdelavaciAktivityFormy
    Skolici = 1
End Enum

''' <summary>
''' Typ nastavení uživatele (clsKonfiguraceUser.typ). Uzivatel (0) je výchozí a zobrazuje vše.
''' </summary>
Public Enum NastaveniTyp
    Uzivatel = 0
    Klient = 1
End Enum

''' <summary>
''' Typ obědů v nastavení uživatele (clsKonfiguraceUser.typ). Zadny skryje rámeček obědů na kartě
''' klienta; typ nastavení (NastaveniTyp) tuto hodnotu nikdy nemá, takže rámeček se zobrazuje.
''' </summary>
Public Enum TypObedu
    Zadny = -1
End Enum

''' <summary>
''' Hodnoty sloupce ENTITA v MSG_INVOLVE (text, ne číslo).
''' </summary>
Public NotInheritable Class DD_ENTITY
    Public Const KLIENT As String = "KLIENT"
End Class

Namespace Enumerations
    ''' <summary>
    ''' Typ strávníka pro SpPS9BeginObedNEW (@TypStravnika): 0 všichni, 1 klienti, 2 pracovníci,
    ''' 3 cizí strávníci, jako ve filtru obědů.
    ''' </summary>
    Public Enum ZamestnanecKlient
        Klient = 1
    End Enum
End Namespace
