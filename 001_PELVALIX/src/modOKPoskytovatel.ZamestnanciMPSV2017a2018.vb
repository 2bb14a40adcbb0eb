' Builds the yearly employee report for 2017 or 2018 and saves it as an XML file. Each function
' reads employees from a year-specific stored procedure and turns each one into a
' basic-information card. It then attaches that employee's training hours, summed per training
' code over the whole year, and serializes the header plus all cards into the user's Personal
' folder. The two functions differ only in the year and the employee procedure; both use the same
' training procedure. An employee without a personal number aborts the export with an exception
' before anything is written.
Imports System.IO
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel

    Private Function ZamestnanciMPSV2017() As FileInfo
        Dim rok As Integer = 2017

        Dim datumOd = DateSerial(rok, 1, 1)
        ' Together with datumOd this bounds the training query to the report year, from 1 January
        ' of rok to the value PosledniSekunda returns for month 12.
        Dim datumDo = PosledniSekunda(12, rok)

        Dim vyvykazy As New VykazyImport
        ' The same context serves both the employee query and the per-employee training queries
        ' inside the loop.
        Dim db As DDataContext = GetContext(False)

        Dim hlavicka As New Hlavicka
        hlavicka.DatumACasVytvoreni = Now
        ' Major and minor are joined with no separator, so version 3.12 gives "PelvaLix(312) ZenteTro
        ' Export".
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        hlavicka.RokVykazu = CType(rok, UShort)
        hlavicka.VerzeImportu = 1
        vyvykazy.Hlavicka = hlavicka


        Dim kartyZam As New List(Of KartaZamestnance)
        ' ToArray reads every employee row before the loop starts, so the nested training query is
        ' not issued while this result is still being read.
        For Each zam In db.SpMPSV2017_Zamestnanci().ToArray()
            Dim kz As New KartaZamestnance
            Dim kartaZamZakodajeInfo As New KartaZamestnanceZakladniInformace
            With kartaZamZakodajeInfo
                ' The exception message identifies the employee by PRAJM because OSCIS, the value
                ' that becomes the identifier, is missing.
                If Not zam.OSCIS.HasValue Then
                    Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", zam.PRAJM))
                End If
                .IdentifikatorZamestnance = CStr(zam.OSCIS.Value)
                ' Any value other than "M", including Nothing or lowercase "m", is written as F,
                ' and PohlaviSpecified is always set, so every card carries a gender.
                If zam.POHLAVI = "M" Then
                    .Pohlavi = PohlaviTyp.M
                Else
                    .Pohlavi = PohlaviTyp.F
                End If
                .PohlaviSpecified = True


                ' Each optional value below is paired with a Specified flag; leaving the flag
                ' False marks the element as absent rather than writing a default such as 0.
                If zam.NAROZENDNE.HasValue Then
                    .RokNarozeni = CUShort(zam.NAROZENDNE.Value.Year)
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If


                ' Null or 0 means no education code is written, and code 8 is remapped to 2 while
                ' other codes pass through, e.g. 8 becomes 2 and 5 stays 5.
                If zam.VZDELANI.HasValue AndAlso zam.VZDELANI.Value <> 0 Then
                    .KodDosazeneVzdelani = CUShort(If(zam.VZDELANI.Value <> 8, zam.VZDELANI.Value, 2))
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If

                ' Zero or negative years are omitted rather than written as 0; Convert.ToUInt16
                ' throws OverflowException for values above 65535.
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
            kz.ZakladniInformace = kartaZamZakodajeInfo

            Dim idzam = zam.ID
            Dim Kartyvzdelani As New List(Of KartaZamestnanceVzdelavani)
            ' Rows are grouped by KOD and their HODINY summed, so rows (3, 2h), (3, 4h), (5, 1h)
            ' yield two cards, (3, 6) and (5, 1).
            For Each kv In (From v In db.SpMPSV2014_Zamestnanci_Vzdelavani(datumOd, datumDo, idzam).ToArray()
                            Group v By v.KOD Into g = Group
                            Select KOD, HODINY = g.Sum(Function(f) f.HODINY)).ToArray()

                Dim VzdelanZamestnance As New KartaZamestnanceVzdelavani

                With VzdelanZamestnance
                    ' KOD.Value throws InvalidOperationException if a group's code is Nothing.
                    .KodVzdelavani = CUShort(kv.KOD.Value)
                    ' A null or zero total compares as not greater than 0, so the card is still
                    ' added but carries only the code, with PocetHodinSpecified left False.
                    If kv.HODINY > 0 Then
                        .PocetHodin = Convert.ToUInt32(kv.HODINY.Value)
                        .PocetHodinSpecified = True
                    End If

                End With
                Kartyvzdelani.Add(VzdelanZamestnance)

            Next
            ' An employee with no training rows gets an empty array here, not Nothing.
            kz.Vzdelavani = Kartyvzdelani.ToArray()
            kartyZam.Add(kz)
        Next

        vyvykazy.Items = kartyZam.ToArray()

        Dim ulozit = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' For 2017 this gives a path such as the Personal folder followed by
        ' "\okposkytovatel-zaměstnanci-2017.xml".
        Dim soubor = New FileInfo(ulozit & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", rok))
        ' The returned FileInfo lets the caller locate the file that ObjectToXML has just written.
        ObjectToXML(vyvykazy, soubor)
        Return soubor
    End Function
    ''' <summary>
    ''' Mirrors ZamestnanciMPSV2017 step for step, but reads employees through
    ''' SpMPSV2018_Zamestnanci and uses 2018 as both the header year and the training date range.
    ''' </summary>
    Private Function ZamestnanciMPSV2018() As FileInfo
        Dim rok As Integer = 2018

        Dim datumOd = DateSerial(rok, 1, 1)
        Dim datumDo = PosledniSekunda(12, rok)

        Dim vyvykazy As New VykazyImport
        Dim db As DDataContext = GetContext(False)

        Dim hlavicka As New Hlavicka
        hlavicka.DatumACasVytvoreni = Now
        hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        hlavicka.RokVykazu = CType(rok, UShort)
        hlavicka.VerzeImportu = 1
        vyvykazy.Hlavicka = hlavicka

        Dim kartyZam As New List(Of KartaZamestnance)
        For Each zam In db.SpMPSV2018_Zamestnanci().ToArray()
            Dim kz As New KartaZamestnance
            Dim kartaZamZakodajeInfo As New KartaZamestnanceZakladniInformace
            With kartaZamZakodajeInfo
                If Not zam.OSCIS.HasValue Then
                    Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", zam.PRAJM))
                End If
                .IdentifikatorZamestnance = CStr(zam.OSCIS.Value)
                If zam.POHLAVI = "M" Then
                    .Pohlavi = PohlaviTyp.M
                Else
                    .Pohlavi = PohlaviTyp.F
                End If
                .PohlaviSpecified = True


                If zam.NAROZENDNE.HasValue Then
                    .RokNarozeni = CUShort(zam.NAROZENDNE.Value.Year)
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If
                If zam.VZDELANI.HasValue AndAlso zam.VZDELANI.Value <> 0 Then
                    .KodDosazeneVzdelani = CUShort(If(zam.VZDELANI.Value <> 8, zam.VZDELANI.Value, 2))
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If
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
            kz.ZakladniInformace = kartaZamZakodajeInfo

            Dim idzam = zam.ID
            Dim Kartyvzdelani As New List(Of KartaZamestnanceVzdelavani)
            ' Training still comes from the SpMPSV2014 procedure, limited here to the 2018 dates.
            For Each kv In (From v In db.SpMPSV2014_Zamestnanci_Vzdelavani(datumOd, datumDo, idzam).ToArray()
                            Group v By v.KOD Into g = Group
                            Select KOD, HODINY = g.Sum(Function(f) f.HODINY)).ToArray()

                Dim VzdelanZamestnance As New KartaZamestnanceVzdelavani

                With VzdelanZamestnance
                    .KodVzdelavani = CUShort(kv.KOD.Value)
                    If kv.HODINY > 0 Then
                        .PocetHodin = Convert.ToUInt32(kv.HODINY.Value)
                        .PocetHodinSpecified = True
                    End If
                End With
                Kartyvzdelani.Add(VzdelanZamestnance)

            Next
            kz.Vzdelavani = Kartyvzdelani.ToArray()
            kartyZam.Add(kz)
        Next
        vyvykazy.Items = kartyZam.ToArray()

        Dim ulozit = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Produces "okposkytovatel-zaměstnanci-2018.xml", so the 2017 and 2018 exports sit side by
        ' side instead of sharing a name.
        Dim soubor = New FileInfo(ulozit & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", rok))
        ObjectToXML(vyvykazy, soubor)
        Return soubor
    End Function

End Module
