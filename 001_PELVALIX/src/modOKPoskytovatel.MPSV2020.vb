' Builds the 2020 yearly statistical export of social-service client data and writes it as an XML
' file. Fill2020 fills an okpmodel.VykazyImport with a fixed header. It then uses
' myConfig.OKPSLUZBA to pick one stored-procedure result set and turns each row into a user card.
' Each card holds the client's sex, birth year, identifier and target group, plus one service
' object built from Terenni, Ambulantni and/or Pobytova form objects. Optional activities from two
' more procedures are attached at service level. ObjectToXML writes the finished object into the
' Documents folder, and the method returns that file's FileInfo.
Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Returns the FileInfo of the file that ObjectToXML has just written. All database reads and
    ''' object building finish before the single write at the end. A StatistikaMPSVException thrown
    ''' while building the cards therefore leaves this method before any file is produced for that
    ''' run.
    ''' </summary>
    Private Function Fill2020(myConfig As ZENTETRO) As IO.FileInfo
        ' Root object of the export; only its Hlavicka and Items are set, and Items is filled at
        ' the very end with the single service card.
        Dim vi As New okpmodel.VykazyImport()
        ' One data context serves every stored-procedure call below and every CreateObdobiKlient
        ' call made inside the loops.
        Dim mydb = mod9.GetContext(False)
        Dim hlavicka As New okpmodel.Hlavicka()
        With hlavicka
            ' Now is local machine time, taken when the header is built rather than when the file
            ' is written.
            .DatumACasVytvoreni = Now
            ' Major and Minor are joined with no separator. Version 3.4 gives "PelvaLix(34) ZenteTro
            ' Export", and 1.12 and 11.2 both give "112".
            .Popis = $"PelvaLix({My.Application.Info.Version.Major}{My.Application.Info.Version.Minor}) ZenteTro Export"
            ' This year is reused as the year passed to every CreateObdobiKlient call and as the
            ' last part of the output file name, so changing it here changes all three together.
            .RokVykazu = 2020
            .VerzeImportu = 1
        End With
        vi.Hlavicka = hlavicka

        ' Container for the whole service. It collects every client card and the optional
        ' activities, and it is the only element placed into vi.Items.
        Dim kartyuzivateluzluzby As New okpmodel.KartyUzivateluSluzby

        ' The service identifier from configuration also appears in the output file name built at
        ' the end.
        If IsIDE() Then ' tady je problem, pokud zustane to testovací id tak to nejde !
            kartyuzivateluzluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            kartyuzivateluzluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If

        ' Cards are collected here and turned into an array after the Select. For a service code
        ' with no matching Case the list stays empty, and the export then carries an empty card
        ' array.
        Dim kartyuzivatele As New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)
        ' Each Case reads its own stored procedure and builds its own service type. The case value
        ' is the same myConfig.OKPSLUZBA that each case copies into kodDruhuSluzby, so case 8
        ' writes kodDruhuSluzby 8.
        Select Case myConfig.OKPSLUZBA
            Case 8 ' 136 - Odlehčovací služby 
                ' ToList reads the whole procedure result before the loop starts. The
                ' CreateObdobiKlient calls inside the loop therefore run on the same context only
                ' after this result has been fully read.
                For Each odl As SpMPSV2020ODLResult In mydb.SpMPSV2020ODL().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    ' The card is added before it is filled. The list holds the same object, so
                    ' the assignments further down still show up in it, and cards keep the
                    ' procedure's row order.
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    ' Only a true MUZ gives M. Any other value takes the Else branch and is
                    ' written as F.
                    If odl.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = odl.OSCIS
                    ' Only the year of the birth date is exported; a Narozendne of 1950-03-14
                    ' gives RokNarozeni 1950.
                    uzivatel.RokNarozeni = odl.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = odl.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel


                    ' kodDruhuSluzby is the configured service code, the same value that selected
                    ' this Case.
                    Dim odlehcovaci As New okpmodel.OdlehcovaciSluzby
                    odlehcovaci.kodDruhuSluzby = myConfig.OKPSLUZBA

                    ' All three form objects are built for every row. Each is attached to
                    ' odlehcovaci further down only if at least one of its Specified flags ended
                    ' up True.
                    Dim terenni As New okpmodel.OdlehcovaciSluzbyTerenni
                    Dim ambulantni As New okpmodel.OdlehcovaciSluzbyAmbulantni
                    Dim pobytova As New okpmodel.OdlehcovaciSluzbyPobytova


                    ' Ambulant days are copied only when Pocetdnu has a value and there are no
                    ' positive residential hours. With Pocetdnu 5 and Hodinpobytovych 12 the days
                    ' are skipped. With Pocetdnu 5 and Hodinpobytovych Nothing or 0, the value 5
                    ' is written with its flag True.
                    If (odl.Pocetdnu IsNot Nothing) Then
                        If (odl.Hodinpobytovych Is Nothing) OrElse (odl.Hodinpobytovych IsNot Nothing AndAlso odl.Hodinpobytovych <= 0) Then
                            ambulantni.CelkovyPocetDni = odl.Pocetdnu
                            ambulantni.CelkovyPocetDniSpecified = True
                        End If
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If



                    ' Count fields follow one pattern: a positive value is copied and its flag set
                    ' True, while zero or a negative value sets the flag False. When a nullable
                    ' operand is Nothing, the comparison yields Nothing, which If treats as False,
                    ' so a missing count also ends with the flag False.
                    If (odl.Hodinterennich > 0) Then
                        terenni.CelkovyPocetHodin = odl.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If (odl.Hodinambulantnich > 0) Then
                        ambulantni.CelkovyPocetHodin = odl.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If


                    ' Hodinpobytovych is also read by the days rule above, so a positive value
                    ' here both fills the residential hours and stops the ambulant days from being
                    ' written.
                    If (odl.Hodinpobytovych > 0) Then
                        pobytova.CelkovyPocetHodin = odl.Hodinpobytovych
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If (odl.Navstevterennich > 0) Then
                        terenni.PocetSetkani = odl.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If

                    If (odl.Navstevambulantnich > 0) Then
                        ambulantni.PocetSetkani = odl.Navstevambulantnich
                        ambulantni.PocetSetkaniSpecified = True
                    Else
                        ambulantni.PocetSetkaniSpecified = False
                    End If

                    If (odl.Navstevpobytovych > 0) Then
                        pobytova.PocetSetkani = odl.Navstevpobytovych
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If


                    ' One meal column drives two outputs at once. A positive Mastravu_terenni sets
                    ' both PoskytStravy and PomocPriZajistStravy to A. Nothing, zero and negative
                    ' values all leave both flags False.
                    If odl.Mastravu_terenni IsNot Nothing Then

                        If (odl.Mastravu_terenni > 0) Then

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
                    If odl.Mastravu_ambulatni IsNot Nothing Then
                        If (odl.Mastravu_ambulatni > 0) Then
                            ambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                            ambulantni.PoskytStravySpecified = True
                            ambulantni.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                            ambulantni.PomocPriZajistStravySpecified = True
                        Else
                            ambulantni.PoskytStravySpecified = False
                            ambulantni.PomocPriZajistStravySpecified = False
                        End If
                    Else
                        ambulantni.PoskytStravySpecified = False
                        ambulantni.PomocPriZajistStravySpecified = False
                    End If

                    If odl.Mastravu_pobyt IsNot Nothing Then
                        If (odl.Mastravu_pobyt > 0) Then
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


                    ' Activity indicators are only ever set to A. A non-positive or missing count
                    ' writes no N; it just leaves the flag False, so the value counts as absent.
                    If (odl.Beznapeceterennich > 0) Then
                        terenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        terenni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        terenni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If (odl.Beznapeceambulantnich > 0) Then
                        ambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If (odl.Beznapecepobytovych > 0) Then
                        pobytova.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        pobytova.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        pobytova.PomocUkonPeceVlOsobaSpecified = False
                    End If


                    If (odl.Hygienaterennich > 0) Then
                        terenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        terenni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        terenni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If (odl.Hygienaambulantnich > 0) Then
                        ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If (odl.Hygienapobytovych > 0) Then
                        pobytova.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        pobytova.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        pobytova.PomocOsHygienPoskPodminekSpecified = False
                    End If


                    If (odl.Kontaktspterennich > 0) Then
                        terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        terenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If (odl.Kontaktspambulantnich > 0) Then
                        ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If (odl.Kontaktpobytovych > 0) Then
                        pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        pobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If


                    If (odl.Vychovneterennich > 0) Then
                        terenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        terenni.VychVzdelAktCinnostiSpecified = True
                    Else
                        terenni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If (odl.Vychovneambulantnich > 0) Then
                        ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If (odl.Vychovnepobytovych > 0) Then
                        pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        pobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If

                    If (odl.Pravazajmyterennich > 0) Then
                        terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        terenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If (odl.Pravazajmyambulantnich > 0) Then
                        ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If (odl.Pravazajmypobytovych > 0) Then
                        pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        pobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If


                    If (odl.Terapeuticketerennich > 0) Then
                        terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        terenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If (odl.Terapeutickeambulantnich > 0) Then
                        ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If (odl.Terapeutickepobytovych > 0) Then
                        pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        pobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' Form codes are fixed per form type: Terenni 3, Ambulantni 2, Pobytova 1. The
                    ' other cases use the same three codes.
                    terenni.kodFormy = 3
                    ambulantni.kodFormy = 2
                    pobytova.kodFormy = 1

                    ' The period data goes only on the residential form. The presence check below
                    ' does not look at Obdobi, so when no Pobytova flag is set, this period is
                    ' built but never attached.
                    pobytova.Obdobi = CreateObdobiKlient(mydb, odl.ID, hlavicka.RokVykazu)


                    ' Terenni is attached only if at least one of its flags is True. A client
                    ' whose only non-zero value is Hodinterennich 4 gets a card with just Terenni,
                    ' and Pobytova and Ambulantni stay unset.
                    If terenni.CelkovyPocetHodinSpecified Or terenni.PocetSetkaniSpecified Or terenni.PomocOsHygienPoskPodminekSpecified Or terenni.PomocPriZajistStravySpecified Or terenni.PomocUkonPeceVlOsobaSpecified Or terenni.PomocUplPravZajmuAJANSpecified Or terenni.PoskytStravySpecified Or terenni.PoskytStravySpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.VychVzdelAktCinnostiSpecified Or terenni.ZprostredKontaktSpolProstrANSpecified Then
                        odlehcovaci.Terenni = terenni
                    End If

                    If pobytova.CelkovyPocetHodinSpecified Or pobytova.PocetSetkaniSpecified Or pobytova.PomocOsHygienPoskPodminekSpecified Or pobytova.PomocPriZajistStravySpecified Or pobytova.PomocUkonPeceVlOsobaSpecified Or pobytova.PomocUplPravZajmuAJANSpecified Or pobytova.PoskytStravySpecified Or pobytova.PoskytStravySpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.VychVzdelAktCinnostiSpecified Or pobytova.ZprostredKontaktSpolProstrANSpecified Then
                        odlehcovaci.Pobytova = pobytova
                    End If

                    ' Unlike the other two checks, this one also counts the days flag. A client
                    ' with Pocetdnu 3, no residential hours and no other positive ambulant count
                    ' still gets an Ambulantni form holding only the days.
                    If ambulantni.CelkovyPocetDniSpecified Or ambulantni.CelkovyPocetHodinSpecified Or ambulantni.PocetSetkaniSpecified Or ambulantni.PomocOsHygienPoskPodminekSpecified Or ambulantni.PomocPriZajistStravySpecified Or ambulantni.PomocUkonPeceVlOsobaSpecified Or ambulantni.PomocUplPravZajmuAJANSpecified Or ambulantni.PoskytStravySpecified Or ambulantni.PoskytStravySpecified Or ambulantni.SocialneTerapeutCinnostANSpecified Or ambulantni.SocialneTerapeutCinnostANSpecified Or ambulantni.VychVzdelAktCinnostiSpecified Or ambulantni.ZprostredKontaktSpolProstrANSpecified Then
                        odlehcovaci.Ambulantni = ambulantni
                    End If

                    ' Item holds the service object; its type differs per Case (OdlehcovaciSluzby
                    ' here, DenniStacionar, CentraDennichSluzeb and so on below).
                    kartauzivatele.Item = odlehcovaci

                Next

            Case 10 'Denní stacionáře 	147 	
                ' Same card and user fields as above, but with only an Ambulantni form, which is
                ' attached unconditionally.
                For Each ds As SpMPSV2020DSResult In mydb.SpMPSV2020DS().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ds.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = ds.OSCIS
                    uzivatel.RokNarozeni = ds.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = ds.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel


                    Dim denniaStacionar As New okpmodel.DenniStacionar()
                    denniaStacionar.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim ambulantni As New okpmodel.DenniStacionarAmbulantni


                    ' Days and hours here are tested only for Nothing, not for being positive. A
                    ' stored 0 is therefore written as 0 with its flag True, whereas the case
                    ' above drops zeros.
                    If (ds.Pocetdnu IsNot Nothing) Then
                        ambulantni.CelkovyPocetDni = ds.Pocetdnu
                        ambulantni.CelkovyPocetDniSpecified = True
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    If (ds.Hodinambulantnich IsNot Nothing) Then
                        ambulantni.CelkovyPocetHodin = ds.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If


                    ' The remaining indicators use the positive-count pattern: a value above zero
                    ' gives A with its flag True, and anything else leaves the flag False.
                    If (ds.Beznapece > 0) Then
                        ambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If (ds.Hygiena > 0) Then
                        ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If (ds.KontaktSP > 0) Then
                        ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If


                    If (ds.Vychovne > 0) Then
                        ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If (ds.Pravazajmy > 0) Then
                        ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If (ds.Terapeuticke > 0) Then
                        ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' Only PoskytStravy comes from Mastravu in this case. PomocPriZajistStravy is
                    ' never assigned here, unlike the case above, where one meal column sets both.
                    If (ds.Mastravu > 0) Then
                        ambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If
                    ambulantni.kodFormy = 2

                    ' The Ambulantni form is attached even when every one of its flags is False,
                    ' so each client row always yields a form.
                    denniaStacionar.Ambulantni = ambulantni


                    kartauzivatele.Item = denniaStacionar
                Next

            Case 9 ' 138 - Centra denních služeb 	
                ' Built like the previous case, except that each indicator is first tested for
                ' Nothing and then for a positive value. The outcome is the same: only a positive
                ' value sets its flag.
                For Each cds As SpMPSV2020CDSResult In mydb.SpMPSV2020CDS().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If cds.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = cds.OSCIS
                    uzivatel.RokNarozeni = cds.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = cds.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel

                    Dim centradennichsluzeb As New okpmodel.CentraDennichSluzeb()
                    centradennichsluzeb.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim ambulantni As New okpmodel.CentraDennichSluzebAmbulantni

                    ' As in the previous case, days and hours need only a value, so a stored 0 is
                    ' still written with its flag True.
                    If (cds.Pocetdnu IsNot Nothing) Then
                        ambulantni.CelkovyPocetDni = cds.Pocetdnu
                        ambulantni.CelkovyPocetDniSpecified = True
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    If (cds.Hodinambulantnich IsNot Nothing) Then
                        ambulantni.CelkovyPocetHodin = cds.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    If (cds.Hygiena IsNot Nothing) Then
                        If (cds.Hygiena > 0) Then
                            ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                            ambulantni.PomocOsHygienPoskPodminekSpecified = True
                        Else
                            ambulantni.PomocOsHygienPoskPodminekSpecified = False
                        End If
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If (cds.KontaktSP IsNot Nothing) Then
                        If (cds.KontaktSP > 0) Then
                            ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If


                    If (cds.Vychovne IsNot Nothing) Then
                        If (cds.Vychovne > 0) Then
                            ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                            ambulantni.VychVzdelAktCinnostiSpecified = True
                        Else
                            ambulantni.VychVzdelAktCinnostiSpecified = False
                        End If
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If


                    If (cds.Pravazajmy IsNot Nothing) Then
                        If (cds.Pravazajmy > 0) Then
                            ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            ambulantni.PomocUplPravZajmuAJANSpecified = True
                        Else
                            ambulantni.PomocUplPravZajmuAJANSpecified = False
                        End If
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If (cds.Terapeuticke IsNot Nothing) Then
                        If (cds.Terapeuticke > 0) Then
                            ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            ambulantni.SocialneTerapeutCinnostANSpecified = True
                        Else
                            ambulantni.SocialneTerapeutCinnostANSpecified = False
                        End If
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If (cds.Mastravu IsNot Nothing) Then
                        If (cds.Mastravu > 0) Then
                            ambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                            ambulantni.PoskytStravySpecified = True
                        Else
                            ambulantni.PoskytStravySpecified = False
                        End If
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ambulantni.kodFormy = 2

                    ' Always attached, whatever its flags, so every row produces an Ambulantni
                    ' form.
                    centradennichsluzeb.Ambulantni = ambulantni

                    kartauzivatele.Item = centradennichsluzeb


                Next
            Case 3 ' 110 -   Osobní asistence 
                ' Only field hours and visit counts are exported for this service. The Terenni
                ' form is attached for every row, even when both counts are zero and both flags
                ' are False.
                For Each oa As SpMPSV2020OAResult In mydb.SpMPSV2020OA().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If oa.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = oa.OSCIS
                    uzivatel.RokNarozeni = oa.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = oa.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel

                    Dim osobnia As New okpmodel.OsobniAsistence
                    osobnia.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim terenni As New okpmodel.OsobniAsistenceTerenni

                    If (oa.Hodinterennich > 0) Then
                        terenni.CelkovyPocetHodin = oa.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If (oa.Navstevterennich > 0) Then
                        terenni.PocetSetkani = oa.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If
                    terenni.kodFormy = 3
                    osobnia.Terenni = terenni
                    kartauzivatele.Item = osobnia
                Next
            Case 4 ' 111 Pečovatelská služba 					
                ' Reads SpMPSV2020, the procedure without a suffix. Rows carry a free-of-charge
                ' marker, field counts, and optional ambulant counts.
                For Each ps As SpMPSV2020Result In mydb.SpMPSV2020().ToList

                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If ps.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = ps.OSCIS
                    uzivatel.RokNarozeni = ps.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = ps.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel

                    Dim pecovatelska As New okpmodel.PecovatelskaSluzba
                    pecovatelska.kodDruhuSluzby = myConfig.OKPSLUZBA
                    ' Unlike the activity flags elsewhere, this value is always written, as A or
                    ' N. Any non-zero Mapecizdarma, negative included, gives A.
                    If (ps.Mapecizdarma <> 0) Then
                        pecovatelska.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                    Else
                        pecovatelska.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                    End If
                    pecovatelska.PoskytSluzbyBezUhradySpecified = True

                    Dim terenni As New okpmodel.PecovatelskaSluzbaTerenni
                    If (ps.Hodinterennich > 0) Then
                        terenni.CelkovyPocetHodin = ps.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If (ps.Navstevterennich > 0) Then
                        terenni.PocetSetkani = ps.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If

                    ' The meal indicator is always written here too: A for a positive Mastravu and
                    ' N otherwise.
                    If (ps.Mastravu > 0) Then
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                    Else
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                    End If
                    terenni.PoskytStravyPomocZajistStravySpecified = True

                    ' Laundry and large shopping are exported as the counts themselves, not as A/N
                    ' indicators, and only when they are positive.
                    If (ps.Pranizehleni > 0) Then
                        terenni.PraniZehleniDrobneOpravy = ps.Pranizehleni
                        terenni.PraniZehleniDrobneOpravySpecified = True
                    Else
                        terenni.PraniZehleniDrobneOpravySpecified = False
                    End If

                    If (ps.Velkynakup > 0) Then
                        terenni.VelkeNakupy = ps.Velkynakup
                        terenni.VelkeNakupySpecified = True
                    Else
                        terenni.VelkeNakupySpecified = False
                    End If

                    terenni.kodFormy = 3
                    pecovatelska.Terenni = terenni

                    ' The Ambulantni form is created only when there are ambulant hours or visits.
                    ' A client with both at zero gets a card with the Terenni form alone.
                    If ps.Hodinambulantnich > 0 Or ps.Navstevambulantnich > 0 Then

                        Dim ambulantni As New okpmodel.PecovatelskaSluzbaAmbulantni
                        If (ps.Hodinambulantnich > 0) Then
                            ambulantni.CelkovyPocetHodin = ps.Hodinambulantnich
                            ambulantni.CelkovyPocetHodinSpecified = True
                        Else
                            ambulantni.CelkovyPocetHodinSpecified = False
                        End If

                        If (ps.Navstevambulantnich > 0) Then
                            ambulantni.PocetSetkani = ps.Navstevambulantnich
                            ambulantni.PocetSetkaniSpecified = True
                        Else
                            ambulantni.PocetSetkaniSpecified = False
                        End If

                        ambulantni.kodFormy = 2
                        pecovatelska.Ambulantni = ambulantni

                    End If


                    kartauzivatele.Item = pecovatelska
                Next
            Case 15 ' 		118 - Chráněné bydlení 				
                For Each cbd As SpMPSV2020CHBResult In mydb.SpMPSV2020CHB().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If cbd.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    ' For this service, a missing birth date or identifier stops the whole export
                    ' with a StatistikaMPSVException naming the client by Prajm. Since the file is
                    ' written only after all loops, no partial file results.
                    If cbd.Narozendne Is Nothing Then Throw New StatistikaMPSVException($"Klient '{cbd.Prajm}' nemá určené datum narození.")
                    uzivatel.RokNarozeni = cbd.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    If cbd.OSCIS Is Nothing Then Throw New StatistikaMPSVException($"Klient '{cbd.Prajm}' nemá určené osobní číslo.")
                    uzivatel.IdentifikatorUzivatele = cbd.OSCIS
                    uzivatel.KodCiloveSkupiny = cbd.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel

                    Dim chraneneBydleni As New okpmodel.ChraneneBydleni
                    chraneneBydleni.kodDruhuSluzby = myConfig.OKPSLUZBA
                    Dim pobytova As New okpmodel.ChraneneBydleniPobytova

                    If cbd.Hodinpobytovych > 0 Then
                        ' CUInt converts the hours to an unsigned integer. If the column holds
                        ' fractions, the value is rounded to the nearest whole number with halves
                        ' going to the even one, so 2.5 becomes 2 and 3.5 becomes 4.
                        pobytova.CelkovyPocetHodin = CUInt(cbd.Hodinpobytovych)
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If (cbd.Navstevpobytovych > 0) Then
                        pobytova.PocetSetkani = cbd.Navstevpobytovych
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If


                    ' These columns are nullable flags rather than counts. Only a stored True sets
                    ' A; False and Nothing both leave the flag False.
                    If cbd.Pomocdomapobytovych IsNot Nothing Then
                        If cbd.Pomocdomapobytovych = True Then
                            pobytova.PomocSChodemDoma = okpmodel.AnoNeTyp.A
                            pobytova.PomocSChodemDomaSpecified = True
                        Else
                            pobytova.PomocSChodemDomaSpecified = False
                        End If
                    Else
                        pobytova.PomocSChodemDomaSpecified = False
                    End If

                    If cbd.Kontaktpobytovych IsNot Nothing Then
                        If cbd.Kontaktpobytovych = True Then
                            pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            pobytova.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            pobytova.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If cbd.Vychovnepobytovych IsNot Nothing Then
                        If cbd.Vychovnepobytovych = True Then
                            pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                            pobytova.VychVzdelAktCinnostiSpecified = True
                        Else
                            pobytova.VychVzdelAktCinnostiSpecified = False
                        End If
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If

                    If cbd.Pravazajmypobytovych IsNot Nothing Then
                        If cbd.Pravazajmypobytovych = True Then
                            pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            pobytova.PomocUplPravZajmuAJANSpecified = True
                        Else
                            pobytova.PomocUplPravZajmuAJANSpecified = False
                        End If
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If cbd.Terapeutickepobytovych IsNot Nothing Then
                        If cbd.Terapeutickepobytovych = True Then
                            pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            pobytova.SocialneTerapeutCinnostANSpecified = True
                        Else
                            pobytova.SocialneTerapeutCinnostANSpecified = False
                        End If
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' Meals and help with meal preparation come from two separate columns here,
                    ' each setting its own field, instead of one column setting two fields.
                    If cbd.Mastravu IsNot Nothing Then
                        If cbd.Mastravu = True Then
                            pobytova.ZajisteniStravy = okpmodel.AnoNeTyp.A
                            pobytova.ZajisteniStravySpecified = True
                        Else
                            pobytova.ZajisteniStravySpecified = False
                        End If
                    Else
                        pobytova.ZajisteniStravySpecified = False
                    End If

                    If cbd.Pomocstravapobytovych IsNot Nothing Then
                        If cbd.Pomocstravapobytovych = True Then
                            pobytova.PomocPripravaStravy = okpmodel.AnoNeTyp.A
                            pobytova.PomocPripravaStravySpecified = True
                        Else
                            pobytova.PomocPripravaStravySpecified = False
                        End If
                    Else
                        pobytova.PomocPripravaStravySpecified = False
                    End If

                    ' Period data for this client and the report year goes on the residential
                    ' form, which is attached for every row regardless of its flags.
                    pobytova.Obdobi = CreateObdobiKlient(mydb, cbd.ID, hlavicka.RokVykazu)
                    pobytova.kodFormy = 1


                    chraneneBydleni.Pobytova = pobytova

                    kartauzivatele.Item = chraneneBydleni

                Next
            Case 5 ' 113 -   Tísňová péče 
                For Each tp As SpMPSV2020TPResult In mydb.SpMPSV2020TP().ToList
                    Dim kartauzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                    kartyuzivatele.Add(kartauzivatele)

                    Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If tp.MUZ Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = tp.OSCIS
                    uzivatel.RokNarozeni = tp.Narozendne.Value.Year
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = tp.OKPCILOVA
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartauzivatele.Uzivatel = uzivatel

                    Dim tisnovapece As New okpmodel.TisnovaPece
                    tisnovapece.kodDruhuSluzby = myConfig.OKPSLUZBA

                    Dim terenni As New okpmodel.TisnovaPeceTerenni
                    ' For this service the period data goes on the Terenni form. The form is
                    ' attached for every row, so the period is always exported.
                    terenni.Obdobi = CreateObdobiKlient(mydb, tp.ID, hlavicka.RokVykazu)
                    ' As for the previous service, each indicator is a nullable flag, and only
                    ' True produces A with its flag set.
                    If tp.Hlaselekomunikace IsNot Nothing Then
                        If tp.Hlaselekomunikace = True Then
                            terenni.PoskytNeprDistHlasElKom = okpmodel.AnoNeTyp.A
                            terenni.PoskytNeprDistHlasElKomSpecified = True
                        Else
                            terenni.PoskytNeprDistHlasElKomSpecified = False
                        End If
                    Else
                        terenni.PoskytNeprDistHlasElKomSpecified = False
                    End If

                    If tp.Zachranka IsNot Nothing Then
                        If tp.Zachranka = True Then
                            terenni.ZprostredZdravZachSlPolAJ = okpmodel.AnoNeTyp.A
                            terenni.ZprostredZdravZachSlPolAJSpecified = True
                        Else
                            terenni.ZprostredZdravZachSlPolAJSpecified = False
                        End If
                    Else
                        terenni.ZprostredZdravZachSlPolAJSpecified = False
                    End If

                    If tp.Kontaktsp IsNot Nothing Then
                        If tp.Kontaktsp = True Then
                            terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            terenni.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            terenni.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If tp.Pravazajmy IsNot Nothing Then
                        If tp.Pravazajmy = True Then
                            terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            terenni.PomocUplPravZajmuAJANSpecified = True
                        Else
                            terenni.PomocUplPravZajmuAJANSpecified = False
                        End If
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If tp.Terapeuticke IsNot Nothing Then
                        If tp.Terapeuticke = True Then
                            terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            terenni.SocialneTerapeutCinnostANSpecified = True
                        Else
                            terenni.SocialneTerapeutCinnostANSpecified = False
                        End If
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    terenni.kodFormy = 3
                    tisnovapece.Terenni = terenni

                    kartauzivatele.Item = tisnovapece
                Next

            ' For an unsupported service code only an informational message is shown and no
            ' exception is raised. Execution continues, so a file with an empty card list, and
            ' possibly optional activities, is still written.
            Case Else

                modul.InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{myConfig.OKPSLUZBA}'. Kontaktujte nás na telefonu 555 010 199, dohodneme další postup.")


        End Select

        ' The collected cards become the array that is exported, in the order they were added.
        kartyuzivateluzluzby.KartaUzivatele = kartyuzivatele.ToArray


        Dim fakultativnicinnosti As New okpmodel.FakultativniCinnosti
        ' Optional activities come from two procedures. The first supplies numeric codes and the
        ' second supplies free-text names, and each result is enumerated exactly once below.
        Dim fakvazane = mydb.SpMPSV2020FakVazane()
        Dim fakvolne = mydb.SpMPSV2020FakVolne()

        Dim f As New List(Of UInt16)

        ' Each row's ID is collected as a numeric activity code for KodFakultativniCinnosti.
        For Each ff As SpMPSV2020FakVazaneResult In fakvazane
            f.Add(ff.ID)
        Next
        Dim jednaCinnost As String = ""
        ' Names are joined with a pipe after each one, so the text ends with a separator: names A
        ' and B give "A|B|".
        For Each ff As SpMPSV2020FakVolneResult In fakvolne
            jednaCinnost &= $"{ff.Nazev}|"
        Next
        ' Codes and free text are each set only when present, so an empty code list or empty text
        ' never reaches the export.
        If f.Count > 0 Then : fakultativnicinnosti.KodFakultativniCinnosti = f.ToArray : End If
        If jednaCinnost <> "" Then fakultativnicinnosti.JinaFakultCinnost = jednaCinnost
        ' The activities block is attached only when there is at least one code or some free text;
        ' otherwise FakultativniCinnosti stays unset.
        If f.Count > 0 Or jednaCinnost <> "" Then kartyuzivateluzluzby.FakultativniCinnosti = fakultativnicinnosti

        ' The export contains exactly one service card.
        vi.Items = New Object() {kartyuzivateluzluzby}
        Dim m As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The file goes into the current user's Documents folder, with a name built from the
        ' service name, the service identifier and the report year. A service named X with
        ' identifier 123 gives okposkytovatel-X-123-2020.xml.
        Dim fi As New IO.FileInfo(m + $"\okposkytovatel-{myConfig.OKPSLUZBY.NAZEV}-{myConfig.IDENTIFIKATORSLUZBY}-{hlavicka.RokVykazu}.xml")
        ' The object is serialized to the file before the FileInfo is returned, so the caller
        ' receives a path to an already written file.
        ObjectToXML(vi, fi)
        Return fi
    End Function

End Module
