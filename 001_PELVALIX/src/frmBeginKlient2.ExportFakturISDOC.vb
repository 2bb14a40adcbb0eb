' Collects client invoices for one billing period into FAKTURA objects and hands them all to
' ISDOCFaktury for XML generation. ExportFakturyISDOC picks one of four stored-procedure pairs by
' the form's Agenda. The first procedure returns one row per client with the amount BUDEPLATIT,
' and for each kept row a second procedure returns the line items, which become FAKDETAIL entries.
' Supplier data comes from myConfig, client data from FindKlient and the header row, and dates
' from the Duskutecneni argument plus myuserSettings.fsplatnost. Only after the chosen branch
' finishes is the list turned into an array and GenerateXML called once.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Printing
Imports SinKien.IBAN4Net
Imports System.Data.Linq.SqlClient
Imports System.EventArgs
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports System.Xml.Serialization

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Start"

    ''' <summary>
    ''' SkutecnyFiltr supplies the period bounds prvniho and posledniho, plus Mesic, Okrsek,
    ''' Pecovatelka and Donator. SkupinaUkonu.Value goes to the header procedure and
    ''' SkupinaUkonu.Key to the line-item procedure. JenVyuctovani switches the invoice wording and
    ''' skips NahradVSSS, while FakultativniZvlast only matters in the Platba_Klasicky branch. When
    ''' Agenda matches none of the four branches, nothing is collected and an empty array is still
    ''' passed to the export.
    ''' </summary>
    Private Sub ExportFakturyISDOC(SkutecnyFiltr As PlatbaFiltr, SkupinaUkonu As KeyValuePair(Of Integer, String), JenVyuctovani As Boolean, Duskutecneni As Date, Optional FakultativniZvlast As Boolean = False)
        ' Shared by all branches; each kept client row adds exactly one FAKTURA, in the order the
        ' header procedure returns the rows.
        Dim seznamfaktur As New List(Of FAKTURA)

        If Agenda = TypAgendy.Platba_Klasicky Then
            ' The same nine arguments are passed in every branch. The empty string is a fixed
            ' argument, and the ID list comes from grdTabulka rows picked with
            ' MetodaVyberuEnum.Oznacene. ToList reads the procedure result once into memory.
            Dim UkonyList = myContext.SpPS9BeginPlatba(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, myConfig.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList

            ' Clients with a BUDEPLATIT of zero or below get no invoice here; for example, a row
            ' with 0 is dropped and a row with 150 is kept.
            Dim vyfiltrovanySeznam = From x In (UkonyList) Where x.BUDEPLATIT > 0 Select x
            ' Materializes the filtered rows, so the loop below works from a fixed list while it
            ' issues further calls on myContext.
            Dim vyfiltrovanySeznamZ = (From x In (vyfiltrovanySeznam) Select x).ToList


            For Each itemKlient As SpPS9BeginPlatbaResult In vyfiltrovanySeznamZ
                Dim faktura As New FAKTURA
                ' Mesic is formatted as a two-digit month followed by a two-digit year, so month 3
                ' gives a value starting with 03. This field uses Mesic, whereas the wording below
                ' uses prvniho.
                faktura.MesicRok = SkutecnyFiltr.Mesic.ToString("MMyy")
                'seznam nastaveni z vlastní firmy pro fakturu
                faktura.DNAZEV = myConfig.fnazev
                faktura.DPRIJMENI = myConfig.fprijmeni
                faktura.DJMENO = myConfig.fjmeno
                faktura.DULICE = myConfig.fulice
                faktura.DPSC = myConfig.fpsc
                faktura.DMESTO = myConfig.fmesto
                faktura.DICO = myConfig.fico
                faktura.DDIC = myConfig.fdic
                faktura.DBANKA = myConfig.fbanka
                faktura.DUCET = myConfig.fucet

                'Seznam současného klienta pro fakturu
                Dim curKlientID = FindKlient(itemKlient.ID, myContext)
                ' FindKlient must return a client for every row ID, because its result is
                ' dereferenced without a check. The KLIENT record supplies ID, OSCIS, RODNE,
                ' OKRSEK, TRASAVS and TITUL, while the names and address come from the procedure
                ' row.
                faktura.ID = curKlientID.ID
                ' An OSCIS without a value becomes an empty string rather than Nothing.
                faktura.OSCIS = If(curKlientID.OSCIS.HasValue, curKlientID.OSCIS.ToString, "")
                faktura.RODNE = curKlientID.RODNE
                faktura.OKRSEK = curKlientID.OKRSEK
                ' IIf evaluates both operands and returns Object, so the assignment converts the
                ' result; a client without TRASAVS gets 0.
                faktura.IDTRASY = IIf(curKlientID.TRASAVS.HasValue = True, curKlientID.TRASAVS, 0)

                ' In Visual Basic a Nothing TITUL compares equal to the empty string, so both
                ' cases fall through to PRAJM. With a title, the name is built as title, surname
                ' and first name separated by single spaces.
                If curKlientID.TITUL <> "" Then
                    faktura.ONAZEV = String.Format("{0} {1} {2}", curKlientID.TITUL, itemKlient.PRIJMENI, itemKlient.JMENO)
                Else
                    faktura.ONAZEV = itemKlient.PRAJM
                End If
                faktura.OPRIJMENI = itemKlient.PRIJMENI
                faktura.OULICE = itemKlient.ULICE
                faktura.OPSC = itemKlient.PSC
                faktura.OMESTO = itemKlient.MESTO

                faktura.KS = myConfig.fks
                ' Duskutecneni serves as both the issue date and DUSKUTECNENI, and is also the
                ' base for the due date.
                faktura.DVYSTAVENI = Duskutecneni
                faktura.DUSKUTECNENI = Duskutecneni
                ' The due date is Duskutecneni plus fsplatnost calendar days. With a setting of 14
                ' it lands two weeks later, rolling into the next month when needed.
                faktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myuserSettings.fsplatnost, Duskutecneni)

                ' With JenVyuctovani the invoice only lists the work performed and NahradVSSS is
                ' not called. Otherwise the billing wording is used and NahradVSSS receives the
                ' invoice, the period start and the context. Month names in both texts follow the
                ' current culture used by ToString.
                If JenVyuctovani = True Then
                    faktura.Zneni = "Provedené úkony v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                Else
                    faktura.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                    'Uprava VS, SS - 07.2019
                    NahradVSSS(faktura, SkutecnyFiltr.prvniho, myContext)
                End If
                faktura.Zpusobuhrady = NTS(itemKlient.ZPUSOBUHRADY)

                ' The header total is taken from BUDEPLATIT as returned, not summed from the line
                ' items added below, so the two are not reconciled here.
                faktura.SDPH = itemKlient.BUDEPLATIT

                ' Selects which line-item procedure supplies the FAKDETAIL rows; both take the
                ' client ID, the period bounds and SkupinaUkonu.Key.
                If FakultativniZvlast = False Then
                    Dim seznamUkonu = myContext.SpSeznamUkonuNaStvrzence(itemKlient.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key)

                    For Each itemUkon As SpSeznamUkonuNaStvrzenceResult In seznamUkonu
                        Dim dokl As New FAKDETAIL
                        dokl.POPIS = itemUkon.NAZEV
                        ' POCETX, CENAX, CELKEM and FAKULTATIVNI are nullable. Value throws
                        ' InvalidOperationException if the procedure returns a null in any of
                        ' them, which aborts the whole export.
                        dokl.POCET = itemUkon.POCETX.Value
                        ' The same unit price and total are written to both the BEZDPH and SDPH
                        ' pairs, so each line carries identical amounts with and without VAT.
                        dokl.BEZDPH1 = itemUkon.CENAX.Value
                        dokl.BEZDPH = itemUkon.CELKEM.Value
                        dokl.SDPH1 = itemUkon.CENAX.Value
                        dokl.SDPH = itemUkon.CELKEM.Value
                        dokl.JEDNOTKA = itemUkon.JEDNOTKA_NA_STVRZENCE
                        dokl.FAKULTATIVNI = itemUkon.FAKULTATIVNI.Value
                        faktura.FAKDETAILs.Add(dokl)
                    Next
                Else
                    Dim seznamUkonuZvlast = myContext.SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLAST(itemKlient.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key)
                    For Each itemUkon As SpSeznamUkonuNaStvrzence_FAKTULTATIVNI_ZVLASTResult In seznamUkonuZvlast
                        Dim dokl As New FAKDETAIL
                        dokl.POPIS = itemUkon.NAZEV
                        dokl.POCET = itemUkon.POCETX.Value
                        dokl.BEZDPH1 = itemUkon.CENAX.Value
                        dokl.BEZDPH = itemUkon.CELKEM.Value
                        dokl.SDPH1 = itemUkon.CENAX.Value
                        dokl.SDPH = itemUkon.CELKEM.Value

                        dokl.JEDNOTKA = itemUkon.JEDNOTKA_NA_STVRZENCE
                        dokl.FAKULTATIVNI = itemUkon.FAKULTATIVNI.Value
                        ' Only this variant fills FAKULTATIVNISLOVY, taking it from the row's TYP.
                        dokl.FAKULTATIVNISLOVY = itemUkon.TYP
                        faktura.FAKDETAILs.Add(dokl)
                    Next
                End If

                ' The invoice is added even if the line-item procedure returned no rows, in which
                ' case it has a total but no details.
                seznamfaktur.Add(faktura)
            Next
        ElseIf Agenda = TypAgendy.Platba_Spojeny Then
            ' Same flow as the first branch, using the joint-payment procedures; differences are
            ' noted where they occur.
            Dim UkonyList = myContext.SpPS9BeginSpojenaPlatba(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, myConfig.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList

            Dim vyfiltrovanySeznam = From x In (UkonyList) Where x.BUDEPLATIT > 0 Select x
            Dim vyfiltrovanySeznamZ = (From x In (vyfiltrovanySeznam) Select x).ToList
            For Each itemKlient As SpPS9BeginSpojenaPlatbaResult In vyfiltrovanySeznamZ
                Dim faktura As New FAKTURA
                faktura.MesicRok = SkutecnyFiltr.Mesic.ToString("MMyy")
                'seznam nastaveni z vlastní firmy pro fakturu
                faktura.DNAZEV = myConfig.fnazev
                faktura.DPRIJMENI = myConfig.fprijmeni
                faktura.DJMENO = myConfig.fjmeno
                faktura.DULICE = myConfig.fulice
                faktura.DPSC = myConfig.fpsc
                faktura.DMESTO = myConfig.fmesto
                faktura.DICO = myConfig.fico
                faktura.DDIC = myConfig.fdic
                faktura.DBANKA = myConfig.fbanka
                faktura.DUCET = myConfig.fucet
                'Seznam současného klienta pro fakturu
                Dim curKlientID As KLIENT = FindKlient(itemKlient.ID, myContext)
                faktura.ID = curKlientID.ID
                faktura.OSCIS = If(curKlientID.OSCIS.HasValue, curKlientID.OSCIS.ToString, "")
                faktura.RODNE = curKlientID.RODNE
                faktura.OKRSEK = curKlientID.OKRSEK
                faktura.IDTRASY = IIf(curKlientID.TRASAVS.HasValue = True, curKlientID.TRASAVS, 0)
                If curKlientID.TITUL <> "" Then
                    faktura.ONAZEV = String.Format("{0} {1} {2}", curKlientID.TITUL, itemKlient.PRIJMENI, itemKlient.JMENO)
                Else
                    faktura.ONAZEV = itemKlient.PRAJM
                End If
                faktura.OPRIJMENI = itemKlient.PRIJMENI
                faktura.OULICE = itemKlient.ULICE
                faktura.OPSC = itemKlient.PSC
                faktura.OMESTO = itemKlient.MESTO

                ' Here the wording and NahradVSSS come before KS and the dates are set, the
                ' reverse of the Platba_Klasicky order, so NahradVSSS sees this fresh FAKTURA
                ' without them.
                If JenVyuctovani = True Then
                    faktura.Zneni = "Provedené úkony v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                Else
                    faktura.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                    'Uprava VS, SS - 07.2019
                    NahradVSSS(faktura, SkutecnyFiltr.prvniho, myContext)
                End If

                ' Assigned after NahradVSSS, so whatever KS holds at this point is replaced by
                ' myConfig.fks.
                faktura.KS = myConfig.fks
                faktura.DVYSTAVENI = Duskutecneni
                faktura.DUSKUTECNENI = Duskutecneni
                faktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myuserSettings.fsplatnost, Duskutecneni)
                faktura.Zpusobuhrady = NTS(itemKlient.ZPUSOBUHRADY)

                faktura.SDPH = itemKlient.BUDEPLATIT

                ' This branch has no FakultativniZvlast split; the flag is ignored and a single
                ' procedure supplies all items.
                Dim seznamUkonu = myContext.SpSeznamSpojenychUkonuNaStvrzence(itemKlient.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key)
                For Each itemUkon As SpSeznamSpojenychUkonuNaStvrzenceResult In seznamUkonu
                    Dim dokl As New FAKDETAIL
                    dokl.POPIS = itemUkon.NAZEV
                    dokl.POCET = itemUkon.POCETX.Value
                    dokl.BEZDPH1 = itemUkon.CENAX.Value
                    dokl.BEZDPH = itemUkon.CELKEM.Value
                    dokl.SDPH1 = itemUkon.CENAX.Value
                    dokl.SDPH = itemUkon.CELKEM.Value
                    dokl.FAKULTATIVNI = itemUkon.FAKULTATIVNI.Value
                    dokl.JEDNOTKA = itemUkon.JEDNOTKA_NA_STVRZENCE
                    faktura.FAKDETAILs.Add(dokl)
                Next
                seznamfaktur.Add(faktura)
                ''Pridana podminka pro faktury ktere se budou vystavovat, tj. budeplatit > 0. pokud je BUDEPLATIT <=0  tak faktura není vystavena 19.3.2018
            Next


        ElseIf Agenda = TypAgendy.Platba_Spojeny_Dopredu Then
            ' Forward variant of the joint payment; it keeps the Platba_Klasicky order, with KS
            ' and the dates set before the wording.
            Dim UkonyList = myContext.SpPS9BeginSpojenaPlatbaDopredu(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, myConfig.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
            Dim vyfiltrovanySeznam = From x In (UkonyList) Where x.BUDEPLATIT > 0 Select x
            Dim vyfiltrovanySeznamZ = (From x In (vyfiltrovanySeznam) Select x).ToList
            For Each itemKlient As SpPS9BeginSpojenaPlatbaDopreduResult In vyfiltrovanySeznamZ
                Dim faktura As New FAKTURA
                faktura.MesicRok = SkutecnyFiltr.Mesic.ToString("MMyy")
                'seznam nastaveni z vlastní firmy pro fakturu
                faktura.DNAZEV = myConfig.fnazev
                faktura.DPRIJMENI = myConfig.fprijmeni
                faktura.DJMENO = myConfig.fjmeno
                faktura.DULICE = myConfig.fulice
                faktura.DPSC = myConfig.fpsc
                faktura.DMESTO = myConfig.fmesto
                faktura.DICO = myConfig.fico
                faktura.DDIC = myConfig.fdic
                faktura.DBANKA = myConfig.fbanka
                faktura.DUCET = myConfig.fucet

                'Seznam současného klienta pro fakturu
                Dim curKlientID As KLIENT = FindKlient(itemKlient.ID, myContext)
                faktura.ID = curKlientID.ID
                faktura.OSCIS = If(curKlientID.OSCIS.HasValue, curKlientID.OSCIS.ToString, "")
                faktura.RODNE = curKlientID.RODNE
                faktura.OKRSEK = curKlientID.OKRSEK
                faktura.IDTRASY = IIf(curKlientID.TRASAVS.HasValue = True, curKlientID.TRASAVS, 0)
                If curKlientID.TITUL <> "" Then
                    faktura.ONAZEV = String.Format("{0} {1} {2}", curKlientID.TITUL, itemKlient.PRIJMENI, itemKlient.JMENO)
                Else
                    faktura.ONAZEV = itemKlient.PRAJM
                End If
                faktura.OPRIJMENI = itemKlient.PRIJMENI
                faktura.OULICE = itemKlient.ULICE
                faktura.OPSC = itemKlient.PSC
                faktura.OMESTO = itemKlient.MESTO

                faktura.KS = myConfig.fks
                faktura.DVYSTAVENI = Duskutecneni
                faktura.DUSKUTECNENI = Duskutecneni
                faktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myuserSettings.fsplatnost, Duskutecneni)


                If JenVyuctovani = True Then
                    faktura.Zneni = "Provedené úkony v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                Else
                    faktura.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                    'Uprava VS, SS - 07.2019
                    NahradVSSS(faktura, SkutecnyFiltr.prvniho, myContext)
                End If
                faktura.Zpusobuhrady = NTS(itemKlient.ZPUSOBUHRADY)

                faktura.SDPH = itemKlient.BUDEPLATIT

                ' Items come from the forward variant of the joint list, using the same field
                ' mapping as the joint branch.
                Dim seznamUkonu = myContext.SpSeznamSpojenychUkonuNaStvrzenceDopredu(itemKlient.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key)
                For Each itemUkon As SpSeznamSpojenychUkonuNaStvrzenceDopreduResult In seznamUkonu
                    Dim dokl As New FAKDETAIL
                    dokl.POPIS = itemUkon.NAZEV
                    dokl.POCET = itemUkon.POCETX.Value
                    dokl.BEZDPH1 = itemUkon.CENAX.Value
                    dokl.BEZDPH = itemUkon.CELKEM.Value
                    dokl.SDPH1 = itemUkon.CENAX.Value
                    dokl.SDPH = itemUkon.CELKEM.Value
                    dokl.FAKULTATIVNI = itemUkon.FAKULTATIVNI.Value
                    dokl.JEDNOTKA = itemUkon.JEDNOTKA_NA_STVRZENCE
                    faktura.FAKDETAILs.Add(dokl)
                Next
                seznamfaktur.Add(faktura)
                ''Pridana podminka pro faktury ktere se budou vystavovat, tj. budeplatit > 0. pokud je BUDEPLATIT <=0  tak faktura není vystavena 19.3.2018
            Next

        ElseIf Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then
            Dim UkonyList = myContext.SpPS9BeginSpojenaPlatbaDopreduVratka(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, myConfig.ZpusobZaokrouhlovani, SkutecnyFiltr.Okrsek, SkutecnyFiltr.Pecovatelka, SkupinaUkonu.Value, "", SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), SkutecnyFiltr.Donator).ToList
            ' Unlike the other branches, only zero totals are skipped here. A negative BUDEPLATIT
            ' such as -120 still yields an invoice whose SDPH is -120.
            Dim vyfiltrovanySeznam = From x In (UkonyList) Where x.BUDEPLATIT <> 0 Select x
            Dim vyfiltrovanySeznamZ = (From x In (vyfiltrovanySeznam) Select x).ToList
            For Each itemKlient As SpPS9BeginSpojenaPlatbaDopreduVratkaResult In vyfiltrovanySeznamZ
                Dim faktura As New FAKTURA
                faktura.MesicRok = SkutecnyFiltr.Mesic.ToString("MMyy")
                'seznam nastaveni z vlastní firmy pro fakturu
                faktura.DNAZEV = myConfig.fnazev
                faktura.DPRIJMENI = myConfig.fprijmeni
                faktura.DJMENO = myConfig.fjmeno
                faktura.DULICE = myConfig.fulice
                faktura.DPSC = myConfig.fpsc
                faktura.DMESTO = myConfig.fmesto
                faktura.DICO = myConfig.fico
                faktura.DDIC = myConfig.fdic
                faktura.DBANKA = myConfig.fbanka
                faktura.DUCET = myConfig.fucet

                'Seznam současného klienta pro fakturu
                Dim curKlientID As KLIENT = FindKlient(itemKlient.ID, myContext)
                faktura.ID = curKlientID.ID
                faktura.OSCIS = If(curKlientID.OSCIS.HasValue, curKlientID.OSCIS.ToString, "")
                faktura.RODNE = curKlientID.RODNE
                faktura.OKRSEK = curKlientID.OKRSEK
                faktura.IDTRASY = IIf(curKlientID.TRASAVS.HasValue = True, curKlientID.TRASAVS, 0)
                If curKlientID.TITUL <> "" Then
                    faktura.ONAZEV = String.Format("{0} {1} {2}", curKlientID.TITUL, itemKlient.PRIJMENI, itemKlient.JMENO)
                Else
                    faktura.ONAZEV = itemKlient.PRAJM
                End If
                faktura.OPRIJMENI = itemKlient.PRIJMENI
                faktura.OULICE = itemKlient.ULICE
                faktura.OPSC = itemKlient.PSC
                faktura.OMESTO = itemKlient.MESTO

                faktura.KS = myConfig.fks
                faktura.DVYSTAVENI = Duskutecneni
                faktura.DUSKUTECNENI = Duskutecneni
                faktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myuserSettings.fsplatnost, Duskutecneni)
                If JenVyuctovani = True Then
                    faktura.Zneni = "Provedené úkony v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                Else
                    faktura.Zneni = "Fakturujeme Vám za provedenou péči v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
                    'Uprava VS, SS - 07.2019
                    NahradVSSS(faktura, SkutecnyFiltr.prvniho, myContext)
                End If
                faktura.Zpusobuhrady = NTS(itemKlient.ZPUSOBUHRADY)

                faktura.SDPH = itemKlient.BUDEPLATIT

                ' Line items for the refund variant; CENAX and CELKEM are copied with whatever
                ' sign the procedure returns.
                Dim seznamUkonu = myContext.SpSeznamSpojenychUkonuNaStvrzenceDopreduVratka(itemKlient.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, SkupinaUkonu.Key)
                For Each itemUkon As SpSeznamSpojenychUkonuNaStvrzenceDopreduVratkaResult In seznamUkonu
                    Dim dokl As New FAKDETAIL
                    dokl.POPIS = itemUkon.NAZEV
                    ' FAKULTATIVNI is set before the amounts here, but the order of these
                    ' independent assignments does not change the result.
                    dokl.FAKULTATIVNI = itemUkon.FAKULTATIVNI.Value
                    'TRIK POCET JE UNIKATNI , CENA JE PRO KLIENTA FAKULTATIVNIHO UKONU OSOBITA
                    dokl.POCET = itemUkon.POCETX.Value
                    dokl.BEZDPH1 = itemUkon.CENAX.Value
                    dokl.BEZDPH = itemUkon.CELKEM.Value
                    dokl.SDPH1 = itemUkon.CENAX.Value
                    dokl.SDPH = itemUkon.CELKEM.Value
                    dokl.JEDNOTKA = itemUkon.JEDNOTKA_NA_STVRZENCE
                    faktura.FAKDETAILs.Add(dokl)
                Next
                seznamfaktur.Add(faktura)
            Next

        End If

        ' Runs once after the chosen branch, over all collected invoices; an empty list still
        ' reaches GenerateXML.
        Dim ISDOCExport As ISDOCFaktury = New ISDOCFaktury(seznamfaktur.ToArray)
        ' Any exception from the procedures, FindKlient or a Value read above stops the method
        ' before this point, so a partly built set is never passed on.
        ISDOCExport.GenerateXML()

    End Sub


#End Region
End Class
