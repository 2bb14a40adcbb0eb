' Builds the 2012 service-user report for one social service and writes it to an XML file,
' returning that file's location. A header with the export time and fixed report year is created
' first. The service code in the configuration then picks one stored procedure, and each row it
' returns becomes one user card. Two more procedures add the provider's optional activities. The
' whole object tree is finally handed to ObjectToXML. Every optional value is paired with a
' Specified flag, set only when the source row carries that value, so unset data is marked absent
' rather than written as zero.
Imports System.Data.Linq

Partial Module modOKPoskytovatel

    ''' <summary>
    ''' Takes the export configuration, whose OKPSLUZBA code picks the report branch. Every other
    ''' part of the report is filled the same way for every service code. The returned FileInfo
    ''' points to the XML file that ObjectToXML was asked to write.
    ''' </summary>
    Public Function Fill2012(ByVal myConfig As ZENTETRO) As IO.FileInfo

        ' Root of the report tree; the header is attached below, and the single services block is
        ' attached just before serialisation.
        Dim item As New PELVALIX.okpmodel.VykazyImport
        ' One context serves all database calls in this function: the per-service procedure and
        ' both optional-activity procedures.
        Dim db As DDataContext = GetContext(False)

        'Hlavicka
        Dim oHeader As New okpmodel.Hlavicka
        With oHeader
            ' Now is the local machine time at the moment the export is built.
            .DatumACasVytvoreni = Now
            ' Major and Minor are joined with no separator, so version 3.12 gives "PelvaLix(312)
            ' ZenteTro Export".
            .Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
            ' The report year is fixed at 2012 and does not depend on the current date, which
            ' keeps it in line with the SpMPSV2012 procedures queried below.
            .RokVykazu = 2012
            .VerzeImportu = 1
        End With
        item.Hlavicka = oHeader

        'KartyUzivateluSluzby
        Dim oKUS As New okpmodel.KartyUzivateluSluzby

        'IdentifikatorSluzby
        If IsIDE() Then
            oKUS.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            oKUS.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If

        'KartaUzivatele
        Dim listUK As New List(Of okpmodel.KartyUzivateluSluzbyKartaUzivatele)

        ' Only service codes 8, 10, 9, 3 and 4 produce user cards. Any other code falls through to
        ' the message at the end of this chain and leaves the card list empty.
        If myConfig.OKPSLUZBA = 8 Then

            'Druh 8 Odlehčovací služby--------------------------------------------------
            Dim qList As List(Of SpMPSV2012ODLResult) = db.SpMPSV2012ODL.ToList
            ' ToList reads the whole procedure result into memory before the loop starts, so the
            ' rows are walked from a materialised list.
            For Each r In qList

                Dim oUK As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                ' The card is added before it is filled; later assignments to oUK complete it in
                ' place. Cards end up in the same order as the procedure rows, one card per row.
                listUK.Add(oUK)

                'Uzivatel
                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                ' A row whose MUZ is True gets M. Every other row gets F.
                If r.MUZ Then
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                ' OSCIS is copied unchanged as the user identifier in the report.
                uzivatel.IdentifikatorUzivatele = r.OSCIS
                ' Year() keeps only the year of the birth date. For example, a birth date anywhere
                ' in 1950 gives 1950.
                uzivatel.RokNarozeni = Year(r.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                ' The target group code is copied as is. It and the birth year are always flagged
                ' as specified, whatever their value.
                uzivatel.KodCiloveSkupiny = r.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                oUK.Uzivatel = uzivatel

                'Odlehčovací služby--------------------------------------------------
                Dim item1 As New okpmodel.OdlehcovaciSluzby
                ' The service kind is copied from the configuration, so in this branch it is
                ' always 8.
                item1.kodDruhuSluzby = myConfig.OKPSLUZBA

                'Terénní---------------------------------------------------------
                Dim terenni As New okpmodel.OdlehcovaciSluzbyTerenni

                'Ambulantní---------------------------------------------------------
                Dim ambulantni As New okpmodel.OdlehcovaciSluzbyAmbulantni
                ' Days are tested for null, not for a positive value. A stored 0 is therefore
                ' still written as 0 days.
                If r.Pocetdnu IsNot Nothing Then
                    ambulantni.CelkovyPocetDni = r.Pocetdnu
                    ambulantni.CelkovyPocetDniSpecified = True
                Else
                    ambulantni.CelkovyPocetDniSpecified = False
                End If
                '----------------------------------------------------------------------

                'Terénní---------------------------------------------------------
                If r.Hodinterennich > 0 Then
                    ' Counts in this branch are copied only when greater than zero. A row with
                    ' Hodinterennich = 0 leaves the hours unspecified instead of reporting 0
                    ' hours.
                    terenni.CelkovyPocetHodin = r.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Hodinambulantnich > 0 Then
                    ambulantni.CelkovyPocetHodin = r.Hodinambulantnich
                    ambulantni.CelkovyPocetHodinSpecified = True
                Else
                    ambulantni.CelkovyPocetHodinSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Navstevterennich > 0 Then
                    terenni.PocetSetkani = r.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Navstevambulantnich > 0 Then
                    ambulantni.PocetSetkani = r.Navstevambulantnich
                    ambulantni.PocetSetkaniSpecified = True
                Else
                    ambulantni.PocetSetkaniSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Mastravu IsNot Nothing Then
                    ' A meal value that is present, of any value, gives A. There is no N case
                    ' here, so a null leaves the element unspecified.
                    ambulantni.PoskytStravy = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.PoskytStravySpecified = True
                Else
                    ambulantni.PoskytStravySpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Beznapeceterennich > 0 Then
                    ' Each yes/no activity below is derived from a count: any positive count gives
                    ' A, and zero gives no value at all, never N. The field and ambulant parts are
                    ' judged separately. For example, Beznapeceterennich = 2 with
                    ' Beznapeceambulantnich = 0 marks only the field part.
                    terenni.PomocUkonPeceVlOsoba = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    terenni.PomocUkonPeceVlOsobaSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Beznapeceambulantnich > 0 Then
                    ambulantni.PomocUkonPeceVlOsoba = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    ambulantni.PomocUkonPeceVlOsobaSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Hygienaterennich > 0 Then
                    terenni.PomocOsHygienPoskPodminek = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    terenni.PomocOsHygienPoskPodminekSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Hygienaambulantnich > 0 Then
                    ambulantni.PomocOsHygienPoskPodminek = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulantni.PomocOsHygienPoskPodminekSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Kontaktspterennich > 0 Then
                    terenni.ZprostredKontaktSpolProstrAN = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    terenni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Kontaktspambulantnich > 0 Then
                    ambulantni.ZprostredKontaktSpolProstrAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulantni.ZprostredKontaktSpolProstrANSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Vychovneterennich > 0 Then
                    terenni.VychVzdelAktCinnosti = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.VychVzdelAktCinnostiSpecified = True
                Else
                    terenni.VychVzdelAktCinnostiSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Vychovneambulantnich > 0 Then
                    ambulantni.VychVzdelAktCinnosti = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulantni.VychVzdelAktCinnostiSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Pravazajmyterennich > 0 Then
                    terenni.PomocUplPravZajmuAJAN = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.PomocUplPravZajmuAJANSpecified = True
                Else
                    terenni.PomocUplPravZajmuAJANSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Pravazajmyambulantnich > 0 Then
                    ambulantni.PomocUplPravZajmuAJAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulantni.PomocUplPravZajmuAJANSpecified = False
                End If

                'Terénní---------------------------------------------------------
                If r.Terapeuticketerennich > 0 Then
                    terenni.SocialneTerapeutCinnostAN = PELVALIX.okpmodel.AnoNeTyp.A
                    terenni.SocialneTerapeutCinnostANSpecified = True
                Else
                    terenni.SocialneTerapeutCinnostANSpecified = False
                End If

                'Ambulantní---------------------------------------------------------
                If r.Terapeutickeambulantnich > 0 Then
                    ambulantni.SocialneTerapeutCinnostAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulantni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulantni.SocialneTerapeutCinnostANSpecified = False
                End If

                ' The form codes are constants, 3 on the field part and 2 on the ambulant part.
                ' Every branch in this function uses the same pair.
                terenni.kodFormy = 3
                ambulantni.kodFormy = 2

                ' The field part is attached only when at least one of its flags was set. For a
                ' row whose field counts are all zero, Terenni stays unset on item1.
                If _
                    terenni.CelkovyPocetHodinSpecified Or _
                    terenni.PocetSetkaniSpecified Or _
                    terenni.PomocOsHygienPoskPodminekSpecified Or _
                    terenni.PomocPriZajistStravySpecified Or _
                    terenni.PomocUkonPeceVlOsobaSpecified Or _
                    terenni.PomocUplPravZajmuAJANSpecified Or _
                    terenni.PoskytStravySpecified Or _
                    terenni.PoskytStravySpecified Or _
                    terenni.SocialneTerapeutCinnostANSpecified Or _
                    terenni.SocialneTerapeutCinnostANSpecified Or _
                    terenni.VychVzdelAktCinnostiSpecified Or _
                    terenni.ZprostredKontaktSpolProstrANSpecified _
                Then
                    'Máme něco v terénní službě
                    item1.Terenni = terenni
                End If


                ' The ambulant part is attached unconditionally. It appears even when every one of
                ' its Specified flags is False.
                item1.Ambulantni = ambulantni
                '----------------------------------------------------------------------

                oUK.Item = item1

            Next
            '-------------------------------------------------------------------------------
        ElseIf myConfig.OKPSLUZBA = 10 Then

            'Druh 10 - Denní stacionáře------------------------------------------------
            Dim qList1 As List(Of SpMPSV2012DSResult) = db.SpMPSV2012DS.ToList
            ' Day care centres report only an ambulant part, with one card per row of
            ' SpMPSV2012DS.
            For Each r1 In qList1

                'Uživatel
                Dim oUK As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listUK.Add(oUK)

                'Uzivatel
                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If r1.MUZ Then
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = r1.OSCIS
                uzivatel.RokNarozeni = Year(r1.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = r1.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                oUK.Uzivatel = uzivatel

                'Oblast 3: Denní stacionáře-------------------------------------------------------------------
                Dim item1 As New okpmodel.DenniStacionar
                item1.kodDruhuSluzby = myConfig.OKPSLUZBA

                'Ambulanatní
                Dim ambulanatni As New okpmodel.DenniStacionarAmbulantni
                ' In this branch, presence means not null. A stored 0 still counts: Hygiena = 0
                ' yields A, unlike the service 8 branch, where zero means absent.
                If r1.Pocetdnu IsNot Nothing Then
                    ambulanatni.CelkovyPocetDni = r1.Pocetdnu
                    ambulanatni.CelkovyPocetDniSpecified = True
                Else
                    ambulanatni.CelkovyPocetDniSpecified = False
                End If
                ' Hours are copied whenever they are not null, so a stored 0 becomes an explicit 0
                ' hours.
                If r1.Hodinambulantnich IsNot Nothing Then
                    ambulanatni.CelkovyPocetHodin = r1.Hodinambulantnich
                    ambulanatni.CelkovyPocetHodinSpecified = True
                Else
                    ambulanatni.CelkovyPocetHodinSpecified = False
                End If
                If r1.Beznapece IsNot Nothing Then
                    ambulanatni.PomocUkonPeceVlOsoba = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PomocUkonPeceVlOsobaSpecified = True
                Else
                    ambulanatni.PomocUkonPeceVlOsobaSpecified = False
                End If
                If r1.Hygiena IsNot Nothing Then
                    ambulanatni.PomocOsHygienPoskPodminek = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulanatni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If r1.KontaktSP IsNot Nothing Then
                    ambulanatni.ZprostredKontaktSpolProstrAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulanatni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If r1.Vychovne IsNot Nothing Then
                    ambulanatni.VychVzdelAktCinnosti = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulanatni.VychVzdelAktCinnostiSpecified = False
                End If
                If r1.Pravazajmy IsNot Nothing Then
                    ambulanatni.PomocUplPravZajmuAJAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulanatni.PomocUplPravZajmuAJANSpecified = False
                End If
                If r1.Terapeuticke IsNot Nothing Then
                    ambulanatni.SocialneTerapeutCinnostAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulanatni.SocialneTerapeutCinnostANSpecified = False
                End If
                If r1.Mastravu IsNot Nothing Then
                    ambulanatni.PoskytStravy = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PoskytStravySpecified = True
                Else
                    ambulanatni.PoskytStravySpecified = False
                End If
                ' The ambulant part is always attached with form code 2, whether or not any of its
                ' flags were set.
                ambulanatni.kodFormy = 2
                item1.Ambulantni = ambulanatni
                oUK.Item = item1
                '----------------------------------------------------------------------

            Next
            '----------------------------------------------------------------------------------------

        ElseIf myConfig.OKPSLUZBA = 9 Then

            'Druh 9 - Centra denních služeb--------------------------------------------------
            Dim qList As List(Of SpMPSV2012CDSResult) = db.SpMPSV2012CDS.ToList
            ' The day service centres branch has the same shape as the service 10 branch, built
            ' from SpMPSV2012CDS rows. The only difference is that it has no care-task flag.
            For Each r In qList

                'Uživatel
                Dim oUK As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listUK.Add(oUK)

                'Uzivatel
                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If r.MUZ Then
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = r.OSCIS
                uzivatel.RokNarozeni = Year(r.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = r.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                oUK.Uzivatel = uzivatel
                'Oblast 3: Centra denních služeb-------------------------------------------------------------------
                Dim item1 As New okpmodel.CentraDennichSluzeb
                item1.kodDruhuSluzby = myConfig.OKPSLUZBA

                'Ambulanatní
                Dim ambulanatni As New okpmodel.CentraDennichSluzebAmbulantni
                ' The same null-means-absent rule as in the service 10 branch applies to every
                ' field below.
                If r.Pocetdnu IsNot Nothing Then
                    ambulanatni.CelkovyPocetDni = r.Pocetdnu
                    ambulanatni.CelkovyPocetDniSpecified = True
                Else
                    ambulanatni.CelkovyPocetDniSpecified = False
                End If
                If r.Hodinambulantnich IsNot Nothing Then
                    ambulanatni.CelkovyPocetHodin = r.Hodinambulantnich
                    ambulanatni.CelkovyPocetHodinSpecified = True
                Else
                    ambulanatni.CelkovyPocetHodinSpecified = False
                End If
                If r.Hygiena IsNot Nothing Then
                    ambulanatni.PomocOsHygienPoskPodminek = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PomocOsHygienPoskPodminekSpecified = True
                Else
                    ambulanatni.PomocOsHygienPoskPodminekSpecified = False
                End If
                If r.KontaktSP IsNot Nothing Then
                    ambulanatni.ZprostredKontaktSpolProstrAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.ZprostredKontaktSpolProstrANSpecified = True
                Else
                    ambulanatni.ZprostredKontaktSpolProstrANSpecified = False
                End If
                If r.Vychovne IsNot Nothing Then
                    ambulanatni.VychVzdelAktCinnosti = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.VychVzdelAktCinnostiSpecified = True
                Else
                    ambulanatni.VychVzdelAktCinnostiSpecified = False
                End If
                If r.Pravazajmy IsNot Nothing Then
                    ambulanatni.PomocUplPravZajmuAJAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PomocUplPravZajmuAJANSpecified = True
                Else
                    ambulanatni.PomocUplPravZajmuAJANSpecified = False
                End If
                If r.Terapeuticke IsNot Nothing Then
                    ambulanatni.SocialneTerapeutCinnostAN = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.SocialneTerapeutCinnostANSpecified = True
                Else
                    ambulanatni.SocialneTerapeutCinnostANSpecified = False
                End If
                If r.Mastravu IsNot Nothing Then
                    ambulanatni.PoskytStravy = PELVALIX.okpmodel.AnoNeTyp.A
                    ambulanatni.PoskytStravySpecified = True
                Else
                    ambulanatni.PoskytStravySpecified = False
                End If

                ' As in the service 10 branch, the ambulant part is the only one attached, with
                ' form code 2.
                ambulanatni.kodFormy = 2
                item1.Ambulantni = ambulanatni
                oUK.Item = item1
                '----------------------------------------------------------------------

            Next
            '----------------------------------------------------------------------------------------

        ElseIf myConfig.OKPSLUZBA = 3 Then
            'Druh 3 - Osobní asistence-------------------------------------------------
            Dim qList As List(Of SpMPSV2012OAResult) = db.SpMPSV2012OA.ToList
            ' Personal assistance reports only field work: total hours and number of visits for
            ' each row of SpMPSV2012OA.
            For Each r In qList

                'Uživatel
                Dim oUK As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listUK.Add(oUK)

                'Uzivatel
                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If r.MUZ Then
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = r.OSCIS
                uzivatel.RokNarozeni = Year(r.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = r.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                oUK.Uzivatel = uzivatel

                'Osobni asistence
                Dim item1 As New okpmodel.OsobniAsistence
                item1.kodDruhuSluzby = myConfig.OKPSLUZBA

                'Terénní
                    Dim terenni As New okpmodel.OsobniAsistenceTerenni
                    ' Hours and visits are copied only when positive. Zero or null leaves them
                    ' unspecified.
                    If r.Hodinterennich > 0 Then
                        terenni.CelkovyPocetHodin = r.Hodinterennich
                        terenni.CelkovyPocetHodinSpecified = True
                    Else
                        terenni.CelkovyPocetHodinSpecified = False
                    End If
                    If r.Navstevterennich > 0 Then
                        terenni.PocetSetkani = r.Navstevterennich
                        terenni.PocetSetkaniSpecified = True
                    Else
                        terenni.PocetSetkaniSpecified = False
                    End If
                    terenni.kodFormy = 3
                    ' Terenni is attached even when both of its counts were left unspecified.
                    item1.Terenni = terenni
                '----------------------------------------------------------------------
                oUK.Item = item1
            Next
            '----------------------------------------------------------------------------------------

        ElseIf myConfig.OKPSLUZBA = 4 Then

            'Druh 4 - pečovatelská služba-------------------------------------------------
            Dim qList As List(Of SpMPSV2012Result) = db.SpMPSV2012.ToList
            ' The care service branch is built from SpMPSV2012 rows. It always has a field part
            ' and adds an ambulant part only when one is needed.
            For Each r In qList

                'Uživatel
                Dim oUK As New okpmodel.KartyUzivateluSluzbyKartaUzivatele
                listUK.Add(oUK)

                'Uzivatel
                Dim uzivatel As New okpmodel.KartyUzivateluSluzbyKartaUzivateleUzivatel
                If r.MUZ Then
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.M
                Else
                    uzivatel.Pohlavi = PELVALIX.okpmodel.PohlaviTyp.F
                End If
                uzivatel.PohlaviSpecified = True
                uzivatel.IdentifikatorUzivatele = r.OSCIS
                uzivatel.RokNarozeni = Year(r.Narozendne)
                uzivatel.RokNarozeniSpecified = True
                uzivatel.KodCiloveSkupiny = r.OKPCILOVA
                uzivatel.KodCiloveSkupinySpecified = True
                oUK.Uzivatel = uzivatel
                'Pečovatelská služba
                Dim item1 As New okpmodel.PecovatelskaSluzba
                item1.kodDruhuSluzby = myConfig.OKPSLUZBA

                'PoskytSluzbyBezUhrady
                If r.Mapecizdarma Then
                    item1.PoskytSluzbyBezUhrady = PELVALIX.okpmodel.AnoNeTyp.A
                Else
                    item1.PoskytSluzbyBezUhrady = PELVALIX.okpmodel.AnoNeTyp.N
                End If
                ' The free-of-charge flag is always specified. When Mapecizdarma is not True, the
                ' report carries N rather than leaving the element out.
                item1.PoskytSluzbyBezUhradySpecified = True

                'Terénní
                    Dim terenni As New okpmodel.PecovatelskaSluzbaTerenni
                ' Field hours and visits are copied only when positive, the same as in the other
                ' count-based branches.
                If r.Hodinterennich > 0 Then
                    terenni.CelkovyPocetHodin = r.Hodinterennich
                    terenni.CelkovyPocetHodinSpecified = True
                Else
                    terenni.CelkovyPocetHodinSpecified = False
                End If
                If r.Navstevterennich > 0 Then
                    terenni.PocetSetkani = r.Navstevterennich
                    terenni.PocetSetkaniSpecified = True
                Else
                    terenni.PocetSetkaniSpecified = False
                End If
                'PoskytStravyPomocZajistStravy
                If r.Mastravu Then
                    terenni.PoskytStravyPomocZajistStravy = PELVALIX.okpmodel.AnoNeTyp.A
                Else
                    terenni.PoskytStravyPomocZajistStravy = PELVALIX.okpmodel.AnoNeTyp.N
                End If
                ' The meal flag here is always specified, as A or N. This differs from the
                ' branches above, where a meal only ever yields A or no value.
                terenni.PoskytStravyPomocZajistStravySpecified = True

                If r.Pranizehleni > 0 Then
                    ' The laundry count is copied only when positive.
                    terenni.PraniZehleniDrobneOpravy = r.Pranizehleni
                    terenni.PraniZehleniDrobneOpravySpecified = True
                Else
                    terenni.PraniZehleniDrobneOpravySpecified = False
                End If
                If r.Velkynakup > 0 Then
                    ' The large-shopping count is copied only when positive.
                    terenni.VelkeNakupy = r.Velkynakup
                    terenni.VelkeNakupySpecified = True
                Else
                    terenni.VelkeNakupySpecified = False
                End If
                terenni.kodFormy = 3
                ' The field part is always attached in this branch, with form code 3.
                item1.Terenni = terenni

                ' An ambulant part is created only when ambulant hours or visits are positive. For
                ' example, Hodinambulantnich = 0 with Navstevambulantnich = 5 creates it with 5
                ' visits and unspecified hours.
                If r.Hodinambulantnich > 0 Or r.Navstevambulantnich > 0 Then

                    Dim ambulantni As New okpmodel.PecovatelskaSluzbaAmbulantni
                    If r.Hodinambulantnich > 0 Then
                        ambulantni.CelkovyPocetHodin = r.Hodinambulantnich
                        ambulantni.CelkovyPocetHodinSpecified = True
                    Else
                        ambulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If r.Navstevambulantnich > 0 Then
                        ambulantni.PocetSetkani = r.Navstevambulantnich
                        ambulantni.PocetSetkaniSpecified = True
                    Else
                        ambulantni.PocetSetkaniSpecified = False
                    End If
                    ambulantni.kodFormy = 2
                    ' With both counts zero, item1.Ambulantni is never assigned, and the ambulant
                    ' part is left out of the card.
                    item1.Ambulantni = ambulantni

                End If

                '----------------------------------------------------------------------
                oUK.Item = item1

            Next
            '----------------------------------------------------------------------------------------


        Else
            ' An unsupported service code only shows a message; no exception is raised. The export
            ' then continues and writes a file whose card array is empty.
            InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", myConfig.OKPSLUZBY.NAZEV))

        End If

        'Přidám karty uživatelů
        oKUS.KartaUzivatele = listUK.ToArray

        'Fakultativní činnosti
        Dim FK As New okpmodel.FakultativniCinnosti
        ' The provider's optional activities come from two procedures. One supplies activity IDs,
        ' the other supplies free-text names. Each result is enumerated once in the loops below.
        Dim sp As ISingleResult(Of SpMPSV2012FakVazaneResult) = db.SpMPSV2012FakVazane
        Dim sp1 As ISingleResult(Of SpMPSV2012FakVolneResult) = db.SpMPSV2012FakVolne

        ' The activity IDs are collected into a UShort list, matching the array type that
        ' KodFakultativniCinnosti is assigned from.
        Dim list As New List(Of UShort)

        For Each r As SpMPSV2012FakVazaneResult In sp
            ' Each ID is kept in the order the procedure returns it.
            list.Add(r.ID)
        Next

        Dim jinaFakultCinnost As String = ""
        For Each r1 As SpMPSV2012FakVolneResult In sp1
            ' The names are joined with a pipe after each one, including the last. For example,
            ' two rows "A" and "B" give "A|B|".
            jinaFakultCinnost &= String.Format("{0}|", r1.Nazev)
        Next

        ' The code array is assigned only when at least one ID was returned.
        If list.Count > 0 Then
            FK.KodFakultativniCinnosti = list.ToArray
        End If
        If jinaFakultCinnost <> "" Then
            ' The free-text activity is set only when at least one name was read.
            FK.JinaFakultCinnost = jinaFakultCinnost
        End If

        ' The optional-activities block is attached only when it holds codes or text. With no rows
        ' from either procedure, it is left off entirely.
        If list.Count > 0 Or jinaFakultCinnost <> "" Then
            oKUS.FakultativniCinnosti = FK
        End If

        'Posílání objektů
        item.Items = New Object() {oKUS}

        'XML
        Dim xmlFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' The target is always OkPoskytovatel.xml in the user's Personal special folder, so every
        ' call writes to the same path.
        Dim xmlData As New System.IO.FileInfo(xmlFolder & "\OkPoskytovatel.xml")
        'XML Save
        ObjectToXML(item, xmlData)

        ' The FileInfo was created before ObjectToXML ran. It names the path the report was
        ' written to.
        Return xmlData

    End Function

End Module
