' Builds a yearly client report for a social service from database rows and writes it as an XML
' file. Fill2011 first fills the header. It then runs one of five branches, chosen by the
' configured service-kind code. Each branch turns every row of its matching data source into a
' user card, holding demographic data and a block of counts and yes/no flags specific to that kind
' of service. Facultative activity codes and free-text activity names are added next, and the
' whole tree is passed to mod9.ObjectToXML. Optional values are paired with Specified flags, which
' are set True only when the source data supplies something to report.
Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Returns the location of the written XML file. myConfig supplies the service identifier, the
    ''' service-kind code OKPSLUZBA that picks the branch below, and the service name shown for
    ''' unsupported kinds. The rows themselves come from the data context's SpMPSV2011 sources, and
    ''' myConfig is not passed to them.
    ''' </summary>
    Function Fill2011(myConfig As ZENTETRO) As System.IO.FileInfo
        ' Root of the exported tree. It gets the header here and, at the end, a single
        ' KartyUzivateluSluzby object as its only item.
        Dim myZENTETROCollection As New okpmodel.VykazyImport
        ' Every read below, including the facultative activities, goes through this one context.
        Dim dbDataContext = mod9.GetContext(False)

        Dim myHlavicka As New okpmodel.Hlavicka
        ' Creation time comes from Now, so it is local time, not UTC.
        myHlavicka.DatumACasVytvoreni = Now
        ' Major and minor version are joined with no separator. For example, version 4.5 gives
        ' "PelvaLix(45) ZenteTro Export".
        myHlavicka.Popis = $"PelvaLix({My.Application.Info.Version.Major}{My.Application.Info.Version.Minor}) ZenteTro Export"
        ' The report year is fixed at 2011 whatever the current date, in line with the SpMPSV2011
        ' data sources read below.
        myHlavicka.RokVykazu = 2011
        myHlavicka.VerzeImportu = 1
        myZENTETROCollection.Hlavicka = myHlavicka

        ' One KartyUzivateluSluzby object holds every card of this export, plus the optional
        ' facultative activities added after the branches.
        Dim myKartyUzivateluSluzby As New okpmodel.KartyUzivateluSluzby
        If modStart.IsIDE Then
            myKartyUzivateluSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            myKartyUzivateluSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If
        ' Cards are collected in a list while rows are read, because the count isn't known in
        ' advance. The list is copied into the KartaUzivatele array only after the branch has
        ' finished.
        Dim myKUS = New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)

        '.OKPSLUZBA----------------------------------------- OdlehCovaci sluzby
        If myConfig.OKPSLUZBA = 8 Then
            ' Branch for code 8. ToList loads every row into memory before the loop, and each row
            ' becomes exactly one card, so the number of cards equals the number of rows.
            Dim mySpMPSV2011ODLs = dbDataContext.SpMPSV2011ODL.ToList
            For Each mySpMPSV2011ODL In mySpMPSV2011ODLs

                Dim myKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKUS.Add(myKartaUzivatele)

                ' All five branches build the user part the same way: gender, identifier, birth
                ' year and target-group code, each with its Specified flag set True.
                Dim myKUSKU As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                ' A true MUZ gives M, and any other value gives F.
                If mySpMPSV2011ODL.MUZ Then
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myKUSKU.PohlaviSpecified = True
                myKUSKU.IdentifikatorUzivatele = mySpMPSV2011ODL.OSCIS
                ' Only the year of the birth date is exported, so any birth date in 1950 gives
                ' RokNarozeni 1950.
                myKUSKU.RokNarozeni = Year(mySpMPSV2011ODL.Narozendne)
                myKUSKU.RokNarozeniSpecified = True
                myKUSKU.KodCiloveSkupiny = mySpMPSV2011ODL.OKPCILOVA
                myKUSKU.KodCiloveSkupinySpecified = True
                myKartaUzivatele.Uzivatel = myKUSKU   '------------------------------Karta uzivatele

                ' Each row gets both a terrain block and an ambulant block. The ambulant block is
                ' attached unconditionally at the end, but the terrain block only if it carries
                ' data.
                Dim myKUSOdlehcovaciSluzby As New okpmodel.OdlehcovaciSluzby
                ' The service-kind code is copied from the configuration, so in this branch it is
                ' 8.
                myKUSOdlehcovaciSluzby.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim myOdlehcovaciSluzbyTerenni As New okpmodel.OdlehcovaciSluzbyTerenni
                Dim myOdlehcovaciSluzbyAmbulantni As New okpmodel.OdlehcovaciSluzbyAmbulantni
                ' The day count is copied only when the nullable column holds a value. A null
                ' leaves the flag False, so the count is left out.
                If mySpMPSV2011ODL.Pocetdnu.HasValue Then
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetDni = mySpMPSV2011ODL.Pocetdnu
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetDniSpecified = False
                End If

                ' Counts here use a greater-than-zero test rather than HasValue, so a stored 0 is
                ' treated like a missing value. For example, Hodinterennich 0 leaves
                ' CelkovyPocetHodinSpecified False, while 12 sets the hours to 12 and the flag
                ' True.
                If mySpMPSV2011ODL.Hodinterennich > 0 Then   '-------------------------------------------------- 1 
                    myOdlehcovaciSluzbyTerenni.CelkovyPocetHodin = mySpMPSV2011ODL.Hodinterennich
                    myOdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified = False
                End If

                If mySpMPSV2011ODL.Hodinambulantnich > 0 Then   '-------------------------------------------------- 2 
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetHodin = mySpMPSV2011ODL.Hodinambulantnich
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.CelkovyPocetHodinSpecified = False
                End If

                If mySpMPSV2011ODL.Navstevterennich > 0 Then   '-------------------------------------------------- 3 
                    myOdlehcovaciSluzbyTerenni.PocetSetkani = mySpMPSV2011ODL.Navstevterennich
                    myOdlehcovaciSluzbyTerenni.PocetSetkaniSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.PocetSetkaniSpecified = False
                End If

                If mySpMPSV2011ODL.Navstevambulantnich > 0 Then   '-------------------------------------------------- 4 
                    myOdlehcovaciSluzbyAmbulantni.PocetSetkani = mySpMPSV2011ODL.Navstevambulantnich
                    myOdlehcovaciSluzbyAmbulantni.PocetSetkaniSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.PocetSetkaniSpecified = False
                End If

                ' Meals are tested with HasValue, not with a greater-than-zero test. Any non-null
                ' Mastravu, whatever it holds, therefore sets PoskytStravy to A.
                If mySpMPSV2011ODL.Mastravu.HasValue Then   '-------------------------------------------------- 6 Stravy
                    myOdlehcovaciSluzbyAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.PoskytStravySpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.PoskytStravySpecified = False
                End If

                ' From here on, each activity column is a counter turned into a yes/no flag. A
                ' positive count gives A with the flag True, and zero or less leaves the flag
                ' False, so N is never written in this branch. The terrain and ambulant versions
                ' of each activity are checked separately.
                If mySpMPSV2011ODL.Beznapeceterennich > 0 Then   '-------------------------------------------------- 7 
                    myOdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If mySpMPSV2011ODL.Beznapeceambulantnich > 0 Then   '-------------------------------------------------- 10 
                    myOdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If mySpMPSV2011ODL.Hygienaterennich > 0 Then   '-------------------------------------------------- 11 
                    myOdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If mySpMPSV2011ODL.Hygienaambulantnich > 0 Then   '-------------------------------------------------- 14 
                    myOdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If mySpMPSV2011ODL.Kontaktspterennich > 0 Then   '-------------------------------------------------- 15 
                    myOdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If mySpMPSV2011ODL.Kontaktspambulantnich > 0 Then   '-------------------------------------------------- 18 
                    myOdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If mySpMPSV2011ODL.Vychovneterennich > 0 Then   '-------------------------------------------------- 19 
                    myOdlehcovaciSluzbyTerenni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified = False
                End If

                If mySpMPSV2011ODL.Vychovneambulantnich > 0 Then   '-------------------------------------------------- 22 
                    myOdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If

                If mySpMPSV2011ODL.Pravazajmyterennich > 0 Then   '-------------------------------------------------- 23 
                    myOdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified = False
                End If

                If mySpMPSV2011ODL.Pravazajmyambulantnich > 0 Then   '-------------------------------------------------- 26 
                    myOdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If mySpMPSV2011ODL.Terapeuticketerennich > 0 Then   '-------------------------------------------------- 27 
                    myOdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified = False
                End If

                If mySpMPSV2011ODL.Terapeutickeambulantnich > 0 Then   '-------------------------------------------------- 30 
                    myOdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myOdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myOdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If

                ' The terrain block gets form code 3 and the ambulant block gets 2, the same
                ' pairing the other branches use.
                myOdlehcovaciSluzbyTerenni.kodFormy = 3
                myOdlehcovaciSluzbyAmbulantni.kodFormy = 2

                ' The terrain block is attached only when at least one of the listed Specified
                ' flags is True. A row whose terrain hours, visits and activity counters are all 0
                ' gets no Terenni element, while Ambulantni is attached even when none of its
                ' flags is set.
                If myOdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified Or
           myOdlehcovaciSluzbyTerenni.PocetSetkaniSpecified Or
           myOdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified Or
           myOdlehcovaciSluzbyTerenni.PomocPriZajistStravySpecified Or
           myOdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified Or
           myOdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified Or
           myOdlehcovaciSluzbyTerenni.PoskytStravySpecified Or
           myOdlehcovaciSluzbyTerenni.PoskytStravySpecified Or
           myOdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified Or
           myOdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified Or
           myOdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified Or
           myOdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified Then
                    myKUSOdlehcovaciSluzby.Terenni = myOdlehcovaciSluzbyTerenni
                End If
                myKUSOdlehcovaciSluzby.Ambulantni = myOdlehcovaciSluzbyAmbulantni

                ' Item holds the service-specific block, and the type of the object assigned here
                ' is what differs from branch to branch.
                myKartaUzivatele.Item = myKUSOdlehcovaciSluzby
            Next

            '.OKPSLUZBA----------------------------------------- denni stacionare
        ElseIf myConfig.OKPSLUZBA = 10 Then
            ' Branch for code 10. It builds only an ambulant block; this branch has no terrain
            ' part.
            Dim mySpMPSV2011DSs = dbDataContext.SpMPSV2011DS.ToList
            For Each mySpMPSV2011DS In mySpMPSV2011DSs

                Dim myKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKUS.Add(myKartaUzivatele)

                Dim myKUSKU As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If mySpMPSV2011DS.MUZ Then
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myKUSKU.PohlaviSpecified = True
                myKUSKU.IdentifikatorUzivatele = mySpMPSV2011DS.OSCIS
                myKUSKU.RokNarozeni = Year(mySpMPSV2011DS.Narozendne)
                myKUSKU.RokNarozeniSpecified = True
                myKUSKU.KodCiloveSkupiny = mySpMPSV2011DS.OKPCILOVA
                myKUSKU.KodCiloveSkupinySpecified = True
                myKartaUzivatele.Uzivatel = myKUSKU   '------------------------------Karta uzivatele

                Dim myKUSDenniStacionar As New okpmodel.DenniStacionar
                myKUSDenniStacionar.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim myDenniStacionarAmbulantni As New okpmodel.DenniStacionarAmbulantni
                If mySpMPSV2011DS.Pocetdnu.HasValue Then
                    myDenniStacionarAmbulantni.CelkovyPocetDni = mySpMPSV2011DS.Pocetdnu
                    myDenniStacionarAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myDenniStacionarAmbulantni.CelkovyPocetDniSpecified = False
                End If

                ' Unlike the code 8 branch, every value here is tested with HasValue only, so a
                ' stored 0 is still reported. For example, Hodinambulantnich 0 exports hours 0
                ' with the flag True, and a Beznapece of 0 still sets PomocUkonPeceVlOsoba to A.
                If mySpMPSV2011DS.Hodinambulantnich.HasValue Then   '-------------------------------------------------- 2 
                    myDenniStacionarAmbulantni.CelkovyPocetHodin = mySpMPSV2011DS.Hodinambulantnich
                    myDenniStacionarAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myDenniStacionarAmbulantni.CelkovyPocetHodinSpecified = False
                End If

                ' Activity flags are only ever set to A. A null column leaves the flag False, so N
                ' never appears in this branch.
                If mySpMPSV2011DS.Beznapece.HasValue Then   '-------------------------------------------------- 10 
                    myDenniStacionarAmbulantni.PomocUkonPeceVlOsoba = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    myDenniStacionarAmbulantni.PomocUkonPeceVlOsobaSpecified = False
                End If

                If mySpMPSV2011DS.Hygiena.HasValue Then   '-------------12--------------------------------------------------- 14 
                    myDenniStacionarAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myDenniStacionarAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If mySpMPSV2011DS.KontaktSP.HasValue Then   '-------------15--------------------------------------------------- 18 
                    myDenniStacionarAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myDenniStacionarAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If mySpMPSV2011DS.Vychovne.HasValue Then   '----------------------------------------------------------------- 22--
                    myDenniStacionarAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myDenniStacionarAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If

                If mySpMPSV2011DS.Pravazajmy.HasValue Then   '-------------26--------------------------------------------------- 26 
                    myDenniStacionarAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myDenniStacionarAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If mySpMPSV2011DS.Terapeuticke.HasValue Then   '------------------30-------------------------------------------- 30 
                    myDenniStacionarAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myDenniStacionarAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If


                If mySpMPSV2011DS.Mastravu.HasValue Then   '-------------------------------------------------- 6 Stravy
                    myDenniStacionarAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myDenniStacionarAmbulantni.PoskytStravySpecified = True
                Else
                    myDenniStacionarAmbulantni.PoskytStravySpecified = False
                End If


                ' The ambulant block is attached and assigned to the card whether or not any of
                ' its flags is True.
                myDenniStacionarAmbulantni.kodFormy = 2
                myKUSDenniStacionar.Ambulantni = myDenniStacionarAmbulantni

                myKartaUzivatele.Item = myKUSDenniStacionar   '----------------------------------------------------------------------
            Next

            '.OKPSLUZBA--------------------------------------------------------- centra denních služeb
        ElseIf myConfig.OKPSLUZBA = 9 Then
            ' Branch for code 9. It follows the code 10 pattern, with HasValue tests and an
            ' ambulant-only block, but it reads no personal-care column, so PomocUkonPeceVlOsoba
            ' is never set here.
            Dim mySpMPSV2011CDSs = dbDataContext.SpMPSV2011CDS.ToList
            For Each mySpMPSV2011CDS In mySpMPSV2011CDSs

                Dim myKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKUS.Add(myKartaUzivatele)

                Dim myKUSKU As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If mySpMPSV2011CDS.MUZ Then
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myKUSKU.PohlaviSpecified = True
                myKUSKU.IdentifikatorUzivatele = mySpMPSV2011CDS.OSCIS
                myKUSKU.RokNarozeni = Year(mySpMPSV2011CDS.Narozendne)
                myKUSKU.RokNarozeniSpecified = True
                myKUSKU.KodCiloveSkupiny = mySpMPSV2011CDS.OKPCILOVA
                myKUSKU.KodCiloveSkupinySpecified = True
                myKartaUzivatele.Uzivatel = myKUSKU   '------------------------------ Karta uzivatele

                Dim myKUSCentraDennichSluzeb As New okpmodel.CentraDennichSluzeb
                myKUSCentraDennichSluzeb.kodDruhuSluzby = myConfig.OKPSLUZBA
                Dim myCentraDennichSluzebAmbulantni As New okpmodel.CentraDennichSluzebAmbulantni
                If mySpMPSV2011CDS.Pocetdnu.HasValue Then
                    myCentraDennichSluzebAmbulantni.CelkovyPocetDni = mySpMPSV2011CDS.Pocetdnu
                    myCentraDennichSluzebAmbulantni.CelkovyPocetDniSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.CelkovyPocetDniSpecified = False
                End If

                If mySpMPSV2011CDS.Hodinambulantnich.HasValue Then   '-------------------------------------------------- 2 
                    myCentraDennichSluzebAmbulantni.CelkovyPocetHodin = mySpMPSV2011CDS.Hodinambulantnich
                    myCentraDennichSluzebAmbulantni.CelkovyPocetHodinSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.CelkovyPocetHodinSpecified = False
                End If

                If mySpMPSV2011CDS.Hygiena.HasValue Then   '12 ------------------------------------------------------------- 14 
                    myCentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminek = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                If mySpMPSV2011CDS.KontaktSP.HasValue Then   '----16---------------------------------------------------------- 18 
                    myCentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrAN = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                If mySpMPSV2011CDS.Vychovne.HasValue Then   '-----19------------------------------------------------------- 22 
                    myCentraDennichSluzebAmbulantni.VychVzdelAktCinnosti = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.VychVzdelAktCinnostiSpecified = False
                End If

                If mySpMPSV2011CDS.Pravazajmy.HasValue Then   '-22------------------------------------------------------------ 26 
                    myCentraDennichSluzebAmbulantni.PomocUplPravZajmuAJAN = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                If mySpMPSV2011CDS.Terapeuticke.HasValue Then   '--23----------------------------------------------------------- 30 
                    myCentraDennichSluzebAmbulantni.SocialneTerapeutCinnostAN = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.SocialneTerapeutCinnostANSpecified = False
                End If

                If mySpMPSV2011CDS.Mastravu.HasValue Then   '------------------------------------------------------------------6 Stravy
                    myCentraDennichSluzebAmbulantni.PoskytStravy = okpmodel.AnoNeTyp.A
                    myCentraDennichSluzebAmbulantni.PoskytStravySpecified = True
                Else
                    myCentraDennichSluzebAmbulantni.PoskytStravySpecified = False
                End If

                myCentraDennichSluzebAmbulantni.kodFormy = 2

                ' Attached on every row, even when all its source columns are null and only the
                ' form code is present.
                myKUSCentraDennichSluzeb.Ambulantni = myCentraDennichSluzebAmbulantni

                myKartaUzivatele.Item = myKUSCentraDennichSluzeb   '------------------------------------------------------
            Next

            '.OKPSLUZBA-------------------------------------------------- osobni asistence
        ElseIf myConfig.OKPSLUZBA = 3 Then
            ' Branch for code 3. It reports only terrain hours and visits, with no ambulant block
            ' and no yes/no activities.
            Dim mySpMPSV2011OAs = dbDataContext.SpMPSV2011OA.ToList
            For Each mySpMPSV2011OA In mySpMPSV2011OAs

                Dim myKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKUS.Add(myKartaUzivatele)

                Dim myKUSKU As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If mySpMPSV2011OA.MUZ Then
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myKUSKU.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myKUSKU.PohlaviSpecified = True
                myKUSKU.IdentifikatorUzivatele = mySpMPSV2011OA.OSCIS
                myKUSKU.RokNarozeni = Year(mySpMPSV2011OA.Narozendne)
                myKUSKU.RokNarozeniSpecified = True
                myKUSKU.KodCiloveSkupiny = mySpMPSV2011OA.OKPCILOVA
                myKUSKU.KodCiloveSkupinySpecified = True
                myKartaUzivatele.Uzivatel = myKUSKU

                Dim myKUSOsobniAsistence As New okpmodel.OsobniAsistence
                myKUSOsobniAsistence.kodDruhuSluzby = myConfig.OKPSLUZBA

                Dim myOsobniAsistenceTerenni As New okpmodel.OsobniAsistenceTerenni
                ' Both values need to be positive to be reported; a 0 leaves the matching flag
                ' False.
                If mySpMPSV2011OA.Hodinterennich > 0 Then   '-------------------------------------------------- 1 
                    myOsobniAsistenceTerenni.CelkovyPocetHodin = mySpMPSV2011OA.Hodinterennich
                    myOsobniAsistenceTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myOsobniAsistenceTerenni.CelkovyPocetHodinSpecified = False
                End If

                If mySpMPSV2011OA.Navstevterennich > 0 Then   '-------------------------------------------------- 3 
                    myOsobniAsistenceTerenni.PocetSetkani = mySpMPSV2011OA.Navstevterennich
                    myOsobniAsistenceTerenni.PocetSetkaniSpecified = True
                Else
                    myOsobniAsistenceTerenni.PocetSetkaniSpecified = False
                End If

                myOsobniAsistenceTerenni.kodFormy = 3

                ' Terenni is attached on every row, so a row with no hours and no visits still
                ' produces a terrain block holding only its form code.
                myKUSOsobniAsistence.Terenni = myOsobniAsistenceTerenni
                myKartaUzivatele.Item = myKUSOsobniAsistence   '--------------------------------------------------------------------------------
            Next

            '----------------------------------------------------------- pecovatelske sluzby
        ElseIf myConfig.OKPSLUZBA = 4 Then
            ' Branch for code 4. It mixes two styles: the free-of-charge and meal values are
            ' always reported as A or N, while hours, visits, laundry and shopping counts are
            ' reported only when positive.
            Dim mySpMPSV2011s = dbDataContext.SpMPSV2011.ToList
            For Each mySpMPSV2011 In mySpMPSV2011s

                Dim myKartyUzivateluSluzbyKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                myKUS.Add(myKartyUzivateluSluzbyKartaUzivatele)

                Dim myKartaUzivatele As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If mySpMPSV2011.MUZ Then
                    myKartaUzivatele.Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    myKartaUzivatele.Pohlavi = okpmodel.PohlaviTyp.F
                End If
                myKartaUzivatele.PohlaviSpecified = True
                myKartaUzivatele.IdentifikatorUzivatele = mySpMPSV2011.OSCIS
                myKartaUzivatele.RokNarozeni = Year(mySpMPSV2011.Narozendne)
                myKartaUzivatele.RokNarozeniSpecified = True
                myKartaUzivatele.KodCiloveSkupiny = mySpMPSV2011.OKPCILOVA
                myKartaUzivatele.KodCiloveSkupinySpecified = True
                myKartyUzivateluSluzbyKartaUzivatele.Uzivatel = myKartaUzivatele

                Dim myPecovatelskaSluzba As New okpmodel.PecovatelskaSluzba
                myPecovatelskaSluzba.kodDruhuSluzby = myConfig.OKPSLUZBA

                ' Mapecizdarma is used as a Boolean, so this flag is specified on every card: true
                ' gives A and false gives N.
                If mySpMPSV2011.Mapecizdarma Then
                    myPecovatelskaSluzba.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.A
                Else
                    myPecovatelskaSluzba.PoskytSluzbyBezUhrady = okpmodel.AnoNeTyp.N
                End If
                myPecovatelskaSluzba.PoskytSluzbyBezUhradySpecified = True

                Dim myPecovatelskaSluzbaTerenni As New okpmodel.PecovatelskaSluzbaTerenni
                If mySpMPSV2011.Hodinterennich > 0 Then   '-------------------------------------------------- 1 
                    myPecovatelskaSluzbaTerenni.CelkovyPocetHodin = mySpMPSV2011.Hodinterennich
                    myPecovatelskaSluzbaTerenni.CelkovyPocetHodinSpecified = True
                Else
                    myPecovatelskaSluzbaTerenni.CelkovyPocetHodinSpecified = False
                End If

                If mySpMPSV2011.Navstevterennich > 0 Then   '-------------------------------------------------- 3 
                    myPecovatelskaSluzbaTerenni.PocetSetkani = mySpMPSV2011.Navstevterennich
                    myPecovatelskaSluzbaTerenni.PocetSetkaniSpecified = True
                Else
                    myPecovatelskaSluzbaTerenni.PocetSetkaniSpecified = False
                End If

                ' Unlike the other branches, meals here are read as a Boolean with both outcomes
                ' written, so PoskytStravyPomocZajistStravySpecified is set True on every row.
                If mySpMPSV2011.Mastravu Then   '-------------------------------------------------- 6 Stravy
                    myPecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.A
                Else
                    myPecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravy = okpmodel.AnoNeTyp.N
                End If
                myPecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravySpecified = True

                ' Laundry and shopping are copied as counts, not reduced to yes/no flags.
                If mySpMPSV2011.Pranizehleni > 0 Then   '-------------------------------------------------- 8 
                    myPecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravy = mySpMPSV2011.Pranizehleni
                    myPecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    myPecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravySpecified = False
                End If

                If mySpMPSV2011.Velkynakup > 0 Then   '-------------------------------------------------- 9 
                    myPecovatelskaSluzbaTerenni.VelkeNakupy = mySpMPSV2011.Velkynakup
                    myPecovatelskaSluzbaTerenni.VelkeNakupySpecified = True
                Else
                    myPecovatelskaSluzbaTerenni.VelkeNakupySpecified = False
                End If

                myPecovatelskaSluzbaTerenni.kodFormy = 3

                ' The terrain block is attached on every row, whatever its counts are.
                myPecovatelskaSluzba.Terenni = myPecovatelskaSluzbaTerenni

                Dim myPecovatelskaSluzbaAmbulantni As New okpmodel.PecovatelskaSluzbaAmbulantni
                ' The ambulant block is attached only when hours or visits are positive. For
                ' example, hours 0 and visits 3 give an Ambulantni element with PocetSetkani 3 and
                ' the hours left out, while hours 0 and visits 0 give no Ambulantni element at
                ' all.
                If mySpMPSV2011.Hodinambulantnich > 0 Or mySpMPSV2011.Navstevambulantnich > 0 Then   '-------------------------------------------------- 2 
                    If mySpMPSV2011.Hodinambulantnich > 0 Then   '-------------------------------------------------- 2 
                        myPecovatelskaSluzbaAmbulantni.CelkovyPocetHodin = mySpMPSV2011.Hodinambulantnich
                        myPecovatelskaSluzbaAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        myPecovatelskaSluzbaAmbulantni.CelkovyPocetHodinSpecified = False
                    End If

                    If mySpMPSV2011.Navstevambulantnich > 0 Then   '-------------------------------------------------- 4 
                        myPecovatelskaSluzbaAmbulantni.PocetSetkani = mySpMPSV2011.Navstevambulantnich
                        myPecovatelskaSluzbaAmbulantni.PocetSetkaniSpecified = True
                    Else
                        myPecovatelskaSluzbaAmbulantni.PocetSetkaniSpecified = False
                    End If

                    myPecovatelskaSluzbaAmbulantni.kodFormy = 2
                    myPecovatelskaSluzba.Ambulantni = myPecovatelskaSluzbaAmbulantni
                End If

                myKartyUzivateluSluzbyKartaUzivatele.Item = myPecovatelskaSluzba
            Next
        Else
            ' Any other service code shows an information message with the configured service name
            ' and adds no cards. The method still continues and writes a file with an empty card
            ' array.
            modul.InformacniHlaseni($"Program není plně uzpůsoben pro export dat pro sociální službu '{myConfig.OKPSLUZBY.NAZEV}'. Kontaktujte nás na telefonu 600 100 200, dohodneme další postup.")
        End If
        ' Runs after every branch, including the unsupported one, so KartaUzivatele gets an empty
        ' array rather than staying unset when no cards were made.
        myKartyUzivateluSluzby.KartaUzivatele = myKUS.ToArray

        Dim myFakultativniCinnosti As New okpmodel.FakultativniCinnosti
        ' The facultative activities are read for every service kind, whichever branch ran above.
        Dim myKFCs = dbDataContext.SpMPSV2011FakVazane   'kodFakultativniCinnosti
        Dim myJFCs_string = dbDataContext.SpMPSV2011FakVolne 'nazvy fakultativnich volnych cinnosti
        ' Codes are stored as UShort, so each ID must lie in the range 0 to 65535 for the
        ' conversion to succeed.
        Dim myJFCs As New List(Of UShort)      'jednoduchy seznam pro import kodu fakultativnich vazanych cinnosti
        For Each myKFC In myKFCs
            myJFCs.Add(myKFC.ID)
        Next
        ' Names are joined with a trailing separator: names A and B give "A|B|", and no names
        ' leave the string empty.
        Dim myJFCs_POPIS As String = ""        'nazvy volnych cinnosti oddelene "|"
        For Each myJFC_string In myJFCs_string
            myJFCs_POPIS &= $"{myJFC_string.Nazev}|"
        Next
        ' Each part is set only when it has content. The whole FakultativniCinnosti element is
        ' attached only when at least one part was set, so an export with neither codes nor names
        ' has no such element.
        If myJFCs.Count > 0 Then
            myFakultativniCinnosti.KodFakultativniCinnosti = myJFCs.ToArray
        End If
        If myJFCs_POPIS <> "" Then
            myFakultativniCinnosti.JinaFakultCinnost = myJFCs_POPIS
        End If
        If myJFCs.Count > 0 Or myJFCs_POPIS <> "" Then
            myKartyUzivateluSluzby.FakultativniCinnosti = myFakultativniCinnosti
        End If

        ' The card collection becomes the root's only item, after the header set at the start.
        myZENTETROCollection.Items = New Object() {myKartyUzivateluSluzby}

        ' The file name never changes, and the folder is the user's Personal (Documents) folder,
        ' so every export targets the same path.
        Dim fi As New IO.FileInfo($"{Environment.GetFolderPath(Environment.SpecialFolder.Personal)}\OkPoskytovatel.xml")
        ' Writing the tree to the file is left to mod9.ObjectToXML. The returned FileInfo gives
        ' the caller the path of the written file.
        mod9.ObjectToXML(myZENTETROCollection, fi)
        Return fi
    End Function

End Module
