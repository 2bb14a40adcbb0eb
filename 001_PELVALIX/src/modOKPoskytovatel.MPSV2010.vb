' Builds one XML report of social-service users for the 2010 reporting year and writes it to
' OkPoskytovatel.xml in the user's personal documents folder, returning that file. The configured
' service code picks which query of the data context is read. Each returned row becomes one user
' card: a user part (gender, birth year, target group) plus a service part whose terrain and
' ambulant sections are filled from the row's counts and markers. Cards are collected in a list,
' then optional activities from two more queries are added, and the whole tree is handed to
' ObjectToXML. Throughout, every optional value is paired with a Specified flag, and that flag
' marks the value as present.
Imports System.IO
Imports System.Xml

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Reads everything it needs from the configuration and the data context. It returns the
    ''' FileInfo of the written file, so the caller learns the path without building it again.
    ''' </summary>
    Public Function Fill(ByVal myConfig As ZENTETRO) As IO.FileInfo

        Dim tvi As New okpmodel.VykazyImport
        ' This single context serves every query in the method: the per-service card query, the
        ' service-bound activities and the free-text activities.
        Dim db As New DDataContext(GetContext(False))

        Dim myHeader As New okpmodel.Hlavicka
        ' The creation stamp is the local clock at the moment the export starts, not the time of
        ' any data row.
        myHeader.DatumACasVytvoreni = Now
        ' Major and minor are joined with no separator. Version 3.12 gives "PelvaLix(312) ZenteTro
        ' Export", and version 31.2 gives the same text.
        myHeader.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The reporting year is fixed at 2010 and the import version at 1 no matter what the rows
        ' contain. The queries used below carry the same 2010 naming.
        myHeader.RokVykazu = 2010
        myHeader.VerzeImportu = 1

        ' The header is attached first. The card section is attached at the end, through Items.
        tvi.Hlavicka = myHeader


        ' This object becomes the only element of the document's Items. Cards and optional
        ' activities are hung on it after the Select Case.
        Dim kus As New okpmodel.KartyUzivateluSluzby
        If IsIDE() Then
            kus.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            kus.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If


        ' Every branch of the Select Case adds its cards here. If no branch matches, the list
        ' stays empty and is still written out as an empty card array.
        Dim kusList As New System.Collections.Generic.List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)

        ' The same configured code is also stored as kodDruhuSluzby in each branch, so the code
        ' written into the file always equals the case number. For example, a respite-care export
        ' carries 8.
        Select Case myConfig.OKPSLUZBA
            Case 8 'ODL
                With db.SpMPSV2010ODL
                    ' ToList runs the query once and keeps all rows in memory before any card is
                    ' built.
                    For Each r In .ToList

                        Dim ku As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                        ' The card is added before it is filled. This works because the list holds
                        ' the same object, so the later assignments to ku and ku.Item show up in
                        ' the exported card.
                        kusList.Add(ku)

                        Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                        ' Gender has two outcomes: a true MUZ gives M, and anything else gives F.
                        ' PohlaviSpecified is then set unconditionally, so every card carries a
                        ' gender.
                        If r.MUZ Then
                            kuu.Pohlavi = okpmodel.PohlaviTyp.M
                        Else
                            kuu.Pohlavi = okpmodel.PohlaviTyp.F
                        End If
                        kuu.PohlaviSpecified = True

                        kuu.IdentifikatorUzivatele = r.OSCIS
                        ' Only the year of the birth date is exported. For example, 3 May 1942
                        ' becomes 1942.
                        kuu.RokNarozeni = Year(r.Narozendne) : kuu.RokNarozeniSpecified = True
                        kuu.KodCiloveSkupiny = r.OKPCILOVA : kuu.KodCiloveSkupinySpecified = True
                        ku.Uzivatel = kuu

                        ' The terrain part (slT) and the ambulant part (SlA) are built side by
                        ' side from the same row. Only SlA is always attached.
                        Dim sl As New okpmodel.OdlehcovaciSluzby
                        sl.kodDruhuSluzby = myConfig.OKPSLUZBA 'ODL

                        Dim slT As New okpmodel.OdlehcovaciSluzbyTerenni

                        Dim SlA As New okpmodel.OdlehcovaciSluzbyAmbulantni
                        ' Days are nullable here. Any stored value, zero included, is written, and
                        ' only a null leaves the day count out.
                        If r.Pocetdnu.HasValue Then
                            SlA.CelkovyPocetDni = r.Pocetdnu : SlA.CelkovyPocetDniSpecified = True
                        Else
                            SlA.CelkovyPocetDniSpecified = False
                        End If

                        ' The hour and visit counts are written only when greater than zero. A
                        ' zero count means the field is absent, not written as 0. For example, 0
                        ' terrain hours and 12 ambulant hours give only the ambulant hours.
                        If r.Hodinterennich > 0 Then
                            slT.CelkovyPocetHodin = r.Hodinterennich : slT.CelkovyPocetHodinSpecified = True
                        Else
                            slT.CelkovyPocetHodinSpecified = False
                        End If
                        If r.Hodinambulantnich > 0 Then
                            SlA.CelkovyPocetHodin = r.Hodinambulantnich : SlA.CelkovyPocetHodinSpecified = True
                        Else
                            SlA.CelkovyPocetHodinSpecified = False
                        End If
                        If r.Navstevterennich > 0 Then
                            slT.PocetSetkani = r.Navstevterennich : slT.PocetSetkaniSpecified = True
                        Else
                            slT.PocetSetkaniSpecified = False
                        End If
                        If r.Navstevambulantnich > 0 Then
                            SlA.PocetSetkani = r.Navstevambulantnich : SlA.PocetSetkaniSpecified = True
                        Else
                            SlA.PocetSetkaniSpecified = False
                        End If

                        ' Only the presence of a meal value matters here. Any stored value yields
                        ' A, and a null leaves the field out, so N is never produced in this
                        ' branch.
                        If r.Mastravu.HasValue Then
                            SlA.PoskytStravy = okpmodel.AnoNeTyp.A : SlA.PoskytStravySpecified = True
                        Else
                            SlA.PoskytStravySpecified = False
                        End If

                        ' Each help category below follows one rule per form: a positive count
                        ' gives A with its flag set, and zero or less leaves the field unwritten.
                        ' The count itself is not exported.
                        If r.Beznapeceterennich > 0 Then
                            slT.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A : slT.PomocUkonPeceVlOsobaSpecified = True
                        Else
                            slT.PomocUkonPeceVlOsobaSpecified = False
                        End If
                        If r.Beznapeceambulantnich > 0 Then
                            SlA.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A : SlA.PomocUkonPeceVlOsobaSpecified = True
                        Else
                            SlA.PomocUkonPeceVlOsobaSpecified = False
                        End If

                        If r.Hygienaterennich > 0 Then
                            slT.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A : slT.PomocOsHygienPoskPodminekSpecified = True
                        Else
                            slT.PomocOsHygienPoskPodminekSpecified = False
                        End If
                        If r.Hygienaambulantnich > 0 Then
                            SlA.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A : SlA.PomocOsHygienPoskPodminekSpecified = True
                        Else
                            SlA.PomocOsHygienPoskPodminekSpecified = False
                        End If

                        If r.Kontaktspterennich > 0 Then
                            slT.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A : slT.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            slT.ZprostredKontaktSpolProstrANSpecified = False
                        End If
                        If r.Kontaktspambulantnich > 0 Then
                            SlA.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A : SlA.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            SlA.ZprostredKontaktSpolProstrANSpecified = False
                        End If

                        If r.Vychovneterennich > 0 Then
                            slT.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A : slT.VychVzdelAktCinnostiSpecified = True
                        Else
                            slT.VychVzdelAktCinnostiSpecified = False
                        End If
                        If r.Vychovneambulantnich > 0 Then
                            SlA.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A : SlA.VychVzdelAktCinnostiSpecified = True
                        Else
                            SlA.VychVzdelAktCinnostiSpecified = False
                        End If

                        If r.Pravazajmyterennich > 0 Then
                            slT.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A : slT.PomocUplPravZajmuAJANSpecified = True
                        Else
                            slT.PomocUplPravZajmuAJANSpecified = False
                        End If

                        If r.Pravazajmyambulantnich > 0 Then
                            SlA.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A : SlA.PomocUplPravZajmuAJANSpecified = True
                        Else
                            SlA.PomocUplPravZajmuAJANSpecified = False
                        End If

                        If r.Terapeuticketerennich > 0 Then
                            slT.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A : slT.SocialneTerapeutCinnostANSpecified = True
                        Else
                            slT.SocialneTerapeutCinnostANSpecified = False
                        End If
                        If r.Terapeutickeambulantnich > 0 Then
                            SlA.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A : SlA.SocialneTerapeutCinnostANSpecified = True
                        Else
                            SlA.SocialneTerapeutCinnostANSpecified = False
                        End If

                        ' Terrain sections carry form code 3 and ambulant sections carry 2, the
                        ' same pairing used in every branch of this method.
                        slT.kodFormy = 3
                        SlA.kodFormy = 2

                        ' Because slT is new for each row, only the flags set above can be true.
                        ' The terrain section is attached only when at least one of them is set,
                        ' so a row with no terrain hours, visits or help gets no Terenni element.
                        If (slT.CelkovyPocetHodinSpecified Or slT.PocetSetkaniSpecified Or slT.PomocOsHygienPoskPodminekSpecified Or slT.PomocPriZajistStravySpecified Or slT.PomocUkonPeceVlOsobaSpecified Or slT.PomocUplPravZajmuAJANSpecified Or slT.PoskytStravySpecified Or slT.PoskytStravySpecified Or slT.SocialneTerapeutCinnostANSpecified Or slT.SocialneTerapeutCinnostANSpecified Or slT.VychVzdelAktCinnostiSpecified Or slT.ZprostredKontaktSpolProstrANSpecified) Then
                            sl.Terenni = slT
                        End If
                        ' The ambulant section is attached unconditionally, even when none of its
                        ' flags were set. In that case it holds only its form code.
                        sl.Ambulantni = SlA
                        ' Item receives a different service type in each branch: respite care
                        ' here, day stationary, day-service centre, personal assistance or care
                        ' service below.
                        ku.Item = sl
                    Next
                End With

            ' Day stationary: only an ambulant section is built. Every value in this branch is
            ' decided by HasValue rather than by a positive count.
            Case 10 'DS
                With db.SpMPSV2010DS
                    For Each r In .ToList

                        Dim ku As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                        kusList.Add(ku)

                        Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                        If r.MUZ Then
                            kuu.Pohlavi = okpmodel.PohlaviTyp.M
                        Else
                            kuu.Pohlavi = okpmodel.PohlaviTyp.F
                        End If
                        kuu.PohlaviSpecified = True

                        kuu.IdentifikatorUzivatele = r.OSCIS
                        kuu.RokNarozeni = Year(r.Narozendne) : kuu.RokNarozeniSpecified = True
                        kuu.KodCiloveSkupiny = r.OKPCILOVA : kuu.KodCiloveSkupinySpecified = True
                        ku.Uzivatel = kuu

                        Dim sl As New okpmodel.DenniStacionar
                        sl.kodDruhuSluzby = myConfig.OKPSLUZBA

                        Dim slA As New okpmodel.DenniStacionarAmbulantni

                        If r.Pocetdnu.HasValue Then
                            slA.CelkovyPocetDni = r.Pocetdnu : slA.CelkovyPocetDniSpecified = True
                        Else
                            slA.CelkovyPocetDniSpecified = False
                        End If

                        ' Unlike the respite branch, a stored zero is written here as 0 hours,
                        ' because only null is treated as missing.
                        If r.Hodinambulantnich.HasValue Then
                            slA.CelkovyPocetHodin = r.Hodinambulantnich : slA.CelkovyPocetHodinSpecified = True
                        Else
                            slA.CelkovyPocetHodinSpecified = False
                        End If

                        ' The help markers yield A whenever a value is stored, whatever that value
                        ' is. A null omits the field, and N is never written.
                        If r.Beznapece.HasValue Then
                            slA.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                            slA.PomocUkonPeceVlOsobaSpecified = True
                        Else
                            slA.PomocUkonPeceVlOsobaSpecified = False
                        End If

                        If r.Hygiena.HasValue Then
                            slA.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                            slA.PomocOsHygienPoskPodminekSpecified = True
                        Else
                            slA.PomocOsHygienPoskPodminekSpecified = False
                        End If

                        If r.KontaktSP.HasValue Then
                            slA.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            slA.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            slA.ZprostredKontaktSpolProstrANSpecified = False
                        End If

                        If r.Vychovne.HasValue Then
                            slA.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                            slA.VychVzdelAktCinnostiSpecified = True
                        Else
                            slA.VychVzdelAktCinnostiSpecified = False
                        End If

                        If r.Pravazajmy.HasValue Then
                            slA.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            slA.PomocUplPravZajmuAJANSpecified = True
                        Else
                            slA.PomocUplPravZajmuAJANSpecified = False
                        End If

                        If r.Terapeuticke.HasValue Then
                            slA.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            slA.SocialneTerapeutCinnostANSpecified = True
                        Else
                            slA.SocialneTerapeutCinnostANSpecified = False
                        End If

                        If r.Mastravu.HasValue Then
                            slA.PoskytStravy = okpmodel.AnoNeTyp.A
                            slA.PoskytStravySpecified = True
                        Else
                            slA.PoskytStravySpecified = False
                        End If


                        ' The ambulant section is attached for every row, even when all of its
                        ' optional fields stayed unspecified.
                        slA.kodFormy = 2
                        sl.Ambulantni = slA
                        ku.Item = sl
                    Next
                End With

            ' Day-service centre: the same shape as the day stationary branch. It reads the same
            ' nullable markers, except that there is no personal-care field.
            Case 9 'CDS
                With db.SpMPSV2010CDS
                    For Each r In .ToList

                        Dim ku As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                        kusList.Add(ku)

                        Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                        If r.MUZ Then
                            kuu.Pohlavi = okpmodel.PohlaviTyp.M
                        Else
                            kuu.Pohlavi = okpmodel.PohlaviTyp.F
                        End If
                        kuu.PohlaviSpecified = True

                        kuu.IdentifikatorUzivatele = r.OSCIS
                        kuu.RokNarozeni = Year(r.Narozendne) : kuu.RokNarozeniSpecified = True
                        kuu.KodCiloveSkupiny = r.OKPCILOVA : kuu.KodCiloveSkupinySpecified = True
                        ku.Uzivatel = kuu

                        Dim sl As New okpmodel.CentraDennichSluzeb
                        sl.kodDruhuSluzby = myConfig.OKPSLUZBA

                        Dim slA As New okpmodel.CentraDennichSluzebAmbulantni

                        If r.Pocetdnu.HasValue Then
                            slA.CelkovyPocetDni = r.Pocetdnu : slA.CelkovyPocetDniSpecified = True
                        Else
                            slA.CelkovyPocetDniSpecified = False
                        End If

                        ' As in the day stationary branch, any stored hour value, zero included,
                        ' is written. Only null omits the hours.
                        If r.Hodinambulantnich.HasValue Then
                            slA.CelkovyPocetHodin = r.Hodinambulantnich : slA.CelkovyPocetHodinSpecified = True
                        Else
                            slA.CelkovyPocetHodinSpecified = False
                        End If

                        If r.Hygiena.HasValue Then
                            slA.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                            slA.PomocOsHygienPoskPodminekSpecified = True
                        Else
                            slA.PomocOsHygienPoskPodminekSpecified = False
                        End If

                        If r.KontaktSP.HasValue Then
                            slA.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                            slA.ZprostredKontaktSpolProstrANSpecified = True
                        Else
                            slA.ZprostredKontaktSpolProstrANSpecified = False
                        End If

                        If r.Vychovne.HasValue Then
                            slA.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                            slA.VychVzdelAktCinnostiSpecified = True
                        Else
                            slA.VychVzdelAktCinnostiSpecified = False
                        End If

                        If r.Pravazajmy.HasValue Then
                            slA.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                            slA.PomocUplPravZajmuAJANSpecified = True
                        Else
                            slA.PomocUplPravZajmuAJANSpecified = False
                        End If

                        If r.Terapeuticke.HasValue Then
                            slA.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                            slA.SocialneTerapeutCinnostANSpecified = True
                        Else
                            slA.SocialneTerapeutCinnostANSpecified = False
                        End If

                        If r.Mastravu.HasValue Then
                            slA.PoskytStravy = okpmodel.AnoNeTyp.A
                            slA.PoskytStravySpecified = True
                        Else
                            slA.PoskytStravySpecified = False
                        End If

                        ' The form code 2 and the attachment happen for every row, so each card in
                        ' this branch has an ambulant section.
                        slA.kodFormy = 2
                        sl.Ambulantni = slA
                        ku.Item = sl
                    Next
                End With

            ' Personal assistance: only a terrain section is built, and it holds nothing but hours
            ' and visits.
            Case 3 'OA
                With db.SpMPSV2010OA
                    For Each r In .ToList
                        Dim ku As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                        kusList.Add(ku)

                        Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                        If r.MUZ Then
                            kuu.Pohlavi = okpmodel.PohlaviTyp.M
                        Else
                            kuu.Pohlavi = okpmodel.PohlaviTyp.F
                        End If
                        kuu.PohlaviSpecified = True

                        kuu.IdentifikatorUzivatele = r.OSCIS
                        kuu.RokNarozeni = Year(r.Narozendne) : kuu.RokNarozeniSpecified = True
                        kuu.KodCiloveSkupiny = r.OKPCILOVA : kuu.KodCiloveSkupinySpecified = True
                        ku.Uzivatel = kuu

                        Dim sl As New okpmodel.OsobniAsistence
                        sl.kodDruhuSluzby = myConfig.OKPSLUZBA

                        Dim slT As New okpmodel.OsobniAsistenceTerenni

                        ' A positive count is written, while zero or less leaves the field out. A
                        ' row with both counts at zero still gets a terrain section carrying only
                        ' form code 3.
                        If r.Hodinterennich > 0 Then
                            slT.CelkovyPocetHodin = r.Hodinterennich : slT.CelkovyPocetHodinSpecified = True
                        Else
                            slT.CelkovyPocetHodinSpecified = False
                        End If
                        If r.Navstevterennich > 0 Then
                            slT.PocetSetkani = r.Navstevterennich : slT.PocetSetkaniSpecified = True
                        Else
                            slT.PocetSetkaniSpecified = False
                        End If

                        slT.kodFormy = 3

                        sl.Terenni = slT
                        ku.Item = sl
                    Next
                End With
            ' Care service: it reads the query with no service suffix. It is the only branch that
            ' sets a service-level free-of-charge marker and can add an ambulant section
            ' conditionally.
            Case 4 'PS
                With db.SpMPSV2010
                    For Each r In .ToList

                        Dim ku As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                        kusList.Add(ku)

                        Dim kuu As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                        If r.MUZ Then
                            kuu.Pohlavi = okpmodel.PohlaviTyp.M
                        Else
                            kuu.Pohlavi = okpmodel.PohlaviTyp.F
                        End If
                        kuu.PohlaviSpecified = True

                        kuu.IdentifikatorUzivatele = r.OSCIS
                        kuu.RokNarozeni = Year(r.Narozendne) : kuu.RokNarozeniSpecified = True
                        kuu.KodCiloveSkupiny = r.OKPCILOVA : kuu.KodCiloveSkupinySpecified = True
                        ku.Uzivatel = kuu

                        Dim sl As New okpmodel.PecovatelskaSluzba
                        sl.kodDruhuSluzby = myConfig.OKPSLUZBA
                        ' Both outcomes are written: a true marker gives A and a false one gives
                        ' N. The Specified flag is set regardless, so this field is always
                        ' present.
                        If r.Mapecizdarma Then
                            sl.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                        Else
                            sl.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                        End If
                        sl.PoskytSluzbyBezUhradySpecified = True
                        ' The terrain section is attached for every row in this branch, whatever
                        ' its counts.
                        Dim slT As New okpmodel.PecovatelskaSluzbaTerenni

                        If r.Hodinterennich > 0 Then
                            slT.CelkovyPocetHodin = r.Hodinterennich : slT.CelkovyPocetHodinSpecified = True
                        Else
                            slT.CelkovyPocetHodinSpecified = False
                        End If
                        If r.Navstevterennich > 0 Then
                            slT.PocetSetkani = r.Navstevterennich : slT.PocetSetkaniSpecified = True
                        Else
                            slT.PocetSetkaniSpecified = False
                        End If


                        ' Here Mastravu is read as a yes/no value rather than checked for
                        ' presence. It therefore produces A or N and is always written.
                        If r.Mastravu Then
                            slT.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                        Else
                            slT.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                        End If
                        slT.PoskytStravyPomocZajistStravySpecified = True


                        ' Laundry and large shopping are exported as the counts themselves, not as
                        ' A markers, and only when positive.
                        If r.Pranizehleni > 0 Then
                            slT.PraniZehleniDrobneOpravy = r.Pranizehleni : slT.PraniZehleniDrobneOpravySpecified = True
                        Else
                            slT.PraniZehleniDrobneOpravySpecified = False
                        End If
                        If r.Velkynakup > 0 Then
                            slT.VelkeNakupy = r.Velkynakup : slT.VelkeNakupySpecified = True
                        Else
                            slT.VelkeNakupySpecified = False
                        End If

                        slT.kodFormy = 3
                        sl.Terenni = slT

                        ' The ambulant section exists only when there are ambulant hours or
                        ' visits. For example, 0 hours and 2 visits give an ambulant section
                        ' carrying only PocetSetkani = 2.
                        If ((r.Hodinambulantnich > 0) _
                                        Or (r.Navstevambulantnich > 0)
                                        ) Then
                            Dim slA As New okpmodel.PecovatelskaSluzbaAmbulantni
                            ' Inside this block at least one of the two counts is positive, so the
                            ' section always carries at least one specified value.
                            If r.Hodinambulantnich > 0 Then
                                slA.CelkovyPocetHodin = r.Hodinambulantnich : slA.CelkovyPocetHodinSpecified = True
                            Else
                                slA.CelkovyPocetHodinSpecified = False
                            End If
                            If r.Navstevambulantnich > 0 Then
                                slA.PocetSetkani = r.Navstevambulantnich : slA.PocetSetkaniSpecified = True
                            Else
                                slA.PocetSetkaniSpecified = False
                            End If

                            slA.kodFormy = 2

                            sl.Ambulantni = slA
                        End If


                        ' Assigned after both sections are settled, so the card holds the complete
                        ' care-service object.
                        ku.Item = sl
                    Next
                End With

            ' Any other service code shows a message built from the configured service name and
            ' adds no cards. Execution continues, so a file with an empty card array is still
            ' written.
            Case Else
                InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 123 456 789, dohodneme další postup.", myConfig.OKPSLUZBY.NAZEV), 16, "Pečovatelská služba James edition")
        End Select

        ' The list becomes the card array here, after the Select Case, so cards from whichever
        ' branch ran are all included.
        kus.KartaUzivatele = kusList.ToArray
        Dim fc As New okpmodel.FakultativniCinnosti

        ' Service-bound optional activities are read by numeric ID, and free ones by their name
        ' text.
        Dim myVazane = db.SpMPSV2010FakVazane
        Dim myVolne = db.SpMPSV2010FakVolne

        ' The IDs are collected as UShort because that is the element type of
        ' KodFakultativniCinnosti.
        Dim kod As New List(Of UShort)
        For Each i In myVazane
            kod.Add(i.ID)
        Next

        ' Each name is followed by a pipe, the last one included. For example, the names "A" and
        ' "B" give "A|B|". With no rows the string stays empty.
        Dim volne As String = ""
        For Each i In myVolne
            volne &= String.Format("{0}|", i.Nazev)
        Next

        ' The code array is assigned only when at least one ID was found, so an empty list never
        ' produces an empty array.
        If kod.Count > 0 Then
            fc.KodFakultativniCinnosti = kod.ToArray
        End If

        If volne <> "" Then
            fc.JinaFakultCinnost = volne
        End If

        ' The activities element is attached only when it has codes or free text. Otherwise
        ' FakultativniCinnosti stays unset on the cards object.
        If kod.Count > 0 Or volne <> "" Then
            kus.FakultativniCinnosti = fc
        End If

        ' The document's Items holds exactly one element: the cards object with its cards and
        ' optional activities.
        tvi.Items = New Object() {kus}
        ' The path is the personal documents folder plus a fixed file name, so every run targets
        ' the same file.
        Dim sFile As New IO.FileInfo(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\OkPoskytovatel.xml")
        ' The whole object tree, header and items, is handed to ObjectToXML, which writes it to
        ' the path above.
        ObjectToXML(tvi, sFile)
        ' The returned FileInfo points at the file just written.
        Return sFile
    End Function


End Module
