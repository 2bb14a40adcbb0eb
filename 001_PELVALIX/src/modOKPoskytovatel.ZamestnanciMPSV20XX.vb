' Builds a yearly employee statistics export as XML and offers check and print helpers for the
' same data. ZamestnanciMPSV20XX fills an okpmodel.VykazyImport: a header, then one card per
' employee from a stored procedure, holding basic data, the employee's careers overlapping the
' year, and training hours summed per code. The card data comes from two further queries per
' employee, and any validation failure throws StatistikaMPSVException, so no file is written. The
' remaining subs either count check-procedure rows and show a report, or open a report for a fixed
' calendar year.
Imports System.IO
Imports PELVALIX.spMPSVModel
Imports PELVALIX.spMPSV2013Model

Partial Friend Module modOKPoskytovatel
    Private Function ZamestnanciMPSV20XX(ByVal rok As Integer, ByVal myContext As DDataContext, ByVal myZENTETRO As ZENTETRO) As FileInfo
        ' datumOd and datumDo form the reporting window that both the career overlap filter and
        ' the training procedure use.
        Dim datumOd = DateSerial(rok, 1, 1)
        Dim datumDo = mod9.PosledniSekunda(12, rok)
        Dim statsMPSV = New okpmodel.VykazyImport

        ' The loaded configuration supplies the MPSVZamestnanciPomery argument for the employee
        ' procedure below.
        Dim conf = LoadDBConfig(myContext)

        Dim hlavicka = New okpmodel.Hlavicka
        hlavicka.DatumACasVytvoreni = Now
        ' The major and minor version numbers are joined with no separator between them.
        hlavicka.Popis = $"PelvaLix({My.Application.Info.Version.Major}{My.Application.Info.Version.Minor}) ZenteTro Export"
        hlavicka.RokVykazu = rok
        hlavicka.VerzeImportu = 1
        statsMPSV.Hlavicka = hlavicka

        Dim zamestnanci = New List(Of okpmodel.KartaZamestnance)

        ' ToArray reads the whole procedure result first, so the per-employee career and training
        ' queries below do not run while it is still being read.
        For Each z In myContext.SpMPSV20XX_Zamestnanci(rok, conf.MPSVZamestnanciPomery).ToArray
            Dim karta = New okpmodel.KartaZamestnance

            Dim z_zak_info = New okpmodel.KartaZamestnanceZakladniInformace
            With z_zak_info
                ' One employee without OSCIS aborts the whole export, and the message uses PRAJM
                ' to identify the person.
                If z.OSCIS Is Nothing Then Throw New StatistikaMPSVException($"Zaměstnanec '{z.PRAJM}' nemá určené osobní číslo.")
                .IdentifikatorZamestnance = z.OSCIS

                ' Every value other than "M", including Nothing, is written as F.
                If z.POHLAVI = "M" Then .Pohlavi = okpmodel.PohlaviTyp.M Else .Pohlavi = okpmodel.PohlaviTyp.F
                .PohlaviSpecified = True

                If z.NAROZENDNE IsNot Nothing Then
                    .RokNarozeni = z.NAROZENDNE.Value.Year
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If

                If z.VZDELANI IsNot Nothing AndAlso z.VZDELANI <> 0 Then
                    ' Nothing and 0 leave the code unspecified, 8 is sent as 2, and any other
                    ' value passes through unchanged; for example, 5 stays 5.
                    .KodDosazeneVzdelani = If(z.VZDELANI <> 8, z.VZDELANI, 2)
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If

                ' Zero or negative values are treated like a missing value and are not emitted.
                If z.PRAXE IsNot Nothing AndAlso z.PRAXE > 0 Then
                    .PocetLetPraxe = z.PRAXE
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If

                If z.POCET_LET IsNot Nothing AndAlso z.POCET_LET > 0 Then
                    .PocetLetPracPomeruVOrg = z.POCET_LET
                    .PocetLetPracPomeruVOrgSpecified = True
                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If
            End With
            karta.ZakladniInformace = z_zak_info


            ' PRACOVNI POZICE A SLUZBY
            'Start
            Dim pozice_a_sluzby = New List(Of okpmodel.KartaZamestnancePracovniPoziceSluzba)

            ' Keeps careers that overlap the year, with an open end treated as Date.MaxValue. For
            ' rok 2020, a career from 2019-06-01 to 2020-03-31 is kept, while one ending
            ' 2019-12-31 is dropped. Ordering by DATUMOD fixes the order of the output entries.
            Dim kariery = From p In myContext.KARIERAs
                          Join f In myContext.VwPracovniFormies On p.FORMA_ZENTETRO Equals f.ID
                          Where p.PRACOVNIK = z.ID And p.FORMA_ZENTETRO < 4 And (p.DATUMOD <= datumDo And If(p.DATUMDO, Date.MaxValue) >= datumOd)
                          Order By p.DATUMOD
                          Select PRACUJICI = p, FORMA_KOD = f.OK_KOD

            ' Kariery
            For Each k In kariery.ToArray
                Dim taKariera = k.PRACUJICI
                Dim taPoziceSluzba = New okpmodel.KartaZamestnancePracovniPoziceSluzba

                With taPoziceSluzba
                    ' This check runs once per career, so a missing service identifier aborts the
                    ' export only when an employee has at least one career in the window.
                    If myZENTETRO.IDENTIFIKATORSLUZBY Is Nothing Then Throw New StatistikaMPSVException($"Registrovaná služba pracovníka '{z.PRAJM}' nemá nastavený identifikátor služby.")
                    .IdentifikatorSluzby = myZENTETRO.IDENTIFIKATORSLUZBY
                    ' A career without a position is reported with code 2.
                    If taKariera.PRACOVNI_POZICE Is Nothing Then .KodPracovniPozice = 2 Else .KodPracovniPozice = taKariera.PRACOVNI_POZICE
                    .TypPracovnihoPomeru = k.FORMA_KOD

                    ' Forms 1 and 3 report UVAZEK_ZENTETRO. Every other form reports ROZSAH instead,
                    ' which must be above 0 or the whole export aborts.
                    If {1, 3, 4}.Contains(taKariera.FORMA_ZENTETRO) Then
                        .Uvazek = taKariera.UVAZEK_ZENTETRO
                        .UvazekSpecified = True
                    Else
                        If taKariera.ROZSAH <= 0 Then Throw New StatistikaMPSVException($"Zaměstnanec '{z.PRAJM}' musí mít rozsah práce větší než 0.")
                        .RozsahPrace = taKariera.ROZSAH
                        .RozsahPraceSpecified = True
                    End If

                    Dim vtaPoziceSluzbaObdobi = New okpmodel.Obdobi

                    With vtaPoziceSluzbaObdobi
                        .DatumOd = taKariera.DATUMOD
                        ' An open-ended career leaves DatumDoSpecified unset, so the period
                        ' carries only its start date.
                        If taKariera.DATUMDO IsNot Nothing Then
                            .DatumDo = taKariera.DATUMDO
                            .DatumDoSpecified = True
                        End If
                    End With
                    .Obdobi = {vtaPoziceSluzbaObdobi}
                End With
                pozice_a_sluzby.Add(taPoziceSluzba)
            Next

            karta.PracovniPoziceSluzba = pozice_a_sluzby.ToArray
            'End

            'VZDELAVANI
            Dim vzdelavani As New List(Of okpmodel.KartaZamestnanceVzdelavani)
            ' Rows are grouped by KOD, and their HODINY values are summed. For example, two rows
            ' with KOD 3 and 4 and 6 hours become one entry of 10 hours. A total of zero emits the
            ' code without hours.
            For Each vzd In (From v In myContext.SpMPSV2014_Zamestnanci_Vzdelavani(datumOd, datumDo, z.ID).ToArray
                             Group By v.KOD
                    Into g = Group
                             Select KOD, HODINY = g.Sum(Function(f) f.HODINY)).ToArray
                Dim vtaVzdelani As New okpmodel.KartaZamestnanceVzdelavani
                With vtaVzdelani
                    .KodVzdelavani = vzd.KOD
                    If vzd.HODINY > 0 Then
                        .PocetHodin = vzd.HODINY
                        .PocetHodinSpecified = True
                    End If
                End With
                vzdelavani.Add(vtaVzdelani)
            Next

            karta.Vzdelavani = vzdelavani.ToArray

            zamestnanci.Add(karta)
        Next

        ' Items is assigned even when no employees were found, in which case the export holds only
        ' the header.
        statsMPSV.Items = zamestnanci.ToArray

        Dim local As String

        local = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' The file goes to the user's Documents folder and is named by year; for example, rok 2020
        ' gives okposkytovatel-zaměstnanci-2020.xml.
        Dim fiZamestnanci As New FileInfo(local & $"\okposkytovatel-{ "zaměstnanci"}-{rok}.xml")
        ' mod9.ObjectToXML writes statsMPSV to the FileInfo, which is then returned to the caller
        ' for further use.
        mod9.ObjectToXML(statsMPSV, fiZamestnanci)

        Return fiZamestnanci
    End Function

    ''' <summary>
    ''' A row count of zero from the check procedure means success and shows a message; otherwise
    ''' the check report lists the rows found.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2013(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.", vbInformation + vbOKOnly, "Pečovatelská služba James edition")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2013()
        ' The year range is passed to the report constructor together with the name of the
        ' procedure that feeds it.
        mod9.ZobrazReport(New rptMPSV_Zamestnanci2013(#1/1/2013#, #12/31/2013#), "spMPSV2013_Zamestnanci")
    End Sub

    ''' <summary>
    ''' Same logic as the 2013 check, using the same 2013 procedure and report; only the message
    ''' call omits the style and title arguments.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2014(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2014()
        ' Reuses the 2013 report class with 2014 dates and the 2014 procedure name.
        mod9.ZobrazReport(New rptMPSV_Zamestnanci2013(#1/1/2014#, #12/31/2014#), "spMPSV2014_Zamestnanci")
    End Sub

    ''' <summary>
    ''' Identical to the 2014 check, still using the 2013 procedure and report.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2015(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2015()
        ' Only the dates and the procedure name differ from the other print subs.
        mod9.ZobrazReport(New rptMPSV_Zamestnanci2013(#1/1/2015#, #12/31/2015#), "spMPSV2015_Zamestnanci")
    End Sub

    ''' <summary>
    ''' Same check as the previous years, unchanged apart from the method name.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2016(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2016()
        mod9.ZobrazReport(New rptMPSV_Zamestnanci2013(#1/1/2016#, #12/31/2016#), "spMPSV2016_Zamestnanci")
    End Sub


    ''' <summary>
    ''' Same check again, querying the 2013 check procedure.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2017(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared report class for 2017 with the 2017 procedure name.
    ''' </summary>
    Public Sub PrintPodkladyZamestnanciMPSV2017()
        mod9.ZobrazReport(New rptMPSV_Zamestnanci2013(#1/1/2017#, #12/31/2017#), "spMPSV2017_Zamestnanci")
    End Sub

    ''' <summary>
    ''' Same check, unchanged from the previous years apart from the method name.
    ''' </summary>
    Public Sub ZkontrolujZamestnanceMPSV2018(ByVal DB As DDataContext)
        Dim poc = DB.SpMPSV2013_KontrolaZamestnanci.Count
        If poc = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            mod9.ZobrazReport(New rptMPSV2013_zamestnanci_kontrola(), "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub
End Module
