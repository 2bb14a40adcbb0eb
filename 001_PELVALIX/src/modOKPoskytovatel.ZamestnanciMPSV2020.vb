' Builds the 2020 employee report for the registered service and writes it as an XML file in the
' user's Documents folder, returning that file. For each employee returned by a stored procedure,
' filtered by the configured employment relationships, it fills one card with three parts: basic
' personal data, the work positions that overlap the year, and training hours summed per code. The
' cards go into a single report with a header. Any of three cases stops the whole export with
' StatistikaMPSVException, so no file is written: an employee with no personal number, a service
' with no identifier, or a non-load relationship whose scope is not positive.
Partial Module modOKPoskytovatel

    Private Function ZamestnanciMPSV2020(ByVal myContext As DDataContext, ByVal myZENTETRO As ZENTETRO) As IO.FileInfo

        Dim rok As Integer = 2020
        ' datumOd and datumDo bound the reporting year. They are used both for the career overlap
        ' filter and for the training query.
        Dim datumOd As Date = DateSerial(rok, 1, 1)
        Dim datumDo As Date = PosledniSekunda(12, rok)
        Dim vykaz As New okpmodel.VykazyImport
        Dim konfigurace As clsKonfigurace = modul.LoadDBConfig(myContext)
        ' Major and minor version are joined with no separator, so version 3.12 gives
        ' "PelvaLix(312) ZenteTro Export".
        vykaz.Hlavicka = New okpmodel.Hlavicka With {.DatumACasVytvoreni = Now, .Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor), .RokVykazu = rok, .VerzeImportu = 1}
        Dim karty As New List(Of okpmodel.KartaZamestnance)
        Dim slozka As String
        Dim soubor As IO.FileInfo
        ' ToArray reads the whole procedure result first, so the nested queries below can run on
        ' the same context while the loop continues.
        For Each zam As SpMPSV2020_ZamestnanciResult In myContext.SpMPSV2020_Zamestnanci(konfigurace.MPSVZamestnanciPomery).ToArray()
            Dim kz As New okpmodel.KartaZamestnance
            Dim zakladni As New okpmodel.KartaZamestnanceZakladniInformace
            Dim pozice As List(Of okpmodel.KartaZamestnancePracovniPoziceSluzba)
            Dim vzdelavani As List(Of okpmodel.KartaZamestnanceVzdelavani)

            With zakladni
                ' One employee without a personal number aborts the export for everyone.
                If Not zam.OSCIS.HasValue Then
                    Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", zam.PRAJM))
                End If
                .IdentifikatorZamestnance = zam.OSCIS.Value()
                ' Any value other than "M", including Nothing or an empty string, is reported as
                ' F.
                If zam.POHLAVI = "M" Then
                    .Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    .Pohlavi = okpmodel.PohlaviTyp.F
                End If
                .PohlaviSpecified = True
                If zam.NAROZENDNE.HasValue Then
                    .RokNarozeni = zam.NAROZENDNE.Value.Year()
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If
                If zam.VZDELANI.HasValue AndAlso zam.VZDELANI.Value <> 0 Then
                    ' A null or 0 code leaves the field unspecified, and code 8 is sent as 2. For
                    ' example, 8 gives 2 and 5 stays 5.
                    .KodDosazeneVzdelani = If(zam.VZDELANI.Value <> 8, zam.VZDELANI.Value(), 2)
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If
                ' Zero, negative or null years leave the count unspecified. Convert.ToUInt16
                ' throws OverflowException above 65535.
                If zam.PRAXE.HasValue AndAlso zam.PRAXE.Value > 0 Then
                    .PocetLetPraxe = Convert.ToUInt16(zam.PRAXE.Value)
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If
                If zam.POCET_LET.HasValue AndAlso zam.POCET_LET.Value > 0 Then
                    .PocetLetPracPomeruVOrg = Convert.ToUInt16(zam.POCET_LET.Value)
                    .PocetLetPracPomeruVOrgSpecified = True
                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If
            End With
            kz.ZakladniInformace = zakladni

            Dim idPracovnika As Integer = zam.ID
            pozice = New List(Of okpmodel.KartaZamestnancePracovniPoziceSluzba)
            ' A career row is kept if it starts on or before the end of the year and ends on or
            ' after its start, with a null end treated as open-ended. Only forms below 4 are kept.
            ' For example, a row from 2019-06-01 with no end is included.
            For Each radek In (From p In myContext.KARIERAs
                               Join f In myContext.VwPracovniFormies
                                   On p.FORMA_ZENTETRO Equals f.ID
                               Where p.PRACOVNIK = idPracovnika And p.FORMA_ZENTETRO < 4 And (p.DATUMOD <= datumDo And If(p.DATUMDO, Date.MaxValue) >= datumOd)
                               Order By p.DATUMOD
                               Select PRACUJICI = p, FORMA_KOD = f.OK_KOD).ToArray()

                Dim pomer As KARIERA = radek.PRACUJICI
                Dim sluzba As New okpmodel.KartaZamestnancePracovniPoziceSluzba
                With sluzba
                    ' This check runs once per position, so a missing identifier only throws for
                    ' an employee who has at least one position in the year.
                    If Not myZENTETRO.IDENTIFIKATORSLUZBY.HasValue Then
                        Throw New StatistikaMPSVException(String.Format("Registrovaná služba pracovníka '{0}' nemá nastavený identifikátor služby.", zam.PRAJM))
                    End If
                    .IdentifikatorSluzby = CULng(myZENTETRO.IDENTIFIKATORSLUZBY.Value)
                    If pomer.PRACOVNI_POZICE.HasValue Then
                        .KodPracovniPozice = pomer.PRACOVNI_POZICE
                    Else
                        .KodPracovniPozice = 2
                    End If
                    .TypPracovnihoPomeru = radek.FORMA_KOD
                    ' Among rows that pass the form filter, forms 1 and 3 report the load. Every
                    ' other form must have a positive ROZSAH.
                    If New Integer() {1, 3, 4}.Contains(pomer.FORMA_ZENTETRO) Then
                        .Uvazek = pomer.UVAZEK_ZENTETRO
                        .UvazekSpecified = True
                    Else
                        If pomer.ROZSAH > 0 Then
                            .RozsahPrace = pomer.ROZSAH
                            .RozsahPraceSpecified = True
                        Else
                            Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' musí mít rozsah práce větší než 0.", zam.PRAJM))
                        End If
                    End If
                    Dim casoveObdobi As New okpmodel.Obdobi
                    casoveObdobi.DatumOd = pomer.DATUMOD.Value
                    ' An open-ended relationship leaves DatumDo unspecified.
                    If pomer.DATUMDO.HasValue Then
                        casoveObdobi.DatumDo = pomer.DATUMDO.Value
                        casoveObdobi.DatumDoSpecified = True
                    End If
                    .Obdobi = New okpmodel.Obdobi() {casoveObdobi}
                End With
                pozice.Add(sluzba)
            Next
            kz.PracovniPoziceSluzba = pozice.ToArray()

            vzdelavani = New List(Of okpmodel.KartaZamestnanceVzdelavani)
            ' Rows are grouped by KOD and their hours summed. For example, two rows with KOD 5 and
            ' 4 and 6 hours become one entry of 10 hours.
            For Each polozka In (From v In myContext.SpMPSV2014_Zamestnanci_Vzdelavani(datumOd, datumDo, idPracovnika).ToArray()
                                 Group By v.KOD Into g = Group
                                 Select KOD, HODINY = g.Sum(Function(f) f.HODINY)).ToArray()

                Dim vz As New okpmodel.KartaZamestnanceVzdelavani
                With vz
                    .KodVzdelavani = polozka.KOD
                    ' A null or zero sum fails this test, so the entry is still sent, with its
                    ' hour count unspecified.
                    If polozka.HODINY > 0 Then
                        .PocetHodin = polozka.HODINY.Value
                        .PocetHodinSpecified = True
                    End If
                End With
                vzdelavani.Add(vz)
            Next
            kz.Vzdelavani = vzdelavani.ToArray()

            karty.Add(kz)
        Next
        vykaz.Items = karty.ToArray()

        slozka = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The file name is okposkytovatel-zaměstnanci-2020.xml, placed directly in the Documents
        ' folder.
        soubor = New IO.FileInfo(slozka & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", rok))
        ObjectToXML(vykaz, soubor)

        Return soubor

    End Function

End Module
