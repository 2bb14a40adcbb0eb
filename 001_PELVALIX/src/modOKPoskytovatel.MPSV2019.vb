' Builds the 2019 report as one object tree and writes it as XML to the user's Personal folder.
' Fill2019 fills a header first. It then takes exactly one branch, chosen by the configured
' OKPSLUZBA code, runs that branch's stored procedure on the context from GetContext, and turns
' each returned row into a card with an Uzivatel part and a service Item. The Item holds terenni
' (kodFormy 3), ambulantni (kodFormy 2) or pobytova (kodFormy 1) blocks. Two more procedures then
' add optional FakultativniCinnosti, and ObjectToXML writes the tree. The header year is shared
' with CreateObdobiKlient and the file name.
Imports System.Data.Linq
Imports System.IO
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Returns the FileInfo that was written. Nothing is caught here, so an exception from a
    ''' procedure, a conversion or the StatistikaMPSVException thrown in Case 15 leaves before
    ''' ObjectToXML runs, and this call writes no file. myConfig must carry OKPSLUZBA with a value
    ''' for the Select Case, IDENTIFIKATORSLUZBY for the header and file name, and OKPSLUZBY.NAZEV
    ''' for the file name and the Case Else message.
    ''' </summary>
    Private Function Fill2019(myConfig As ZENTETRO) As FileInfo
        ' This is the root object that ObjectToXML writes at the end; karty becomes its single
        ' item.
        Dim vykazyExport = New Global.PELVALIX.okpmodel.VykazyImport()
        ' One context serves every stored procedure call and every CreateObdobiKlient call below,
        ' so all data for the file is read through the same context.
        Dim db = GetContext(False)
        Dim h As New okpmodel.Hlavicka()
        ' The creation time is taken from the local clock when the export starts, not when the
        ' file is written.
        h.DatumACasVytvoreni = Now
        ' Major and Minor are joined with no separator. Version 3.12 and version 31.2 both give
        ' "PelvaLix(312) ZenteTro Export".
        h.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The report year is fixed here and reused later. CreateObdobiKlient gets it for each
        ' client's Obdobi, and it ends the file name, giving for example "...-2019.xml".
        h.RokVykazu = 2019
        h.VerzeImportu = 1
        ' The header is attached before any rows are read, so it is already in place whatever the
        ' branch below does.
        vykazyExport.Hlavicka = h
        ' IdentifikatorSluzby comes from configuration converted to ULong, so the configured value
        ' must be a non-negative whole number. The same configured value also appears in the file
        ' name.
        Dim karty = New okpmodel.KartyUzivateluSluzby()
        If IsIDE() Then
            'Vyvojové DB
            karty.IdentifikatorSluzby = CType(myConfig.IDENTIFIKATORSLUZBY, ULong)
        Else
            karty.IdentifikatorSluzby = CType(myConfig.IDENTIFIKATORSLUZBY, ULong)
        End If

        ' Cards collect here over the loop and become karty.KartaUzivatele only after the Select
        ' Case. On the Case Else path the list stays empty, and the export still writes a file
        ' with no cards.
        Dim kartyUzivateli = New Generic.List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)
        ' The configured code picks one stored procedure and one mapping. The same code is written
        ' as kodDruhuSluzby on every card, so Case 8 gives kodDruhuSluzby 8.
        Select Case myConfig.OKPSLUZBA
            Case 8  'Odlehčovací služba
                ' ToList reads every row of the procedure result before the loop starts, so the
                ' loop works on a fixed in-memory list.
                Dim rSpOdlehcujici = db.SpMPSV2019ODL()
                Dim r As List(Of SpMPSV2019ODLResult) = rSpOdlehcujici.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    ' The card goes into the list before it is filled. The list holds the same
                    ' object, so the Uzivatel and Item set later in this iteration reach the
                    ' export.
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    ' Only MUZ = True gives M, and every other outcome of that test gives F. Every
                    ' card therefore carries a Pohlavi, and PohlaviSpecified is always True.
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    ' OSCIS, Narozendne and OKPCILOVA are converted here without a null check.
                    ' Only Case 15 tests Narozendne and OSCIS first and throws a message naming
                    ' the client.
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    ' Only the year of Narozendne is exported. A date in March 1950 gives
                    ' RokNarozeni 1950.
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    ' OKPCILOVA is narrowed to UInt16, so its value must lie between 0 and 65535
                    ' for the conversion to succeed.
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    ' All three form objects are built for every row. Each is attached to sluzba
                    ' only if at least one of its tested Specified flags ends up True (see the
                    ' tests near the end of the loop).
                    Dim sluzba = New okpmodel.OdlehcovaciSluzby()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim terenni = New okpmodel.OdlehcovaciSluzbyTerenni()
                    Dim ambulantni = New okpmodel.OdlehcovaciSluzbyAmbulantni()
                    Dim pobytova = New okpmodel.OdlehcovaciSluzbyPobytova()


                    'Ambulantni
                    If rr.Pocetdnu.HasValue Then
                        If rr.Hodinpobytovych.HasValue AndAlso rr.Hodinpobytovych > 0 Then
                            'Je to pobytová služba! Moc to nefiltrujeme.
                        Else
                            ' Pocetdnu is exported as Decimal, so a fractional value such as 2.5
                            ' is kept as is.
                            ambulantni.CelkovyPocetDni = CType(rr.Pocetdnu, Decimal)
                            ambulantni.CelkovyPocetDniSpecified = True
                        End If
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    ' Each count from here on is exported only when it is greater than zero. A
                    ' value of 0 or below sets the Specified flag to False instead.
                    If rr.Hodinterennich > 0 Then
                        ' Hodin columns go out as Decimal CelkovyPocetHodin, so fractional values
                        ' are kept.
                        terenni.CelkovyPocetHodin = CType(rr.Hodinterennich, Decimal)
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Hodinambulantnich > 0 Then
                        ambulantni.CelkovyPocetHodin = CType(rr.Hodinambulantnich, Decimal)
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    ' Hodinpobytovych is nullable, as the HasValue test above shows. When it is
                    ' Nothing, the comparison > 0 yields Nothing, which If treats as False, so the
                    ' Else branch runs.
                    If rr.Hodinpobytovych > 0 Then
                        pobytova.CelkovyPocetHodin = CType(rr.Hodinpobytovych, Decimal)
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Navstevterennich > 0 Then
                        ' Navstev columns become UInt32 PocetSetkani, so they must be whole,
                        ' non-negative values within that type's range.
                        terenni.PocetSetkani = CType(rr.Navstevterennich, UInt32)
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If

                    If rr.Navstevambulantnich > 0 Then
                        ambulantni.PocetSetkani = CType(rr.Navstevambulantnich, UInt32)
                        ambulantni.PocetSetkaniSpecified = True
                    Else
                        ambulantni.PocetSetkaniSpecified = False
                    End If

                    If rr.Navstevpobytovych > 0 Then
                        pobytova.PocetSetkani = CType(rr.Navstevpobytovych, UInt32)
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If


                    ' This is a nested test: Mastravu_terenni must be present and above zero. When
                    ' it is, PoskytStravy and PomocPriZajistStravy are both set to A. In every
                    ' other case both flags are False. So 1 sets both flags, while 0 or Nothing
                    ' sets neither.
                    If rr.Mastravu_terenni IsNot Nothing Then
                        If rr.Mastravu_terenni > 0 Then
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

                    ' The same two-flag rule applies to ambulantni, driven by Mastravu_ambulatni.
                    If rr.Mastravu_ambulatni IsNot Nothing Then
                        If rr.Mastravu_ambulatni > 0 Then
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

                    ' The same two-flag rule applies to pobytova, driven by Mastravu_pobyt.
                    If rr.Mastravu_pobyt IsNot Nothing Then
                        If rr.Mastravu_pobyt > 0 Then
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


                    ' Each activity below reads one column per form. A value above zero sets that
                    ' form's flag to A. Otherwise the flag stays unspecified, and N is never
                    ' written in this branch.
                    If rr.Beznapeceterennich > 0 Then
                        terenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        terenni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        terenni.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If rr.Beznapeceambulantnich > 0 Then
                        ambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If rr.Beznapecepobytovych > 0 Then
                        pobytova.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        pobytova.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        pobytova.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    ' The Hygiena, Kontakt, Vychovne, Pravazajmy and Terapeuticke groups repeat
                    ' the same per-form pattern as the group above, each with its own three
                    ' columns.
                    If rr.Hygienaterennich > 0 Then
                        terenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        terenni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        terenni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If rr.Hygienaambulantnich > 0 Then
                        ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If rr.Hygienapobytovych > 0 Then
                        pobytova.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        pobytova.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        pobytova.PomocOsHygienPoskPodminekSpecified = False
                    End If


                    If rr.Kontaktspterennich > 0 Then
                        terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        terenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If rr.Kontaktspambulantnich > 0 Then
                        ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If rr.Kontaktpobytovych > 0 Then
                        pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        pobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If rr.Vychovneterennich > 0 Then
                        terenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        terenni.VychVzdelAktCinnostiSpecified = True
                    Else
                        terenni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If rr.Vychovneambulantnich > 0 Then
                        ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If rr.Vychovnepobytovych > 0 Then
                        pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        pobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If

                    If rr.Pravazajmyterennich > 0 Then
                        terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        terenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If rr.Pravazajmyambulantnich > 0 Then
                        ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If rr.Pravazajmypobytovych > 0 Then
                        pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        pobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If rr.Terapeuticketerennich > 0 Then
                        terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        terenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If rr.Terapeutickeambulantnich > 0 Then
                        ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If rr.Terapeutickepobytovych > 0 Then
                        pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        pobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' The form codes are fixed per block type and match the other branches:
                    ' terenni 3, ambulantni 2, pobytova 1.
                    terenni.kodFormy = 3
                    ambulantni.kodFormy = 2
                    pobytova.kodFormy = 1

                    ' Obdobi is fetched for every row, but it is not part of the pobytova test
                    ' below. It therefore reaches the export only when some other pobytova flag is
                    ' set.
                    pobytova.Obdobi = CreateObdobiKlient(db, rr.ID, h.RokVykazu)


                    ' The terenni block is attached only when at least one listed Specified flag
                    ' is True. For example, a row with only Hodinterennich 3 gets a terenni block,
                    ' and the other two forms are dropped unless they have values of their own.
                    If terenni.CelkovyPocetHodinSpecified _
                        Or terenni.PocetSetkaniSpecified _
                        Or terenni.PomocOsHygienPoskPodminekSpecified _
                        Or terenni.PomocPriZajistStravySpecified _
                        Or terenni.PomocUkonPeceVlOsobaSpecified _
                        Or terenni.PomocUplPravZajmuAJANSpecified _
                        Or terenni.PoskytStravySpecified _
                        Or terenni.PoskytStravySpecified _
                        Or terenni.SocialneTerapeutCinnostANSpecified _
                        Or terenni.SocialneTerapeutCinnostANSpecified _
                        Or terenni.VychVzdelAktCinnostiSpecified _
                        Or terenni.ZprostredKontaktSpolProstrANSpecified Then sluzba.Terenni = terenni
                    ' The same rule applies to pobytova. A row with Hodinpobytovych 5 and nothing
                    ' else gets a block carrying CelkovyPocetHodin 5 and its Obdobi.
                    If pobytova.CelkovyPocetHodinSpecified _
                        Or pobytova.PocetSetkaniSpecified _
                        Or pobytova.PomocOsHygienPoskPodminekSpecified _
                        Or pobytova.PomocPriZajistStravySpecified _
                        Or pobytova.PomocUkonPeceVlOsobaSpecified _
                        Or pobytova.PomocUplPravZajmuAJANSpecified _
                        Or pobytova.PoskytStravySpecified _
                        Or pobytova.PoskytStravySpecified _
                        Or pobytova.SocialneTerapeutCinnostANSpecified _
                        Or pobytova.SocialneTerapeutCinnostANSpecified _
                        Or pobytova.VychVzdelAktCinnostiSpecified _
                        Or pobytova.ZprostredKontaktSpolProstrANSpecified Then
                        sluzba.Pobytova = pobytova
                    End If

                    ' The outpatient day count is part of this test. A row with days but no
                    ' hours, visits or activities still gets an outpatient block.
                    If ambulantni.CelkovyPocetDniSpecified _
                        Or ambulantni.CelkovyPocetHodinSpecified _
                        Or ambulantni.PocetSetkaniSpecified _
                        Or ambulantni.PomocOsHygienPoskPodminekSpecified _
                        Or ambulantni.PomocPriZajistStravySpecified _
                        Or ambulantni.PomocUkonPeceVlOsobaSpecified _
                        Or ambulantni.PomocUplPravZajmuAJANSpecified _
                        Or ambulantni.PoskytStravySpecified _
                        Or ambulantni.PoskytStravySpecified _
                        Or ambulantni.SocialneTerapeutCinnostANSpecified _
                        Or ambulantni.SocialneTerapeutCinnostANSpecified _
                        Or ambulantni.VychVzdelAktCinnostiSpecified _
                        Or ambulantni.ZprostredKontaktSpolProstrANSpecified Then
                        sluzba.Ambulantni = ambulantni
                    End If

                    ' The service object becomes the card's single Item, so each card holds
                    ' exactly one service of the configured kind.
                    kartaUzivatele.Item = sluzba
                Next
            ' Case 10 has only an ambulantni form, and that block is attached on every row, even
            ' when none of its flags is set.
            Case 10 'Denní stacionáře
                Dim rCentraDennichSluzeb = db.SpMPSV2019DS()
                Dim r As List(Of SpMPSV2019DSResult) = rCentraDennichSluzeb.ToList()
                For Each rr In r
                    ' As in Case 8, the card is added to the list first and filled afterwards
                    ' through the same reference.
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.DenniStacionar()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim ambulantni = New okpmodel.DenniStacionarAmbulantni()

                    ' In this branch a column counts as present whenever it is not Nothing, so a
                    ' stored 0 still sets the Specified flag. Pocetdnu 0 exports CelkovyPocetDni
                    ' 0, while in Case 8 a zero leaves the count out.
                    If rr.Pocetdnu IsNot Nothing Then
                        ambulantni.CelkovyPocetDni = CType(rr.Pocetdnu, Decimal)
                        ambulantni.CelkovyPocetDniSpecified = True
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    If rr.Hodinambulantnich IsNot Nothing Then
                        ambulantni.CelkovyPocetHodin = CType(rr.Hodinambulantnich, Decimal)
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    ' The activity columns are tested for presence only. Any non-null value, 0
                    ' included, sets the flag to A, and Nothing leaves it unspecified.
                    If rr.Beznapece IsNot Nothing Then
                        ambulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        ambulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    If rr.Hygiena IsNot Nothing Then
                        ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If rr.KontaktSP IsNot Nothing Then
                        ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If rr.Vychovne IsNot Nothing Then
                        ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If rr.Pravazajmy IsNot Nothing Then
                        ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If rr.Terapeuticke IsNot Nothing Then
                        ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' In this branch Mastravu sets only PoskytStravy; PomocPriZajistStravy is not
                    ' assigned here.
                    If rr.Mastravu IsNot Nothing Then
                        ambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ambulantni.kodFormy = 2

                    ' The ambulantni block is attached unconditionally, so every card in this
                    ' branch has one, even if it carries only kodFormy 2.
                    sluzba.Ambulantni = ambulantni

                    kartaUzivatele.Item = sluzba
                Next
            ' Case 9 uses its own result and service types but the same presence-only tests as
            ' Case 10. No Beznapece column is read in this branch.
            Case 9  'Centra denních služeb
                Dim rCentraDennichSluzeb = db.SpMPSV2019CDS()
                Dim r As List(Of SpMPSV2019CDSResult) = rCentraDennichSluzeb.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.CentraDennichSluzeb()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim ambulantni = New okpmodel.CentraDennichSluzebAmbulantni()

                    ' As in Case 10, a stored 0 counts as present and is exported.
                    If rr.Pocetdnu IsNot Nothing Then
                        ambulantni.CelkovyPocetDni = CType(rr.Pocetdnu, Decimal)
                        ambulantni.CelkovyPocetDniSpecified = True
                    Else
                        ambulantni.CelkovyPocetDniSpecified = False
                    End If

                    If rr.Hodinambulantnich IsNot Nothing Then
                        ambulantni.CelkovyPocetHodin = CType(rr.Hodinambulantnich, Decimal)
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Hygiena IsNot Nothing Then
                        ambulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                        ambulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        ambulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    If rr.KontaktSP IsNot Nothing Then
                        ambulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If rr.Vychovne IsNot Nothing Then
                        ambulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                        ambulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        ambulantni.VychVzdelAktCinnostiSpecified = False
                    End If

                    If rr.Pravazajmy IsNot Nothing Then
                        ambulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        ambulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ambulantni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If rr.Terapeuticke IsNot Nothing Then
                        ambulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        ambulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ambulantni.SocialneTerapeutCinnostANSpecified = False
                    End If

                    If rr.Mastravu IsNot Nothing Then
                        ambulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                        ambulantni.PoskytStravySpecified = True
                    Else
                        ambulantni.PoskytStravySpecified = False
                    End If

                    ambulantni.kodFormy = 2

                    ' The block is attached on every row, whatever its flags.
                    sluzba.Ambulantni = ambulantni

                    kartaUzivatele.Item = sluzba
                Next
            ' Case 3 builds only a terenni block holding CelkovyPocetHodin and PocetSetkani, and
            ' attaches it on every row.
            Case 3  'Osobní asistence
                Dim rChraneneBydleni = db.SpMPSV2019OA()
                Dim r As List(Of SpMPSV2019OAResult) = rChraneneBydleni.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.OsobniAsistence()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim terenni = New okpmodel.OsobniAsistenceTerenni()

                    ' Hodinterennich and Navstevterennich follow the greater-than-zero rule. A row
                    ' with 0 and 0 still gets a terenni block containing only kodFormy 3.
                    If rr.Hodinterennich > 0 Then
                        terenni.CelkovyPocetHodin = CType(rr.Hodinterennich, Decimal)
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Navstevterennich > 0 Then
                        terenni.PocetSetkani = CType(rr.Navstevterennich, UInt32)
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If


                    terenni.kodFormy = 3

                    sluzba.Terenni = terenni
                    kartaUzivatele.Item = sluzba
                Next
            ' Case 4 always writes a terenni block. It adds an ambulantni block only when
            ' Hodinambulantnich or Navstevambulantnich is above zero.
            Case 4  'Pečovatelská služba
                Dim rChraneneBydleni = db.SpMPSV2019()
                Dim r As List(Of SpMPSV2019Result) = rChraneneBydleni.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.PecovatelskaSluzba()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)

                    ' Unlike most flags in this function, this one is always specified and writes
                    ' N explicitly. Mapecizdarma 0 gives N, and any other value gives A.
                    If rr.Mapecizdarma <> 0 Then
                        sluzba.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                    Else
                        sluzba.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                    End If
                    sluzba.PoskytSluzbyBezUhradySpecified = True

                    Dim terenni = New okpmodel.PecovatelskaSluzbaTerenni()

                    If rr.Hodinterennich > 0 Then
                        terenni.CelkovyPocetHodin = CType(rr.Hodinterennich, Decimal)
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Navstevterennich > 0 Then
                        terenni.PocetSetkani = CType(rr.Navstevterennich, UInt32)
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If

                    ' PoskytStravyPomocZajistStravy uses the same A/N rule and is always
                    ' specified. Mastravu 2 gives A, and 0 gives N.
                    If rr.Mastravu <> 0 Then
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                    Else
                        terenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                    End If
                    terenni.PoskytStravyPomocZajistStravySpecified = True

                    ' Pranizehleni goes out as a Decimal and Velkynakup as a UInt32 count. Each is
                    ' written only when it is above zero.
                    If rr.Pranizehleni > 0 Then
                        terenni.PraniZehleniDrobneOpravy = CType(rr.Pranizehleni, Decimal)
                        terenni.PraniZehleniDrobneOpravySpecified = True
                    Else
                        terenni.PraniZehleniDrobneOpravySpecified = False
                    End If

                    If rr.Velkynakup > 0 Then
                        terenni.VelkeNakupy = CType(rr.Velkynakup, UInt32)
                        terenni.VelkeNakupySpecified = True
                    Else
                        terenni.VelkeNakupySpecified = False
                    End If


                    terenni.kodFormy = 3
                    ' The terenni block is attached on every row, even when all its optional
                    ' values are unspecified.
                    sluzba.Terenni = terenni

                    ' Or evaluates both sides, and the block exists when either value is above
                    ' zero. Hodinambulantnich 0 with Navstevambulantnich 3 gives a block with
                    ' PocetSetkani 3 and CelkovyPocetHodin unspecified.
                    If rr.Hodinambulantnich > 0 Or rr.Navstevambulantnich > 0 Then
                        Dim ambulantni = New okpmodel.PecovatelskaSluzbaAmbulantni()

                        If rr.Hodinambulantnich > 0 Then
                            ambulantni.CelkovyPocetHodin = CType(rr.Hodinambulantnich, Decimal)
                            ambulantni.CelkovyPocetHodinSpecified = True
                        Else
                            ambulantni.CelkovyPocetHodinSpecified = False
                        End If

                        If rr.Navstevambulantnich > 0 Then
                            ambulantni.PocetSetkani = CType(rr.Navstevambulantnich, UInt32)
                            ambulantni.PocetSetkaniSpecified = True
                        Else
                            ambulantni.PocetSetkaniSpecified = False
                        End If

                        ambulantni.kodFormy = 2

                        sluzba.Ambulantni = ambulantni
                    End If

                    kartaUzivatele.Item = sluzba
                Next
            ' Case 15 is the only branch that checks Narozendne and OSCIS before converting them.
            ' It throws StatistikaMPSVException with Prajm in the message, which ends the whole
            ' export.
            Case 15  'Chráněné bydlení
                Dim rChraneneBydleni = db.SpMPSV2019CHB()
                Dim r As List(Of SpMPSV2019CHBResult) = rChraneneBydleni.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    ' The Narozendne check runs before Year is taken, so a missing value stops the
                    ' export with a message naming the client by Prajm.
                    If rr.Narozendne Is Nothing Then Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené datum narození.", rr.Prajm))
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    ' The OSCIS check comes before OSCIS is used as IdentifikatorUzivatele. One
                    ' client without it stops all cards, not just this one.
                    If rr.OSCIS Is Nothing Then Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené osobní číslo.", rr.Prajm))
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.ChraneneBydleni()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim pobytova = New okpmodel.ChraneneBydleniPobytova()

                    ' In this branch Hodinpobytovych is converted to UInt32, a whole-number type,
                    ' whereas Case 8 uses Decimal for CelkovyPocetHodin.
                    If rr.Hodinpobytovych > 0 Then
                        pobytova.CelkovyPocetHodin = CType(rr.Hodinpobytovych, UInt32)
                        pobytova.CelkovyPocetHodinSpecified = True
                    Else
                        pobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If rr.Navstevpobytovych > 0 Then
                        pobytova.PocetSetkani = CType(rr.Navstevpobytovych, UInt32)
                        pobytova.PocetSetkaniSpecified = True
                    Else
                        pobytova.PocetSetkaniSpecified = False
                    End If

                    ' These columns are tested for Nothing and then for True. Only True sets A;
                    ' False and Nothing both leave the flag unspecified.
                    If rr.Pomocdomapobytovych IsNot Nothing Then
                        If rr.Pomocdomapobytovych = True Then
                            pobytova.PomocSChodemDoma = okpmodel.AnoNeTyp.A
                            pobytova.PomocSChodemDomaSpecified = True
                        Else
                            pobytova.PomocSChodemDomaSpecified = False
                        End If
                    Else
                        pobytova.PomocSChodemDomaSpecified = False
                    End If

                    If rr.Kontaktpobytovych IsNot Nothing Then
                        If rr.Kontaktpobytovych = True Then
                            pobytova.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            pobytova.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            pobytova.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                    Else
                        pobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If rr.Vychovnepobytovych IsNot Nothing Then
                        If rr.Vychovnepobytovych = True Then
                            pobytova.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                            pobytova.VychVzdelAktCinnostiSpecified = True
                        Else
                            pobytova.VychVzdelAktCinnostiSpecified = False
                        End If
                    Else
                        pobytova.VychVzdelAktCinnostiSpecified = False
                    End If

                    If rr.Pravazajmypobytovych IsNot Nothing Then
                        If rr.Pravazajmypobytovych = True Then
                            pobytova.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            pobytova.PomocUplPravZajmuAJANSpecified = True
                        Else
                            pobytova.PomocUplPravZajmuAJANSpecified = False
                        End If
                    Else
                        pobytova.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If rr.Terapeutickepobytovych IsNot Nothing Then
                        If rr.Terapeutickepobytovych = True Then
                            pobytova.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            pobytova.SocialneTerapeutCinnostANSpecified = True
                        Else
                            pobytova.SocialneTerapeutCinnostANSpecified = False
                        End If
                    Else
                        pobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' ZajisteniStravy and PomocPripravaStravy come from two separate columns,
                    ' Mastravu and Pomocstravapobytovych, so either can be set alone.
                    If rr.Mastravu IsNot Nothing Then
                        If rr.Mastravu = True Then
                            pobytova.ZajisteniStravy = okpmodel.AnoNeTyp.A
                            pobytova.ZajisteniStravySpecified = True
                        Else
                            pobytova.ZajisteniStravySpecified = False
                        End If
                    Else
                        pobytova.ZajisteniStravySpecified = False
                    End If

                    If rr.Pomocstravapobytovych IsNot Nothing Then
                        If rr.Pomocstravapobytovych = True Then
                            pobytova.PomocPripravaStravy = okpmodel.AnoNeTyp.A
                            pobytova.PomocPripravaStravySpecified = True
                        Else
                            pobytova.PomocPripravaStravySpecified = False
                        End If
                    Else
                        pobytova.PomocPripravaStravySpecified = False
                    End If

                    ' Obdobi for this client and the report year is fetched and attached to
                    ' pobytova on every row.
                    pobytova.Obdobi = CreateObdobiKlient(db, rr.ID, h.RokVykazu)

                    pobytova.kodFormy = 1

                    ' The pobytova block is attached on every row, even if all its flags are
                    ' unset.
                    sluzba.Pobytova = pobytova

                    kartaUzivatele.Item = sluzba

                Next
            ' Case 5 builds a terenni block whose Obdobi is always filled from CreateObdobiKlient.
            Case 5  'Tísňová péče
                Dim rChraneneBydleni = db.SpMPSV2019TP()
                Dim r As List(Of SpMPSV2019TPResult) = rChraneneBydleni.ToList()
                For Each rr In r
                    Dim kartaUzivatele = New okpmodel.KartyUzivateluSluzbyKartaUzivatele()
                    kartyUzivateli.Add(kartaUzivatele)
                    Dim uzivatel = New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel()
                    If rr.MUZ = True Then
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.M
                    Else
                        uzivatel.Pohlavi = okpmodel.PohlaviTyp.F
                    End If
                    uzivatel.PohlaviSpecified = True
                    uzivatel.IdentifikatorUzivatele = CType(rr.OSCIS, String)
                    uzivatel.RokNarozeni = Year(CType(rr.Narozendne, DateTime))
                    uzivatel.RokNarozeniSpecified = True
                    uzivatel.KodCiloveSkupiny = CType(rr.OKPCILOVA, UInt16)
                    uzivatel.KodCiloveSkupinySpecified = True
                    kartaUzivatele.Uzivatel = uzivatel

                    Dim sluzba = New okpmodel.TisnovaPece()
                    sluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UInt16)
                    Dim terenni = New okpmodel.TisnovaPeceTerenni()

                    terenni.Obdobi = CreateObdobiKlient(db, rr.ID, h.RokVykazu)

                    ' Hlaselekomunikace and Zachranka must equal True to set A. Every other
                    ' outcome leaves the flag unspecified.
                    If rr.Hlaselekomunikace = True Then
                        terenni.PoskytNeprDistHlasElKom = okpmodel.AnoNeTyp.A
                        terenni.PoskytNeprDistHlasElKomSpecified = True
                    Else
                        terenni.PoskytNeprDistHlasElKomSpecified = False
                    End If

                    If rr.Zachranka = True Then
                        terenni.ZprostredZdravZachSlPolAJ = okpmodel.AnoNeTyp.A
                        terenni.ZprostredZdravZachSlPolAJSpecified = True
                    Else
                        terenni.ZprostredZdravZachSlPolAJSpecified = False
                    End If

                    ' Kontaktsp, Pravazajmy and Terapeuticke are tested for presence only, so any
                    ' non-null value sets A.
                    If rr.Kontaktsp IsNot Nothing Then
                        terenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                        terenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        terenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If

                    If rr.Pravazajmy IsNot Nothing Then
                        terenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                        terenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        terenni.PomocUplPravZajmuAJANSpecified = False
                    End If

                    If rr.Terapeuticke IsNot Nothing Then
                        terenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                        terenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        terenni.SocialneTerapeutCinnostANSpecified = False
                    End If




                    terenni.kodFormy = 3
                    sluzba.Terenni = terenni

                    ' The terenni block is always attached here, so every card in this branch
                    ' carries one with kodFormy 3.
                    kartaUzivatele.Item = sluzba
                Next
            ' Any other code reads no rows. An information message names the configured service,
            ' no cards are added, and the function still writes a file with an empty card array.
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 100 200, dohodneme další postup.", myConfig.OKPSLUZBY.NAZEV))
        End Select
        ' The list becomes the array assigned to karty, in the order the procedure returned its
        ' rows.
        karty.KartaUzivatele = kartyUzivateli.ToArray
        Dim fakultativniCinnosti = New okpmodel.FakultativniCinnosti
        ' Both activity procedures run for every service code, Case Else included.
        Dim rFakVazane = db.SpMPSV2019FakVazane()
        Dim rFakVolne = db.SpMPSV2019FakVolne()
        Dim fakultativniCinnostiNodes As New List(Of UInt16)
        For Each r In rFakVazane
            ' Each ID from the first result is narrowed to UInt16 and becomes one entry of
            ' KodFakultativniCinnosti.
            fakultativniCinnostiNodes.Add(CType(r.ID, UInt16))
        Next
        Dim jinaFakCinnostString As String = ""
        For Each r In rFakVolne
            ' Each Nazev is appended followed by "|". The names "A" and "B" give "A|B|", and the
            ' trailing separator stays.
            jinaFakCinnostString += String.Format("{0}|", r.Nazev)
        Next
        ' Each part is set only when it has content. The container is attached only if at least
        ' one part has content, so with no rows in either result, karty gets no
        ' FakultativniCinnosti at all.
        If fakultativniCinnostiNodes.Count > 0 Then fakultativniCinnosti.KodFakultativniCinnosti = fakultativniCinnostiNodes.ToArray()
        If jinaFakCinnostString <> "" Then fakultativniCinnosti.JinaFakultCinnost = jinaFakCinnostString
        If fakultativniCinnostiNodes.Count > 0 Or jinaFakCinnostString <> "" Then karty.FakultativniCinnosti = fakultativniCinnosti

        ' The export holds exactly one item: the karty object with all cards and activities.
        vykazyExport.Items = New Object() {karty}

        ' The target folder is the current user's Personal folder, as reported by
        ' Environment.GetFolderPath.
        Dim path = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' The name joins OKPSLUZBY.NAZEV, IDENTIFIKATORSLUZBY and the report year. NAZEV "X" with
        ' identifier 123 gives "okposkytovatel-X-123-2019.xml". The name is inserted as it stands.
        Dim file = New FileInfo(path + String.Format("\okposkytovatel-{0}-{1}-{2}.xml", myConfig.OKPSLUZBY.NAZEV, myConfig.IDENTIFIKATORSLUZBY, h.RokVykazu))
        ' The same FileInfo that is passed to ObjectToXML is returned, so the caller gets the path
        ' that was written to.
        ObjectToXML(vykazyExport, file)
        Return file
    End Function

End Module
