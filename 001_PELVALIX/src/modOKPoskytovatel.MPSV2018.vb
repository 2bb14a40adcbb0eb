Imports System.IO
Imports DevExpress.XtraScheduler
Imports System.Data.Linq

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Builds the 2018 report for the single service type chosen in myConfig, writes it as XML to
    ''' My Documents and returns that file. Any exception thrown while reading records propagates,
    ''' and no file is written in that case because writing is the last step.
    ''' </summary>
    Function Fill2018(myConfig As ZENTETRO) As FileInfo
        ' The root object gets its header first and its single service block near the end, and is
        ' serialized only after every query and loop below has finished.
        Dim mainTable As New okpmodel.VykazyImport
        ' This one context serves all the source queries, the optional-activity queries and every
        ' CreateObdobiKlient call in this function.
        Dim dc = GetContext(False)

        ' The header is built before any cards because its RokVykazu is read later, both when a
        ' period is requested for a client and when the output file name is composed.
        Dim hlavicka As New okpmodel.Hlavicka
        ' Now is the local date and time of the machine at the moment the export starts, not when
        ' the file is written.
        hlavicka.DatumACasVytvoreni = Now
        ' Major and minor version numbers are joined with no separator, so version 3.12 gives
        ' "PelvaLix(312) ZenteTro Export".
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The report year is fixed here and reused for every client's period and in the output
        ' file name, so changing it changes all three.
        hlavicka.RokVykazu = 2018
        ' The import version is a fixed constant and does not depend on the chosen service or the
        ' report year.
        hlavicka.VerzeImportu = 1
        mainTable.Hlavicka = hlavicka

        ' This block holds the service identifier, every user card and the optional activities,
        ' and it becomes the only item of the root object.
        Dim kart As New okpmodel.KartyUzivateluSluzby
        If IsIDE() Then
            ' The identifier is read through Value and comes from the configuration, not from any
            ' database row.
            kart.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY.Value
        Else
            kart.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY.Value
        End If

        ' Cards are added to this list before they are filled. The list keeps a reference to each
        ' card, so fields set later in the same iteration still appear when the list is turned
        ' into an array.
        Dim lstKuu As New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)
        ' Each case reads its own 2018 source and produces exactly one user card per row, in the
        ' order the rows come back.
        Select Case myConfig.OKPSLUZBA
            ' Only the case that matches OKPSLUZBA runs, so one export covers exactly one service
            ' type.
            Case 8 'SpMPS_V2018_ODL
                ' ToList reads every row into memory first, so the loop works on a finished list
                ' while CreateObdobiKlient issues its own requests through the same dc.
                Dim lst = dc.SpMPSV2018ODL.ToList

                For Each Item In lst
                    ' A new card is created for every row, so two rows for the same person give
                    ' two separate cards.
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    ' The user part is filled the same way in every case except 15, which
                    ' validates the birth date and identifier first.
                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    ' Anything other than a true MUZ, including false, is reported as F.
                    If Item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    ' One of the two gender values is set on every path above, so the flag can be
                    ' set unconditionally.
                    uzi.PohlaviSpecified = True

                    ' The identifier is copied as it stands, with no check for a missing value in
                    ' this case.
                    uzi.IdentifikatorUzivatele = Item.OSCIS
                    ' Only the year of the birth date is reported, so a birth date of 15 March
                    ' 1950 becomes 1950.
                    uzi.RokNarozeni = Year(Item.Narozendne)
                    uzi.RokNarozeniSpecified = True
                    ' The target group code is copied without any check and is marked as specified
                    ' whatever its value.
                    uzi.KodCiloveSkupiny = Item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    ' Because this branch runs only when OKPSLUZBA is 8, the service code written
                    ' here is 8. The block is put on the card at the end of the iteration whatever
                    ' its sections hold, so a row with no activity at all still yields a card that
                    ' carries only this code.
                    Dim odl As New okpmodel.OdlehcovaciSluzby
                    odl.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    ' All three form sections are created for every row and filled independently.
                    ' The checks further down decide which of them are attached.
                    Dim ter As New okpmodel.OdlehcovaciSluzbyTerenni
                    Dim amb As New okpmodel.OdlehcovaciSluzbyAmbulantni
                    Dim pob As New okpmodel.OdlehcovaciSluzbyPobytova

                    ' Days go to the ambulatory section only when there are no residential hours.
                    ' A null Hodinpobytovych counts as zero here, so a client with a day count and
                    ' null residential hours still gets the days.
                    If Item.Pocetdnu IsNot Nothing Then
                        ' Worked example: with Pocetdnu 5 and Hodinpobytovych 3, the days are
                        ' skipped and the Specified flag keeps the value the new object started
                        ' with. With Pocetdnu 5 and Hodinpobytovych null, the days are written as
                        ' 5.
                        If Not (Item.Hodinpobytovych.GetValueOrDefault() > 0) Then
                            amb.CelkovyPocetDni = Item.Pocetdnu
                            amb.CelkovyPocetDniSpecified = True
                        End If
                    Else
                        ' A null day count leaves the days unreported in the ambulatory section.
                        amb.CelkovyPocetDniSpecified = False
                    End If
                    ' The comparison on a nullable count yields Nothing when the count is null,
                    ' and If treats that as False. Null and zero both take the Else branch and
                    ' leave the field unspecified.
                    If Item.Hodinterennich > 0 Then
                        ' Hour and visit counts are copied as numbers. Only the activities further
                        ' down are reduced to yes flags.
                        ter.CelkovyPocetHodin = Item.Hodinterennich
                        ter.CelkovyPocetHodinSpecified = True
                    Else
                        ter.CelkovyPocetHodinSpecified = False
                    End If
                    If Item.Hodinambulantnich > 0 Then
                        amb.CelkovyPocetHodin = Item.Hodinambulantnich
                        amb.CelkovyPocetHodinSpecified = True
                    Else
                        amb.CelkovyPocetHodinSpecified = False
                    End If
                    If Item.Hodinpobytovych > 0 Then
                        pob.CelkovyPocetHodin = Item.Hodinpobytovych
                        pob.CelkovyPocetHodinSpecified = True
                    Else
                        pob.CelkovyPocetHodinSpecified = False
                    End If
                    ' Visit counts follow the same positive-only rule as hours, so a stored 0 is
                    ' omitted rather than written as 0.
                    If Item.Navstevterennich > 0 Then
                        ter.PocetSetkani = Item.Navstevterennich
                        ter.PocetSetkaniSpecified = True
                    Else
                        ter.PocetSetkaniSpecified = False
                    End If
                    If Item.Navstevambulantnich > 0 Then
                        amb.PocetSetkani = Item.Navstevambulantnich
                        amb.PocetSetkaniSpecified = True
                    Else
                        amb.PocetSetkaniSpecified = False
                    End If
                    If Item.Navstevpobytovych > 0 Then
                        pob.PocetSetkani = Item.Navstevpobytovych
                        pob.PocetSetkaniSpecified = True
                    Else
                        pob.PocetSetkaniSpecified = False
                    End If
                    ' AndAlso stops before the comparison when the value is null. A positive meal
                    ' count sets both meal flags together.
                    If Item.Mastravu_terenni IsNot Nothing AndAlso Item.Mastravu_terenni > 0 Then
                        ' Unlike the activity flags below, these meal counts are checked for null
                        ' explicitly before the comparison, but the outcome for null is the same:
                        ' the flags stay unspecified.
                        ter.PoskytStravy = okpmodel.AnoNeTyp.A
                        ter.PoskytStravySpecified = True
                        ter.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        ter.PomocPriZajistStravySpecified = True
                    Else
                        ter.PoskytStravySpecified = False
                        ter.PomocPriZajistStravySpecified = False
                    End If
                    If Item.Mastravu_ambulatni IsNot Nothing AndAlso Item.Mastravu_ambulatni > 0 Then
                        amb.PoskytStravy = okpmodel.AnoNeTyp.A
                        amb.PoskytStravySpecified = True
                        amb.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        amb.PomocPriZajistStravySpecified = True
                    Else
                        amb.PoskytStravySpecified = False
                        amb.PomocPriZajistStravySpecified = False
                    End If
                    If Item.Mastravu_pobyt IsNot Nothing AndAlso Item.Mastravu_pobyt > 0 Then
                        pob.PoskytStravy = okpmodel.AnoNeTyp.A
                        pob.PoskytStravySpecified = True
                        pob.PomocPriZajistStravy = okpmodel.AnoNeTyp.A
                        pob.PomocPriZajistStravySpecified = True
                    Else
                        pob.PoskytStravySpecified = False
                        pob.PomocPriZajistStravySpecified = False
                    End If
                    ' From here on, each activity count becomes the flag A and the count itself is
                    ' not written, so 1 and 40 both give A. No path sets N, so an activity is
                    ' either A or absent.
                    If Item.Beznapeceterennich > 0 Then
                        ter.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ter.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ter.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Item.Beznapeceambulantnich > 0 Then
                        amb.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        amb.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        amb.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Item.Beznapecepobytovych > 0 Then
                        pob.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        pob.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        pob.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Item.Hygienaterennich > 0 Then
                        ter.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ter.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ter.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Item.Hygienaambulantnich > 0 Then
                        amb.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        amb.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        amb.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Item.Hygienapobytovych > 0 Then
                        pob.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        pob.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        pob.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Item.Kontaktspterennich > 0 Then
                        ter.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ter.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ter.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Item.Kontaktspambulantnich > 0 Then
                        amb.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        amb.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        amb.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Item.Kontaktpobytovych > 0 Then
                        pob.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        pob.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pob.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Item.Vychovneterennich > 0 Then
                        ter.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ter.VychVzdelAktCinnostiSpecified = True
                    Else
                        ter.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Item.Vychovneambulantnich > 0 Then
                        amb.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        amb.VychVzdelAktCinnostiSpecified = True
                    Else
                        amb.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Item.Vychovnepobytovych > 0 Then
                        pob.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        pob.VychVzdelAktCinnostiSpecified = True
                    Else
                        pob.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Item.Pravazajmyterennich > 0 Then
                        ter.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ter.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ter.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Item.Pravazajmyambulantnich > 0 Then
                        amb.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        amb.PomocUplPravZajmuAJANSpecified = True
                    Else
                        amb.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Item.Pravazajmypobytovych > 0 Then
                        pob.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        pob.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pob.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Item.Terapeuticketerennich > 0 Then
                        ter.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ter.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ter.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Item.Terapeutickeambulantnich > 0 Then
                        amb.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        amb.SocialneTerapeutCinnostANSpecified = True
                    Else
                        amb.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Item.Terapeutickepobytovych > 0 Then
                        pob.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        pob.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pob.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' Form codes stay the same across every case: 1 for Pobytova, 2 for Ambulantni
                    ' and 3 for Terenni.
                    ter.kodFormy = 3
                    amb.kodFormy = 2
                    pob.kodFormy = 1
                    ' ID is read through Value, so a row with a null ID throws here instead of
                    ' producing a card without a period.
                    pob.Obdobi = CreateObdobiKlient(dc, Item.ID.Value, hlavicka.RokVykazu)

                    ' A section is attached only if at least one of its Specified flags is set.
                    ' kodFormy and Obdobi do not count, so a residential section that has only a
                    ' period is dropped.
                    If ter.CelkovyPocetHodinSpecified Or ter.PocetSetkaniSpecified Or
                        ter.PomocOsHygienPoskPodminekSpecified Or ter.PomocPriZajistStravySpecified Or ter.PomocUkonPeceVlOsobaSpecified Or
                        ter.PomocUplPravZajmuAJANSpecified Or ter.PoskytStravySpecified Or ter.PoskytStravySpecified Or
                        ter.SocialneTerapeutCinnostANSpecified Or ter.SocialneTerapeutCinnostANSpecified Or
                        ter.VychVzdelAktCinnostiSpecified Or ter.ZprostredKontaktSpolProstrANSpecified Then
                        ' These checks run after every flag has been set for the row, because
                        ' attaching a section depends on the finished state of its Specified
                        ' flags.
                        odl.Terenni = ter
                    End If
                    If pob.CelkovyPocetHodinSpecified Or pob.PocetSetkaniSpecified Or
                        pob.PomocOsHygienPoskPodminekSpecified Or pob.PomocPriZajistStravySpecified Or pob.PomocUkonPeceVlOsobaSpecified Or
                        pob.PomocUplPravZajmuAJANSpecified Or pob.PoskytStravySpecified Or pob.PoskytStravySpecified Or
                        pob.SocialneTerapeutCinnostANSpecified Or pob.SocialneTerapeutCinnostANSpecified Or
                        pob.VychVzdelAktCinnostiSpecified Or pob.ZprostredKontaktSpolProstrANSpecified Then
                        odl.Pobytova = pob
                    End If
                    ' The ambulatory check also includes the day flag, so a client who has only a
                    ' day count still gets an ambulatory section.
                    If amb.CelkovyPocetDniSpecified Or amb.CelkovyPocetHodinSpecified Or amb.PocetSetkaniSpecified Or
                        amb.PomocOsHygienPoskPodminekSpecified Or amb.PomocPriZajistStravySpecified Or amb.PomocUkonPeceVlOsobaSpecified Or
                        amb.PomocUplPravZajmuAJANSpecified Or amb.PoskytStravySpecified Or amb.PoskytStravySpecified Or
                        amb.SocialneTerapeutCinnostANSpecified Or amb.SocialneTerapeutCinnostANSpecified Or
                        amb.VychVzdelAktCinnostiSpecified Or amb.ZprostredKontaktSpolProstrANSpecified Then
                        odl.Ambulantni = amb
                    End If

                    ' Item takes a different service type in each case. Only one service block is
                    ' stored per card.
                    kuu.Item = odl
                Next
            ' This service has only an ambulatory section. It is attached to every card without
            ' any check of its flags.
            Case 10 'SpMPS_V2018_DS 'denní stacionář
                ' The rows are loaded into a list the same way as in case 8, and each row becomes
                ' one card.
                Dim lst = dc.SpMPSV2018DS.ToList
                For Each Item In lst
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If Item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzi.PohlaviSpecified = True

                    ' The identifier and the target group are copied unchecked, exactly as in case
                    ' 8.
                    uzi.IdentifikatorUzivatele = Item.OSCIS
                    uzi.RokNarozeni = Year(Item.Narozendne)
                    uzi.RokNarozeniSpecified = True
                    uzi.KodCiloveSkupiny = Item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    ' The service code written here is 10, the same number that selected this
                    ' case.
                    Dim ds As New okpmodel.DenniStacionar
                    ds.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    Dim amb As New okpmodel.DenniStacionarAmbulantni

                    ' Unlike case 8, the day count is written whenever it is present, with no
                    ' dependency on other hours.
                    If Item.Pocetdnu IsNot Nothing Then
                        ' Nothing suppresses the days here, so both days and hours can be reported
                        ' for the same client.
                        amb.CelkovyPocetDni = Item.Pocetdnu
                        amb.CelkovyPocetDniSpecified = True
                    Else
                        amb.CelkovyPocetDniSpecified = False
                    End If

                    ' The hours are emitted whenever they are non-null, so a stored 0 is written
                    ' as 0 and marked specified.
                    If Item.Hodinambulantnich IsNot Nothing Then
                        ' Worked example: a stored hour count of 0 is written as 0 here, while
                        ' case 8 would omit it.
                        amb.CelkovyPocetHodin = Item.Hodinambulantnich
                        amb.CelkovyPocetHodinSpecified = True
                    Else
                        amb.CelkovyPocetHodinSpecified = False
                    End If

                    ' In this case presence alone decides. Any non-null value gives A, so null is
                    ' the only way to leave an activity out.
                    If Item.Beznapece IsNot Nothing Then
                        amb.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        amb.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        amb.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Item.Hygiena IsNot Nothing Then
                        amb.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        amb.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        amb.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Item.KontaktSP IsNot Nothing Then
                        amb.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        amb.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        amb.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Item.Vychovne IsNot Nothing Then
                        amb.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        amb.VychVzdelAktCinnostiSpecified = True
                    Else
                        amb.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Item.Pravazajmy IsNot Nothing Then
                        amb.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        amb.PomocUplPravZajmuAJANSpecified = True
                    Else
                        amb.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Item.Terapeuticke IsNot Nothing Then
                        amb.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        amb.SocialneTerapeutCinnostANSpecified = True
                    Else
                        amb.SocialneTerapeutCinnostANSpecified = False
                    End If
                    ' A meal sets only PoskytStravy here, while case 8 sets both meal flags
                    ' together.
                    If Item.Mastravu IsNot Nothing Then
                        amb.PoskytStravy = okpmodel.AnoNeTyp.A
                        amb.PoskytStravySpecified = True
                    Else
                        amb.PoskytStravySpecified = False
                    End If

                    ' No period is requested for this service, so the card carries no Obdobi.
                    amb.kodFormy = 2

                    ' The section is attached even when every flag is unspecified, so each card
                    ' has an ambulatory section, possibly holding only its form code.
                    ds.Ambulantni = amb
                    kuu.Item = ds
                Next
            ' This case mirrors case 10 with its own source and its own block types. The user part
            ' is built in a variable named sd.
            Case 9 'SpMPS_V2018_CDS 'centra denních služeb
                ' One card per row, as in the other cases.
                Dim lst = dc.SpMPSV2018CDS.ToList
                For Each Item In lst
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim sd As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If Item.MUZ Then
                        sd.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        sd.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    sd.PohlaviSpecified = True

                    sd.IdentifikatorUzivatele = Item.OSCIS
                    sd.RokNarozeni = Year(Item.Narozendne)
                    sd.RokNarozeniSpecified = True
                    sd.KodCiloveSkupiny = Item.OKPCILOVA
                    sd.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = sd

                    Dim cds As New okpmodel.CentraDennichSluzeb
                    ' The service code written here is 9.
                    cds.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    Dim amb As New okpmodel.CentraDennichSluzebAmbulantni

                    ' Days and hours are both taken whenever they are present, with no dependency
                    ' between them, just as in case 10.
                    If Item.Pocetdnu IsNot Nothing Then
                        amb.CelkovyPocetDni = Item.Pocetdnu
                        amb.CelkovyPocetDniSpecified = True
                    Else
                        amb.CelkovyPocetDniSpecified = False
                    End If

                    If Item.Hodinambulantnich IsNot Nothing Then
                        amb.CelkovyPocetHodin = Item.Hodinambulantnich
                        amb.CelkovyPocetHodinSpecified = True
                    Else
                        amb.CelkovyPocetHodinSpecified = False
                    End If

                    ' This card carries no personal-care flag. The remaining flags follow the same
                    ' presence rule as case 10.
                    If Item.Hygiena IsNot Nothing Then
                        amb.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        amb.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        amb.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Item.KontaktSP IsNot Nothing Then
                        amb.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        amb.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        amb.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Item.Vychovne IsNot Nothing Then
                        amb.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        amb.VychVzdelAktCinnostiSpecified = True
                    Else
                        amb.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Item.Pravazajmy IsNot Nothing Then
                        amb.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        amb.PomocUplPravZajmuAJANSpecified = True
                    Else
                        amb.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Item.Terapeuticke IsNot Nothing Then
                        amb.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        amb.SocialneTerapeutCinnostANSpecified = True
                    Else
                        amb.SocialneTerapeutCinnostANSpecified = False
                    End If
                    ' A meal sets only PoskytStravy, with no second meal flag, just as in case 10.
                    If Item.Mastravu IsNot Nothing Then
                        amb.PoskytStravy = okpmodel.AnoNeTyp.A
                        amb.PoskytStravySpecified = True
                    Else
                        amb.PoskytStravySpecified = False
                    End If

                    amb.kodFormy = 2

                    ' The ambulatory section is attached unconditionally, just as in case 10.
                    cds.Ambulantni = amb
                    kuu.Item = cds
                Next
            ' Only hours and visits are reported for this service, with no activity flags and no
            ' period.
            Case 3 'SpMPS_V2018_OA 'osobní asistence
                Dim lst = dc.SpMPSV2018OA.ToList
                For Each Item In lst
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If Item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzi.PohlaviSpecified = True

                    uzi.IdentifikatorUzivatele = Item.OSCIS
                    uzi.RokNarozeni = Year(Item.Narozendne)
                    uzi.RokNarozeniSpecified = True
                    uzi.KodCiloveSkupiny = Item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    Dim os As New okpmodel.OsobniAsistence
                    ' The service code written here is 3.
                    os.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    Dim ter As New okpmodel.OsobniAsistenceTerenni

                    ' Only the Terenni section exists for this service. It is attached even when
                    ' both counts are unspecified.
                    If Item.Hodinterennich > 0 Then
                        ' A null or zero hour count leaves the field unspecified, by the same
                        ' nullable comparison rule explained in case 8.
                        ter.CelkovyPocetHodin = Item.Hodinterennich
                        ter.CelkovyPocetHodinSpecified = True
                    Else
                        ter.CelkovyPocetHodinSpecified = False
                    End If
                    If Item.Navstevterennich > 0 Then
                        ter.PocetSetkani = Item.Navstevterennich
                        ter.PocetSetkaniSpecified = True
                    Else
                        ter.PocetSetkaniSpecified = False
                    End If
                    ' The terrain form code is 3, matching the code used in case 8.
                    ter.kodFormy = 3
                    os.Terenni = ter
                    kuu.Item = os
                Next
            ' This service reports a block-level free-of-charge flag, a terrain section with
            ' counts, and an ambulatory section that is present only when needed.
            Case 4 'SpMPS_V2018 'pečovatelská služba
                Dim lst = dc.SpMPSV2018.ToList
                For Each Item In lst
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If Item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzi.PohlaviSpecified = True

                    uzi.IdentifikatorUzivatele = Item.OSCIS
                    uzi.RokNarozeni = Year(Item.Narozendne)
                    uzi.RokNarozeniSpecified = True
                    uzi.KodCiloveSkupiny = Item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    Dim ps As New okpmodel.PecovatelskaSluzba
                    ' The service code written here is 4.
                    ps.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    ' The free-of-charge flag is always written, as either A or N, rather than
                    ' being omitted.
                    If Item.Mapecizdarma Then
                        ps.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                    Else
                        ps.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                    End If
                    ps.PoskytSluzbyBezUhradySpecified = True

                    ' The terrain section is filled and attached unconditionally, even when both
                    ' of its counts are unspecified.
                    Dim ter As New okpmodel.PecovatelskaSluzbaTerenni

                    ' Hours and visits use the positive-only rule, so null and 0 are both omitted.
                    If Item.Hodinterennich > 0 Then
                        ter.CelkovyPocetHodin = Item.Hodinterennich
                        ter.CelkovyPocetHodinSpecified = True
                    Else
                        ter.CelkovyPocetHodinSpecified = False
                    End If
                    If Item.Navstevterennich > 0 Then
                        ter.PocetSetkani = Item.Navstevterennich
                        ter.PocetSetkaniSpecified = True
                    Else
                        ter.PocetSetkaniSpecified = False
                    End If
                    ' Meals are always written as A or N here, while the other cases omit meals
                    ' when there are none.
                    If Item.Mastravu Then
                        ter.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                    Else
                        ter.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                    End If
                    ter.PoskytStravyPomocZajistStravySpecified = True
                    ' These two fields hold the counts themselves, not an A flag.
                    If Item.Pranizehleni > 0 Then
                        ter.PraniZehleniDrobneOpravy = Item.Pranizehleni
                        ter.PraniZehleniDrobneOpravySpecified = True
                    Else
                        ter.PraniZehleniDrobneOpravySpecified = False
                    End If
                    ' A positive count of large shopping trips is written as the number itself,
                    ' for example 3 trips gives 3.
                    If Item.Velkynakup > 0 Then
                        ter.VelkeNakupy = Item.Velkynakup
                        ter.VelkeNakupySpecified = True
                    Else
                        ter.VelkeNakupySpecified = False
                    End If

                    ter.kodFormy = 3
                    ' After this point the block has its terrain section on every path. The
                    ' ambulatory section is the only optional part.
                    ps.Terenni = ter
                    ' The Ambulantni section is created only when at least one ambulatory count is
                    ' positive. The inner Else branches therefore run only when just one of the
                    ' two counts is positive.
                    If Item.Hodinambulantnich > 0 Or Item.Navstevambulantnich > 0 Then
                        ' The section is created inside the check, so when neither count is
                        ' positive the block has no ambulatory section at all rather than an empty
                        ' one.
                        Dim amb As New okpmodel.PecovatelskaSluzbaAmbulantni
                        If Item.Hodinambulantnich > 0 Then
                            amb.CelkovyPocetHodin = Item.Hodinambulantnich
                            amb.CelkovyPocetHodinSpecified = True
                        Else
                            amb.CelkovyPocetHodinSpecified = False
                        End If
                        If Item.Navstevambulantnich > 0 Then
                            amb.PocetSetkani = Item.Navstevambulantnich
                            amb.PocetSetkaniSpecified = True
                        Else
                            amb.PocetSetkaniSpecified = False
                        End If
                        ' The ambulatory form code is 2, matching the other cases.
                        amb.kodFormy = 2
                        ps.Ambulantni = amb
                    End If
                    kuu.Item = ps
                Next
            ' This is the only case that checks its rows for required data and throws on a missing
            ' value. It also converts the hours with CUInt.
            Case 15 'SpMPS_V2018_CHB chráněné bydlení
                ' All rows are loaded before the loop, so any rows that come after a failing row
                ' are never turned into cards.
                Dim lst = dc.SpMPSV2018CHB.ToList
                For Each item In lst

                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzi.PohlaviSpecified = True

                    ' A missing birth date aborts the whole export with a message naming the
                    ' client by Prajm. Nothing is written, because the file is produced only after
                    ' all cases finish.
                    If item.Narozendne Is Nothing Then
                        ' The exception leaves Fill2018 at once. Cards already built for earlier
                        ' rows are discarded with the rest of the local state.
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené datum narození.", item.Prajm))
                    End If
                    ' Value can be read here because the Nothing case has already thrown above.
                    uzi.RokNarozeni = Year(item.Narozendne.Value)
                    uzi.RokNarozeniSpecified = True

                    ' The identifier is checked only in this case. A missing one stops the export
                    ' the same way.
                    If item.OSCIS Is Nothing Then
                        ' The client is named by Prajm in the message because the identifier that
                        ' would normally name them is the value that is missing.
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené osobní číslo.", item.Prajm))
                    End If
                    uzi.IdentifikatorUzivatele = item.OSCIS
                    ' The target group code is not validated, only the birth date and the
                    ' identifier.
                    uzi.KodCiloveSkupiny = item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    Dim cb As New okpmodel.ChraneneBydleni
                    ' The service code written here is 15.
                    cb.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    Dim pob As New okpmodel.ChraneneBydleniPobytova
                    ' Only positive hours are converted, so the CUInt conversion is reached only
                    ' for values above 0.
                    If item.Hodinpobytovych > 0 Then
                        ' CUInt throws OverflowException if the value does not fit a UInteger. For
                        ' a fractional value it rounds half to even, so 2.5 becomes 2.
                        pob.CelkovyPocetHodin = CUInt(item.Hodinpobytovych)
                        pob.CelkovyPocetHodinSpecified = True
                    Else
                        pob.CelkovyPocetHodinSpecified = False
                    End If
                    If item.Navstevpobytovych > 0 Then
                        ' Visits are assigned directly without an explicit conversion, unlike the
                        ' hours above.
                        pob.PocetSetkani = item.Navstevpobytovych
                        pob.PocetSetkaniSpecified = True
                    Else
                        pob.PocetSetkaniSpecified = False
                    End If
                    ' Both null and False leave the activity out. AndAlso keeps Value from being
                    ' read on null.
                    If item.Pomocdomapobytovych IsNot Nothing AndAlso item.Pomocdomapobytovych.Value Then
                        pob.PomocSChodemDoma = okpmodel.AnoNeTyp.A
                        pob.PomocSChodemDomaSpecified = True
                    Else
                        pob.PomocSChodemDomaSpecified = False
                    End If
                    If item.Kontaktpobytovych IsNot Nothing AndAlso item.Kontaktpobytovych.Value Then
                        pob.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        pob.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pob.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If item.Vychovnepobytovych IsNot Nothing AndAlso item.Vychovnepobytovych.Value Then
                        pob.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        pob.VychVzdelAktCinnostiSpecified = True
                    Else
                        pob.VychVzdelAktCinnostiSpecified = False
                    End If
                    If item.Pravazajmypobytovych IsNot Nothing AndAlso item.Pravazajmypobytovych.Value Then
                        pob.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        pob.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pob.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If item.Terapeutickepobytovych IsNot Nothing AndAlso item.Terapeutickepobytovych.Value Then
                        pob.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        pob.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pob.SocialneTerapeutCinnostANSpecified = False
                    End If
                    ' For this service, a meal sets ZajisteniStravy, while help with preparing
                    ' meals comes from its own column.
                    If item.Mastravu IsNot Nothing AndAlso item.Mastravu.Value Then
                        pob.ZajisteniStravy = okpmodel.AnoNeTyp.A
                        pob.ZajisteniStravySpecified = True
                    Else
                        pob.ZajisteniStravySpecified = False
                    End If
                    If item.Pomocstravapobytovych IsNot Nothing AndAlso item.Pomocstravapobytovych.Value Then
                        pob.PomocPripravaStravy = okpmodel.AnoNeTyp.A
                        pob.PomocPripravaStravySpecified = True
                    Else
                        pob.PomocPripravaStravySpecified = False
                    End If

                    ' The period is requested with the same helper and the same report year as in
                    ' case 8, and it is attached to the residential section.
                    pob.Obdobi = CreateObdobiKlient(dc, item.ID, hlavicka.RokVykazu)
                    ' Residential form code 1, as in case 8.
                    pob.kodFormy = 1

                    ' The residential section is the only form for this service, and it is
                    ' attached whatever its flags hold.
                    cb.Pobytova = pob
                    kuu.Item = cb
                Next
            ' For this service the terrain section carries two service-specific flags, three
            ' presence-rule flags and the client's period.
            Case 5 'SpMPS_V2018_TP tísňová péče
                Dim lst = dc.SpMPSV2018TP.ToList
                For Each item In lst
                    Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivatele

                    lstKuu.Add(kuu)

                    Dim uzi As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                    If item.MUZ Then
                        uzi.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzi.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzi.PohlaviSpecified = True

                    uzi.IdentifikatorUzivatele = item.OSCIS
                    uzi.RokNarozeni = Year(item.Narozendne)
                    uzi.RokNarozeniSpecified = True
                    uzi.KodCiloveSkupiny = item.OKPCILOVA
                    uzi.KodCiloveSkupinySpecified = True

                    kuu.Uzivatel = uzi

                    Dim tp As New okpmodel.TisnovaPece
                    ' The service code written here is 5.
                    tp.kodDruhuSluzby = myConfig.OKPSLUZBA.Value
                    Dim ter As New okpmodel.TisnovaPeceTerenni
                    ' For this service the period is attached to the Terenni section. The other
                    ' cases attach it to Pobytova.
                    ter.Obdobi = CreateObdobiKlient(dc, item.ID, hlavicka.RokVykazu)
                    ' These two flags take the truth value of the column itself, unlike the three
                    ' presence-rule flags below, so a stored False leaves the activity out.
                    If item.Hlaselekomunikace Then
                        ter.PoskytNeprDistHlasElKom = okpmodel.AnoNeTyp.A
                        ter.PoskytNeprDistHlasElKomSpecified = True
                    Else
                        ter.PoskytNeprDistHlasElKomSpecified = False
                    End If
                    If item.Zachranka Then
                        ter.ZprostredZdravZachSlPolAJ = okpmodel.AnoNeTyp.A
                        ter.ZprostredZdravZachSlPolAJSpecified = True
                    Else
                        ter.ZprostredZdravZachSlPolAJSpecified = False
                    End If
                    ' These three flags follow the presence rule: any non-null value gives A.
                    If item.Kontaktsp IsNot Nothing Then
                        ter.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ter.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ter.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If item.Pravazajmy IsNot Nothing Then
                        ter.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ter.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ter.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If item.Terapeuticke IsNot Nothing Then
                        ter.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ter.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ter.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' The terrain section is attached unconditionally, so each card has one even
                    ' when no flag is set.
                    ter.kodFormy = 3
                    tp.Terenni = ter
                    kuu.Item = tp
                Next
            ' This branch is reached for every OKPSLUZBA value other than 3, 4, 5, 8, 9, 10 and
            ' 15. No source is read in that case and no cards are built.
            Case Else
                ' This only shows a message and does not stop. The file is still written, with an
                ' empty card array and any optional activities.
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.", myConfig.OKPSLUZBA))
        End Select

        ' An unsupported service or an empty source leaves this as a zero-length array, not
        ' Nothing.
        kart.KartaUzivatele = lstKuu.ToArray

        ' The optional activities are collected for every service, including the unsupported ones,
        ' because they do not depend on OKPSLUZBA.
        Dim fc As New okpmodel.FakultativniCinnosti
        ' Both sources are queries and are not loaded into lists. Each one is read from the
        ' database when its loop below enumerates it.
        Dim lstFakVaz = dc.SpMPSV2018FakVazane
        ' Like lstFakVaz, this is read only when its loop runs, after all the card rows have been
        ' processed.
        Dim lstFakVol = dc.SpMPSV2018FakVolne
        ' The codes are kept in row order and are not deduplicated, so two rows with the same ID
        ' give that code twice.
        Dim vazane As New List(Of UShort)
        For Each it In lstFakVaz
            ' Each row's ID is stored as a UShort code.
            vazane.Add(it.ID)
        Next
        ' The names are joined by repeated concatenation, so each row creates a new string that
        ' carries all the earlier names plus one more.
        Dim volne As String = ""
        For Each it In lstFakVol
            ' Every name is followed by a separator, so rows "A" and "B" give "A|B|". With no rows
            ' the string stays empty.
            volne &= String.Format("{0}|", it.Nazev)
        Next
        ' Each field is set only when it has content. The whole block is attached only if either
        ' field has content.
        If vazane.Count > 0 Then fc.KodFakultativniCinnosti = vazane.ToArray
        ' Not binds more loosely than =, so this reads as Not (volne = "") and sets the field only
        ' when at least one name was collected.
        If Not volne = "" Then fc.JinaFakultCinnost = volne
        ' Or evaluates both sides, which is harmless here because neither side has side effects.
        If vazane.Count > 0 Or Not volne = "" Then kart.FakultativniCinnosti = fc

        ' The file always carries one service block for the configured service.
        mainTable.Items = {kart}

        ' The file goes to the My Documents folder of the user running the program. The name below
        ' starts with a backslash so that it can be appended directly to this path.
        Dim strDestinationFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The name combines the service name, the service identifier and the report year.
        Dim outfi As New FileInfo(strDestinationFolder & String.Format("\okposkytovatel-{0}-{1}-{2}.xml", myConfig.OKPSLUZBY.NAZEV, myConfig.IDENTIFIKATORSLUZBY, hlavicka.RokVykazu))
        ' ObjectToXML receives the whole root object, including the header, every card and the
        ' optional activities, and writes it to the file path built above.
        ObjectToXML(mainTable, outfi)
        ' The returned FileInfo is the same object that was passed to the writer, so the caller
        ' gets the path of the file just produced.
        Return outfi
    End Function
End Module
