' Builds a provider's 2014 annual statistical report as an okpmodel object graph and writes it to
' an XML file in the user's Documents folder. Fill2014 first creates the header. It then picks one
' of six service kinds from the configured service code, calls the matching database procedure,
' and turns each returned row into one user card: an anonymous user block plus a service block
' with Terenni, Ambulantni and/or Pobytova forms. Finally it adds the optional activity lists,
' serializes the import through ObjectToXML and returns the file. The report year set in the
' header is reused for period lookups and the file name, so it must be set before the loops run.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Web

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Returns the FileInfo of the written XML. myConfig supplies three things: the service code
    ''' that selects the branch, the service identifier, and the service name used in the file name.
    ''' Most values follow one pattern: a value is copied only when the row holds one, and its
    ''' matching Specified flag is set so that an absent value is marked as not given rather than
    ''' sent as zero. An exception thrown inside a loop leaves the method before ObjectToXML is
    ''' called. An unsupported service code still reaches ObjectToXML, with an empty card array.
    ''' </summary>
    Public Function Fill2014(myConfig As ZENTETRO) As IO.FileInfo
        Dim myImport = New okpmodel.VykazyImport
        ' The same context serves every procedure call below and is also handed to
        ' CreateObdobiKlient for each client's period lookup.
        Dim db = GetContext(False)

        Dim myHlavicka = New okpmodel.Hlavicka
        ' Creation time is the local clock at the moment of export.
        myHlavicka.DatumACasVytvoreni = DateAndTime.Now
        ' Major and minor versions are joined with no separator. For example, version 3.12 gives
        ' "PelvaLix(312) ZenteTro Export".
        myHlavicka.Popis = $"PelvaLix({My.Application.Info.Version.Major}{My.Application.Info.Version.Minor}) ZenteTro Export"
        ' The report year is fixed here. Besides the header, it feeds CreateObdobiKlient and the
        ' output file name, which therefore ends in -2014.xml.
        myHlavicka.RokVykazu = 2014
        myHlavicka.VerzeImportu = 1
        myImport.Hlavicka = myHlavicka

        ' The cards container holds the service identifier, the per-user cards and the optional
        ' activities; it becomes the single item of the import at the end.
        Dim myKarty = New okpmodel.KartyUzivateluSluzby
        If IsIDE() = True Then
            myKarty.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            myKarty.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If
        ' Cards are collected in a list and turned into an array only after the chosen branch
        ' finishes, because the model property takes an array.
        Dim kartaxs = New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)
        ' The service code picks both the database procedure and the model type of each card. The
        ' codes 08, 10, 09, 03, 04 and 15 are plain integer literals, so the leading zero has no
        ' effect on the comparison.
        If myConfig.OKPSLUZBA = 08 Then
            ' ToList reads the whole procedure result before looping, so the per-row
            ' CreateObdobiKlient query below runs on the same context while no earlier result is
            ' still being read.
            For Each l In db.SpMPSV2014ODL.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                ' Any MUZ value other than True is reported as PohlaviTyp.F; gender is marked as
                ' given for every card.
                If l.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = l.OSCIS
                ' Only the year of the birth date goes into the card; a birth date anywhere in
                ' 1950 gives RokNarozeni 1950.
                uzivatel.RokNarozeni = DateAndTime.Year(l.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = l.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                ' One OdlehcovaciSluzby block is built per row, with three form objects filled
                ' side by side. The Terenni and Pobytova forms are attached only if at least one
                ' of their flags ends up set; the Ambulantni form is attached unconditionally.
                Dim itemODLS = New okpmodel.OdlehcovaciSluzby
                itemODLS.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim itemODLSterenni = New okpmodel.OdlehcovaciSluzbyTerenni
                Dim itemODLSambulantni = New okpmodel.OdlehcovaciSluzbyAmbulantni
                Dim itemODLSpobytova = New okpmodel.OdlehcovaciSluzbyPobytova

                'počet dnú
                If l.Pocetdnu.HasValue = True Then
                    itemODLSambulantni.CelkovyPocetDni = l.Pocetdnu
                    itemODLSambulantni.CelkovyPocetDniSpecified = True
                Else
                    itemODLSambulantni.CelkovyPocetDniSpecified = False
                End If

                'Počet odpracovaných hodin
                If l.Hodinterennich > 0 Then
                    itemODLSterenni.CelkovyPocetHodin = l.Hodinterennich
                    itemODLSterenni.CelkovyPocetHodinSpecified = True
                Else
                    itemODLSterenni.CelkovyPocetHodinSpecified = False
                End If

                If l.Hodinambulantnich > 0 Then
                    itemODLSambulantni.CelkovyPocetHodin = l.Hodinambulantnich
                    itemODLSambulantni.CelkovyPocetHodinSpecified = True
                Else
                    itemODLSambulantni.CelkovyPocetHodinSpecified = False
                End If

                If l.Hodinpobytovych > 0 Then
                    itemODLSpobytova.CelkovyPocetHodin = l.Hodinpobytovych
                    itemODLSpobytova.CelkovyPocetHodinSpecified = True
                Else
                    itemODLSpobytova.CelkovyPocetHodinSpecified = False
                End If

                'Počet setkání
                If l.Navstevterennich > 0 Then
                    itemODLSterenni.PocetSetkani = l.Navstevterennich
                    itemODLSterenni.PocetSetkaniSpecified = True
                Else
                    itemODLSterenni.PocetSetkaniSpecified = False
                End If
                If l.Navstevambulantnich > 0 Then
                    itemODLSambulantni.PocetSetkani = l.Navstevambulantnich
                    itemODLSambulantni.PocetSetkaniSpecified = True
                Else
                    itemODLSambulantni.PocetSetkaniSpecified = False
                End If
                If l.Navstevpobytovych > 0 Then
                    itemODLSpobytova.PocetSetkani = l.Navstevpobytovych
                    itemODLSpobytova.PocetSetkaniSpecified = True
                Else
                    itemODLSpobytova.PocetSetkaniSpecified = False
                End If

                ' Meals are flagged A for any non-null Mastravu value, whatever its size, and only
                ' in the Ambulantni form; the Terenni and Pobytova forms get no meal flag in this
                ' branch.
                If l.Mastravu.HasValue = True Then
                    itemODLSambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.PoskytStravySpecified = True
                Else
                    itemODLSambulantni.PoskytStravySpecified = False
                End If

                ' Each activity column holds a count per form, and any positive count becomes a
                ' single A flag. For example, 5 in Beznapeceterennich gives Terenni
                ' PomocUkonPeceVlOsoba = A, and the number 5 itself is not exported. No flag is
                ' set to N in this branch.
                If l.Beznapeceterennich > 0 Then
                    itemODLSterenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    itemODLSterenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    itemODLSterenni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If l.Beznapeceambulantnich > 0 Then
                    itemODLSambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    itemODLSambulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If l.Beznapecepobytovych > 0 Then
                    itemODLSpobytova.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.PomocUkonPeceVlOsobaSpecified = True
                Else
                    itemODLSpobytova.PomocUkonPeceVlOsobaSpecified = False
                End If

                If l.Hygienaterennich > 0 Then
                    itemODLSterenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    itemODLSterenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    itemODLSterenni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If l.Hygienaambulantnich > 0 Then
                    itemODLSambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    itemODLSambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If l.Hygienapobytovych > 0 Then
                    itemODLSpobytova.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.PomocOsHygienPoskPodminekSpecified = True
                Else
                    itemODLSpobytova.PomocOsHygienPoskPodminekSpecified = False
                End If

                If l.Kontaktspterennich > 0 Then
                    itemODLSterenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemODLSterenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemODLSterenni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If l.Kontaktspambulantnich > 0 Then
                    itemODLSambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemODLSambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If l.Kontaktpobytovych > 0 Then
                    itemODLSpobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemODLSpobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If l.Vychovneterennich > 0 Then
                    itemODLSterenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemODLSterenni.VychVzdelAktCinnostiSpecified = True
                Else
                    itemODLSterenni.VychVzdelAktCinnostiSpecified = False
                End If
                If l.Vychovneambulantnich > 0 Then
                    itemODLSambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    itemODLSambulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If l.Vychovnepobytovych > 0 Then
                    itemODLSpobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    itemODLSpobytova.VychVzdelAktCinnostiSpecified = False
                End If

                If l.Pravazajmyterennich > 0 Then
                    itemODLSterenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemODLSterenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemODLSterenni.PomocUplPravZajmuAJANSpecified = False
                End If
                If l.Pravazajmyambulantnich > 0 Then
                    itemODLSambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemODLSambulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If l.Pravazajmypobytovych > 0 Then
                    itemODLSpobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemODLSpobytova.PomocUplPravZajmuAJANSpecified = False
                End If

                If l.Terapeuticketerennich > 0 Then
                    itemODLSterenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemODLSterenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemODLSterenni.SocialneTerapeutCinnostANSpecified = False
                End If
                If l.Terapeutickeambulantnich > 0 Then
                    itemODLSambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemODLSambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemODLSambulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If l.Terapeutickepobytovych > 0 Then
                    itemODLSpobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemODLSpobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemODLSpobytova.SocialneTerapeutCinnostANSpecified = False
                End If

                ' Terenni forms get kodFormy 3, Ambulantni 2 and Pobytova 1, the same codes the
                ' other branches use for these form types.
                itemODLSterenni.kodFormy = 3
                itemODLSambulantni.kodFormy = 2
                itemODLSpobytova.kodFormy = 1

                ' Periods are looked up by the row's ID and the report year. The attach test for
                ' Pobytova below ignores Obdobi, so a client with periods but no positive Pobytova
                ' counts or flags gets no Pobytova form.
                itemODLSpobytova.Obdobi = CreateObdobiKlient(db, l.ID, myHlavicka.RokVykazu)

                ' Example: a row with Hodinterennich = 0, Navstevterennich = 0 and all Terenni
                ' activity counts at 0 sets none of these flags, so itemODLS.Terenni stays unset
                ' for that card.
                If itemODLSterenni.CelkovyPocetHodinSpecified = True Or itemODLSterenni.PocetSetkaniSpecified = True Or itemODLSterenni.PomocOsHygienPoskPodminekSpecified = True Or
                    itemODLSterenni.PomocPriZajistStravySpecified = True Or itemODLSterenni.PomocUkonPeceVlOsobaSpecified = True Or itemODLSterenni.PomocUplPravZajmuAJANSpecified = True Or
                    itemODLSterenni.PoskytStravySpecified = True Or itemODLSterenni.PoskytStravySpecified = True Or
                    itemODLSterenni.SocialneTerapeutCinnostANSpecified = True Or
                    itemODLSterenni.SocialneTerapeutCinnostANSpecified = True Or
                    itemODLSterenni.VychVzdelAktCinnostiSpecified = True Or
                    itemODLSterenni.ZprostredKontaktSpolProstrANSpecified = True Then
                    itemODLS.Terenni = itemODLSterenni
                End If
                If itemODLSpobytova.CelkovyPocetHodinSpecified = True Or itemODLSpobytova.PocetSetkaniSpecified = True Or itemODLSpobytova.PomocOsHygienPoskPodminekSpecified = True Or
                    itemODLSpobytova.PomocPriZajistStravySpecified = True Or itemODLSpobytova.PomocUkonPeceVlOsobaSpecified = True Or itemODLSpobytova.PomocUplPravZajmuAJANSpecified = True Or
                    itemODLSpobytova.PoskytStravySpecified = True Or itemODLSpobytova.PoskytStravySpecified = True Or
                    itemODLSpobytova.SocialneTerapeutCinnostANSpecified = True Or
                    itemODLSpobytova.SocialneTerapeutCinnostANSpecified = True Or
                    itemODLSpobytova.VychVzdelAktCinnostiSpecified = True Or
                    itemODLSpobytova.ZprostredKontaktSpolProstrANSpecified = True Then
                    itemODLS.Pobytova = itemODLSpobytova
                End If
                ' Ambulantni is attached even when none of its values were specified.
                itemODLS.Ambulantni = itemODLSambulantni


                kartax.Item = itemODLS
            Next
        ElseIf myConfig.OKPSLUZBA = 10 Then
            ' Code 10 maps each row to a DenniStacionar card with only an Ambulantni form.
            For Each l In db.SpMPSV2014DS.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If l.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = l.OSCIS
                uzivatel.RokNarozeni = DateAndTime.Year(l.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = l.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                Dim itemDS = New okpmodel.DenniStacionar
                itemDS.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim itemDSambulantni = New okpmodel.DenniStacionarAmbulantni

                ' This branch tests IsNot Nothing rather than greater than zero, so any stored
                ' value, zero included, is exported. For example, Hodinambulantnich = 0 gives
                ' CelkovyPocetHodin 0 marked as given, whereas code 08 would leave it unspecified.
                If l.Pocetdnu IsNot Nothing Then
                    itemDSambulantni.CelkovyPocetDni = l.Pocetdnu
                    itemDSambulantni.CelkovyPocetDniSpecified = True
                Else
                    itemDSambulantni.CelkovyPocetDniSpecified = False
                End If
                If l.Hodinambulantnich IsNot Nothing Then
                    itemDSambulantni.CelkovyPocetHodin = l.Hodinambulantnich
                    itemDSambulantni.CelkovyPocetHodinSpecified = True
                Else
                    itemDSambulantni.CelkovyPocetHodinSpecified = False
                End If
                ' Activity columns become an A flag whenever they hold a value, regardless of what
                ' the value is.
                If l.Beznapece IsNot Nothing Then
                    itemDSambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    itemDSambulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    itemDSambulantni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If l.Hygiena IsNot Nothing Then
                    itemDSambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    itemDSambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    itemDSambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If l.KontaktSP IsNot Nothing Then
                    itemDSambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemDSambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemDSambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If l.Vychovne IsNot Nothing Then
                    itemDSambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemDSambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    itemDSambulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If l.Pravazajmy IsNot Nothing Then
                    itemDSambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemDSambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemDSambulantni.PomocUplPravZajmuAJANSpecified = False
                End If
                If l.Terapeuticke IsNot Nothing Then
                    itemDSambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemDSambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemDSambulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If l.Mastravu IsNot Nothing Then
                    itemDSambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    itemDSambulantni.PoskytStravySpecified = True
                Else
                    itemDSambulantni.PoskytStravySpecified = False
                End If

                itemDSambulantni.kodFormy = 2

                itemDS.Ambulantni = itemDSambulantni


                kartax.Item = itemDS
            Next
        ElseIf myConfig.OKPSLUZBA = 09 Then
            ' Code 09 mirrors code 10 but uses the CentraDennichSluzeb types, with the same
            ' presence tests and kodFormy 2. It sets no PomocUkonPeceVlOsoba flag.
            For Each l In db.SpMPSV2014CDS.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If l.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = l.OSCIS
                uzivatel.RokNarozeni = DateAndTime.Year(l.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = l.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                Dim itemCDS = New okpmodel.CentraDennichSluzeb
                itemCDS.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim itemCDSambulantni = New okpmodel.CentraDennichSluzebAmbulantni

                If l.Pocetdnu IsNot Nothing Then
                    itemCDSambulantni.CelkovyPocetDni = l.Pocetdnu
                    itemCDSambulantni.CelkovyPocetDniSpecified = True
                Else
                    itemCDSambulantni.CelkovyPocetDniSpecified = False
                End If
                If l.Hodinambulantnich IsNot Nothing Then
                    itemCDSambulantni.CelkovyPocetHodin = l.Hodinambulantnich
                    itemCDSambulantni.CelkovyPocetHodinSpecified = True
                Else
                    itemCDSambulantni.CelkovyPocetHodinSpecified = False
                End If
                ' Same presence rule as code 10: a non-null column, even one holding zero, gives
                ' A.
                If l.Hygiena IsNot Nothing Then
                    itemCDSambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    itemCDSambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If l.KontaktSP IsNot Nothing Then
                    itemCDSambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemCDSambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If l.Vychovne IsNot Nothing Then
                    itemCDSambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    itemCDSambulantni.VychVzdelAktCinnostiSpecified = False
                End If
                If l.Pravazajmy IsNot Nothing Then
                    itemCDSambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemCDSambulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If l.Terapeuticke IsNot Nothing Then
                    itemCDSambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemCDSambulantni.SocialneTerapeutCinnostANSpecified = False
                End If
                If l.Mastravu IsNot Nothing Then
                    itemCDSambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    itemCDSambulantni.PoskytStravySpecified = True
                Else
                    itemCDSambulantni.PoskytStravySpecified = False
                End If

                itemCDSambulantni.kodFormy = 2

                itemCDS.Ambulantni = itemCDSambulantni


                kartax.Item = itemCDS
            Next
        ElseIf myConfig.OKPSLUZBA = 03 Then
            ' Code 03 produces an OsobniAsistence card with only a Terenni form carrying hours and
            ' meetings.
            For Each l In db.SpMPSV2014OA.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If l.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = l.OSCIS
                uzivatel.RokNarozeni = DateAndTime.Year(l.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = l.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                Dim itemos = New okpmodel.OsobniAsistence
                itemos.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim itemOSterenni = New okpmodel.OsobniAsistenceTerenni
                ' Hours and meetings follow the greater-than-zero rule. The Terenni form is
                ' attached with kodFormy 3 even when both stay unspecified.
                If l.Hodinterennich > 0 Then
                    itemOSterenni.CelkovyPocetHodin = l.Hodinterennich
                    itemOSterenni.CelkovyPocetHodinSpecified = True
                Else
                    itemOSterenni.CelkovyPocetHodinSpecified = False
                End If
                If l.Navstevterennich > 0 Then
                    itemOSterenni.PocetSetkani = l.Navstevterennich
                    itemOSterenni.PocetSetkaniSpecified = True
                Else
                    itemOSterenni.PocetSetkaniSpecified = False
                End If
                itemOSterenni.kodFormy = 3
                itemos.Terenni = itemOSterenni
                kartax.Item = itemos

            Next
        ElseIf myConfig.OKPSLUZBA = 04 Then
            ' Code 04 reads SpMPSV2014 and builds a PecovatelskaSluzba card. Its Terenni form is
            ' attached for every row and always carries the meals flag, while the free-of-charge
            ' flag sits on the service block itself.
            For Each l In db.SpMPSV2014.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If l.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = l.OSCIS
                uzivatel.RokNarozeni = DateAndTime.Year(l.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = l.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                Dim itemPecSluz = New okpmodel.PecovatelskaSluzba
                itemPecSluz.kodDruhuSluzby = myConfig.OKPSLUZBA
                ' This flag is always specified: a non-zero Mapecizdarma gives A and zero gives N.
                ' If the column is nullable, a null makes the comparison Nothing, which If treats
                ' as False, so it also gives N.
                If l.Mapecizdarma <> 0 Then
                    itemPecSluz.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                Else
                    itemPecSluz.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                End If
                itemPecSluz.PoskytSluzbyBezUhradySpecified = True
                Dim itemPecSluzTerenni = New okpmodel.PecovatelskaSluzbaTerenni
                If l.Hodinterennich > 0 Then
                    itemPecSluzTerenni.CelkovyPocetHodin = l.Hodinterennich
                    itemPecSluzTerenni.CelkovyPocetHodinSpecified = True
                Else
                    itemPecSluzTerenni.CelkovyPocetHodinSpecified = False
                End If
                If l.Navstevterennich > 0 Then
                    itemPecSluzTerenni.PocetSetkani = l.Navstevterennich
                    itemPecSluzTerenni.PocetSetkaniSpecified = True
                Else
                    itemPecSluzTerenni.PocetSetkaniSpecified = False
                End If
                ' Same A/N rule as the free-of-charge flag: non-zero gives A, zero gives N, and
                ' the flag is always specified.
                If l.Mastravu <> 0 Then
                    itemPecSluzTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                Else
                    itemPecSluzTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                End If
                itemPecSluzTerenni.PoskytStravyPomocZajistStravySpecified = True
                ' Laundry and large shopping are exported as counts rather than as A flags, and
                ' only when positive.
                If l.Pranizehleni > 0 Then
                    itemPecSluzTerenni.PraniZehleniDrobneOpravy = l.Pranizehleni
                    itemPecSluzTerenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    itemPecSluzTerenni.PraniZehleniDrobneOpravySpecified = False
                End If
                If l.Velkynakup > 0 Then
                    itemPecSluzTerenni.VelkeNakupy = l.Velkynakup
                    itemPecSluzTerenni.VelkeNakupySpecified = True
                Else
                    itemPecSluzTerenni.VelkeNakupySpecified = False
                End If

                itemPecSluzTerenni.kodFormy = 3
                itemPecSluz.Terenni = itemPecSluzTerenni

                ' The Ambulantni form is created only when hours or meetings are positive. For
                ' example, Hodinambulantnich = 0 with Navstevambulantnich = 3 yields a form with
                ' PocetSetkani 3 and hours unspecified, while 0 and 0 yields no Ambulantni form.
                If l.Hodinambulantnich > 0 Or l.Navstevambulantnich > 0 Then
                    Dim itemPecSluzAmbulantni = New okpmodel.PecovatelskaSluzbaAmbulantni
                    If l.Hodinambulantnich > 0 Then
                        itemPecSluzAmbulantni.CelkovyPocetHodin = l.Hodinambulantnich
                        itemPecSluzAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        itemPecSluzAmbulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If l.Navstevambulantnich > 0 Then
                        itemPecSluzAmbulantni.PocetSetkani = l.Navstevambulantnich
                        itemPecSluzAmbulantni.PocetSetkaniSpecified = True
                    Else
                        itemPecSluzAmbulantni.PocetSetkaniSpecified = False
                    End If
                    itemPecSluzAmbulantni.kodFormy = 2
                    itemPecSluz.Ambulantni = itemPecSluzAmbulantni
                End If
                kartax.Item = itemPecSluz

            Next
        ElseIf myConfig.OKPSLUZBA = 15 Then
            ' Code 15 builds a ChraneneBydleni card with only a Pobytova form. Unlike the other
            ' branches, it checks the row and stops the whole export when data is missing.
            For Each exportData In db.SpMPSV2014CHB.ToList.ToList
                Dim kartax = New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                kartaxs.Add(kartax)

                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel

                If exportData.MUZ = True Then
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                ' A missing birth date or personal number raises StatistikaMPSVException naming
                ' the client by Prajm. Because the exception leaves Fill2014, ObjectToXML is not
                ' reached for any client and the caller gets no FileInfo.
                If exportData.Narozendne.HasValue = False Then
                    Throw New PELVALIX.StatistikaMPSVException($"Klient '{exportData.Prajm}' nemá určené datum narození.")
                End If
                ' Reached only when Narozendne has a value, so the year extraction cannot meet a
                ' null here.
                uzivatel.RokNarozeni = DateAndTime.Year(exportData.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                If exportData.OSCIS.HasValue = False Then
                    Throw New PELVALIX.StatistikaMPSVException($"Klient '{exportData.Prajm}' nemá určené osobní číslo.")
                End If
                uzivatel.IdentifikatorUzivatele = exportData.OSCIS
                ' The target group code is copied as is and marked as given.
                uzivatel.KodCiloveSkupiny = exportData.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                kartax.Uzivatel = uzivatel

                Dim item = New okpmodel.ChraneneBydleni
                item.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim itemPobytova = New okpmodel.ChraneneBydleniPobytova
                If exportData.Hodinpobytovych > 0 Then
                    ' CUInt is reached only for positive values, so there is no negative overflow.
                    ' If the column holds a fraction, CUInt rounds it to the nearest whole number
                    ' with halves going to the even one: 2.5 gives 2 and 3.5 gives 4.
                    itemPobytova.CelkovyPocetHodin = CUInt(exportData.Hodinpobytovych)
                    itemPobytova.CelkovyPocetHodinSpecified = True
                Else
                    itemPobytova.CelkovyPocetHodinSpecified = False
                End If
                If exportData.Navstevpobytovych > 0 Then
                    itemPobytova.PocetSetkani = exportData.Navstevpobytovych
                    itemPobytova.PocetSetkaniSpecified = True
                Else
                    itemPobytova.PocetSetkaniSpecified = False
                End If
                ' The activity columns here are compared with True. False leaves the flag
                ' unspecified, and so does null if the column is nullable.
                If exportData.Pomocdomapobytovych = True Then
                    itemPobytova.PomocSChodemDoma = okpmodel.AnoNeTyp.A
                    itemPobytova.PomocSChodemDomaSpecified = True
                Else
                    itemPobytova.PomocSChodemDomaSpecified = False
                End If
                If exportData.Kontaktpobytovych = True Then
                    itemPobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    itemPobytova.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    itemPobytova.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If exportData.Vychovnepobytovych = True Then
                    itemPobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    itemPobytova.VychVzdelAktCinnostiSpecified = True
                Else
                    itemPobytova.VychVzdelAktCinnostiSpecified = False
                End If
                If exportData.Pravazajmypobytovych = True Then
                    itemPobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    itemPobytova.PomocUplPravZajmuAJANSpecified = True
                Else
                    itemPobytova.PomocUplPravZajmuAJANSpecified = False
                End If
                If exportData.Terapeutickepobytovych = True Then
                    itemPobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    itemPobytova.SocialneTerapeutCinnostANSpecified = True
                Else
                    itemPobytova.SocialneTerapeutCinnostANSpecified = False
                End If
                If exportData.Mastravu = True Then
                    itemPobytova.ZajisteniStravy = okpmodel.AnoNeTyp.A
                    itemPobytova.ZajisteniStravySpecified = True
                Else
                    itemPobytova.ZajisteniStravySpecified = False
                End If
                If exportData.Pomocstravapobytovych = True Then
                    itemPobytova.PomocPripravaStravy = okpmodel.AnoNeTyp.A
                    itemPobytova.PomocPripravaStravySpecified = True
                Else
                    itemPobytova.PomocPripravaStravySpecified = False
                End If

                ' As in code 08, periods come from CreateObdobiKlient for the row ID and report
                ' year. Here the Pobytova form is attached unconditionally.
                itemPobytova.Obdobi = CreateObdobiKlient(db, exportData.ID, myHlavicka.RokVykazu)
                itemPobytova.kodFormy = 1

                item.Pobytova = itemPobytova
                kartax.Item = item
            Next

        Else
            ' Any other service code only shows an information message and falls through. The card
            ' array stays empty, and the file is still written with the header and any optional
            ' activities.
            modul.InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{myConfig.OKPSLUZBA}'. Kontaktujte nás na telefonu 555 000 111, dohodneme další postup.")
        End If
        ' Runs after whichever branch ran, including the unsupported one, where it stores an empty
        ' array.
        myKarty.KartaUzivatele = kartaxs.ToArray

        'fakultativní cinnosti
        Dim myFakultat = New okpmodel.FakultativniCinnosti
        ' Two procedures list the optional activities: some by numeric code and others as free
        ' names. A LINQ to SQL ISingleResult can be enumerated once, and each one is walked by a
        ' single For Each below.
        Dim fakVazane As ISingleResult(Of SpMPSV2014FakVazaneResult) = db.SpMPSV2014FakVazane
        Dim fakVolne As ISingleResult(Of SpMPSV2014FakVolneResult) = db.SpMPSV2014FakVolne

        Dim cislaVazane As New List(Of UInt16)
        ' Each ID is converted to UInt16 on Add, so a value outside 0 to 65535 would raise an
        ' overflow.
        For Each l In fakVazane
            cislaVazane.Add(l.ID)
        Next

        ' Free activity names are joined with a trailing pipe, so rows "A" and "B" give "A|B|".
        ' Any returned row makes the string non-empty, even one with an empty name, which gives
        ' "|".
        Dim cislavolne As String = ""
        For Each l In fakVolne
            cislavolne += $"{l.Nazev}|"
        Next

        If cislaVazane.Count > 0 Then
            myFakultat.KodFakultativniCinnosti = cislaVazane.ToArray
        End If

        If cislavolne <> "" Then
            myFakultat.JinaFakultCinnost = cislavolne
        End If

        ' The optional-activities block is attached only when at least one of the two lists has
        ' content; otherwise the property is left unset.
        If cislaVazane.Count > 0 Or cislavolne <> "" Then
            myKarty.FakultativniCinnosti = myFakultat
        End If

        ' The import carries exactly one cards container.
        myImport.Items = {myKarty}

        ' The file goes directly into the current user's Documents folder. Its name is
        ' okposkytovatel-NAME-ID-2014.xml, with NAME taken from OKPSLUZBY.NAZEV and ID from
        ' IDENTIFIKATORSLUZBY.
        Dim m As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
        Dim mFile = New IO.FileInfo(m & $"\okposkytovatel-{myConfig.OKPSLUZBY.NAZEV}-{myConfig.IDENTIFIKATORSLUZBY}-{myHlavicka.RokVykazu}.xml")


        ' Serialization starts only after all cards and activities are built, so an exception
        ' raised earlier means this call writes nothing.
        ObjectToXML(myImport, mFile)




        ' The returned FileInfo points at the path just passed to ObjectToXML.
        Return mFile
    End Function


End Module
