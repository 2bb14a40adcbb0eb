' Builds the yearly statistics export as an XML file. It creates a header, then chooses one
' stored-procedure result set by the configured service code and turns each row into a user card.
' Each card holds the user's sex, birth year, identifier, target-group code and a service object
' with Terenni, Ambulantni and/or Pobytova form details. After the cards, two more procedure calls
' supply optional activities, and everything goes into one VykazyImport model that ObjectToXML
' writes into the user's Personal folder. The header's report year is set before the branches run,
' because residential branches pass it to CreateObdobiKlient and the file name uses it as well.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel

    ''' <summary>
    ''' Returns the FileInfo of the written XML file. myConfig supplies OKPSLUZBA, which picks the
    ''' branch; IDENTIFIKATORSLUZBY, which becomes the service identifier and part of the file name;
    ''' and OKPSLUZBY.NAZEV, which appears in the file name and in the message for unhandled codes.
    ''' Only the code-15 branch throws StatistikaMPSVException. When it does, no file is produced,
    ''' because serialisation happens after all branches finish.
    ''' </summary>
    Public Function Fill2017(myConfig As ZENTETRO) As System.IO.FileInfo
        Dim vykazyImportModel As New VykazyImport()
        ' One data context serves every procedure call and every CreateObdobiKlient call in this
        ' function.
        Dim db = GetContext(False)

        Dim hlavicka As New Hlavicka()
        ' Local time from Now() is stored, not UTC.
        hlavicka.DatumACasVytvoreni = Now()
        ' Major and minor version are joined with no separator. For example, version 3.12 gives
        ' "PelvaLix(312) ZenteTro Export", and so would 31.2.
        hlavicka.Popis = $"PelvaLix({My.Application.Info.Version.Major}{My.Application.Info.Version.Minor}) ZenteTro Export"
        ' The report year is fixed here and reused for the period lookups and the output file
        ' name, so changing it affects both.
        hlavicka.RokVykazu = 2017
        hlavicka.VerzeImportu = 1
        vykazyImportModel.Hlavicka = hlavicka

        ' This is the only element placed in vykazyImportModel.Items; the cards and optional
        ' activities are hung on it below.
        Dim kartyUzivatelu As New KartyUzivateluSluzby
        If IsIDE() Then
            kartyUzivatelu.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            kartyUzivatelu.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If

        ' Collects one card per procedure row from whichever branch runs. It is turned into an
        ' array only after the branch chain ends.
        Dim karty = New List(Of KartyUzivateluSluzbyKartaUzivatele)
        ' Only one branch runs, matched on the service code: 8, 10, 9, 3, 4 or 15. Each branch
        ' reads its own procedure and builds its own service type, and any other code falls
        ' through to the informational message.
        If myConfig.OKPSLUZBA = 8 Then
            ' ToList reads the whole result before the loop body runs. That way the
            ' CreateObdobiKlient call below can query the same context without overlapping an open
            ' procedure result.
            For Each row In db.SpMPSV2017ODL().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                ' The card is added before it is filled. It is a reference, so the values assigned
                ' later still end up in the list.
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                ' A true MUZ gives M and anything else gives F, so sex is always emitted and there
                ' is no unknown value.
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                ' Only the birth year leaves this code. The full date is not exported.
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                ' All three form objects are built for every row. Afterwards, Terenni and Pobytova
                ' are attached only if they carry data, and Ambulantni is always attached.
                Dim sluzba As New OdlehcovaciSluzby()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim terenni As New OdlehcovaciSluzbyTerenni()
                Dim ambulantni As New OdlehcovaciSluzbyAmbulantni()
                Dim pobytova As New OdlehcovaciSluzbyPobytova()

                ' The day count goes only on the Ambulantni form. Any non-null value counts,
                ' including 0.
                If row.Pocetdnu.HasValue Then
                    ambulantni.CelkovyPocetDni = row.Pocetdnu
                    ambulantni.CelkovyPocetDniSpecified = True
                Else
                    ambulantni.CelkovyPocetDniSpecified = False
                End If
                ' A count is copied and flagged as specified only when it is greater than zero. A
                ' zero or negative count leaves the flag False, so the value is not marked as
                ' present; for example, Hodinterennich = 0 leaves the Terenni hours unset.
                If (row.Hodinterennich > 0) Then
                    terenni.CelkovyPocetHodin = row.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If
                If (row.Hodinambulantnich > 0) Then
                    ambulantni.CelkovyPocetHodin = row.Hodinambulantnich
                    ambulantni.CelkovyPocetHodinSpecified = True
                Else
                    ambulantni.CelkovyPocetHodinSpecified = False
                End If
                If (row.Hodinpobytovych > 0) Then
                    pobytova.CelkovyPocetHodin = row.Hodinpobytovych
                    pobytova.CelkovyPocetHodinSpecified = True
                Else
                    pobytova.CelkovyPocetHodinSpecified = False
                End If

                ' Meeting counts per form follow the same greater-than-zero rule as the hour
                ' counts above.
                If (row.Navstevterennich > 0) Then
                    terenni.PocetSetkani = row.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If
                If (row.Navstevambulantnich > 0) Then
                    ambulantni.PocetSetkani = row.Navstevambulantnich
                    ambulantni.PocetSetkaniSpecified = True
                Else
                    ambulantni.PocetSetkaniSpecified = False
                End If
                If (row.Navstevpobytovych > 0) Then
                    pobytova.PocetSetkani = row.Navstevpobytovych
                    pobytova.PocetSetkaniSpecified = True
                Else
                    pobytova.PocetSetkaniSpecified = False
                End If


                ' A single meal column per form drives two outputs. When it is present and
                ' positive, PoskytStravy and PomocPriZajistStravy are both set to A; otherwise
                ' both stay unspecified.
                If row.Mastravu_terenni.HasValue AndAlso row.Mastravu_terenni > 0 Then
                    terenni.PoskytStravy = AnoNeTyp.A
                    terenni.PoskytStravySpecified = True
                    terenni.PomocPriZajistStravy = AnoNeTyp.A
                    terenni.PomocPriZajistStravySpecified = True
                Else
                    terenni.PoskytStravySpecified = False
                    terenni.PomocPriZajistStravySpecified = False
                End If
                If row.Mastravu_ambulatni.HasValue AndAlso row.Mastravu_ambulatni > 0 Then
                    ambulantni.PoskytStravy = AnoNeTyp.A
                    ambulantni.PoskytStravySpecified = True
                    ambulantni.PomocPriZajistStravy = AnoNeTyp.A
                    ambulantni.PomocPriZajistStravySpecified = True
                Else
                    ambulantni.PoskytStravySpecified = False
                    ambulantni.PomocPriZajistStravySpecified = False
                End If

                If row.Mastravu_pobyt.HasValue AndAlso row.Mastravu_pobyt > 0 Then
                    pobytova.PoskytStravy = AnoNeTyp.A
                    pobytova.PoskytStravySpecified = True
                    pobytova.PomocPriZajistStravy = AnoNeTyp.A
                    pobytova.PomocPriZajistStravySpecified = True
                Else
                    pobytova.PoskytStravySpecified = False
                    pobytova.PomocPriZajistStravySpecified = False
                End If

                ' Each activity below becomes A when its per-form count is positive. Otherwise the
                ' activity is left unspecified, never set to N.
                If (row.Beznapeceterennich > 0) Then
                    terenni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                    terenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    terenni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If (row.Beznapeceambulantnich > 0) Then
                    ambulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                    ambulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    ambulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If (row.Beznapecepobytovych > 0) Then
                    pobytova.PomocUkonPeceVlOsoba = AnoNeTyp.A
                    pobytova.PomocUkonPeceVlOsobaSpecified = True
                Else
                    pobytova.PomocUkonPeceVlOsobaSpecified = False
                End If

                If (row.Hygienaterennich > 0) Then
                    terenni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                    terenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    terenni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If (row.Hygienaambulantnich > 0) Then
                    ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                    ambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If (row.Hygienapobytovych > 0) Then
                    pobytova.PomocOsHygienPoskPodminek = AnoNeTyp.A
                    pobytova.PomocOsHygienPoskPodminekSpecified = True
                Else
                    pobytova.PomocOsHygienPoskPodminekSpecified = False
                End If

                If (row.Kontaktspterennich > 0) Then
                    terenni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    terenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    terenni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If (row.Kontaktspambulantnich > 0) Then
                    ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If (row.Kontaktpobytovych > 0) Then
                    pobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    pobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    pobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If (row.Vychovneterennich > 0) Then
                    terenni.VychVzdelAktCinnosti = AnoNeTyp.A
                    terenni.VychVzdelAktCinnostiSpecified = True
                Else
                    terenni.VychVzdelAktCinnostiSpecified = False
                End If
                If (row.Vychovneambulantnich > 0) Then
                    ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                    ambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If (row.Vychovnepobytovych > 0) Then
                    pobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                    pobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    pobytova.VychVzdelAktCinnostiSpecified = False
                End If

                If (row.Pravazajmyterennich > 0) Then
                    terenni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    terenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    terenni.PomocUplPravZajmuAJANSpecified = False
                End If
                If (row.Pravazajmyambulantnich > 0) Then
                    ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    ambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If (row.Pravazajmypobytovych > 0) Then
                    pobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    pobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    pobytova.PomocUplPravZajmuAJANSpecified = False
                End If

                If (row.Terapeuticketerennich > 0) Then
                    terenni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    terenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    terenni.SocialneTerapeutCinnostANSpecified = False
                End If
                If (row.Terapeutickeambulantnich > 0) Then
                    ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    ambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If (row.Terapeutickepobytovych > 0) Then
                    pobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    pobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    pobytova.SocialneTerapeutCinnostANSpecified = False
                End If

                ' Each form object gets a fixed kodFormy: 3 for Terenni, 2 for Ambulantni and 1
                ' for Pobytova. The other branches use the same codes for the same form classes.
                terenni.kodFormy = 3
                ambulantni.kodFormy = 2
                pobytova.kodFormy = 1
                ' Periods are looked up by the row's ID and the report year for every client,
                ' before it is known whether Pobytova will be attached at all.
                pobytova.Obdobi = CreateObdobiKlient(db, row.ID, hlavicka.RokVykazu)

                ' Terenni is attached only if at least one of its Specified flags is True;
                ' kodFormy alone does not count. For example, a client with only ambulant hours
                ' gets no Terenni part.
                If terenni.CelkovyPocetHodinSpecified Or terenni.PocetSetkaniSpecified Or terenni.PomocOsHygienPoskPodminekSpecified Or terenni.PomocPriZajistStravySpecified Or terenni.PomocUkonPeceVlOsobaSpecified Or terenni.PomocUplPravZajmuAJANSpecified Or terenni.PoskytStravySpecified Or terenni.PoskytStravySpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.SocialneTerapeutCinnostANSpecified Or terenni.VychVzdelAktCinnostiSpecified Or terenni.ZprostredKontaktSpolProstrANSpecified Then
                    sluzba.Terenni = terenni
                End If
                ' The same test applies to Pobytova. Obdobi is not part of the test, so periods
                ' computed for a client with no residential flags are not attached.
                If pobytova.CelkovyPocetHodinSpecified Or pobytova.PocetSetkaniSpecified Or pobytova.PomocOsHygienPoskPodminekSpecified Or pobytova.PomocPriZajistStravySpecified Or pobytova.PomocUkonPeceVlOsobaSpecified Or pobytova.PomocUplPravZajmuAJANSpecified Or pobytova.PoskytStravySpecified Or pobytova.PoskytStravySpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.SocialneTerapeutCinnostANSpecified Or pobytova.VychVzdelAktCinnostiSpecified Or pobytova.ZprostredKontaktSpolProstrANSpecified Then
                    sluzba.Pobytova = pobytova
                End If
                ' Ambulantni is attached unconditionally. When every flag is False, it carries
                ' only kodFormy 2 and any day count.
                sluzba.Ambulantni = ambulantni
                ' Item holds the service object, and its concrete type differs per branch.
                karta.Item = sluzba
            Next
        ElseIf myConfig.OKPSLUZBA = 10 Then
            ' Code 10 builds only an Ambulantni form, with no Terenni or Pobytova parts.
            For Each row In db.SpMPSV2017DS().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                Dim sluzba As New DenniStacionar()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim ambulantni As New DenniStacionarAmbulantni()

                ' In this branch, presence rather than size decides what is emitted. A stored 0 is
                ' still emitted as a specified count of 0.
                If row.Pocetdnu.HasValue Then
                    ambulantni.CelkovyPocetDni = row.Pocetdnu
                    ambulantni.CelkovyPocetDniSpecified = True
                Else
                    ambulantni.CelkovyPocetDniSpecified = False
                End If

                ' Hours follow the same rule: any non-null Hodinambulantnich is copied, for
                ' example 0 becomes a specified 0.
                If row.Hodinambulantnich.HasValue Then
                    ambulantni.CelkovyPocetHodin = row.Hodinambulantnich
                    ambulantni.CelkovyPocetHodinSpecified = True
                Else
                    ambulantni.CelkovyPocetHodinSpecified = False
                End If

                ' Each activity becomes A whenever its column is non-null, whatever the stored
                ' value is. A null column leaves it unspecified.
                If row.Beznapece.HasValue Then
                    ambulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                    ambulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    ambulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If row.Hygiena.HasValue Then
                    ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                    ambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If row.KontaktSP.HasValue Then
                    ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If row.Vychovne.HasValue Then
                    ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                    ambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulantni.VychVzdelAktCinnostiSpecified = False
                End If

                If row.Pravazajmy.HasValue Then
                    ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    ambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If row.Terapeuticke.HasValue Then
                    ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    ambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulantni.SocialneTerapeutCinnostANSpecified = False
                End If

                ' Here the meal column sets only PoskytStravy. PomocPriZajistStravy is not set,
                ' unlike in the code-8 branch.
                If row.Mastravu.HasValue Then
                    ambulantni.PoskytStravy = AnoNeTyp.A
                    ambulantni.PoskytStravySpecified = True
                Else
                    ambulantni.PoskytStravySpecified = False
                End If

                ' The Ambulantni form is always attached to the service for code 10.
                ambulantni.kodFormy = 2
                sluzba.Ambulantni = ambulantni
                karta.Item = sluzba
            Next
        ElseIf myConfig.OKPSLUZBA = 9 Then
            ' Code 9 mirrors code 10 using the CentraDennichSluzeb types, but it has no
            ' personal-care activity.
            For Each row In db.SpMPSV2017CDS().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                Dim sluzba As New CentraDennichSluzeb()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim ambulantni As New CentraDennichSluzebAmbulantni()

                If row.Pocetdnu.HasValue Then
                    ambulantni.CelkovyPocetDni = row.Pocetdnu
                    ambulantni.CelkovyPocetDniSpecified = True
                Else
                    ambulantni.CelkovyPocetDniSpecified = False
                End If

                If row.Hodinambulantnich.HasValue Then
                    ambulantni.CelkovyPocetHodin = row.Hodinambulantnich
                    ambulantni.CelkovyPocetHodinSpecified = True
                Else
                    ambulantni.CelkovyPocetHodinSpecified = False
                End If

                If row.Hygiena.HasValue Then
                    ambulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                    ambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If row.KontaktSP.HasValue Then
                    ambulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If row.Vychovne.HasValue Then
                    ambulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                    ambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulantni.VychVzdelAktCinnostiSpecified = False
                End If

                If row.Pravazajmy.HasValue Then
                    ambulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    ambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If row.Terapeuticke.HasValue Then
                    ambulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    ambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulantni.SocialneTerapeutCinnostANSpecified = False
                End If

                If row.Mastravu.HasValue Then
                    ambulantni.PoskytStravy = AnoNeTyp.A
                    ambulantni.PoskytStravySpecified = True
                Else
                    ambulantni.PoskytStravySpecified = False
                End If

                ' As with code 10, the Ambulantni form is always attached here.
                ambulantni.kodFormy = 2
                sluzba.Ambulantni = ambulantni
                karta.Item = sluzba
            Next
        ElseIf myConfig.OKPSLUZBA = 3 Then
            ' Code 3 builds only a Terenni form, with hours and meetings under the
            ' greater-than-zero rule.
            For Each row In db.SpMPSV2017OA().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                Dim sluzba As New OsobniAsistence()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim terenni As New OsobniAsistenceTerenni()
                If (row.Hodinterennich > 0) Then
                    terenni.CelkovyPocetHodin = row.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                If (row.Navstevterennich > 0) Then
                    terenni.PocetSetkani = row.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                ' Terenni is attached even when both of its flags are False, leaving only kodFormy
                ' 3.
                terenni.kodFormy = 3
                sluzba.Terenni = terenni

                karta.Item = sluzba
            Next
        ElseIf myConfig.OKPSLUZBA = 4 Then
            ' Code 4 reads the unsuffixed procedure and builds a Terenni form for every row, plus
            ' an Ambulantni form when ambulant activity exists.
            For Each row In db.SpMPSV2017().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                Dim sluzba As New PecovatelskaSluzba()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA

                ' This flag is always emitted: A for a non-zero value and N for zero. Most other
                ' flags in this function are simply omitted when absent.
                If row.Mapecizdarma <> 0 Then
                    sluzba.PoskytSluzbyBezUhrady = AnoNeTyp.A
                Else
                    sluzba.PoskytSluzbyBezUhrady = AnoNeTyp.N
                End If
                sluzba.PoskytSluzbyBezUhradySpecified = True

                Dim terenni As New PecovatelskaSluzbaTerenni()
                If (row.Hodinterennich > 0) Then
                    terenni.CelkovyPocetHodin = row.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                If (row.Navstevterennich > 0) Then
                    terenni.PocetSetkani = row.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                ' Meal help is always emitted as well, as A or N, using the same non-zero rule.
                If row.Mastravu <> 0 Then
                    terenni.PoskytStravyPomocZajistStravy = AnoNeTyp.A
                Else
                    terenni.PoskytStravyPomocZajistStravy = AnoNeTyp.N
                End If
                terenni.PoskytStravyPomocZajistStravySpecified = True


                ' Washing/ironing and large-shopping values are copied as numbers rather than as
                ' A/N flags, and only when they are positive.
                If (row.Pranizehleni > 0) Then
                    terenni.PraniZehleniDrobneOpravy = row.Pranizehleni
                    terenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    terenni.PraniZehleniDrobneOpravySpecified = False
                End If

                If (row.Velkynakup > 0) Then
                    terenni.VelkeNakupy = row.Velkynakup
                    terenni.VelkeNakupySpecified = True
                Else
                    terenni.VelkeNakupySpecified = False
                End If

                terenni.kodFormy = 3
                ' Terenni is attached for every row in this branch.
                sluzba.Terenni = terenni

                ' The Ambulantni form is created only when ambulant hours or meetings are
                ' positive. For example, 0 hours and 4 meetings give an Ambulantni part with
                ' PocetSetkani 4 and no hours.
                If (row.Hodinambulantnich > 0) Or (row.Navstevambulantnich > 0) Then
                    Dim ambulantni As New PecovatelskaSluzbaAmbulantni()
                    If (row.Hodinambulantnich > 0) Then
                        ambulantni.CelkovyPocetHodin = row.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    If (row.Navstevambulantnich > 0) Then
                        ambulantni.PocetSetkani = row.Navstevambulantnich
                        ambulantni.PocetSetkaniSpecified = True
                    Else
                        ambulantni.PocetSetkaniSpecified = False
                    End If

                    ambulantni.kodFormy = 2
                    sluzba.Ambulantni = ambulantni
                End If

                karta.Item = sluzba
            Next
        ElseIf myConfig.OKPSLUZBA = 15 Then
            ' Code 15 builds only a Pobytova form and, unlike the other branches, checks required
            ' client data first.
            For Each row In db.SpMPSV2017CHB().ToList()
                Dim karta As New KartyUzivateluSluzbyKartaUzivatele()
                karty.Add(karta)

                Dim uzivatel As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                If row.MUZ Then
                    uzivatel.Pohlavi = PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                ' A missing birth date stops the whole export with a message naming the client by
                ' Prajm. No XML file is written in that case.
                If row.Narozendne Is Nothing Then
                    Throw New StatistikaMPSVException($"Klient '{row.Prajm}' nemá určené datum narození.")
                End If
                uzivatel.RokNarozeni = Year(row.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                ' The personal number is checked here as well, and a missing one aborts the export
                ' the same way.
                If row.OSCIS Is Nothing Then
                    Throw New StatistikaMPSVException($"Klient '{row.Prajm}' nemá určené osobní číslo.")
                End If
                uzivatel.IdentifikatorUzivatele = row.OSCIS
                uzivatel.KodCiloveSkupiny = row.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                karta.Uzivatel = uzivatel

                Dim sluzba As New ChraneneBydleni()
                sluzba.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim pobytova As New ChraneneBydleniPobytova()
                If (row.Hodinpobytovych > 0) Then
                    ' CUInt converts the hours to the unsigned type the property takes. The
                    ' greater-than-zero test keeps negative values from reaching the conversion.
                    pobytova.CelkovyPocetHodin = CUInt(row.Hodinpobytovych)
                    pobytova.CelkovyPocetHodinSpecified = True
                Else
                    pobytova.CelkovyPocetHodinSpecified = False
                End If

                If (row.Navstevpobytovych > 0) Then
                    pobytova.PocetSetkani = row.Navstevpobytovych
                    pobytova.PocetSetkaniSpecified = True
                Else
                    pobytova.PocetSetkaniSpecified = False
                End If

                ' These columns are nullable Booleans. The result is A only when a value is
                ' present and True; a False or null column leaves the activity unspecified.
                If row.Pomocdomapobytovych.HasValue AndAlso row.Pomocdomapobytovych.Value Then
                    pobytova.PomocSChodemDoma = AnoNeTyp.A
                    pobytova.PomocSChodemDomaSpecified = True
                Else
                    pobytova.PomocSChodemDomaSpecified = False
                End If

                If row.Kontaktpobytovych.HasValue AndAlso row.Kontaktpobytovych.Value Then
                    pobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                    pobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    pobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If row.Vychovnepobytovych.HasValue AndAlso row.Vychovnepobytovych.Value Then
                    pobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                    pobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    pobytova.VychVzdelAktCinnostiSpecified = False
                End If

                If row.Pravazajmypobytovych.HasValue AndAlso row.Pravazajmypobytovych.Value Then
                    pobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                    pobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    pobytova.PomocUplPravZajmuAJANSpecified = False
                End If

                If row.Terapeutickepobytovych.HasValue AndAlso row.Terapeutickepobytovych.Value Then
                    pobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                    pobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    pobytova.SocialneTerapeutCinnostANSpecified = False
                End If

                ' In this branch the meal column maps to ZajisteniStravy, not to PoskytStravy.
                If row.Mastravu.HasValue AndAlso row.Mastravu.Value Then
                    pobytova.ZajisteniStravy = AnoNeTyp.A
                    pobytova.ZajisteniStravySpecified = True
                Else
                    pobytova.ZajisteniStravySpecified = False
                End If

                If row.Pomocstravapobytovych.HasValue AndAlso row.Pomocstravapobytovych.Value Then
                    pobytova.PomocPripravaStravy = AnoNeTyp.A
                    pobytova.PomocPripravaStravySpecified = True
                Else
                    pobytova.PomocPripravaStravySpecified = False
                End If

                ' Periods are looked up with the same report year as in the code-8 branch. Here
                ' Pobytova is then always attached, with kodFormy 1.
                pobytova.Obdobi = CreateObdobiKlient(db, row.ID, hlavicka.RokVykazu)
                pobytova.kodFormy = 1

                sluzba.Pobytova = pobytova

                karta.Item = sluzba
            Next
        Else
            ' No exception is raised for an unhandled code. The function carries on and writes an
            ' export whose card array is empty, while the message names the service by
            ' OKPSLUZBY.NAZEV.
            Call InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", myConfig.OKPSLUZBY.NAZEV))
        End If

        ' When no branch ran or a procedure returned no rows, this is an empty array rather than
        ' Nothing.
        kartyUzivatelu.KartaUzivatele = karty.ToArray()

        'FakultativniCinnosti
        Dim fakultativni = New FakultativniCinnosti()
        ' Optional activities come from two further procedure calls on the same context,
        ' regardless of which branch ran above.
        Dim vazane = db.SpMPSV2017FakVazane()
        Dim volne = db.SpMPSV2017FakVolne()
        ' Each ID is added to a UShort list, because the KodFakultativniCinnosti array is built
        ' from it.
        Dim fakultativniVazane = New List(Of UShort)
        For Each fc In vazane
            fakultativniVazane.Add(fc.ID)
        Next
        ' Each free-text name is followed by a pipe. For example, the names "A" and "B" give
        ' "A|B|", trailing separator included.
        Dim fakultativniVolne = ""
        For Each fc In volne
            fakultativniVolne += $"{fc.Nazev}|"
        Next

        ' Each part of the optional activities is set only when it has content. The container
        ' itself is attached only when at least one part exists, so an empty result leaves
        ' FakultativniCinnosti unset.
        If fakultativniVazane.Count > 0 Then
            fakultativni.KodFakultativniCinnosti = fakultativniVazane.ToArray()
        End If
        If fakultativniVolne <> "" Then
            fakultativni.JinaFakultCinnost = fakultativniVolne
        End If
        If fakultativniVazane.Count > 0 Or (fakultativniVolne <> "") Then
            kartyUzivatelu.FakultativniCinnosti = fakultativni
        End If

        ' The single element built earlier becomes the model's only item.
        vykazyImportModel.Items = {kartyUzivatelu}
        Dim homeDir1 = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' The path is the Personal folder, then okposkytovatel-, the service name, the identifier
        ' and the report year joined by hyphens, with an .xml extension. The service name is
        ' inserted as it is, so its characters become part of the file name.
        Dim oknahradniFile As New System.IO.FileInfo(homeDir1 + $"\okposkytovatel-{myConfig.OKPSLUZBY.NAZEV}-{myConfig.IDENTIFIKATORSLUZBY}-{hlavicka.RokVykazu}.xml")
        ' Serialisation happens only after every card is built. Any earlier exception therefore
        ' leaves no partial file from this run.
        ObjectToXML(vykazyImportModel, oknahradniFile)

        ' Assigning to the function name sets the return value to the file just written.
        Fill2017 = oknahradniFile
    End Function
End Module
