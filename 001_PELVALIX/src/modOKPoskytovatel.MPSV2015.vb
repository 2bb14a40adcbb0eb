' Builds the annual export for report year 2015 for the one social service named in the
' configuration. Fill2015 uses the configured service code to pick a per-client result set. It
' turns each row into a user card with demographic data and a service-specific item, split into
' terrain (form 3), ambulatory (form 2) and residential (form 1) parts, then appends optional
' activities. The header year is shared by the residential period lookup and the output file name.
' Cards collect in a list that becomes the card array only after the service branch ends, and the
' whole tree is written as XML to the user's Documents folder, whose FileInfo is returned.
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Vyplní data pro rok 2015 a předchozí roky opravňující k vyplnění (už není v platnosti) na zdroj [kartyUzivateluSluzby]
    ''' </summary>
    Public Function Fill2015(myConfig As ZENTETRO) As IO.FileInfo
        ' Root of the exported document; it receives the header here and the single service card
        ' at the end, and it is the object handed to ObjectToXML.
        Dim vykazy = New okpmodel.VykazyImport
        ' One data context serves every query below, including the per-client period lookups made
        ' inside the loops, which is why it is passed on to CreateObdobiKlient.
        Dim db = GetContext(False)
        ' Od roku 2016 je definováno dodání hlavičky.
        Dim hlavicka = New okpmodel.Hlavicka
        ' The creation stamp comes from the local clock when the export starts, not when the file
        ' is finally written.
        hlavicka.DatumACasVytvoreni = Now
        ' Major and minor are joined with no separator, so version 3.4 gives "PelvaLix(34) ZenteTro
        ' Export".
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The report year is fixed at 2015; CreateObdobiKlient reuses it for residential periods
        ' and it forms the last part of the file name, so changing it here moves both.
        hlavicka.RokVykazu = 2015
        ' The import version stays 1 for this year's format.
        hlavicka.VerzeImportu = 1
        vykazy.Hlavicka = hlavicka


        ' A single service card holds every client and the optional activities for the configured
        ' service; it becomes the only entry in vykazy.Items.
        Dim kus As okpmodel.KartyUzivateluSluzby = New okpmodel.KartyUzivateluSluzby
        ' Both branches assign the same configured identifier, so the value is the same inside and
        ' outside the IDE.
        If modStart.IsIDE Then
            kus.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            kus.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If


        'Neusnadňujeme!! velice nám pomůže při převodu obdobné služby.

        Dim kartaUzivatele = New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)

        ' The configured service code picks both the result set and the model type used for each
        ' client. Codes 8, 10, 9, 3, 4 and 15 have a branch; any other code yields a file with no
        ' client cards.
        Select Case myConfig.OKPSLUZBA
            Case 8 ' Odlehčovací služby
                Dim ods = db.SpMPSV2015ODL

                ' ToList pulls all rows before the loop starts, so the loop walks a finished list
                ' while CreateObdobiKlient makes further calls on the same db inside it.
                For Each od In ods.ToList

                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    ' The card is added to the list before it is filled; because the list holds
                    ' the reference, the assignments that follow still reach the export.
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    ' A true MUZ gives M, false gives F, so every client goes out with a sex
                    ' marked as specified.
                    If od.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    ' Each Specified flag decides whether its paired value is written. Sex, birth
                    ' year and target group are always marked present, so every card carries them.
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    kartaUzivateleUzivatel.IdentifikatorUzivatele = od.OSCIS
                    ' Only the year of the birth date is exported; a client born on 31 December
                    ' 1950 is reported as 1950.
                    kartaUzivateleUzivatel.RokNarozeni = Year(od.Narozendne)
                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    kartaUzivateleUzivatel.KodCiloveSkupiny = od.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel


                    ' The service item carries the configured code as its kind of service, which
                    ' is 8 in this branch.
                    Dim uzivatelskeOrg_Item = New okpmodel.OdlehcovaciSluzby
                    uzivatelskeOrg_Item.kodDruhuSluzby = myConfig.OKPSLUZBA
                    ' All three form parts are built for every client. Afterwards terrain and
                    ' residential are attached only when something in them is marked specified,
                    ' while the ambulatory part is always attached.
                    Dim terenni = New okpmodel.OdlehcovaciSluzbyTerenni
                    Dim ambulantni = New okpmodel.OdlehcovaciSluzbyAmbulantni
                    Dim pobytova = New okpmodel.OdlehcovaciSluzbyPobytova

                    ' The day count is tested for Nothing rather than for a positive value, so a
                    ' stored 0 is still written as 0 days. This differs from the hour and visit
                    ' counts below, where 0 leaves the element out.
                    If od.Pocetdnu IsNot Nothing Then
                        ambulantni.CelkovyPocetDni = od.Pocetdnu
                        ambulantni.CelkovyPocetDniSpecified = True
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    ' Each count below follows one pattern: a value above 0 is copied and flagged
                    ' specified, and anything else leaves the flag false so the element is
                    ' omitted. For example, 12 terrain hours give CelkovyPocetHodin 12 and make
                    ' the terrain part eligible for attachment, while 0 hours leave it unflagged.
                    If od.Hodinterennich > 0 Then
                        terenni.CelkovyPocetHodin = od.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If od.Hodinambulantnich > 0 Then
                        ambulantni.CelkovyPocetHodin = od.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    If od.Hodinpobytovych > 0 Then
                        pobytova.CelkovyPocetHodin = od.Hodinpobytovych
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If od.Navstevterennich > 0 Then
                        terenni.PocetSetkani = od.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If

                    If od.Navstevambulantnich > 0 Then
                        ambulantni.PocetSetkani = od.Navstevambulantnich
                        ambulantni.PocetSetkaniSpecified = True
                    Else
                        ambulantni.PocetSetkaniSpecified = False
                    End If

                    If od.Navstevpobytovych > 0 Then
                        pobytova.PocetSetkani = od.Navstevpobytovych
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If


                    ' Any stored meal value marks food as provided (A), whatever it holds; only a
                    ' missing value leaves the element out. Meals are recorded on the ambulatory
                    ' part only.
                    If od.Mastravu IsNot Nothing Then
                        ambulantni.PoskytStravy = AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                        ' V rámci XML Schema je PoskytStravy vždy jako property a nepoužívá tag atribut, proto při deklaraci schéma obsahuje přídavný kod, podobně jako je tomu i ostatních atributech.
                        ' Specifikace pak již nebude plodit false info v poklud jen specified definoval bez property. Policy pro definici tagů ano je - atribut same bez label... 
                        ' Tak je zcela evidentní, že pokud někde nechceme uvádět tag []Specified nic se nezdvojuje. Jinak při nastavení _specified =true,_ a nedefinování _tag vzniká chyba XSD při provádění
                        ' Validace na http://www2.mpsv.cz/seoknext/SEOKNext/SEOKNext.jsp. Další chyba ve smyslu pokud nastavím poskytstravy - specified na true a nenastavím avšak pobytové služby trvají 
                        ' při exportu na hodnotu, pak se tato hodnot žádá na servisu export. Tamtéž nevhodný název KodDruhuSluzby(asi) to má třeba odlehcovaciSluzby  ve smyslu druhu sluzby jako 8. Slovo Kod druhu things. 
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ' From here on each activity column only switches an A/N flag: a count above 0
                    ' gives A, otherwise the element is omitted, so N is never written for these
                    ' activities.
                    If od.Beznapeceterennich > 0 Then
                        terenni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        terenni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        terenni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If od.Beznapeceambulantnich > 0 Then
                        ambulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If od.Beznapecepobytovych > 0 Then
                        pobytova.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        pobytova.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        pobytova.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If od.Hygienaterennich > 0 Then
                        terenni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        terenni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        terenni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If od.Hygienaambulantnich > 0 Then
                        ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If od.Hygienapobytovych > 0 Then
                        pobytova.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        pobytova.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        pobytova.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If od.Kontaktspterennich > 0 Then
                        terenni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        terenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If od.Kontaktspambulantnich > 0 Then
                        ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If od.Kontaktpobytovych > 0 Then
                        pobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        pobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If od.Vychovneterennich > 0 Then
                        terenni.VychVzdelAktCinnosti = AnoNeTyp.A
                        terenni.VychVzdelAktCinnostiSpecified = True
                    Else
                        terenni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If od.Vychovneambulantnich > 0 Then
                        ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If od.Vychovnepobytovych > 0 Then
                        pobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                        pobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If

                    If od.Pravazajmyterennich > 0 Then
                        terenni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        terenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If od.Pravazajmyambulantnich > 0 Then
                        ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If od.Pravazajmypobytovych > 0 Then
                        pobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        pobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If od.Terapeuticketerennich > 0 Then
                        terenni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        terenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If od.Terapeutickeambulantnich > 0 Then
                        ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If od.Terapeutickepobytovych > 0 Then
                        pobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        pobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' Form codes are fixed per part: 3 for terrain, 2 for ambulatory, 1 for
                    ' residential. Every branch below uses the same numbers.
                    terenni.kodFormy = 3
                    ambulantni.kodFormy = 2
                    pobytova.kodFormy = 1
                    ' The residential period list is looked up for every client by its ID and the
                    ' report year, even when the residential part is not attached in the end.
                    pobytova.Obdobi = CreateObdobiKlient(db, od.ID, hlavicka.RokVykazu)

                    ' The terrain part is attached only if at least one of its Specified flags is
                    ' true. A client with 4 terrain visits and nothing else still gets a terrain
                    ' part, carrying just PocetSetkani 4.
                    If (terenni.CelkovyPocetHodinSpecified Or terenni.PocetSetkaniSpecified Or terenni.PomocOsHygienPoskPodminekSpecified Or terenni.PomocPriZajistStravySpecified Or terenni.PomocUkonPeceVlOsobaSpecified Or terenni.PomocUplPravZajmuAJANSpecified Or terenni.PoskytStravySpecified Or terenni.PoskytStravySpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.VychVzdelAktCinnostiSpecified Or terenni.ZprostredKontaktSpolProstrANSpecified) Then uzivatelskeOrg_Item.Terenni = terenni

                    ' The residential part follows the same rule: with all residential counts and
                    ' flags at 0, the part and its periods are left off the card.
                    If (pobytova.CelkovyPocetHodinSpecified Or pobytova.PocetSetkaniSpecified Or pobytova.PomocOsHygienPoskPodminekSpecified Or pobytova.PomocPriZajistStravySpecified Or pobytova.PomocUkonPeceVlOsobaSpecified Or pobytova.PomocUplPravZajmuAJANSpecified Or pobytova.PoskytStravySpecified Or pobytova.PoskytStravySpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.VychVzdelAktCinnostiSpecified Or pobytova.ZprostredKontaktSpolProstrANSpecified) Then uzivatelskeOrg_Item.Pobytova = pobytova
                    ' The ambulatory part is attached unconditionally, so every respite-care card
                    ' has one, even when none of its values is specified.
                    uzivatelskeOrg_Item.Ambulantni = ambulantni
                    ' The service item goes into the card's generic Item slot; the object placed
                    ' here decides which concrete service type is written.
                    uzivatel.Item = uzivatelskeOrg_Item
                Next
            Case 10 ' Denní stacionáře
                Dim ods = db.SpMPSV2015DS
                ' Day-care rows map only to an ambulatory part with form 2; this branch has no
                ' terrain or residential part.
                For Each ds In ods.ToList
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ds.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    kartaUzivateleUzivatel.IdentifikatorUzivatele = ds.OSCIS
                    kartaUzivateleUzivatel.RokNarozeni = Year(ds.Narozendne)
                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    kartaUzivateleUzivatel.KodCiloveSkupiny = ds.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel

                    Dim uzivatelskeOrg_Item = New okpmodel.DenniStacionar
                    ' The configured code, 10 in this branch, is written as the kind of service.
                    uzivatelskeOrg_Item.kodDruhuSluzby = myConfig.OKPSLUZBA
                    Dim ambulantni = New okpmodel.DenniStacionarAmbulantni

                    ' Here both the day count and the hour count are tested only for Nothing, so 0
                    ' hours is written as 0 instead of being omitted as in the respite branch.
                    If ds.Pocetdnu Is Nothing Then
                        ambulantni.CelkovyPocetDniSpecified = False
                    Else
                        ambulantni.CelkovyPocetDni = ds.Pocetdnu
                        ambulantni.CelkovyPocetDniSpecified = True
                    End If

                    If ds.Hodinambulantnich Is Nothing Then
                        ambulantni.CelkovyPocetHodinSpecified = False
                    Else
                        ambulantni.CelkovyPocetHodin = ds.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    End If

                    ' The activity columns here are only checked for presence: any non-missing
                    ' value, even 0, yields A, and a missing one omits the element.
                    If ds.Beznapece IsNot Nothing Then
                        ambulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If ds.Hygiena IsNot Nothing Then
                        ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If ds.KontaktSP IsNot Nothing Then
                        ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If ds.Vychovne IsNot Nothing Then
                        ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If ds.Pravazajmy IsNot Nothing Then
                        ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If ds.Terapeuticke IsNot Nothing Then
                        ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If ds.Mastravu IsNot Nothing Then
                        ambulantni.PoskytStravy = AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ambulantni.kodFormy = 2

                    ' The ambulatory part is always attached, whatever it contains.
                    uzivatelskeOrg_Item.Ambulantni = ambulantni
                    uzivatel.Item = uzivatelskeOrg_Item

                Next

            Case 9 ' Centra denních služeb

                Dim cds = db.SpMPSV2015CDS
                ' Day-service centre rows follow the day-care mapping, except that no
                ' personal-care column is read, so PomocUkonPeceVlOsoba is never set in this
                ' branch.
                For Each ds In cds.ToList
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ds.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    kartaUzivateleUzivatel.IdentifikatorUzivatele = ds.OSCIS
                    kartaUzivateleUzivatel.RokNarozeni = Year(ds.Narozendne)
                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    kartaUzivateleUzivatel.KodCiloveSkupiny = ds.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel
                    Dim cds_Item = New okpmodel.CentraDennichSluzeb
                    ' The configured code, 9 in this branch, is written as the kind of service.
                    cds_Item.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim ambulantni = New okpmodel.CentraDennichSluzebAmbulantni

                    ' As in day care, a stored 0 days or 0 hours is still written; only a missing
                    ' value is left out.
                    If ds.Pocetdnu Is Nothing Then
                        ambulantni.CelkovyPocetDniSpecified = False
                    Else
                        ambulantni.CelkovyPocetDni = ds.Pocetdnu
                        ambulantni.CelkovyPocetDniSpecified = True
                    End If

                    If ds.Hodinambulantnich Is Nothing Then
                        ambulantni.CelkovyPocetHodinSpecified = False
                    Else
                        ambulantni.CelkovyPocetHodin = ds.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    End If


                    If ds.Hygiena IsNot Nothing Then
                        ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If ds.KontaktSP IsNot Nothing Then
                        ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If ds.Vychovne IsNot Nothing Then
                        ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If ds.Pravazajmy IsNot Nothing Then
                        ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If ds.Terapeuticke IsNot Nothing Then
                        ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If ds.Mastravu IsNot Nothing Then
                        ambulantni.PoskytStravy = AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ambulantni.kodFormy = 2
                    cds_Item.Ambulantni = ambulantni
                    uzivatel.Item = cds_Item

                Next

            Case 3 'os. asistence
                Dim oa = db.SpMPSV2015OA
                ' Personal assistance exports only terrain hours and visits. The terrain part is
                ' attached even when both counts are 0 and neither is specified.
                For Each ds In oa.ToList
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ds.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    kartaUzivateleUzivatel.IdentifikatorUzivatele = ds.OSCIS
                    kartaUzivateleUzivatel.RokNarozeni = Year(ds.Narozendne)
                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    kartaUzivateleUzivatel.KodCiloveSkupiny = ds.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel
                    Dim os = New okpmodel.OsobniAsistence
                    ' The configured code, 3 in this branch, is written as the kind of service.
                    os.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim terenni = New okpmodel.OsobniAsistenceTerenni
                    If ds.Hodinterennich > 0 Then
                        terenni.CelkovyPocetHodin = ds.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If ds.Navstevterennich > 0 Then
                        terenni.PocetSetkani = ds.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If
                    terenni.kodFormy = 3
                    os.Terenni = terenni
                    uzivatel.Item = os
                Next

            Case 4 'pecovatelska
                Dim ps = db.SpMPSV2015
                ' Care-service rows map to a terrain part that is always present and an ambulatory
                ' part that is created only when needed.
                For Each p In ps.ToList
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If p.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    kartaUzivateleUzivatel.IdentifikatorUzivatele = p.OSCIS
                    kartaUzivateleUzivatel.RokNarozeni = Year(p.Narozendne)
                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    kartaUzivateleUzivatel.KodCiloveSkupiny = p.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel
                    Dim ps_item = New okpmodel.PecovatelskaSluzba
                    ' The configured code, 4 in this branch, is written as the kind of service.
                    ps_item.kodDruhuSluzby = myConfig.OKPSLUZBA
                    '    Oprava specifikce, že není atribut... Mají to tak trochu schované. Atribut u nějakého elementu, který nemá dále své elementy se píše do předešlého atributu (Specifikace)

                    If p.Mapecizdarma <> 0 Then ps_item.PoskytSluzbyBezUhrady = AnoNeTyp.A Else ps_item.PoskytSluzbyBezUhrady = AnoNeTyp.N
                    ' Free-of-charge provision is always written: a non-zero Mapecizdarma gives A,
                    ' 0 gives N, and the flag is set in both cases.
                    ps_item.PoskytSluzbyBezUhradySpecified = True

                    Dim terenni_item = New okpmodel.PecovatelskaSluzbaTerenni
                    ' Terenní
                    If p.Hodinterennich > 0 Then
                        terenni_item.CelkovyPocetHodin = p.Hodinterennich
                        terenni_item.CelkovyPocetHodinSpecified = True
                    Else
                        terenni_item.CelkovyPocetHodinSpecified = False
                    End If

                    If p.Navstevterennich > 0 Then
                        terenni_item.PocetSetkani = p.Navstevterennich
                        terenni_item.PocetSetkaniSpecified = True
                    Else
                        terenni_item.PocetSetkaniSpecified = False
                    End If

                    ' Atribut PoskytStravy
                    If p.Mastravu <> 0 Then terenni_item.PoskytStravyPomocZajistStravy = AnoNeTyp.A Else terenni_item.PoskytStravyPomocZajistStravy = AnoNeTyp.N
                    ' Meals also always appear, as A for a non-zero Mastravu and N for 0, unlike
                    ' the activity flags in the other branches, which never write N.
                    terenni_item.PoskytStravyPomocZajistStravySpecified = True

                    ' Laundry and large-shopping values are copied as numbers rather than A/N
                    ' flags, and only when above 0.
                    If p.Pranizehleni > 0 Then
                        terenni_item.PraniZehleniDrobneOpravy = p.Pranizehleni
                        terenni_item.PraniZehleniDrobneOpravySpecified = True
                    Else
                        terenni_item.PraniZehleniDrobneOpravySpecified = False
                    End If

                    If p.Velkynakup > 0 Then
                        terenni_item.VelkeNakupy = p.Velkynakup
                        terenni_item.VelkeNakupySpecified = True
                    Else
                        terenni_item.VelkeNakupySpecified = False
                    End If

                    ' Tady výzva jak to udělat v celé ČR, aby byl právě jeden 3, atribut by udělali!
                    terenni_item.kodFormy = 3
                    ' The terrain part is attached whatever it contains, so every care-service
                    ' card has one.
                    ps_item.Terenni = terenni_item

                    ' Ambulantní
                    If p.Hodinambulantnich > 0 Or p.Navstevambulantnich > 0 Then
                        ' The ambulatory part exists only when ambulatory hours or visits exceed
                        ' 0. For example, 0 hours and 2 visits create it with PocetSetkani 2 and
                        ' the hours left out, while 0 and 0 leave Ambulantni unset.
                        Dim ambulantni_item = New okpmodel.PecovatelskaSluzbaAmbulantni

                        If p.Hodinambulantnich > 0 Then
                            ambulantni_item.CelkovyPocetHodin = p.Hodinambulantnich
                            ambulantni_item.CelkovyPocetHodinSpecified = True
                        Else
                            ambulantni_item.CelkovyPocetHodinSpecified = False
                        End If

                        If p.Navstevambulantnich > 0 Then
                            ambulantni_item.PocetSetkani = p.Navstevambulantnich
                            ambulantni_item.PocetSetkaniSpecified = True
                        Else
                            ambulantni_item.PocetSetkaniSpecified = False
                        End If

                        ambulantni_item.kodFormy = 2
                        ps_item.Ambulantni = ambulantni_item
                    End If

                    uzivatel.Item = ps_item
                Next

            Case 15 'chráněné bydlení

                Dim chb = db.SpMPSV2015CHB
                ' Sheltered-housing rows are the only ones checked for missing data. A client
                ' without a birth date or a personal number stops the whole export with an
                ' exception naming that client's Prajm, so no file is written.
                For Each ch In chb.ToList
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartaUzivatele.Add(uzivatel)

                    Dim kartaUzivateleUzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ch.MUZ Then kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.M Else kartaUzivateleUzivatel.Pohlavi = PohlaviTyp.F
                    kartaUzivateleUzivatel.PohlaviSpecified = True
                    If ch.Narozendne Is Nothing Then
                        ' The throw leaves the method before anything is serialised, so cards
                        ' already built for earlier clients are dropped with it.
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené datum narození.", ch.Prajm))
                    Else
                        kartaUzivateleUzivatel.RokNarozeni = Year(ch.Narozendne)
                    End If

                    kartaUzivateleUzivatel.RokNarozeniSpecified = True
                    If ch.OSCIS Is Nothing Then
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené osobní číslo.", ch.Prajm))
                    Else
                        kartaUzivateleUzivatel.IdentifikatorUzivatele = ch.OSCIS
                    End If

                    kartaUzivateleUzivatel.KodCiloveSkupiny = ch.OKPCILOVA
                    kartaUzivateleUzivatel.KodCiloveSkupinySpecified = True

                    uzivatel.Uzivatel = kartaUzivateleUzivatel

                    Dim uzivatelskeOrg_Item = New okpmodel.ChraneneBydleni
                    ' The configured code, 15 in this branch, is written as the kind of service.
                    uzivatelskeOrg_Item.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim pobytova = New okpmodel.ChraneneBydleniPobytova


                    ' Pobytová
                    If ch.Hodinpobytovych > 0 Then
                        ' Hours are converted to an unsigned integer, and the guard above keeps
                        ' values of 0 or less away from CUInt. A fractional value is rounded to
                        ' the nearest whole number, with halves going to the even one (2.5 gives
                        ' 2).
                        pobytova.CelkovyPocetHodin = CUInt(ch.Hodinpobytovych)
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If ch.Navstevpobytovych > 0 Then
                        pobytova.PocetSetkani = ch.Navstevpobytovych
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If

                    ' The flags here are nullable booleans: Nothing and False both leave the
                    ' element out, and only True writes A, so N is never exported for these
                    ' activities.
                    If ch.Pomocdomapobytovych Is Nothing Then
                        pobytova.PomocSChodemDomaSpecified = False
                    Else
                        If ch.Pomocdomapobytovych = True Then
                            pobytova.PomocSChodemDoma = AnoNeTyp.A
                            pobytova.PomocSChodemDomaSpecified = True
                        Else
                            pobytova.PomocSChodemDomaSpecified = False
                        End If
                    End If

                    If ch.Kontaktpobytovych Is Nothing Then
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    Else
                        If ch.Kontaktpobytovych = True Then
                            pobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                            pobytova.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            pobytova.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                    End If

                    If ch.Vychovnepobytovych Is Nothing Then
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    Else
                        If ch.Vychovnepobytovych = True Then
                            pobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                            pobytova.VychVzdelAktCinnostiSpecified = True
                        Else
                            pobytova.VychVzdelAktCinnostiSpecified = False
                        End If
                    End If

                    If ch.Pravazajmypobytovych Is Nothing Then
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    Else
                        If ch.Pravazajmypobytovych = True Then
                            pobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                            pobytova.PomocUplPravZajmuAJANSpecified = True
                        Else
                            pobytova.PomocUplPravZajmuAJANSpecified = False
                        End If
                    End If

                    If ch.Terapeutickepobytovych Is Nothing Then
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    Else
                        If ch.Terapeutickepobytovych = True Then
                            pobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                            pobytova.SocialneTerapeutCinnostANSpecified = True
                        Else
                            pobytova.SocialneTerapeutCinnostANSpecified = False
                        End If
                    End If

                    ' In this branch meals go to ZajisteniStravy rather than PoskytStravy, under
                    ' the same True-only rule.
                    If ch.Mastravu Is Nothing Then
                        pobytova.ZajisteniStravySpecified = False
                    Else
                        If ch.Mastravu = True Then
                            pobytova.ZajisteniStravy = AnoNeTyp.A
                            pobytova.ZajisteniStravySpecified = True
                        Else
                            pobytova.ZajisteniStravySpecified = False
                        End If
                    End If

                    If ch.Pomocstravapobytovych Is Nothing Then
                        pobytova.PomocPripravaStravySpecified = False
                    Else
                        If ch.Pomocstravapobytovych = True Then
                            pobytova.PomocPripravaStravy = AnoNeTyp.A
                            pobytova.PomocPripravaStravySpecified = True
                        Else
                            pobytova.PomocPripravaStravySpecified = False
                        End If
                    End If

                    ' The periods are looked up with the same report year as the header, 2015.
                    pobytova.Obdobi = CreateObdobiKlient(db, ch.ID, hlavicka.RokVykazu)
                    pobytova.kodFormy = 1
                    ' The residential part is always attached here, even when no hours, visits or
                    ' activities are specified.
                    uzivatelskeOrg_Item.Pobytova = pobytova
                    uzivatel.Item = uzivatelskeOrg_Item
                Next

            Case Else

                ' For an unsupported code the user only sees an information message. The method
                ' carries on and still writes a file, with an empty card list plus any optional
                ' activities.
                modul.InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 555 010 010, dohodneme další postup.", myConfig.OKPSLUZBA))
        End Select

        ' The list becomes the card array only now, after the chosen branch has added every card;
        ' an unsupported code gives an empty array.
        kus.KartaUzivatele = kartaUzivatele.ToArray
        ' The activities object is built on every run but is attached only when one of the two
        ' lists below has content.
        Dim fakCinnosti As New okpmodel.FakultativniCinnosti()


        'Fakultativní činnosti:
        Dim fakultVazane = db.SpMPSV2015FakVazane()
        ' Bound activities are collected by ID and free-text ones by name.
        Dim fakultVolne = db.SpMPSV2015FakVolne()
        Dim vazane = New List(Of UShort)


        For Each vaz In fakultVazane
            ' Each ID is stored as UShort to match the array later assigned to
            ' KodFakultativniCinnosti.
            vazane.Add(vaz.ID)
        Next

        Dim volne = ""
        For Each vol In fakultVolne
            ' Every name is followed by a pipe, so two activities named A and B give "A|B|",
            ' including the trailing separator.
            volne += String.Format("{0}|", vol.Nazev)
        Next
        ' Empty lists leave the properties unset rather than writing an empty array or string.
        If vazane.Count > 0 Then
            fakCinnosti.KodFakultativniCinnosti = vazane.ToArray
        End If
        If volne <> "" Then
            fakCinnosti.JinaFakultCinnost = volne
        End If

        ' Jen pokud je vyplněná bude tam udáno v xml odbočka.
        If vazane.Count > 0 Or volne <> "" Then
            kus.FakultativniCinnosti = fakCinnosti
        End If

        ' The report holds exactly one item: the service card for the configured service.
        vykazy.Items = New Object() {kus}
        ' Personal resolves to the user's Documents folder, which becomes the output directory.
        Dim s = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)

        ' The pattern starts with a backslash because it is joined to the folder path by plain
        ' concatenation. Its three slots are the service name, the service identifier and the
        ' report year.
        Const NAZEV__String As String = "\okposkytovatel-{0}-{1}-{2}.xml"

        ' For example, a service named X with identifier 123 gives
        ' Documents\okposkytovatel-X-123-2015.xml, so a later run for the same service and year
        ' targets the same file name.
        Dim f = New IO.FileInfo(s & String.Format(NAZEV__String, myConfig.OKPSLUZBY.NAZEV, myConfig.IDENTIFIKATORSLUZBY, hlavicka.RokVykazu))

        ' ObjectToXML writes the whole tree to that file, and the FileInfo is returned so the
        ' caller can locate the output.
        ObjectToXML(vykazy, f)
        Return f

    End Function

End Module
