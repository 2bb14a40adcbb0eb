' Fills module-level collections with lookup data read from the DDataContext passed in. Most of
' them are LINQ queries over one table each, some sorted and some filtered. Three of them are
' dictionaries built in code with fixed numeric codes and labels. The cash-register list depends
' on the result of PravaNaPokladnu. Each call replaces every collection, so reading any of them
' before the first call finds whatever they held before.
Imports System.Data.OleDb
Imports System.Device.Location
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.Linq.SqlClient
Imports System.Web

Partial Public Module mod9

    ''' <summary>
    ''' Each assignment builds its query on myContext, so the context passed in is the one these
    ''' collections read from.
    ''' </summary>
    Public Sub NatahniCiselniky(ByVal myContext As DDataContext)
        VsichniDonatori = (From don In myContext.DONATORs Order By don.NAZEV).Select(Function(don) don)
        VsechnyTypykontaktu = (From tk In myContext.TYPKONTAKTUs).Select(Function(tk) tk)
        VsechnyVztahy = (From pr In myContext.PRIBUZNies Order By pr.NAZEV).Select(Function(pr) pr)
        VsechnaCislaObedu = (From cisobeda In myContext.CISOBEDAs).Select(Function(cisobeda) cisobeda)
        VsechnySkupinyUkonu = (From skupina In myContext.Skupinaukonus).Select(Function(skupina) skupina)
        VsechnyUkony = (From ukon In myContext.UKONs Order By ukon.NAZEV).Select(Function(ukon) ukon)
        VsechnySvatky = (From svatek In myContext.SVATKies Order By svatek.DATUM).Select(Function(svatek) svatek)
        VsechnyDuvodyUkonceni = (From duvod In myContext.UKONCENIs).Select(Function(duvod) duvod)
        ' Rows whose NAZEV is null are left out, so every key in VsechnyKlice has a name to sort
        ' and show.
        VsechnyKlice = (From klic In myContext.KLICs Where klic.NAZEV IsNot Nothing Order By klic.NAZEV).Select(Function(klic) klic)
        VsechnyOkrsky = (From okrsek In myContext.OKRSEKs Order By okrsek.NAZEV).Select(Function(okrsek) okrsek)
        VsechnyTrasy = (From trasa In myContext.TRASies Order By trasa.NAZEV).Select(Function(trasa) trasa)
        ' Routes are split on VIKENDOVA. Rows with False go to VsechnyTrasyVS and rows with True
        ' go to VsechnyTrasyNE, while VsechnyTrasy above keeps all routes.
        VsechnyTrasyVS = (From trasa In myContext.TRASies Where trasa.VIKENDOVA = False Order By trasa.NAZEV).Select(Function(trasa) trasa)
        VsechnyTrasyNE = (From trasa In myContext.TRASies Where trasa.VIKENDOVA = True Order By trasa.NAZEV).Select(Function(trasa) trasa)
        VsichniLekari = (From lekar In myContext.LEKARs Order By lekar.NAZEV).Select(Function(lekar) lekar)
        ' VsechnaDPS holds only the workplaces with JETODPS set. VsechnaPracoviste below holds
        ' every workplace.
        VsechnaDPS = (From PRACOVISTE In myContext.PRACOVISTEs Where PRACOVISTE.JETODPS = True Order By PRACOVISTE.NAZEV).Select(Function(PRACOVISTE) PRACOVISTE)
        VsechnyTypyZamku = (From z In myContext.TYPYZAMKUs Order By z.ID).Select(Function(z) z)
        VsechnaPracoviste = (From PRACOVISTE In myContext.PRACOVISTEs Order By PRACOVISTE.NAZEV).Select(Function(PRACOVISTE) PRACOVISTE)
        VsechnyOsobniCile = (From OsobniCil In myContext.OSOBNICILEs Order By OsobniCil.NAZEV).Select(Function(OsobniCil) OsobniCil)
        ' Enumerating the query here runs it and sets NAZEV_SORT on each personal goal to the
        ' upper-cased BezDK form of NAZEV. This sort key exists only on the loaded objects.
        For Each cil As OSOBNICILE In VsechnyOsobniCile
            cil.NAZEV_SORT = UCase(BezDK(cil.NAZEV))
        Next
        VsechnyDiety = (From dieta In myContext.DIETAs Order By dieta.NAZEV).Select(Function(dieta) dieta)
        VsechnyPohyblivosti = (From pohyb In myContext.POHYBLIVOSTs Order By pohyb.NAZEV).Select(Function(pohyb) pohyb)
        VsechnyRSablony = (From sab In myContext.RSABLONAs Order By sab.NAZEV).Select(Function(sab) sab)
        VsechnyTypyBytu = (From typbytu In myContext.TYPBYTUs Order By typbytu.NAZEV).Select(Function(typbytu) typbytu)
        VsechnyVelikostiBytu = (From vel In myContext.VELBYTUs Order By vel.NAZEV).Select(Function(vel) vel)
        VsechnyZpusobyPlaceni = (From pla In myContext.PLACENIs Order By pla.PLACENI1).Select(Function(pla) pla)
        VsechnySklady = (From skl In myContext.SKLADies Order By skl.NAZEV).Select(Function(skl) skl)

        ' Dictionary.Add throws on a repeated key, so every code below must stay unique. Each
        ' label repeats its code, for example key 111 gives "111 - Všeobecná".
        VsechnyPojistovny = New Dictionary(Of Integer, String)
        VsechnyPojistovny.Clear()
        VsechnyPojistovny.Add(111, "111 - Všeobecná")
        VsechnyPojistovny.Add(201, "201 - Vojenská")
        VsechnyPojistovny.Add(205, "205 - Česká průmyslová")
        VsechnyPojistovny.Add(207, "207 - Bank a pojišťoven")
        VsechnyPojistovny.Add(209, "209 - ŠKODA")
        VsechnyPojistovny.Add(211, "211 - Ministerstva vnitra")
        VsechnyPojistovny.Add(213, "213 - Revírní")
        VsechnyPojistovny.Add(217, "217 - METAL-ALLIANCE")
        VsechnyPojistovny.Add(222, "222 - Česká národní")

        ' Keys 0–3 hold the masculine labels and keys 4–7 the feminine forms of the same four
        ' states.
        VsechnyStavy = New Dictionary(Of Integer, String)
        VsechnyStavy.Add(0, "Svobodný")
        VsechnyStavy.Add(1, "Ženatý")
        VsechnyStavy.Add(2, "Rozvedený")
        VsechnyStavy.Add(3, "Vdovec")
        VsechnyStavy.Add(4, "Svobodná")
        VsechnyStavy.Add(5, "Vdaná")
        VsechnyStavy.Add(6, "Rozvedená")
        VsechnyStavy.Add(7, "Vdova")

        ' Negative keys hold the "Předpis" entries. The return entries mirror the positive ones
        ' shifted by three: 4 matches 1, 5 matches 2, and 6 matches 3.
        VsechnyOperace = New Dictionary(Of Integer, String)
        VsechnyOperace.Add(-1, "Předpis-obědy")
        VsechnyOperace.Add(-2, "Předpis-úkony")
        VsechnyOperace.Add(-3, "Předpis-pracovník")
        VsechnyOperace.Add(1, "Klient-obědy")
        VsechnyOperace.Add(2, "Klient-úkony")
        VsechnyOperace.Add(3, "Pracovník-obědy")
        VsechnyOperace.Add(4, "Klient-obědy-vratka")
        VsechnyOperace.Add(5, "Klient-úkony-vratka")
        VsechnyOperace.Add(6, "Pracovník-vratka")
        VsechnyOperace.Add(7, "Odvod-banka apod.")
        VsechnyOperace.Add(8, "Jiný příjem")
        VsechnyOperace.Add(9, "Jiný výdej")
        VsechnyOperace.Add(10, "Cizí strávník-obědy")

        VsechnyFunkce = (From fc In myContext.FUNKCEs Order By fc.NAZEV).Select(Function(fc) fc)
        VsechnyZTPTP = (From x In myContext.ZTPTPs Order By x.ID).Select(Function(x) x)

        ' The string from PravaNaPokladnu becomes a prefix. The Like pattern bzp & "*" keeps only
        ' registers whose NAZEV starts with it, for example "A*" keeps "A1" and drops "B1".
        Dim bzp As String = PravaNaPokladnu(myContext, "", False)
        VsechnyPokladny = (From x In myContext.DRUHpokladnies Where x.NAZEV Like bzp & "*" Order By x.NAZEV).Select(Function(x) x)

        ' The table is assigned as it stands, with no ordering or filtering, unlike most
        ' collections above.
        VsechnySocialniSluzby = myContext.OKPSLUZBies
    End Sub

End Module
