' Builds the yearly social-service client report for 2013 as an object tree and writes it to an
' XML file in the user's Documents folder. Fill2013 reads the configured service code, picks the
' matching stored query and turns each returned client row into one user card with demographics
' plus a service object whose form sections (terrain, ambulatory, residential) are filled from
' that row's columns. Optional values are written only when their paired Specified flag is set, so
' most of the code decides those flags. The report-wide facultative activities come from two
' further queries that do not depend on the service code. Only after every card and activity is in
' place is the header-plus-cards tree serialized and the file returned.
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel



    ''' <summary>
    ''' Returns a FileInfo for the written XML file. myConfig supplies the service identifier and
    ''' the service code (OKPSLUZBA). That code chooses both the query that is read and the model
    ''' type placed in each card's Item, so adding a service means adding a branch here.
    ''' </summary>
    Function Fill2013(myConfig As zentetro) As IO.FileInfo

        ' Root of the output tree; its Hlavicka and Items are set below and the whole object is
        ' passed to ObjectToXML at the end.
        Dim myOKPimport As New VykazyImport
        Dim db As DDataContext = GetContext(False)

        ' Header for the whole file: the creation time comes from local Now(), and the report year
        ' and import version are fixed constants rather than derived from the data.
        Dim myHlavicka As New okpmodel.Hlavicka
        myHlavicka.DatumACasVytvoreni = Now()
        ' Major and Minor are joined with no separator. Version 2.5 gives "PelvaLix(25) ZenteTro
        ' Export", and 1.12 and 11.2 both give "112".
        myHlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The report year stays 2013 whatever the current date or the dates in the rows.
        myHlavicka.RokVykazu = 2013
        myHlavicka.VerzeImportu = 1
        myOKPimport.Hlavicka = myHlavicka

        ' Container for everything about the one service: its identifier, the array of client
        ' cards and, when there are any, the facultative activities.
        Dim myKartyUzivatelu = New okpmodel.KartyUzivateluSluzby

        ' Both branches do the same conversion. CULng throws on a negative or non-numeric value,
        ' so a bad identifier stops the export before any client rows are queried.
        If IsIDE() Then
            myKartyUzivatelu.IdentifikatorSluzby = CULng(myConfig.IDENTIFIKATORSLUZBY)
        Else
            myKartyUzivatelu.IdentifikatorSluzby = CULng(myConfig.IDENTIFIKATORSLUZBY)
        End If


        ' Collects the cards while one branch below runs; it becomes the KartaUzivatele array only
        ' after the branch ends.
        Dim myKartyList As New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)

        ' Each supported code (8, 10, 9, 3, 4) reads its own stored result set and builds a
        ' different service type; any other code reaches the final Else and no cards are made.
        If myConfig.OKPSLUZBA = 8 Then
            ' ToList runs the whole query before the loop, so all rows are read before the first
            ' card is built.
            For Each uzivatel In db.SpMPSV2013ODL.ToList
                Dim myKarta As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKartyList.Add(myKarta)

                Dim myUzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                ' Only an exact True gives M; False, and Nothing if the column is nullable, both
                ' fall through to F.
                If uzivatel.MUZ = True Then
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myUzivatel.PohlaviSpecified = True
                ' The row's OSCIS becomes the client identifier in text form; birth year and
                ' target-group code both go through CUShort, so a value outside 0 to 65535 throws
                ' OverflowException and ends the whole export.
                myUzivatel.IdentifikatorUzivatele = CStr(uzivatel.OSCIS)
                myUzivatel.RokNarozeni = CUShort(Year(uzivatel.Narozendne))
                myUzivatel.RokNarozeniSpecified = True
                myUzivatel.KodCiloveSkupiny = CUShort(uzivatel.OKPCILOVA)
                myUzivatel.KodCiloveSkupinySpecified = True
                myKarta.Uzivatel = myUzivatel

                Dim myOslugy As New okpmodel.OdlehcovaciSluzby
                ' The service kind written into each card is the configured code itself, so here
                ' it is always 8.
                myOslugy.kodDruhuSluzby = CUShort(myConfig.OKPSLUZBA)

                ' All three form sections are created for every row; the terrain and residential
                ' ones are attached only if some flag on them ends up True, the ambulatory one
                ' always.
                Dim myOslugyTerenni As New okpmodel.OdlehcovaciSluzbyTerenni
                Dim myOslugyAmbulantni As New okpmodel.OdlehcovaciSluzbyAmbulantni
                Dim myOslugyPobytova As New okpmodel.OdlehcovaciSluzbyPobytova

                ' The day count is stored only on the ambulatory section. Any present value,
                ' including 0, is written; only a missing value leaves it out.
                If uzivatel.Pocetdnu.HasValue Then
                    myOslugyAmbulantni.CelkovyPocetDni = CDec(uzivatel.Pocetdnu)
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = False
                End If

                ' Hours and visit counts use a greater-than-zero test: 0, a negative value or a
                ' missing value all leave the field unspecified. For example Hodinterennich = 0
                ' and Navstevterennich = 3 gives a terrain section with PocetSetkani 3 and no
                ' hours.
                If uzivatel.Hodinterennich > 0 Then
                    myOslugyTerenni.CelkovyPocetHodin = CDec(uzivatel.Hodinterennich)
                    myOslugyTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyTerenni.CelkovyPocetHodinSpecified = False
                End If
                If uzivatel.Hodinambulantnich > 0 Then
                    myOslugyAmbulantni.CelkovyPocetHodin = CDec(uzivatel.Hodinambulantnich)
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = False
                End If
                If uzivatel.Hodinpobytovych > 0 Then
                    myOslugyPobytova.CelkovyPocetHodin = CDec(uzivatel.Hodinpobytovych)
                    myOslugyPobytova.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyPobytova.CelkovyPocetHodinSpecified = False
                End If

                If uzivatel.Navstevterennich > 0 Then
                    myOslugyTerenni.PocetSetkani = CUInt(uzivatel.Navstevterennich)
                    myOslugyTerenni.PocetSetkaniSpecified = True
                Else
                    myOslugyTerenni.PocetSetkaniSpecified = False
                End If
                If uzivatel.Navstevambulantnich > 0 Then
                    myOslugyAmbulantni.PocetSetkani = CUInt(uzivatel.Navstevambulantnich)
                    myOslugyAmbulantni.PocetSetkaniSpecified = True
                Else
                    myOslugyAmbulantni.PocetSetkaniSpecified = False
                End If
                If uzivatel.Navstevpobytovych > 0 Then
                    myOslugyPobytova.PocetSetkani = CUInt(uzivatel.Navstevpobytovych)
                    myOslugyPobytova.PocetSetkaniSpecified = True
                Else
                    myOslugyPobytova.PocetSetkaniSpecified = False
                End If

                ' Meal provision is marked A whenever the column has any value, even 0; there is
                ' no branch that writes N, and it is set on the ambulatory section only.
                If uzivatel.Mastravu.HasValue Then
                    myOslugyAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PoskytStravySpecified = True
                Else
                    myOslugyAmbulantni.PoskytStravySpecified = False
                End If

                ' Each activity has one column per form; a positive value marks that form's flag A
                ' and anything else leaves it unspecified, so N is never written for these
                ' activities in this branch.
                If uzivatel.Beznapeceterennich > 0 Then
                    myOslugyTerenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOslugyTerenni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If uzivatel.Beznapeceambulantnich > 0 Then
                    myOslugyAmbulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOslugyAmbulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If uzivatel.Beznapecepobytovych > 0 Then
                    myOslugyPobytova.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOslugyPobytova.PomocUkonPeceVlOsobaSpecified = False
                End If

                If uzivatel.Hygienaterennich > 0 Then
                    myOslugyTerenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOslugyTerenni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If uzivatel.Hygienaambulantnich > 0 Then
                    myOslugyAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If uzivatel.Hygienapobytovych > 0 Then
                    myOslugyPobytova.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOslugyPobytova.PomocOsHygienPoskPodminekSpecified = False
                End If

                If uzivatel.Kontaktspterennich > 0 Then
                    myOslugyTerenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOslugyTerenni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If uzivatel.Kontaktspambulantnich > 0 Then
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If uzivatel.Kontaktpobytovych > 0 Then
                    myOslugyPobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOslugyPobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If uzivatel.Vychovneterennich > 0 Then
                    myOslugyTerenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOslugyTerenni.VychVzdelAktCinnostiSpecified = False
                End If
                If uzivatel.Vychovneambulantnich > 0 Then
                    myOslugyAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If uzivatel.Vychovnepobytovych > 0 Then
                    myOslugyPobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    myOslugyPobytova.VychVzdelAktCinnostiSpecified = False
                End If

                If uzivatel.Pravazajmyterennich > 0 Then
                    myOslugyTerenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOslugyTerenni.PomocUplPravZajmuAJANSpecified = False
                End If
                If uzivatel.Pravazajmyambulantnich > 0 Then
                    myOslugyAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If uzivatel.Pravazajmypobytovych > 0 Then
                    myOslugyPobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOslugyPobytova.PomocUplPravZajmuAJANSpecified = False
                End If

                If uzivatel.Terapeuticketerennich > 0 Then
                    myOslugyTerenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOslugyTerenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOslugyTerenni.SocialneTerapeutCinnostANSpecified = False
                End If
                If uzivatel.Terapeutickeambulantnich > 0 Then
                    myOslugyAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If uzivatel.Terapeutickepobytovych > 0 Then
                    myOslugyPobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOslugyPobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOslugyPobytova.SocialneTerapeutCinnostANSpecified = False
                End If

                ' Form codes used consistently across all branches: terrain 3, ambulatory 2,
                ' residential 1.
                myOslugyTerenni.kodFormy = 3

                myOslugyAmbulantni.kodFormy = 2
                myOslugyPobytova.kodFormy = 1

                ' The terrain section is attached only when at least one of its Specified flags is
                ' True. A row whose terrain columns are all zero therefore gets no Terenni
                ' element, even though its kodFormy was set above.
                If myOslugyTerenni.CelkovyPocetHodinSpecified Or
           myOslugyTerenni.PocetSetkaniSpecified Or
           myOslugyTerenni.PomocOsHygienPoskPodminekSpecified Or
           myOslugyTerenni.PomocPriZajistStravySpecified Or
           myOslugyTerenni.PomocUkonPeceVlOsobaSpecified Or
           myOslugyTerenni.PomocUplPravZajmuAJANSpecified Or
           myOslugyTerenni.PoskytStravySpecified Or
           myOslugyTerenni.PoskytStravySpecified Or
           myOslugyTerenni.SocialneTerapeutCinnostANSpecified Or
           myOslugyTerenni.SocialneTerapeutCinnostANSpecified Or
           myOslugyTerenni.VychVzdelAktCinnostiSpecified Or
           myOslugyTerenni.ZprostredKontaktSpolProstrANSpecified Then
                    myOslugy.Terenni = myOslugyTerenni
                End If

                ' Same rule for the residential section: it is attached only when at least one of
                ' its Specified flags is True.
                If myOslugyPobytova.CelkovyPocetHodinSpecified Or
           myOslugyPobytova.PocetSetkaniSpecified Or
           myOslugyPobytova.PomocOsHygienPoskPodminekSpecified Or
           myOslugyPobytova.PomocPriZajistStravySpecified Or
           myOslugyPobytova.PomocUkonPeceVlOsobaSpecified Or
           myOslugyPobytova.PomocUplPravZajmuAJANSpecified Or
           myOslugyPobytova.PoskytStravySpecified Or
           myOslugyPobytova.PoskytStravySpecified Or
           myOslugyPobytova.SocialneTerapeutCinnostANSpecified Or
           myOslugyPobytova.SocialneTerapeutCinnostANSpecified Or
           myOslugyPobytova.VychVzdelAktCinnostiSpecified Or
           myOslugyPobytova.ZprostredKontaktSpolProstrANSpecified Then
                    myOslugy.Pobytova = myOslugyPobytova
                End If

                ' Unlike the other two forms, the ambulatory section is attached unconditionally,
                ' so it is present even when every one of its flags is False.
                myOslugy.Ambulantni = myOslugyAmbulantni


                ' Item carries the service object; its concrete type depends on the branch
                ' (respite services here, day stationary, day-service centre, personal assistance
                ' or care service below).
                myKarta.Item = myOslugy

            Next
        ElseIf myConfig.OKPSLUZBA = 10 Then
            ' Code 10: day-stationary cards from the SpMPSV2013DS query, with an ambulatory
            ' section only.
            For Each uzivatel In db.SpMPSV2013DS.ToList
                Dim myKarta As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKartyList.Add(myKarta)

                Dim myUzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If uzivatel.MUZ = True Then
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myUzivatel.PohlaviSpecified = True
                myUzivatel.IdentifikatorUzivatele = CStr(uzivatel.OSCIS)
                myUzivatel.RokNarozeni = CUShort(Year(uzivatel.Narozendne))
                myUzivatel.RokNarozeniSpecified = True
                myUzivatel.KodCiloveSkupiny = CUShort(uzivatel.OKPCILOVA)
                myUzivatel.KodCiloveSkupinySpecified = True
                myKarta.Uzivatel = myUzivatel

                Dim myOslugy As New okpmodel.DenniStacionar
                myOslugy.kodDruhuSluzby = CUShort(myConfig.OKPSLUZBA)

                Dim myOslugyAmbulantni As New okpmodel.DenniStacionarAmbulantni

                ' In this branch every value uses a HasValue test, so a stored 0 still counts:
                ' Hodinambulantnich = 0 writes 0 hours here, whereas code 8 leaves the hours out
                ' for the same value.
                If uzivatel.Pocetdnu.HasValue Then
                    myOslugyAmbulantni.CelkovyPocetDni = CDec(uzivatel.Pocetdnu)
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = False
                End If
                If uzivatel.Hodinambulantnich.HasValue Then
                    myOslugyAmbulantni.CelkovyPocetHodin = CDec(uzivatel.Hodinambulantnich)
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = False
                End If

                ' The activity flags are A when the column is present at all, whatever its value;
                ' a missing column leaves the flag unspecified.
                If uzivatel.Beznapece.HasValue Then
                    myOslugyAmbulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOslugyAmbulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If uzivatel.Hygiena.HasValue Then
                    myOslugyAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If uzivatel.KontaktSP.HasValue Then
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If uzivatel.Vychovne.HasValue Then
                    myOslugyAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If uzivatel.Pravazajmy.HasValue Then
                    myOslugyAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If uzivatel.Terapeuticke.HasValue Then
                    myOslugyAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If uzivatel.Mastravu.HasValue Then
                    myOslugyAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PoskytStravySpecified = True
                Else
                    myOslugyAmbulantni.PoskytStravySpecified = False
                End If


                ' Ambulatory form code 2; the section is attached below even if none of its flags
                ' are set.
                myOslugyAmbulantni.kodFormy = 2

                myOslugy.Ambulantni = myOslugyAmbulantni


                myKarta.Item = myOslugy

            Next
        ElseIf myConfig.OKPSLUZBA = 9 Then
            ' Code 9: day-service centre cards from SpMPSV2013CDS. The fields match code 10 except
            ' that there is no flag for help with personal-care tasks.
            For Each uzivatel In db.SpMPSV2013CDS.ToList
                Dim myKarta As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKartyList.Add(myKarta)

                Dim myUzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If uzivatel.MUZ = True Then
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myUzivatel.PohlaviSpecified = True
                myUzivatel.IdentifikatorUzivatele = CStr(uzivatel.OSCIS)
                myUzivatel.RokNarozeni = CUShort(Year(uzivatel.Narozendne))
                myUzivatel.RokNarozeniSpecified = True
                myUzivatel.KodCiloveSkupiny = CUShort(uzivatel.OKPCILOVA)
                myUzivatel.KodCiloveSkupinySpecified = True
                myKarta.Uzivatel = myUzivatel

                Dim myOslugy As New okpmodel.CentraDennichSluzeb
                myOslugy.kodDruhuSluzby = CUShort(myConfig.OKPSLUZBA)

                Dim myOslugyAmbulantni As New okpmodel.CentraDennichSluzebAmbulantni

                ' As in code 10, presence rather than a positive value decides whether days and
                ' hours are written.
                If uzivatel.Pocetdnu.HasValue Then
                    myOslugyAmbulantni.CelkovyPocetDni = CDec(uzivatel.Pocetdnu)
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetDniSpecified = False
                End If
                If uzivatel.Hodinambulantnich.HasValue Then
                    myOslugyAmbulantni.CelkovyPocetHodin = CDec(uzivatel.Hodinambulantnich)
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyAmbulantni.CelkovyPocetHodinSpecified = False
                End If


                ' Activity flags follow the same presence rule: any stored value gives A.
                If uzivatel.Hygiena.HasValue Then
                    myOslugyAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOslugyAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If uzivatel.KontaktSP.HasValue Then
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOslugyAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If uzivatel.Vychovne.HasValue Then
                    myOslugyAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOslugyAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If uzivatel.Pravazajmy.HasValue Then
                    myOslugyAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOslugyAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If uzivatel.Terapeuticke.HasValue Then
                    myOslugyAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOslugyAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If uzivatel.Mastravu.HasValue Then
                    myOslugyAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myOslugyAmbulantni.PoskytStravySpecified = True
                Else
                    myOslugyAmbulantni.PoskytStravySpecified = False
                End If


                ' Ambulatory form code 2, attached for every row.
                myOslugyAmbulantni.kodFormy = 2

                myOslugy.Ambulantni = myOslugyAmbulantni


                myKarta.Item = myOslugy

            Next
        ElseIf myConfig.OKPSLUZBA = 3 Then

            ' Code 3: personal-assistance cards from SpMPSV2013OA, holding only a terrain section
            ' with hours and visit counts.
            For Each uzivatel In db.SpMPSV2013OA.ToList
                Dim myKarta As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKartyList.Add(myKarta)

                Dim myUzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If uzivatel.MUZ = True Then
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myUzivatel.PohlaviSpecified = True
                myUzivatel.IdentifikatorUzivatele = CStr(uzivatel.OSCIS)
                myUzivatel.RokNarozeni = CUShort(Year(uzivatel.Narozendne))
                myUzivatel.RokNarozeniSpecified = True
                myUzivatel.KodCiloveSkupiny = CUShort(uzivatel.OKPCILOVA)
                myUzivatel.KodCiloveSkupinySpecified = True
                myKarta.Uzivatel = myUzivatel

                Dim myOslugy As New okpmodel.OsobniAsistence
                myOslugy.kodDruhuSluzby = CUShort(myConfig.OKPSLUZBA)

                Dim myOslugyTerenni As New okpmodel.OsobniAsistenceTerenni

                ' Positive values only, as in code 8; 0 or missing leaves the field out.
                If uzivatel.Hodinterennich > 0 Then
                    myOslugyTerenni.CelkovyPocetHodin = CDec(uzivatel.Hodinterennich)
                    myOslugyTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyTerenni.CelkovyPocetHodinSpecified = False
                End If
                If uzivatel.Navstevterennich > 0 Then
                    myOslugyTerenni.PocetSetkani = CUInt(uzivatel.Navstevterennich)
                    myOslugyTerenni.PocetSetkaniSpecified = True
                Else
                    myOslugyTerenni.PocetSetkaniSpecified = False
                End If

                myOslugyTerenni.kodFormy = 3

                ' The terrain section is attached for every row, even when both hours and visits
                ' are left out.
                myOslugy.Terenni = myOslugyTerenni
                myKarta.Item = myOslugy

            Next
        ElseIf myConfig.OKPSLUZBA = 4 Then

            ' Code 4: care-service cards from the SpMPSV2013 query, with a terrain section always
            ' and an ambulatory section only when the row has ambulatory activity.
            For Each uzivatel In db.SpMPSV2013.ToList
                Dim myKarta As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKartyList.Add(myKarta)

                Dim myUzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If uzivatel.MUZ = True Then
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myUzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myUzivatel.PohlaviSpecified = True
                myUzivatel.IdentifikatorUzivatele = CStr(uzivatel.OSCIS)
                myUzivatel.RokNarozeni = CUShort(Year(uzivatel.Narozendne))
                myUzivatel.RokNarozeniSpecified = True
                myUzivatel.KodCiloveSkupiny = CUShort(uzivatel.OKPCILOVA)
                myUzivatel.KodCiloveSkupinySpecified = True
                myKarta.Uzivatel = myUzivatel


                Dim myOslugy As New okpmodel.PecovatelskaSluzba
                myOslugy.kodDruhuSluzby = CUShort(myConfig.OKPSLUZBA)

                ' Free-of-charge provision is always written: any non-zero value gives A, 0 gives
                ' N.
                If uzivatel.Mapecizdarma <> 0 Then
                    myOslugy.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                Else
                    myOslugy.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                End If
                myOslugy.PoskytSluzbyBezUhradySpecified = True

                Dim myOslugyTerenni As New okpmodel.PecovatelskaSluzbaTerenni
                If uzivatel.Hodinterennich > 0 Then
                    myOslugyTerenni.CelkovyPocetHodin = CDec(uzivatel.Hodinterennich)
                    myOslugyTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myOslugyTerenni.CelkovyPocetHodinSpecified = False
                End If
                If uzivatel.Navstevterennich > 0 Then
                    myOslugyTerenni.PocetSetkani = CUInt(uzivatel.Navstevterennich)
                    myOslugyTerenni.PocetSetkaniSpecified = True
                Else
                    myOslugyTerenni.PocetSetkaniSpecified = False
                End If
                ' Here Mastravu is tested as a truth value, not with HasValue as in the other
                ' branches, and both outcomes are written: A when it is true, N otherwise, with
                ' the flag always set.
                If uzivatel.Mastravu Then
                    myOslugyTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                Else
                    myOslugyTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                End If
                myOslugyTerenni.PoskytStravyPomocZajistStravySpecified = True
                ' The laundry and ironing amount is kept as a decimal and written only when
                ' positive.
                If uzivatel.Pranizehleni > 0 Then
                    myOslugyTerenni.PraniZehleniDrobneOpravy = CDec(uzivatel.Pranizehleni)
                    myOslugyTerenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    myOslugyTerenni.PraniZehleniDrobneOpravySpecified = False
                End If
                ' Large-shopping count goes through CUInt and is written only when positive.
                If uzivatel.Velkynakup > 0 Then
                    myOslugyTerenni.VelkeNakupy = CUInt(uzivatel.Velkynakup)
                    myOslugyTerenni.VelkeNakupySpecified = True
                Else
                    myOslugyTerenni.VelkeNakupySpecified = False
                End If

                myOslugyTerenni.kodFormy = 3

                ' The terrain section is attached for every care-service row, with form code 3.
                myOslugy.Terenni = myOslugyTerenni


                ' The ambulatory section is created only when hours or visits are positive. For
                ' example Hodinambulantnich = 2.5 and Navstevambulantnich = 0 gives a section with
                ' 2.5 hours and no visit count; both zero gives no section at all.
                If uzivatel.Hodinambulantnich > 0 Or uzivatel.Navstevambulantnich > 0 Then
                    Dim myOslugyAmbulantni As New okpmodel.PecovatelskaSluzbaAmbulantni
                    If uzivatel.Hodinambulantnich > 0 Then
                        myOslugyAmbulantni.CelkovyPocetHodin = CDec(uzivatel.Hodinambulantnich)
                        myOslugyAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        myOslugyAmbulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If uzivatel.Navstevambulantnich > 0 Then
                        myOslugyAmbulantni.PocetSetkani = CUInt(uzivatel.Navstevambulantnich)
                        myOslugyAmbulantni.PocetSetkaniSpecified = True
                    Else
                        myOslugyAmbulantni.PocetSetkaniSpecified = False
                    End If

                    myOslugyAmbulantni.kodFormy = 2

                    myOslugy.Ambulantni = myOslugyAmbulantni
                End If

                myKarta.Item = myOslugy

            Next

        Else
            ' For any unsupported code the user sees a message and the method carries on, so a
            ' file is still written, with an empty card array but with header and facultative
            ' activities.
            InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.", myConfig.OKPSLUZBA))
        End If

        ' The cards become the array only now, once the branch has run; for an unsupported code
        ' this is a zero-length array.
        myKartyUzivatelu.KartaUzivatele = myKartyList.ToArray

        ' Facultative activities belong to the whole service rather than to a client, and are
        ' gathered from two queries whatever the service code.
        Dim myFakultCinnosti As New okpmodel.FakultativniCinnosti

        ' Each of these two queries is enumerated exactly once, by the loops below.
        Dim myVazaneData = db.SpMPSV2013FakVazane
        Dim myVolneData = db.SpMPSV2013FakVolne


        Dim myList As New List(Of UShort)
        ' Bound activities contribute their numeric IDs; CUShort throws if an ID lies outside 0 to
        ' 65535.
        For Each cinnost In myVazaneData
            myList.Add(CUShort(cinnost.ID))
        Next

        Dim myText As String = ""
        ' Free activities are joined into one string, each name followed by a pipe, so names A and
        ' B give "A|B|" with the trailing separator kept; an empty name still adds a lone "|".
        For Each cinnost In myVolneData
            myText &= String.Format("{0}|", cinnost.Nazev)
        Next

        ' The code array and the free text are each set only when non-empty, so an element with no
        ' content is never assigned.
        If myList.Count > 0 Then
            myFakultCinnosti.KodFakultativniCinnosti = myList.ToArray
        End If

        If myText <> "" Then
            myFakultCinnosti.JinaFakultCinnost = myText
        End If

        ' The whole facultative block is attached only if at least one of the two parts has
        ' content.
        If myList.Count > 0 Or myText <> "" Then
            myKartyUzivatelu.FakultativniCinnosti = myFakultCinnosti
        End If


        ' The root holds exactly one item, the card container for this single service.
        myOKPimport.Items = New Object() {myKartyUzivatelu}


        ' The output always goes to the same fixed file name in the current user's Documents
        ' folder; ObjectToXML receives the full tree and that target.
        Dim path As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim f As New IO.FileInfo(path & "\" & "OkPoskytovatel.xml")
        ObjectToXML(myOKPimport, f)

        ' The returned FileInfo points at the path just passed to ObjectToXML, so callers can open
        ' or show that file.
        Return f


    End Function


End Module
