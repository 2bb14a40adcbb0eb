' Builds invoices for the clients whose IDs come from grdTabulka, then previews them, saves them
' as PDFs or emails them. TiskFaktur picks one of four stored procedures by the current Agenda and
' keeps only rows that have an amount to pay. It turns each kept row into a FAKTURA through a
' Faktury object and hands the list to a report preview or to one of two export methods. Both
' exporters render each invoice alone into a PDF in a folder derived from the period's first date.
' The email exporter then mails each saved PDF to the address stored on the matching KLIENT
' record.
Imports DevExpress.XtraGrid
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Output is chosen in a fixed order: JenVyuctovani wins over PDFZvlast, which wins over
    ''' EmailZvlast, and the rptFaktura preview is the fallback. If Agenda matches none of the four
    ''' branches, the empty invoice list still goes to the chosen output.
    ''' </summary>
    Private Sub TiskFaktur(SkutecnyFiltr As PlatbaFiltr, SkupinaUkonu As KeyValuePair(Of Integer, String),
                           JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False, Optional PDFZvlast As Boolean = False,
                           Optional EmailZvlast As Boolean = False)

        Dim SeznamFaktur As New List(Of FAKTURA)
        ' The loaded configuration supplies the rounding mode passed to every stored procedure and
        ' is also handed to Faktury, so both use the same settings.
        Dim mykonfigurace = LoadDBConfig(GetContext(False))
        Dim oFakturace As Faktury = New Faktury(myContext, mykonfigurace, myuserSettings)
        If Agenda = TypAgendy.Platba_Klasicky Then
            Dim sezPotrebne As List(Of SpPS9BeginPlatbaResult)
            ' Rows with BUDEPLATIT of zero or below are dropped, so no invoice is built for a
            ' client who owes nothing.
            sezPotrebne = (From x In myContext.SpPS9BeginPlatba(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, mykonfigurace.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
                           Where x.BUDEPLATIT > 0 Select x).ToList
            For Each radka In sezPotrebne
                SeznamFaktur.Add(oFakturace.FakturaUhradaKlasicky(radka, SkutecnyFiltr.Mesic, SkupinaUkonu, JenVyuctovani, Duskutecneni, FakultativniZvlast))
            Next
        ElseIf Agenda = TypAgendy.Platba_Spojeny Then
            Dim sezPotrebne As List(Of SpPS9BeginSpojenaPlatbaResult)
            sezPotrebne = (From x In myContext.SpPS9BeginSpojenaPlatba(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, mykonfigurace.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
                           Where x.BUDEPLATIT > 0 Select x).ToList
            For Each radka In sezPotrebne
                SeznamFaktur.Add(oFakturace.FakturaUhradaSpojeny(radka, SkutecnyFiltr.Mesic, SkupinaUkonu, JenVyuctovani, Duskutecneni, FakultativniZvlast))
            Next
        ElseIf Agenda = TypAgendy.Platba_Spojeny_Dopredu Then
            Dim sezPotrebne As List(Of SpPS9BeginSpojenaPlatbaDopreduResult)
            sezPotrebne = (From x In myContext.SpPS9BeginSpojenaPlatbaDopredu(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, mykonfigurace.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
                           Where x.BUDEPLATIT > 0 Select x).ToList
            For Each radka In sezPotrebne
                SeznamFaktur.Add(oFakturace.FakturaUhradaSpojenyDopredu(radka, SkutecnyFiltr.Mesic, SkupinaUkonu, JenVyuctovani, Duskutecneni, FakultativniZvlast))
            Next
        ElseIf Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then
            Dim sezPotrebne As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
            ' Unlike the other three branches, this one keeps negative amounts too. A row with
            ' BUDEPLATIT of -150 still yields an invoice here.
            sezPotrebne = (From x In myContext.SpPS9BeginSpojenaPlatbaDopreduVratka(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, mykonfigurace.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
                           Where x.BUDEPLATIT <> 0 Select x).ToList
            For Each radka In sezPotrebne
                SeznamFaktur.Add(oFakturace.FakturaUhradaSpojenyDopreduVratka(radka, SkutecnyFiltr.Mesic, SkupinaUkonu, JenVyuctovani, Duskutecneni, FakultativniZvlast))
            Next
        End If
        ' The billing-only preview uses rptFaktura2 and always passes False as its last argument,
        ' ignoring FakultativniZvlast.
        If JenVyuctovani Then
            Dim ZobrazitReport As New rptFaktura2(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key, False)
            ZobrazitReport.ReportName = "Faktura"
            ZobrazReport(ZobrazitReport, SeznamFaktur)
        ElseIf PDFZvlast Then
            ExportFakturFakultativniPDFZvlast(SeznamFaktur, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu, FakultativniZvlast)
        ElseIf EmailZvlast Then
            ExportFakturFakultativniEmailZvlast(SeznamFaktur, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu, FakultativniZvlast)
        Else
            Dim ZobrazitReport As New rptFaktura(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key, FakultativniZvlast)
            ZobrazitReport.ReportName = "Faktura"
            ZobrazReport(ZobrazitReport, SeznamFaktur)
        End If
    End Sub

    ''' <summary>
    ''' Wrapping each invoice in its own one-item list makes every PDF hold exactly one invoice. The
    ''' count shown afterwards includes only saves that returned True.
    ''' </summary>
    Private Sub ExportFakturFakultativniPDFZvlast(SeznamFaktur As List(Of FAKTURA), prvniho As Date, posledniho As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), fakultativniZvlast As Boolean)
        Dim Mujexport As New ReportExport
        Dim jmenosouboru As String
        Dim PathToSlozka = Mujexport.PathToSlozkaDavky(prvniho)
        Dim pathKSoubor As String
        Dim PocetFaktur As Integer = 0
        Dim myZENTETRO As ZENTETRO = ZentetroKonfigurace(myContext)
        For Each jednaFaktura In SeznamFaktur
            ' The file name is built as Faktura_, the service name, OSCIS, the trimmed ONAZEV and
            ' the year and month of prvniho. If OKPSLUZBY is Nothing, that segment is empty and
            ' the name starts with Faktura__.
            jmenosouboru = $"Faktura_{If(myZENTETRO.OKPSLUZBY Is Nothing, "", myZENTETRO.OKPSLUZBY.NAZEV)}_{jednaFaktura.OSCIS}_{Trim(jednaFaktura.ONAZEV)}_{prvniho:yyyyMM}.pdf"
            ' Invalid characters are stripped from the file name only, before it is joined to the
            ' folder path, so the folder's own separators survive.
            pathKSoubor = IO.Path.Combine(PathToSlozka, OdstranNepovoleneZnakySoubor(jmenosouboru))
            Dim SeznamFakturNaUlozeni As New List(Of FAKTURA) From {jednaFaktura}
            If Mujexport.UlozReportdoPDF(New rptFaktura(prvniho, posledniho, SkupinaUkonu.Key, fakultativniZvlast), SeznamFakturNaUlozeni, pathKSoubor, False) Then
                PocetFaktur += 1
            End If
        Next

        ' {0} is filled with the number of saved PDFs and {1} with the target folder.
        Dim vysledek As MsgBoxResult = DotazovaciHlaseni("Uloženo {0} faktur(y) ve formátu PDF do složky '{1}'. Chcete otevřít složku s fakturami?",
                   {PocetFaktur, PathToSlozka})
        If vysledek = MsgBoxResult.Yes Then
            Try
                ' Passing a folder path to Process.Start opens it in the shell. Any exception is
                ' shown to the user instead of ending the export.
                Process.Start(PathToSlozka)
            Catch ex As Exception
                ChyboveHlaseni(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Produces the same PDFs as the PDF exporter, then collects a name, address and attachment for
    ''' each one and sends them all in one PosliMaily call.
    ''' </summary>
    Private Sub ExportFakturFakultativniEmailZvlast(SeznamFaktur As List(Of FAKTURA), prvniho As Date, posledniho As Date, SkupinaUkonu As KeyValuePair(Of Integer, String), fakultativniZvlast As Boolean)
        Dim Mujexport As New ReportExport
        Dim jmenosouboru As String
        Dim PathToSlozka = Mujexport.PathToSlozkaDavky(prvniho)
        Dim pathKSoubor As String
        Dim PocetFaktur As Integer = 0

        Dim mojekomuposlat As New List(Of JmenoKomuPriloha)
        Dim myZENTETRO As ZENTETRO = ZentetroKonfigurace(myContext)
        For Each jednaFaktura In SeznamFaktur
            jmenosouboru = $"Faktura_{If(myZENTETRO.OKPSLUZBY Is Nothing, "", myZENTETRO.OKPSLUZBY.NAZEV)}_{jednaFaktura.OSCIS}_{Trim(jednaFaktura.ONAZEV)}_{prvniho:yyyyMM}.pdf"
            pathKSoubor = IO.Path.Combine(PathToSlozka, OdstranNepovoleneZnakySoubor(jmenosouboru))
            Dim SeznamFakturNaUlozeni As New List(Of FAKTURA) From {jednaFaktura}
            If Mujexport.UlozReportdoPDF(New rptFaktura(prvniho, posledniho, SkupinaUkonu.Key, fakultativniZvlast), SeznamFakturNaUlozeni, pathKSoubor, False) Then
                PocetFaktur += 1
            Else
                ' A failed save skips the rest of the loop body, so no mail entry points at a
                ' missing file.
                Continue For
            End If
            Dim KlientId As Integer = jednaFaktura.ID
            Dim komujsem As String
            komujsem = Trim(jednaFaktura.ONAZEV)

            ' The invoice's ID is matched against KLIENT.ID. If no client matches, FirstOrDefault
            ' yields Nothing and the entry is still added with an empty KOMU.
            Dim myEmail = myContext.KLIENTs.Where(Function(k) k.ID = KlientId).Select(Function(k) k.EMAIL).FirstOrDefault

            ' Added only when the PDF save above succeeded.
            mojekomuposlat.Add(New JmenoKomuPriloha With {.JMENO = komujsem, .KOMU = myEmail, .PRILOHA = pathKSoubor})
        Next
        ' One entry is added per saved invoice, so this is false when no PDF was saved.
        If mojekomuposlat.Count > 0 Then
            Dim Mujmailing As New Mailing
            Dim MujtextMailu As String
            ' When the configured body text equals this exact template, the month and year are
            ' filled in here. Any other text goes through NahradText with the period start.
            If myConfig.emailtext = "Posíláme Vám vyúčtování péče za měsíc mmmm/yyyy." Then
                MujtextMailu = $"Posíláme Vám vyúčtování péče za měsíc {prvniho:MM}/{prvniho:yyyy}."
            Else
                MujtextMailu = Mujmailing.NahradText(myConfig, prvniho)
            End If
            ' The subject comes from configuration and every recipient gets the same body text.
            Mujmailing.PosliMaily(mojekomuposlat, myConfig.emailPredmet, MujtextMailu)
        Else
            ' This is reached when the invoice list was empty or every PDF save failed.
            InformacniHlaseni("Není komu poslat email.")
        End If
    End Sub

    ''' <summary>
    ''' Removes every character from GetInvalidFileNameChars one at a time, so "A/B:C" becomes "ABC"
    ''' on Windows. Nothing is put in their place.
    ''' </summary>
    Private Function OdstranNepovoleneZnakySoubor(soubor As String) As String
        For Each jednasekce As Char In IO.Path.GetInvalidFileNameChars()
            soubor = Replace(soubor, jednasekce, "")
        Next
        Return soubor
    End Function

End Class
