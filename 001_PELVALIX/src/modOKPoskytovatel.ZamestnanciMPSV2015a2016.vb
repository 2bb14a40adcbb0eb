' Builds the yearly employee export for MPSV as an XML file. Each function reads all employee rows
' from its year's stored procedure and maps each row into a KartaZamestnance card. A card holds
' basic personal data plus training hours, which are summed per training code from a second
' procedure over that year's date window. The cards and a header go into one VykazyImport, which
' is serialized into the user's Documents folder. The 2015 and 2016 functions run the same steps;
' only the employee procedure, the year and the 2016 remapping of education code 8 differ.
Imports PELVALIX.XMLutils
Imports PELVALIX.okpmodel
Imports System.IO
Imports System.Environment
Partial Module modOKPoskytovatel

    ''' <summary>
    ''' Export zaměstnanců pro MPSV .. rok 2015
    ''' </summary>
    Private Function ZamestnanciMPSV2015() As FileInfo

        ' Rok drives the header year, the training date window and the output file name.
        Dim Rok As Integer = 2015
        Dim LimitOd As Date = DateSerial(Rok, 1, 1)
        ' LimitOd and LimitDo are passed to the training procedure below to limit its rows to the
        ' report year.
        Dim LimitDo As Date = PosledniSekunda(12, Rok)

        Dim Export As New VykazyImport
        Dim context As DDataContext = GetContext(False)

        Dim Hlavicka As New okpmodel.Hlavicka
        Hlavicka.DatumACasVytvoreni = Now()
        ' Major and minor versions are joined without a separator, so 3 and 12 give "PelvaLix(312)
        ' ZenteTro Export".
        Hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Hlavicka.RokVykazu = Rok
        Hlavicka.VerzeImportu = 1

        Export.Hlavicka = Hlavicka

        Dim Zamestnanci As New List(Of KartaZamestnance)

        ' ToArray reads all employee rows before the loop; inside it, the training procedure is
        ' then called once per employee.
        For Each z In context.SpMPSV2015_Zamestnanci.ToArray

            Dim ExportZam As New okpmodel.KartaZamestnance

            'ZAKLADNI INFORMACE
            Dim ZalZam As New okpmodel.KartaZamestnanceZakladniInformace
            With ZalZam
                ' A missing personal number stops the whole export with an exception naming the
                ' employee by PRAJM. No file is written in that case, because serialization runs
                ' only after the loop.
                If Not z.OSCIS.HasValue Then Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", z.PRAJM))
                .IdentifikatorZamestnance = z.OSCIS.Value

                ' Any value other than "M", including Nothing or a lowercase "m", is exported as
                ' F.
                If z.POHLAVI = "M" Then .Pohlavi = PohlaviTyp.M Else .Pohlavi = PohlaviTyp.F
                ' Each …Specified flag travels with its value property and marks whether that
                ' value is present in the exported card.
                .PohlaviSpecified = True

                If z.NAROZENDNE.HasValue Then
                    .RokNarozeni = z.NAROZENDNE.Value.Year
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If

                ' A code of 0 counts the same as a missing value, so no education code is
                ' exported.
                If z.VZDELANI.HasValue AndAlso z.VZDELANI.Value <> 0 Then
                    .KodDosazeneVzdelani = z.VZDELANI.Value
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If

                If z.PRAXE.HasValue AndAlso z.PRAXE.Value > 0 Then
                    ' Zero or negative years are treated as not given; values above 65535 make
                    ' Convert.ToUInt16 throw OverflowException.
                    .PocetLetPraxe = Convert.ToUInt16(z.PRAXE.Value)
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If

                ' The rule for years of practice applies here as well: only positive values are
                ' exported.
                If z.POCET_LET.HasValue AndAlso z.POCET_LET.Value > 0 Then
                    .PocetLetPracPomeruVOrg = Convert.ToUInt16(z.POCET_LET.Value)
                    .PocetLetPracPomeruVOrgSpecified = True
                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If

            End With

            ExportZam.ZakladniInformace = ZalZam

            'VZDELAVANI
            Dim IDzamestnance As Integer? = z.ID
            Dim VZD As New List(Of KartaZamestnanceVzdelavani)

            ' Rows are grouped by KOD and their HODINY values are summed, with null hours skipped.
            ' For example, rows (KOD 5, 8 h) and (KOD 5, 4 h) become one item with KOD 5 and 12
            ' hours.
            Dim VZDS = context.SpMPSV2014_Zamestnanci_Vzdelavani(LimitOd, LimitDo, IDzamestnance).ToArray _
            .GroupBy(Function(v) v.KOD) _
            .Select(Function(v) New With {.KOD = v.Key, .HODINY = v.Sum(Function(f) f.HODINY)}).ToArray

            For Each v In VZDS

                Dim VZDI As New okpmodel.KartaZamestnanceVzdelavani
                With VZDI
                    .KodVzdelavani = v.KOD.Value
                    ' A code whose total is 0 is still added to the list, but without any hours
                    ' set.
                    If v.HODINY > 0 Then
                        .PocetHodin = Convert.ToUInt32(v.HODINY.Value)
                        .PocetHodinSpecified = True
                    End If
                End With
                VZD.Add(VZDI)
            Next

            ' An employee with no training rows gets an empty array, not Nothing.
            ExportZam.Vzdelavani = VZD.ToArray

            Zamestnanci.Add(ExportZam)
        Next

        Export.Items = Zamestnanci.ToArray

        Dim FolderPath As String = GetFolderPath(SpecialFolder.MyDocuments)
        ' For Rok 2015, the file is Documents\okposkytovatel-zaměstnanci-2015.xml.
        Dim FI As New FileInfo(FolderPath & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", Rok))
        ' Serialization writes the file; the caller receives only its FileInfo.
        ObjectToXML(Export, FI)
        Return FI
    End Function
    ''' <summary>
    ''' Export zaměstnanců pro MPSV .. rok 2016
    ''' </summary>
    Private Function ZamestnanciMPSV2016() As FileInfo

        Dim Rok As Integer = 2016
        Dim LimitOd As Date = DateSerial(Rok, 1, 1)
        Dim LimitDo As Date = PosledniSekunda(12, Rok)

        Dim Export As New VykazyImport
        Dim context As DDataContext = GetContext(False)

        Dim Hlavicka As New okpmodel.Hlavicka
        Hlavicka.DatumACasVytvoreni = Now()
        Hlavicka.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Hlavicka.RokVykazu = Rok
        Hlavicka.VerzeImportu = 1

        Export.Hlavicka = Hlavicka

        Dim Zamestnanci As New List(Of KartaZamestnance)

        ' The employee rows come from the 2016 procedure, while the training query below still
        ' uses the SpMPSV2014 procedure with the 2016 date window.
        For Each z In context.SpMPSV2016_Zamestnanci.ToArray

            Dim ExportZam As New okpmodel.KartaZamestnance

            'ZAKLADNI INFORMACE
            Dim ZalZam As New okpmodel.KartaZamestnanceZakladniInformace
            With ZalZam
                ' A missing personal number aborts the 2016 export in the same way as the 2015
                ' one.
                If Not z.OSCIS.HasValue Then Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", z.PRAJM))
                .IdentifikatorZamestnance = z.OSCIS.Value

                If z.POHLAVI = "M" Then .Pohlavi = PohlaviTyp.M Else .Pohlavi = PohlaviTyp.F
                .PohlaviSpecified = True

                If z.NAROZENDNE.HasValue Then
                    .RokNarozeni = z.NAROZENDNE.Value.Year
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If

                If z.VZDELANI.HasValue AndAlso z.VZDELANI.Value <> 0 Then
                    ' The only mapping change from 2015: education code 8 is exported as 2, and
                    ' every other non-zero code passes through unchanged. For example, 8 becomes 2
                    ' and 5 stays 5.
                    .KodDosazeneVzdelani = If(z.VZDELANI.Value <> 8, z.VZDELANI.Value, 2)
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If

                If z.PRAXE.HasValue AndAlso z.PRAXE.Value > 0 Then
                    .PocetLetPraxe = Convert.ToUInt16(z.PRAXE.Value)
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If

                If z.POCET_LET.HasValue AndAlso z.POCET_LET.Value > 0 Then
                    .PocetLetPracPomeruVOrg = Convert.ToUInt16(z.POCET_LET.Value)
                    .PocetLetPracPomeruVOrgSpecified = True
                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If

            End With

            ExportZam.ZakladniInformace = ZalZam

            'VZDELAVANI
            Dim IDzamestnance As Integer? = z.ID
            Dim VZD As New List(Of KartaZamestnanceVzdelavani)

            ' The per-code summing works as in 2015, with one item per distinct KOD in 2016.
            Dim VZDS = context.SpMPSV2014_Zamestnanci_Vzdelavani(LimitOd, LimitDo, IDzamestnance).ToArray _
            .GroupBy(Function(v) v.KOD) _
            .Select(Function(v) New With {.KOD = v.Key, .HODINY = v.Sum(Function(f) f.HODINY)}).ToArray

            For Each v In VZDS

                Dim VZDI As New okpmodel.KartaZamestnanceVzdelavani
                With VZDI
                    .KodVzdelavani = v.KOD.Value
                    If v.HODINY > 0 Then
                        .PocetHodin = Convert.ToUInt32(v.HODINY.Value)
                        .PocetHodinSpecified = True
                    End If
                End With
                VZD.Add(VZDI)
            Next

            ExportZam.Vzdelavani = VZD.ToArray

            Zamestnanci.Add(ExportZam)
        Next

        Export.Items = Zamestnanci.ToArray

        Dim FolderPath As String = GetFolderPath(SpecialFolder.MyDocuments)
        ' For Rok 2016, the file is Documents\okposkytovatel-zaměstnanci-2016.xml.
        Dim FI As New FileInfo(FolderPath & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", Rok))
        ObjectToXML(Export, FI)
        Return FI

    End Function

End Module
