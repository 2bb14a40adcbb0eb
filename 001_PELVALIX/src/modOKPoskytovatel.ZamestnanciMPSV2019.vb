' Builds the 2019 employee-statistics export as XML and returns the file it was written to. A
' header is filled first. Then one card is built per employee row from the stored procedure,
' combining basic personal data with that employee's training hours, which are summed per training
' code over the reporting year. The cards go into the report object, which ObjectToXML serializes
' to the user's Documents folder.
Partial Module modOKPoskytovatel
    Private Function ZamestnanciMPSV2019() As IO.FileInfo
        Dim rok = 2019
        ' The training query below receives this range: 1 January of the year up to whatever
        ' PosledniSekunda returns for month 12.
        Dim rozsah = DateSerial(rok, 1, 1), rozsah2 = PosledniSekunda(12, rok)
        Dim vykaz As New okpmodel.VykazyImport
        Dim context = GetContext(False)
        Dim cfg = LoadDBConfig(context)
        Dim hlavicka As New okpmodel.Hlavicka
        hlavicka.DatumACasVytvoreni = Now
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        hlavicka.RokVykazu = CType(rok, UInt16)
        hlavicka.VerzeImportu = 1
        vykaz.Hlavicka = hlavicka
        Dim karty As New List(Of okpmodel.KartaZamestnance)

        ' ToArray reads every employee row before the loop starts, so the per-employee training
        ' query runs while no other result is still open.
        For Each z In context.SpMPSV2019_Zamestnanci(cfg.MPSVZamestnanciPomery).ToArray
            Dim item As New okpmodel.KartaZamestnance
            Dim zi = New okpmodel.KartaZamestnanceZakladniInformace

            With zi
                'Zakladni informace
                If Not z.OSCIS.HasValue Then Throw New StatistikaMPSVException($"Zaměstnanec '{z.PRAJM}' nemá určené osobní číslo.")
                .IdentifikatorZamestnance = CStr(z.OSCIS.Value)
                ' Any value other than "M", including Nothing, is exported as F.
                If z.POHLAVI = "M" Then
                    .Pohlavi = okpmodel.PohlaviTyp.M
                Else
                    .Pohlavi = okpmodel.PohlaviTyp.F
                End If
                .PohlaviSpecified = True
                ' A False Specified flag makes the XML serializer omit the matching element.
                If z.NAROZENDNE.HasValue Then .RokNarozeni = CType(z.NAROZENDNE.Value.Year, UInt16) : .RokNarozeniSpecified = True Else .RokNarozeniSpecified = False
                ' Code 0 is omitted and code 8 is reported as 2, so 8 becomes 2 and 5 stays 5.
                If z.VZDELANI.HasValue AndAlso z.VZDELANI.Value <> 0 Then .KodDosazeneVzdelani = CType(If(z.VZDELANI.Value <> 8, z.VZDELANI.Value, 2), UInt16) : .KodDosazeneVzdelaniSpecified = True Else .KodDosazeneVzdelaniSpecified = False
                If z.PRAXE.HasValue AndAlso z.PRAXE.Value > 0 Then .PocetLetPraxe = Convert.ToUInt16(z.PRAXE.Value) : .PocetLetPraxeSpecified = True Else .PocetLetPraxeSpecified = False
                If z.POCET_LET.HasValue AndAlso z.POCET_LET.Value > 0 Then .PocetLetPracPomeruVOrg = Convert.ToUInt16(z.POCET_LET.Value) : .PocetLetPracPomeruVOrgSpecified = True Else .PocetLetPracPomeruVOrgSpecified = False
            End With
            item.ZakladniInformace = zi

            'Vzdělávání

            Dim zamVzdelavani = context.SpMPSV2014_Zamestnanci_Vzdelavani(rozsah, rozsah2, z.ID).ToArray
            ' Rows are summed per code, so two rows with code 3 and 4 and 6 hours become one entry
            ' of code 3 with 10 hours.
            Dim zamVzdelavaniPodleKodu = (From v In zamVzdelavani
                                          Group By v.KOD Into g = Group
                                          Select KOD, HODINY = Aggregate f In g Into Sum(f.HODINY)).ToArray

            'konverze do xml
            Dim vzdelavaniDoXml As New List(Of okpmodel.KartaZamestnanceVzdelavani)
            For Each vz In zamVzdelavaniPodleKodu
                Dim v As New okpmodel.KartaZamestnanceVzdelavani
                With v
                    .KodVzdelavani = CType(vz.KOD.Value, UInt16)
                    ' With null or zero hours the code is still exported, but the hour count is
                    ' left out.
                    If vz.HODINY > 0 Then
                        .PocetHodin = Convert.ToUInt32(vz.HODINY.Value)
                        .PocetHodinSpecified = True
                    End If
                End With
                vzdelavaniDoXml.Add(v)
            Next
            item.Vzdelavani = vzdelavaniDoXml.ToArray

            ' Přidání karty zaměstnance do seznamu
            karty.Add(item)
        Next
        'Uložení do XML
        vykaz.Items = karty.ToArray
        Dim personal = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        ' For 2019 this is "okposkytovatel-zaměstnanci-2019.xml" directly in the Documents folder.
        Dim fi As New IO.FileInfo(personal + String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", rok))
        ObjectToXML(vykaz, fi)
        Return fi
    End Function

End Module
