' Builds the yearly MPSV employee statistics as XML files. CreateStatistikaMPSVZamestnanci checks
' the ZenteTro configuration, then dispatches on the year to a year-specific builder, and reports
' any StatistikaMPSVException as an error message. Each builder shown fills a VykazyImport with a
' header and one KartaZamestnance per stored-procedure row, then serializes it into the user's
' Personal folder through ObjectToXML. The entry point then passes the file to CheckValid and
' announces the path. CreateObdobiKlient separately turns a client's intervals into periods
' clipped to one calendar year.
Imports PELVALIX.okpmodel
Imports System.IO

Partial Module modOKPoskytovatel
    ''' <summary>
    ''' Returns the client's periods within year rok, in order of start date, and never returns an
    ''' empty array.
    ''' </summary>
    Private Function CreateObdobiKlient(ByVal myContext As DDataContext, klientID As Integer, rok As Integer) As Obdobi()
        Dim dzahajeniObdobiOd As DateTime = New DateTime(rok, 1, 1)
        Dim dzahajeniObdobiDo As DateTime = PosledniSekunda(12, rok)
        ' Keeps intervals of any Typ except 4 that overlap the year: they start no later than the
        ' year's upper bound and end no earlier than 1 January.
        Dim obdobiKlient = myContext.VwIntervals.Where(Function(i) i.Typ <> 4 And i.Klient = klientID And i.Dzahajeni <= dzahajeniObdobiDo And i.Dukonceni >= dzahajeniObdobiOd).OrderBy(Function(i) i.Dzahajeni).ToArray()
        Dim obdobi As New List(Of Obdobi)
        For Each o In obdobiKlient
            Dim oi As New Obdobi
            ' Clips each interval to the year. For rok 2020, an interval from 5 Nov 2019 to 1 Feb
            ' 2021 becomes 1 Jan 2020 to the date of the 2020 upper bound.
            oi.DatumOd = If(o.Dzahajeni < dzahajeniObdobiOd, dzahajeniObdobiOd.Date, ToDate(o.Dzahajeni).Date)
            oi.DatumDo = If(o.Dukonceni > dzahajeniObdobiDo, dzahajeniObdobiDo.Date, ToDate(o.Dukonceni).Date)
            oi.DatumDoSpecified = True
            obdobi.Add(oi)
        Next
        ' A client with no matching interval gets one period covering the whole year.
        If obdobiKlient.Count = 0 Then
            Dim oi As New Obdobi
            oi.DatumOd = dzahajeniObdobiOd.Date
            oi.DatumDo = dzahajeniObdobiDo.Date
            oi.DatumDoSpecified = True
            obdobi.Add(oi)
        End If
        Return obdobi.ToArray()
    End Function

    ''' <summary>
    ''' The year selects the builder. Only the 2020 builder and the 2021-and-later builder receive
    ''' the context and configuration.
    ''' </summary>
    Public Sub CreateStatistikaMPSVZamestnanci(ByVal rok As Integer)
        Dim myContext As DDataContext = GetAnotherContext()
        Dim ZENTETROConfig = ZentetroKonfigurace(myContext)
        ' A missing configuration or an identifier of 0 stops the export before any data is read.
        If ZENTETROConfig Is Nothing Then
            ChyboveHlaseni("Je třeba nejprve nastavit identifikátor služby a druh sociální služby pomocí menu Nastavení / Ok Poskytovatel.")
            Exit Sub
        ElseIf ZENTETROConfig.IDENTIFIKATORSLUZBY = 0 Then
            ChyboveHlaseni("Je třeba nejprve nastavit identifikátor služby a druh sociální služby pomocí menu Nastavení / Ok Poskytovatel.")
            Exit Sub
        End If
        Dim exportedFile As FileInfo = Nothing
        ' Only StatistikaMPSVException is caught here, and no file is reported after it. Any other
        ' exception propagates to the caller. A year below 2013 matches no case, so exportedFile
        ' stays Nothing and the method ends silently.
        Try
            Select Case rok
                Case 2013
                    exportedFile = ZamestnanciMPSV2013()
                Case 2014
                    exportedFile = ZamestnanciMPSV2014()
                Case 2015
                    exportedFile = ZamestnanciMPSV2015()
                Case 2016
                    exportedFile = ZamestnanciMPSV2016()
                Case 2017
                    exportedFile = ZamestnanciMPSV2017()
                Case 2018
                    exportedFile = ZamestnanciMPSV2018()
                Case 2019
                    exportedFile = ZamestnanciMPSV2019()
                Case 2020
                    exportedFile = ZamestnanciMPSV2020(myContext, ZENTETROConfig)
                Case Is >= 2021
                    exportedFile = ZamestnanciMPSV20XX(rok, myContext, ZENTETROConfig)
            End Select
        Catch ex As StatistikaMPSVException
            ChyboveHlaseni(ex.Message)
        End Try
        If exportedFile IsNot Nothing Then
            ' The success message depends on exportedFile still being set once the validation has
            ' run.
            CheckValid(exportedFile)
            If exportedFile IsNot Nothing Then
                InformacniHlaseni(String.Format("Soubor s daty pro MPSV byl exportován na disk jako '{0}'", exportedFile.FullName))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports the 2013 basic employee cards, with no training data.
    ''' </summary>
    Private Function ZamestnanciMPSV2013() As FileInfo
        Dim rok As Integer = 2013

        Dim exportData As New VykazyImport

        Dim myContext = GetContext(False)
        Dim exportHeader As New Hlavicka
        exportHeader.DatumACasVytvoreni = Now
        ' Major and Minor are joined without a separator, so version 3.12 yields "PelvaLix(312)
        ' ZenteTro Export".
        exportHeader.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        exportHeader.RokVykazu = rok
        exportHeader.VerzeImportu = 1
        exportData.Hlavicka = exportHeader

        Dim listZamestnanci As New List(Of KartaZamestnance)

        ' The procedure receives no year parameter and returns one row per exported employee.
        Dim dataZamestnanci = myContext.SpMPSV2013_Zamestnanci().ToArray()
        For Each d In dataZamestnanci
            Dim kz As New KartaZamestnance
            Dim zi As New KartaZamestnanceZakladniInformace
            With zi
                If d.OSCIS.HasValue Then
                    .IdentifikatorZamestnance = d.OSCIS
                Else
                    ' A missing personal number aborts the whole export, and no file is written,
                    ' because serialization happens only after the loop.
                    Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", d.PRAJM))
                End If
                ' Any value other than "M", including Nothing, is exported as F.
                .Pohlavi = If(d.POHLAVI = "M", PohlaviTyp.M, PohlaviTyp.F)
                .PohlaviSpecified = True
                If d.NAROZENDNE.HasValue Then
                    .RokNarozeni = d.NAROZENDNE.Value.Year
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If
                ' An education code of 0 is treated as unknown and left unspecified.
                If d.VZDELANI.HasValue AndAlso d.VZDELANI.Value <> 0 Then
                    .KodDosazeneVzdelani = d.VZDELANI
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If
                ' In 2013 a practice value of 0 is still exported. The 2014 builder omits values
                ' of 0 or less.
                If d.PRAXE.HasValue Then
                    .PocetLetPraxe = d.PRAXE.Value
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If
                If d.POCET_LET.HasValue Then
                    ' CUShort raises OverflowException for negative values or values above 65535,
                    ' and the caller's Catch does not handle it.
                    .PocetLetPracPomeruVOrg = CUShort(d.POCET_LET.Value)
                    .PocetLetPracPomeruVOrgSpecified = True
                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If
            End With
            kz.ZakladniInformace = zi
            listZamestnanci.Add(kz)
        Next
        exportData.Items = listZamestnanci.ToArray

        Dim appDir As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' The file is written as Zamestnanci2013.xml in the Personal folder.
        Dim exportFile As New FileInfo(appDir & String.Format("\Zamestnanci{0}.xml", rok))
        ObjectToXML(exportData, exportFile)
        Return exportFile
    End Function

    ''' <summary>
    ''' Exports the 2014 employee cards together with each employee's training hours per training
    ''' code for the year.
    ''' </summary>
    Private Function ZamestnanciMPSV2014() As FileInfo
        Dim rok As Integer = 2014

        ' These bounds restrict the training rows fetched for each employee to 2014.
        Dim dzahajeniObdobiOd As DateTime = DateSerial(rok, 1, 1)
        Dim dzahajeniObdobiDo As DateTime = PosledniSekunda(12, rok)

        Dim exportData As New VykazyImport

        Dim myContext = GetContext(False)
        Dim exportHeader As New Hlavicka
        exportHeader.DatumACasVytvoreni = Now
        exportHeader.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        exportHeader.RokVykazu = rok
        exportHeader.VerzeImportu = 1
        exportData.Hlavicka = exportHeader


        Dim listZamestnanci As New List(Of KartaZamestnance)

        Dim dataZamestnanci = myContext.SpMPSV2014_Zamestnanci().ToArray()
        For Each d In dataZamestnanci
            Dim kz As New KartaZamestnance
            Dim zi As New KartaZamestnanceZakladniInformace
            With zi
                If d.OSCIS.HasValue Then
                    .IdentifikatorZamestnance = d.OSCIS.Value
                Else
                    Throw New StatistikaMPSVException(String.Format("Zaměstnanec '{0}' nemá určené osobní číslo.", d.PRAJM))
                End If
                .Pohlavi = If(d.POHLAVI = "M", PohlaviTyp.M, PohlaviTyp.F)
                .PohlaviSpecified = True
                If d.NAROZENDNE.HasValue Then
                    .RokNarozeni = d.NAROZENDNE.Value.Year
                    .RokNarozeniSpecified = True
                Else
                    .RokNarozeniSpecified = False
                End If
                If d.VZDELANI.HasValue AndAlso d.VZDELANI.Value <> 0 Then
                    .KodDosazeneVzdelani = d.VZDELANI.Value
                    .KodDosazeneVzdelaniSpecified = True
                Else
                    .KodDosazeneVzdelaniSpecified = False
                End If
                If Not d.PRAXE Is Nothing AndAlso d.PRAXE.Value > 0 Then
                    .PocetLetPraxe = d.PRAXE.Value
                    .PocetLetPraxeSpecified = True
                Else
                    .PocetLetPraxeSpecified = False
                End If
                ' Zero or negative years of employment are omitted rather than exported as 0.
                If Not d.POCET_LET Is Nothing AndAlso d.POCET_LET.Value > 0 Then
                    .PocetLetPracPomeruVOrg = d.POCET_LET.Value
                    .PocetLetPracPomeruVOrgSpecified = True

                Else
                    .PocetLetPracPomeruVOrgSpecified = False
                End If
            End With
            kz.ZakladniInformace = zi
            ' The employee's ID is passed to the training procedure, so that procedure runs once
            ' per employee.
            Dim idzam = d.ID
            Dim listVzdelani As New List(Of KartaZamestnanceVzdelavani)

            ' Rows are grouped by training code and their hours summed, with null hours skipped.
            ' Two rows for code 5 with 3 and 4 hours become one entry of 7 hours.
            Dim dvzdel = myContext.SpMPSV2014_Zamestnanci_Vzdelavani(New Nullable(Of Date)(dzahajeniObdobiOd), New Nullable(Of Date)(dzahajeniObdobiDo), idzam).ToArray() _
                        .GroupBy(Function(v) v.KOD, Function(v) v, Function(KOD, g) New With {KOD, g}) _
                        .Select(Function(a) New With {a.KOD, .HODINY = a.g.Sum(Function(f) f.HODINY)}).ToArray()
            For Each dvzde In dvzdel
                Dim kzv As New KartaZamestnanceVzdelavani
                With kzv
                    ' Each group needs a non-null KOD; Value on a null code throws
                    ' InvalidOperationException.
                    .KodVzdelavani = dvzde.KOD.Value
                    ' A code whose total is 0 is still listed, but without a PocetHodin value.
                    If dvzde.HODINY > 0 Then
                        .PocetHodin = dvzde.HODINY.Value
                        .PocetHodinSpecified = True
                    End If
                End With
                listVzdelani.Add(kzv)
            Next
            ' An employee with no training rows gets an empty Vzdelavani array.
            kz.Vzdelavani = listVzdelani.ToArray()

            listZamestnanci.Add(kz)
        Next
        exportData.Items = listZamestnanci.ToArray

        Dim appDir As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' The 2014 file is named okposkytovatel-zaměstnanci-2014.xml, unlike the 2013 naming.
        Dim exportFile As New FileInfo(appDir & String.Format("\okposkytovatel-{0}-{1}.xml", "zaměstnanci", rok))
        ObjectToXML(exportData, exportFile)
        Return exportFile
    End Function

End Module
