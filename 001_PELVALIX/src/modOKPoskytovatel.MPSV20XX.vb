' Builds a yearly export of service-user cards for the one social service set in the
' configuration, and writes it as an XML file in the user's Personal (Documents) folder. Fill20XX
' first fills a header, then picks a branch by the configured service code. Each branch calls its
' own stored procedure for the year and turns every returned row into a card. A card holds the
' user's sex, birth year, identifier and target group, plus a service-specific item with terrain,
' ambulant or residential sections. Two further procedures then supply facultative activities,
' which are attached only when any exist. One data context serves every query and every
' CreateObdobiKlient call, and the finished model is handed to ObjectToXML.
Imports System.IO
Imports System.Data.Linq

Partial Module modOKPoskytovatel

    ''' <summary>
    ''' Returns the FileInfo of the XML file just written. rok goes to every stored procedure and
    ''' becomes the header's report year, which later feeds CreateObdobiKlient and the file name.
    ''' Only service codes 3, 4, 5, 8, 9, 10 and 15 produce cards; any other code shows a message
    ''' and still writes a file whose card array is empty. Exceptions from the queries, from the
    ''' code 15 checks or from ObjectToXML propagate to the caller.
    ''' </summary>
    Private Function Fill20XX(ByVal rok As Integer, ByVal myConfig As ZENTETRO) As IO.FileInfo

        ' Root of the serialized model; it receives the header here and its single Items entry at
        ' the end, just before ObjectToXML.
        Dim promenna As New okpmodel.VykazyImport
        ' The single context created here is reused by every stored-procedure call below and is
        ' handed to CreateObdobiKlient, so all rows of one export come through the same context
        ' instance.
        Dim odcontext As DDataContext = GetContext(False)

        Dim hlavicka As New okpmodel.Hlavicka

        ' Creation time is the local clock at the start of the build, not the moment the file is
        ' written.
        hlavicka.DatumACasVytvoreni = Now()
        ' Major and minor versions are joined without a separator, so version 4.12 gives
        ' "PelvaLix(412) ZenteTro Export".
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The report year is read back from the header later, in the CreateObdobiKlient calls and
        ' the file name, so it must be set before the branches run.
        hlavicka.RokVykazu = rok
        ' Import version is a fixed value, independent of rok and of the service code.
        hlavicka.VerzeImportu = 1

        promenna.Hlavicka = hlavicka


        ' One container holds the whole export; its service identifier comes from the
        ' configuration, and the same configured identifier reappears in the output file name.
        Dim kartyUziSluzby As New okpmodel.KartyUzivateluSluzby

        If IsIDE() Then
            kartyUziSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            kartyUziSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If


        ' Collects one card per row returned by the selected stored procedure; the list becomes
        ' the container's array after the branch, so a service code without a branch leaves it
        ' empty.
        Dim listKartyUzi As New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)


        ' Code 8 fills OdlehcovaciSluzby, the only branch that can carry terrain, ambulant and
        ' residential sections for one client; its sections are attached conditionally, unlike
        ' most other branches, which attach theirs unconditionally.
        If myConfig.OKPSLUZBA = 8 Then
            ' ToList reads all rows up front, so the loop works on a finished list while the
            ' context issues further calls inside it.
            Dim sluzbyList As List(Of SpMPSV20XXODLResult) = odcontext.SpMPSV20XXODL(rok).ToList
            For Each klient As SpMPSV20XXODLResult In sluzbyList

                Dim kuCnosti As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                ' The card is added before it is filled; the list holds the reference, so the
                ' Uzivatel and Item assigned later in this iteration still end up in the export.
                listKartyUzi.Add(kuCnosti)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                ' Only a true MUZ gives M; any other value, including false, gives F.
                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                ' The sex, birth-year and target-group flags are set unconditionally, so these
                ' three values are marked present on every card of this branch, whatever the row
                ' holds.
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                ' Only the year part of the birth date is exported.
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                ' The target-group code is copied unchanged from the row; nothing here checks its
                ' value.
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                kuCnosti.Uzivatel = uzivatel

                ' Service item for this client; its terrain, ambulant and residential slots stay
                ' empty unless the attach tests at the end of the loop fill them.
                Dim odSluzby As New okpmodel.OdlehcovaciSluzby

                ' The service code written into the item is the configured one, so within this
                ' branch it is always 8.
                odSluzby.kodDruhuSluzby = myConfig.OKPSLUZBA

                ' All three sections are built for every client, regardless of which form the
                ' client used; whether each one is kept is decided only after all its fields are
                ' set.
                Dim terenni As New okpmodel.OdlehcovaciSluzbyTerenni
                Dim ambulatni As New okpmodel.OdlehcovaciSluzbyAmbulantni
                Dim pobytova As New okpmodel.OdlehcovaciSluzbyPobytova

                ' The day count goes to the ambulant section only when it is present and the
                ' client has no residential hours. For example, Pocetdnu 12 with Hodinpobytovych 0
                ' exports 12 ambulant days, while with Hodinpobytovych 5 the days are not written
                ' at all and the residential section carries the 5 hours instead. The Else branch
                ' leaves the flag False, which is also its initial value.
                If klient.Pocetdnu IsNot Nothing Then
                    If klient.Hodinpobytovych > 0 Then
                    Else
                        ambulatni.CelkovyPocetDni = klient.Pocetdnu
                        ambulatni.CelkovyPocetDniSpecified = True
                    End If
                Else
                    ambulatni.CelkovyPocetDniSpecified = False
                End If

                ' Numeric fields in this branch follow one rule: the value is copied and flagged
                ' only when it is greater than zero. Zero, negative or missing values leave the
                ' Specified flag False, so the field counts as absent rather than as zero.
                If klient.Hodinterennich > 0 Then
                    terenni.CelkovyPocetHodin = klient.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                If klient.Hodinambulantnich > 0 Then
                    ambulatni.CelkovyPocetHodin = klient.Hodinambulantnich
                    ambulatni.CelkovyPocetHodinSpecified = True
                Else
                    ambulatni.CelkovyPocetHodinSpecified = False
                End If


                ' Residential hours are the same value that suppressed the ambulant day count
                ' above.
                If klient.Hodinpobytovych > 0 Then
                    pobytova.CelkovyPocetHodin = klient.Hodinpobytovych
                    pobytova.CelkovyPocetHodinSpecified = True
                Else
                    pobytova.CelkovyPocetHodinSpecified = False
                End If


                ' Visit counts per form use the same greater-than-zero rule as the hours.
                If klient.Navstevterennich > 0 Then
                    terenni.PocetSetkani = klient.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                If klient.Navstevambulantnich > 0 Then
                    ambulatni.PocetSetkani = klient.Navstevambulantnich
                    ambulatni.PocetSetkaniSpecified = True
                Else
                    ambulatni.PocetSetkaniSpecified = False
                End If


                If klient.Navstevpobytovych > 0 Then
                    pobytova.PocetSetkani = klient.Navstevpobytovych
                    pobytova.PocetSetkaniSpecified = True
                Else
                    pobytova.PocetSetkaniSpecified = False
                End If


                'pomoc pri zajistení stravy
                If klient.Mastravu_terenni IsNot Nothing Then
                    ' One Mastravu value per form sets both PoskytStravy and PomocPriZajistStravy
                    ' together. A missing value and a value of zero or less both leave the two
                    ' flags unset, so the outer null test only makes explicit what the inner
                    ' comparison already gives for Nothing.
                    If klient.Mastravu_terenni > 0 Then
                        terenni.PoskytStravy = okpmodel.AnoNeTyp.A
                        terenni.PoskytStravySpecified = True
                        terenni.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        terenni.PomocPriZajistStravySpecified = True
                    Else
                        terenni.PoskytStravySpecified = False
                        terenni.PomocPriZajistStravySpecified = False
                    End If
                Else
                    terenni.PoskytStravySpecified = False
                    terenni.PomocPriZajistStravySpecified = False
                End If

                If klient.Mastravu_ambulatni IsNot Nothing Then
                    If klient.Mastravu_ambulatni > 0 Then
                        ambulatni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulatni.PoskytStravySpecified = True
                        ambulatni.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        ambulatni.PomocPriZajistStravySpecified = True
                    Else
                        ambulatni.PoskytStravySpecified = False
                        ambulatni.PomocPriZajistStravySpecified = False
                    End If
                Else
                    ambulatni.PoskytStravySpecified = False
                    ambulatni.PomocPriZajistStravySpecified = False
                End If

                If klient.Mastravu_pobyt IsNot Nothing Then
                    If klient.Mastravu_pobyt > 0 Then
                        pobytova.PoskytStravy = okpmodel.AnoNeTyp.A
                        pobytova.PoskytStravySpecified = True
                        pobytova.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        pobytova.PomocPriZajistStravySpecified = True
                    Else
                        pobytova.PoskytStravySpecified = False
                        pobytova.PomocPriZajistStravySpecified = False
                    End If
                Else
                    pobytova.PoskytStravySpecified = False
                    pobytova.PomocPriZajistStravySpecified = False
                End If

                ' The remaining flags, from PomocUkonPeceVlOsoba to SocialneTerapeutCinnostAN, are
                ' yes-only: a count above zero for a form sets A with its flag, and anything else
                ' leaves the field absent. This branch never writes N.
                If klient.Beznapeceterennich > 0 Then
                    terenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    terenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    terenni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If klient.Beznapeceambulantnich > 0 Then
                    ambulatni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    ambulatni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    ambulatni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If klient.Beznapecepobytovych > 0 Then
                    pobytova.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    pobytova.PomocUkonPeceVlOsobaSpecified = True
                Else
                    pobytova.PomocUkonPeceVlOsobaSpecified = False
                End If

                If klient.Hygienaterennich > 0 Then
                    terenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    terenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    terenni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If klient.Hygienaambulantnich > 0 Then
                    ambulatni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    ambulatni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulatni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If klient.Hygienapobytovych > 0 Then
                    pobytova.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    pobytova.PomocOsHygienPoskPodminekSpecified = True
                Else
                    pobytova.PomocOsHygienPoskPodminekSpecified = False
                End If

                If klient.Kontaktspterennich > 0 Then
                    terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    terenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    terenni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If klient.Kontaktspambulantnich > 0 Then
                    ambulatni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    ambulatni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulatni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If klient.Kontaktpobytovych > 0 Then
                    pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    pobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    pobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If klient.Vychovneterennich > 0 Then
                    terenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    terenni.VychVzdelAktCinnostiSpecified = True
                Else
                    terenni.VychVzdelAktCinnostiSpecified = False
                End If


                If klient.Vychovneambulantnich > 0 Then
                    ambulatni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    ambulatni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulatni.VychVzdelAktCinnostiSpecified = False
                End If

                If klient.Vychovnepobytovych > 0 Then
                    pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    pobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    pobytova.VychVzdelAktCinnostiSpecified = False
                End If

                If klient.Pravazajmyterennich > 0 Then
                    terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    terenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    terenni.PomocUplPravZajmuAJANSpecified = False
                End If


                If klient.Pravazajmyambulantnich > 0 Then
                    ambulatni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    ambulatni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulatni.PomocUplPravZajmuAJANSpecified = False
                End If

                If klient.Pravazajmypobytovych > 0 Then
                    pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    pobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    pobytova.PomocUplPravZajmuAJANSpecified = False
                End If

                If klient.Terapeuticketerennich > 0 Then
                    terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    terenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    terenni.SocialneTerapeutCinnostANSpecified = False
                End If

                If klient.Terapeutickeambulantnich > 0 Then
                    ambulatni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    ambulatni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulatni.SocialneTerapeutCinnostANSpecified = False
                End If

                If klient.Terapeutickepobytovych > 0 Then
                    pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    pobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    pobytova.SocialneTerapeutCinnostANSpecified = False
                End If

                'v bodě 7.2 (nespecifikované nízkoprahový denní centrum) se zadává pouze kod druhu sociální pobytové, ambulantní a terénní služby poskytované s nízkoprahovým přístupem a v bodech 7.3.1, 7.3.2 a 7.3.3 se vykazuje příslušná sociální služba s nízkoprahovým přístupem.
                'v bodě 7.3 (nespecifikované další služby) se zadává pouze kod druhu odlehčovacích služeb a v bodě 7.4.1 se vykazuje odlehčovací služba

                terenni.kodFormy = 3
                ' Form codes are fixed per section: terrain 3, ambulant 2, residential 1. Every
                ' branch in this method uses these same three codes.
                ambulatni.kodFormy = 2
                pobytova.kodFormy = 1


                ' Periods are built only for the residential section, from the client's ID and the
                ' header's report year, which equals rok.
                pobytova.Obdobi = CreateObdobiKlient(odcontext, klient.ID, hlavicka.RokVykazu)

                'do odlehcovaci sluzby
                If terenni.CelkovyPocetHodinSpecified Or terenni.PocetSetkaniSpecified Or terenni.PomocOsHygienPoskPodminekSpecified Or terenni.PomocPriZajistStravySpecified Or terenni.PomocUkonPeceVlOsobaSpecified Or terenni.PomocUplPravZajmuAJANSpecified Or terenni.PoskytStravySpecified Or terenni.PoskytStravySpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.VychVzdelAktCinnostiSpecified Or terenni.ZprostredKontaktSpolProstrANSpecified Then odSluzby.Terenni = terenni
                ' Obdobi is not among the tested flags, so the periods built above reach the
                ' export only when at least one other residential flag is set. Terrain and
                ' residential use the same any-flag test as the ambulant line below.
                If pobytova.CelkovyPocetHodinSpecified Or pobytova.PocetSetkaniSpecified Or pobytova.PomocOsHygienPoskPodminekSpecified Or pobytova.PomocPriZajistStravySpecified Or pobytova.PomocUkonPeceVlOsobaSpecified Or pobytova.PomocUplPravZajmuAJANSpecified Or pobytova.PoskytStravySpecified Or pobytova.PoskytStravySpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.VychVzdelAktCinnostiSpecified Or pobytova.ZprostredKontaktSpolProstrANSpecified Then odSluzby.Pobytova = pobytova
                ' A section is attached only when one of its Specified flags is set.
                ' CelkovyPocetDniSpecified is part of this test, so a client whose only ambulant
                ' data is the day count still gets an ambulant section and the days are
                ' exported.
                If ambulatni.CelkovyPocetDniSpecified Or ambulatni.CelkovyPocetHodinSpecified Or ambulatni.PocetSetkaniSpecified Or ambulatni.PomocOsHygienPoskPodminekSpecified Or ambulatni.PomocPriZajistStravySpecified Or ambulatni.PomocUkonPeceVlOsobaSpecified Or ambulatni.PomocUplPravZajmuAJANSpecified Or ambulatni.PoskytStravySpecified Or ambulatni.PoskytStravySpecified Or ambulatni.SocialneTerapeutCinnostANSpecified Or ambulatni.SocialneTerapeutCinnostANSpecified Or ambulatni.VychVzdelAktCinnostiSpecified Or ambulatni.ZprostredKontaktSpolProstrANSpecified Then odSluzby.Ambulantni = ambulatni

                'do ukonu uzivatele
                kuCnosti.Item = odSluzby

            Next

        ElseIf myConfig.OKPSLUZBA = 10 Then ' denni stacionar

            ' Code 10 fills DenniStacionar with an ambulant section only; that section is attached
            ' for every client, even when none of its values is flagged.
            Dim sluzbyList As List(Of SpMPSV20XXDSResult) = odcontext.SpMPSV20XXDS(rok).ToList

            For Each klient As SpMPSV20XXDSResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim denstac As New okpmodel.DenniStacionar

                ' The configured service code, 10 in this branch, is copied into the item.
                denstac.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim ambulatni As New okpmodel.DenniStacionarAmbulantni

                ' Unlike code 8, days and hours here are tested only for presence. A row with
                ' Pocetdnu 0 exports 0 days and a row with Hodinambulantnich 0 exports 0 hours,
                ' both flagged; only a missing value leaves the flag False. The day count does not
                ' depend on any other field here.
                If klient.Pocetdnu IsNot Nothing Then
                    ambulatni.CelkovyPocetDni = klient.Pocetdnu
                    ambulatni.CelkovyPocetDniSpecified = True
                Else
                    ambulatni.CelkovyPocetDniSpecified = False
                End If

                If klient.Hodinambulantnich IsNot Nothing Then
                    ambulatni.CelkovyPocetHodin = klient.Hodinambulantnich
                    ambulatni.CelkovyPocetHodinSpecified = True
                Else
                    ambulatni.CelkovyPocetHodinSpecified = False
                End If

                ' The outer test converts the value to Boolean, so zero and a missing value go
                ' straight to the unflagged case; the inner test then drops negative values. For
                ' example, 3 gives A, while 0 or -1 leaves the field absent. The flags that follow
                ' use the same two-step test.
                If klient.Beznapece Then
                    If klient.Beznapece > 0 Then
                        ambulatni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ambulatni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulatni.PomocUkonPeceVlOsobaSpecified = False
                    End If
                Else
                    ambulatni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If klient.Hygiena Then
                    If klient.Hygiena > 0 Then
                        ambulatni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulatni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulatni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                Else
                    ambulatni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If klient.KontaktSP Then
                    If klient.KontaktSP > 0 Then
                        ambulatni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulatni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulatni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                Else
                    ambulatni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If klient.Vychovne Then
                    If klient.Vychovne > 0 Then
                        ambulatni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulatni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulatni.VychVzdelAktCinnostiSpecified = False
                    End If
                Else
                    ambulatni.VychVzdelAktCinnostiSpecified = False
                End If

                If klient.Pravazajmy Then
                    If klient.Pravazajmy > 0 Then
                        ambulatni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulatni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulatni.PomocUplPravZajmuAJANSpecified = False
                    End If
                Else
                    ambulatni.PomocUplPravZajmuAJANSpecified = False
                End If

                If klient.Terapeuticke Then
                    If klient.Terapeuticke > 0 Then
                        ambulatni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulatni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulatni.SocialneTerapeutCinnostANSpecified = False
                    End If
                Else
                    ambulatni.SocialneTerapeutCinnostANSpecified = False
                End If

                ' In this branch Mastravu sets only PoskytStravy; PomocPriZajistStravy is never
                ' set, unlike code 8, where one value sets both.
                If klient.Mastravu Then
                    If klient.Mastravu > 0 Then
                        ambulatni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulatni.PoskytStravySpecified = True
                    Else
                        ambulatni.PoskytStravySpecified = False
                    End If
                Else
                    ambulatni.PoskytStravySpecified = False
                End If

                ' Form code 2 is set and the section is attached without any check, so every
                ' DenniStacionar card has an ambulant section.
                ambulatni.kodFormy = 2

                denstac.Ambulantni = ambulatni
                prom.Item = denstac
            Next
        ElseIf myConfig.OKPSLUZBA = 9 Then ' cds

            ' Code 9 fills CentraDennichSluzeb the same way as code 10, with presence-only tests
            ' for days and hours and the same two-step flag tests. It has no Beznapece value and
            ' so never sets PomocUkonPeceVlOsoba.
            Dim sluzbyList As List(Of SpMPSV20XXCDSResult) = odcontext.SpMPSV20XXCDS(rok).ToList

            For Each klient As SpMPSV20XXCDSResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim centradennich As New okpmodel.CentraDennichSluzeb

                centradennich.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim ambulatni As New okpmodel.CentraDennichSluzebAmbulantni
                If klient.Pocetdnu IsNot Nothing Then
                    ambulatni.CelkovyPocetDni = klient.Pocetdnu
                    ambulatni.CelkovyPocetDniSpecified = True
                Else
                    ambulatni.CelkovyPocetDniSpecified = False
                End If

                If klient.Hodinambulantnich IsNot Nothing Then
                    ambulatni.CelkovyPocetHodin = klient.Hodinambulantnich
                    ambulatni.CelkovyPocetHodinSpecified = True
                Else
                    ambulatni.CelkovyPocetHodinSpecified = False
                End If

                ' Same two-step test as in the code 10 branch: a nonzero value above zero gives A,
                ' anything else leaves the field absent.
                If klient.Hygiena Then
                    If klient.Hygiena > 0 Then
                        ambulatni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulatni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulatni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                Else
                    ambulatni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If klient.KontaktSP Then
                    If klient.KontaktSP > 0 Then
                        ambulatni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulatni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulatni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                Else
                    ambulatni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If klient.Vychovne Then
                    If klient.Vychovne > 0 Then
                        ambulatni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulatni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulatni.VychVzdelAktCinnostiSpecified = False
                    End If
                Else
                    ambulatni.VychVzdelAktCinnostiSpecified = False
                End If

                If klient.Pravazajmy Then
                    If klient.Pravazajmy > 0 Then
                        ambulatni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulatni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulatni.PomocUplPravZajmuAJANSpecified = False
                    End If
                Else
                    ambulatni.PomocUplPravZajmuAJANSpecified = False
                End If

                If klient.Terapeuticke Then
                    If klient.Terapeuticke > 0 Then
                        ambulatni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulatni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulatni.SocialneTerapeutCinnostANSpecified = False
                    End If
                Else
                    ambulatni.SocialneTerapeutCinnostANSpecified = False
                End If

                If klient.Mastravu Then
                    If klient.Mastravu > 0 Then
                        ambulatni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulatni.PoskytStravySpecified = True
                    Else
                        ambulatni.PoskytStravySpecified = False
                    End If
                Else
                    ambulatni.PoskytStravySpecified = False
                End If

                ' As in code 10, the ambulant section gets form 2 and is attached for every client
                ' without checking its flags.
                ambulatni.kodFormy = 2

                centradennich.Ambulantni = ambulatni
                prom.Item = centradennich
            Next
        ElseIf myConfig.OKPSLUZBA = 3 Then '  OsobniAsistence
            ' Code 3 fills OsobniAsistence with a terrain section that carries only hours and
            ' visits; this branch sets no yes/no flags.
            Dim sluzbyList As List(Of SpMPSV20XXOAResult) = odcontext.SpMPSV20XXOA(rok).ToList

            For Each klient As SpMPSV20XXOAResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim osobniasi As New okpmodel.OsobniAsistence

                osobniasi.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim terenni As New okpmodel.OsobniAsistenceTerenni

                ' Hours and visits use the greater-than-zero rule, so a client with 0 hours and 0
                ' visits still gets a terrain section, with both values absent.
                If klient.Hodinterennich > 0 Then
                    terenni.CelkovyPocetHodin = klient.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                If klient.Navstevterennich > 0 Then
                    terenni.PocetSetkani = klient.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                ' Terrain form 3; the section is attached unconditionally.
                terenni.kodFormy = 3

                osobniasi.Terenni = terenni

                prom.Item = osobniasi
            Next

        ElseIf myConfig.OKPSLUZBA = 4 Then 'pecovatelska sluzba
            ' Code 4 fills PecovatelskaSluzba from SpMPSV20XX. It always has a terrain section and
            ' adds an ambulant one only when ambulant hours or visits are above zero.
            Dim sluzbyList As List(Of SpMPSV20XXResult) = odcontext.SpMPSV20XX(rok).ToList

            For Each klient As SpMPSV20XXResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim pecovatel As New okpmodel.PecovatelskaSluzba

                pecovatel.kodDruhuSluzby = myConfig.OKPSLUZBA

                ' Unlike the yes-only flags elsewhere, PoskytSluzbyBezUhrady is always written: A
                ' when Mapecizdarma is true and N otherwise, with its flag set unconditionally
                ' just after.
                If klient.Mapecizdarma Then
                    pecovatel.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                Else
                    pecovatel.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                End If

                pecovatel.PoskytSluzbyBezUhradySpecified = True

                Dim terenni As New okpmodel.PecovatelskaSluzbaTerenni

                If klient.Hodinterennich > 0 Then
                    terenni.CelkovyPocetHodin = klient.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                If klient.Navstevterennich > 0 Then
                    terenni.PocetSetkani = klient.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                ' PoskytStravyPomocZajistStravy is also always written: A for a Mastravu above
                ' zero, and N for zero, a negative value or a missing one. Every card of this
                ' branch therefore carries an explicit A or N here.
                If klient.Mastravu IsNot Nothing Then
                    If klient.Mastravu > 0 Then
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                    Else
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                    End If
                Else
                    terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                End If

                terenni.PoskytStravyPomocZajistStravySpecified = True

                ' Pranizehleni and Velkynakup are copied as numbers, not as A/N markers. Each is
                ' written only when it is above zero; otherwise its field is absent.
                If klient.Pranizehleni > 0 Then
                    terenni.PraniZehleniDrobneOpravy = klient.Pranizehleni
                    terenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    terenni.PraniZehleniDrobneOpravySpecified = False
                End If

                If klient.Velkynakup > 0 Then
                    terenni.VelkeNakupy = klient.Velkynakup
                    terenni.VelkeNakupySpecified = True
                Else
                    terenni.VelkeNakupySpecified = False
                End If


                ' Terrain form 3; pecovatel.Terenni is assigned for every client, even when hours
                ' and visits are both absent.
                terenni.kodFormy = 3

                pecovatel.Terenni = terenni

                ' The ambulant section is created only when at least one of its two counts is
                ' above zero. For example, 0 ambulant hours and 2 visits give a section with only
                ' PocetSetkani 2 flagged, while 0 and 0 give no ambulant section at all.
                If klient.Hodinambulantnich > 0 Or klient.Navstevambulantnich > 0 Then

                    Dim ambulatni As New okpmodel.PecovatelskaSluzbaAmbulantni

                    If klient.Hodinambulantnich > 0 Then
                        ambulatni.CelkovyPocetHodin = klient.Hodinambulantnich
                        ambulatni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulatni.CelkovyPocetHodinSpecified = False
                    End If

                    If klient.Navstevambulantnich > 0 Then
                        ambulatni.PocetSetkani = klient.Navstevambulantnich
                        ambulatni.PocetSetkaniSpecified = True
                    Else
                        ambulatni.PocetSetkaniSpecified = False
                    End If

                    ambulatni.kodFormy = 2

                    pecovatel.Ambulantni = ambulatni

                End If

                prom.Item = pecovatel
            Next

        ElseIf myConfig.OKPSLUZBA = 15 Then 'chranene bydleni
            ' Code 15 fills ChraneneBydleni with a residential section only, and it is the one
            ' branch that checks required row values before using them.
            Dim sluzbyList As List(Of SpMPSV20XXCHBResult) = odcontext.SpMPSV20XXCHB(rok).ToList

            For Each klient As SpMPSV20XXCHBResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True

                ' A missing birth date or OSCIS throws StatistikaMPSVException naming the client
                ' by Prajm. The exception leaves Fill20XX, so no file is written for the whole
                ' export, not just for that client.
                If klient.Narozendne Is Nothing Then Throw New StatistikaMPSVException($"Klient '{klient.Prajm}' nemá určené datum narození.")
                uzivatel.RokNarozeni = Year(klient.Narozendne)

                uzivatel.RokNarozeniSpecified = True

                If klient.OSCIS Is Nothing Then Throw New StatistikaMPSVException($"Klient '{klient.Prajm}' nemá určené osobní číslo.")
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                ' The target group is copied without a check, unlike the birth date and OSCIS.
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim chradenebydleni As New okpmodel.ChraneneBydleni

                chradenebydleni.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim pobytova As New okpmodel.ChraneneBydleniPobytova

                ' Hours and visits use the same greater-than-zero rule as the code 8 branch.
                If klient.Hodinpobytovych > 0 Then
                    pobytova.CelkovyPocetHodin = klient.Hodinpobytovych
                    pobytova.CelkovyPocetHodinSpecified = True
                Else
                    pobytova.CelkovyPocetHodinSpecified = False
                End If

                If klient.Navstevpobytovych > 0 Then
                    pobytova.PocetSetkani = klient.Navstevpobytovych
                    pobytova.PocetSetkaniSpecified = True
                Else
                    pobytova.PocetSetkaniSpecified = False
                End If


                ' From here on, each row value is null-checked and then compared with True. True
                ' gives A with its flag, while False and a missing value both leave the field
                ' absent, so this branch never writes N.
                If klient.Pomocdomapobytovych Is Nothing Then
                    pobytova.PomocSChodemDomaSpecified = False
                Else
                    If klient.Pomocdomapobytovych = True Then
                        pobytova.PomocSChodemDoma = okpmodel.AnoNeTyp.A
                        pobytova.PomocSChodemDomaSpecified = True
                    Else
                        pobytova.PomocSChodemDomaSpecified = False
                    End If
                End If


                If klient.Kontaktpobytovych Is Nothing Then
                    pobytova.ZprostredKontaktSpolProstrANSpecified = False
                Else
                    ' CBool turns the comparison into a plain Boolean; the null check above has
                    ' already ruled out a missing value, so the comparison has a definite result.
                    If CBool(klient.Kontaktpobytovych = True) Then
                        pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        pobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                End If


                If klient.Vychovnepobytovych Is Nothing Then
                    pobytova.VychVzdelAktCinnostiSpecified = False
                Else
                    If CBool(klient.Vychovnepobytovych = True) Then
                        pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        pobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If
                End If


                If klient.Pravazajmypobytovych Is Nothing Then
                    pobytova.PomocUplPravZajmuAJANSpecified = False
                Else
                    If CBool(klient.Pravazajmypobytovych = True) Then
                        pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        pobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If
                End If


                If klient.Terapeutickepobytovych Is Nothing Then
                    pobytova.SocialneTerapeutCinnostANSpecified = False
                Else
                    If CBool(klient.Terapeutickepobytovych = True) Then
                        pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        pobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If
                End If


                ' Mastravu and Pomocstravapobytovych feed two separate fields here,
                ' ZajisteniStravy and PomocPripravaStravy, rather than one value setting two
                ' fields as in code 8.
                If klient.Mastravu Is Nothing Then
                    pobytova.ZajisteniStravySpecified = False
                Else
                    If CBool(klient.Mastravu = True) Then
                        pobytova.ZajisteniStravy = okpmodel.AnoNeTyp.A
                        pobytova.ZajisteniStravySpecified = True
                    Else
                        pobytova.ZajisteniStravySpecified = False
                    End If
                End If

                If klient.Pomocstravapobytovych Is Nothing Then
                    pobytova.PomocPripravaStravySpecified = False
                Else
                    If CBool(klient.Pomocstravapobytovych = True) Then
                        pobytova.PomocPripravaStravy = okpmodel.AnoNeTyp.A
                        pobytova.PomocPripravaStravySpecified = True
                    Else
                        pobytova.PomocPripravaStravySpecified = False
                    End If
                End If

                ' Periods come from CreateObdobiKlient as in code 8, but here the residential
                ' section is attached unconditionally, so the periods are always part of the
                ' export.
                pobytova.Obdobi = CreateObdobiKlient(odcontext, klient.ID, hlavicka.RokVykazu)

                ' Residential form 1; the section is attached for every client.
                pobytova.kodFormy = 1

                chradenebydleni.Pobytova = pobytova
                prom.Item = chradenebydleni
            Next


        ElseIf myConfig.OKPSLUZBA = 5 Then 'TISNOVAPECE
            ' Code 5 fills TisnovaPece with a terrain section that carries periods and yes-only
            ' flags, using the same null-then-True tests as code 15. It exports no hours or visit
            ' counts.
            Dim sluzbyList As List(Of SpMPSV20XXTPResult) = odcontext.SpMPSV20XXTP(rok).ToList

            For Each klient As SpMPSV20XXTPResult In sluzbyList

                Dim prom As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listKartyUzi.Add(prom)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If klient.MUZ Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If

                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = klient.OSCIS
                uzivatel.RokNarozeni = Year(klient.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = klient.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True

                prom.Uzivatel = uzivatel

                Dim tisnovapece As New okpmodel.TisnovaPece

                tisnovapece.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim terenni As New okpmodel.TisnovaPeceTerenni

                ' In this branch the periods go on the terrain section rather than a residential
                ' one; they are built from the same client ID and report year.
                terenni.Obdobi = CreateObdobiKlient(odcontext, klient.ID, hlavicka.RokVykazu)

                If klient.Hlaselekomunikace Is Nothing Then
                    terenni.PoskytNeprDistHlasElKomSpecified = False
                Else
                    If CBool(klient.Hlaselekomunikace = True) Then
                        terenni.PoskytNeprDistHlasElKom = okpmodel.AnoNeTyp.A
                        terenni.PoskytNeprDistHlasElKomSpecified = True
                    Else
                        terenni.PoskytNeprDistHlasElKomSpecified = False
                    End If
                End If

                If klient.Zachranka Is Nothing Then
                    terenni.ZprostredZdravZachSlPolAJSpecified = False
                Else
                    If CBool(klient.Zachranka = True) Then
                        terenni.ZprostredZdravZachSlPolAJ = okpmodel.AnoNeTyp.A
                        terenni.ZprostredZdravZachSlPolAJSpecified = True
                    Else
                        terenni.ZprostredZdravZachSlPolAJSpecified = False
                    End If
                End If

                If klient.Kontaktsp Is Nothing Then
                    terenni.ZprostredKontaktSpolProstrANSpecified = False
                Else
                    If CBool(klient.Kontaktsp = True) Then
                        terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        terenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                End If

                If klient.Pravazajmy Is Nothing Then
                    terenni.PomocUplPravZajmuAJANSpecified = False
                Else
                    If CBool(klient.Pravazajmy = True) Then
                        terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        terenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If
                End If

                If klient.Terapeuticke Is Nothing Then
                    terenni.SocialneTerapeutCinnostANSpecified = False
                Else
                    If CBool(klient.Terapeuticke = True) Then
                        terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        terenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If
                End If

                ' Terrain form 3; the section is attached for every client.
                terenni.kodFormy = 3

                tisnovapece.Terenni = terenni
                prom.Item = tisnovapece
            Next

        Else
            ' For any other service code only this message call is made and no exception is
            ' thrown. The method still writes a file, with an empty card array and whatever
            ' facultative activities exist.
            modul.InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 123 456, dohodneme další postup.", myConfig.OKPSLUZBY.NAZEV))
        End If

        ' Converts the collected cards into the array the container exposes; the list is not used
        ' after this.
        kartyUziSluzby.KartaUzivatele = listKartyUzi.ToArray

        ' Facultative activities are gathered independently of the service branch, from two
        ' procedures keyed only by rok.
        Dim fakultativa As New okpmodel.FakultativniCinnosti

        ' Each result is enumerated once by the loops below; unlike the branch results, they are
        ' not buffered with ToList.
        Dim fa As ISingleResult(Of SpMPSV20XXFakVazaneResult) = odcontext.SpMPSV20XXFakVazane(rok)
        Dim fv As ISingleResult(Of SpMPSV20XXFakVolneResult) = odcontext.SpMPSV20XXFakVolne(rok)

        ' IDs from the first result are collected as UInt16 values and handed on as an array.
        Dim listtest As New List(Of UInt16)

        For Each item In fa
            listtest.Add(item.ID)
        Next
        ' Names from the second result are joined with a '|' after each name. Two names A and B
        ' give "A|B|" with a trailing separator, and a single name N gives "N|".
        Dim StrOst As String = ""
        For Each itemFv In fv
            StrOst = StrOst & $"{itemFv.Nazev}|"
        Next

        ' An empty list leaves KodFakultativniCinnosti unassigned rather than setting an empty
        ' array.
        If listtest.Count > 0 Then
            fakultativa.KodFakultativniCinnosti = listtest.ToArray
        End If
        ' An empty StrOst means no name was returned, and JinaFakultCinnost is then left
        ' unassigned. A returned name that is itself an empty string still adds '|', so it counts
        ' as present.
        If StrOst <> "" Then
            fakultativa.JinaFakultCinnost = StrOst
        End If

        ' The facultative block is attached when either part has data; a service with neither gets
        ' no FakultativniCinnosti at all.
        If listtest.Count > 0 Or StrOst <> "" Then
            kartyUziSluzby.FakultativniCinnosti = fakultativa

        End If

        ' Items holds exactly this one container; all cards and facultative activities reach the
        ' file through it.
        promenna.Items = {kartyUziSluzby}

        ' The file goes into the Personal folder as okposkytovatel-<service name>-<service
        ' identifier>-<rok>.xml; for example, name ABC and identifier 42 give
        ' okposkytovatel-ABC-42-<rok>.xml. The same service and year always map to the same path,
        ' so a second export for them targets the file written by the first.
        Dim soubor As New System.IO.FileInfo(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & String.Format("\okposkytovatel-{0}-{1}-{2}.xml", myConfig.OKPSLUZBY.NAZEV, myConfig.IDENTIFIKATORSLUZBY, hlavicka.RokVykazu))

        ' Serialization is the last step; if it throws, the exception leaves Fill20XX and no
        ' FileInfo is returned.
        ObjectToXML(promenna, soubor)

        ' The returned FileInfo is the one created above, describing the path that ObjectToXML was
        ' given.
        Fill20XX = soubor
    End Function

End Module
