Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports System.Data.Linq
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The data context behind every query and procedure call in this file. TiskFakturObedy passes
    ''' it to FindKlient and to NahradVSSS, and NahradVSSS writes the final VS back through it.
    ''' </summary>
    Private myContext As DDataContext
    ''' <summary>
    ''' Program configuration. Here it supplies the rounding mode, the supplier (D*) details, the
    ''' constant symbol, and the VS and SS templates with their prefix.
    ''' </summary>
    Private myConfig As clsKonfigurace
    ''' <summary>
    ''' User settings. Here only fsplatnost is read for the due date. ExportSlozenekPosta reads the
    ''' account, bank, address and file-name settings from the same object.
    ''' </summary>
    Private myuserSettings As clsKonfiguraceUser


    ''' <summary>
    ''' Builds one invoice per marked client ("K") or civilian ("C") row with a positive amount due,
    ''' then shows all of them in one report. Duskutecneni is used as the issue date and the taxable
    ''' date, and the due date is counted from it.
    ''' </summary>
    Private Sub TiskFakturObedy(SkutecnyFiltr As ObedFiltr, Duskutecneni As Date)

        ' Invoices are appended in the order of the filtered rows, and the whole list goes to a
        ' single report at the end. When no rows qualify, the report still opens with an empty
        ' list.
        Dim seznamFaktur As New List(Of FAKTURA)

        ' Only rows marked in the grid are passed, keyed by ENTITA_A_ID. Rows of any other entity,
        ' and rows with BUDEPLATIT zero or below, get no invoice.
        Dim seznam = myContext.SpPS9BeginObedNEW(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho,
                                                 myConfig.ZpusobZaokrouhlovani, SkutecnyFiltr.Trasa, SkutecnyFiltr.Okrsek,
                                                 True, 0, modDevExpress.SeznamIDdevx(grdTabulka, modul.MetodaVyberuEnum.Oznacene, "ENTITA_A_ID")).ToList().Where(Function(x) If((x.ENTITA = "K" Or x.ENTITA = "C"), x.BUDEPLATIT > 0, False)).
                                                                                                                                             Select(Function(x) x).ToList()
        ' Each filtered row produces exactly one invoice. Because the query kept only "K" and "C"
        ' rows, one of the two entity branches below always runs.
        For Each KLIENT In seznam
            ' The invoice is built only in memory here. Every field used later by NahradVSSS is
            ' set before that call.
            Dim novaFaktura = New FAKTURA
            ' "MMyy" gives month then two-digit year, so March of a year ending in 24 becomes
            ' "0324".
            novaFaktura.MesicRok = SkutecnyFiltr.Mesic.ToString("MMyy")
            ' The supplier (D*) fields come from configuration and are the same on every invoice.
            novaFaktura.DNAZEV = myConfig.fnazev
            novaFaktura.DPRIJMENI = myConfig.fprijmeni
            novaFaktura.DJMENO = myConfig.fjmeno
            novaFaktura.DULICE = myConfig.fulice
            novaFaktura.DPSC = myConfig.fpsc
            novaFaktura.DMESTO = myConfig.fmesto
            novaFaktura.DICO = myConfig.fico
            novaFaktura.DDIC = myConfig.fdic
            novaFaktura.DBANKA = myConfig.fbanka
            novaFaktura.DUCET = myConfig.fucet
            ' Inside this branch, the loop variable KLIENT shadows the type name. In "As KLIENT"
            ' below, KLIENT still means the type, because that position expects a type.
            If KLIENT.ENTITA = "K" Then
                ' The full client record supplies OSCIS, RODNE, OKRSEK, TRASAVS, TITUL and
                ' PLACENI. Name and address still come from the summary row.
                Dim vlastnikKlient As KLIENT = FindKlient(KLIENT.ID, myContext)
                ' NahradVSSS uses this ID for the series number and for writing the VS back.
                novaFaktura.ID = vlastnikKlient.ID
                ' A client without OSCIS gets empty text. NahradVSSS then replaces "OC" with
                ' nothing, so a "yyOC" template gives only the two year digits.
                novaFaktura.OSCIS = If(vlastnikKlient.OSCIS.HasValue, vlastnikKlient.OSCIS.ToString, "")
                novaFaktura.RODNE = vlastnikKlient.RODNE
                ' NahradVSSS reads this district only when a template contains "OK".
                novaFaktura.OKRSEK = vlastnikKlient.OKRSEK
                ' "K" makes NahradVSSS pass the ID as the first argument to NajdiRACislo and
                ' SpRadaAktualizujVS.
                novaFaktura.Typ = "K"
                ' IIf evaluates both branches; a client with no TRASAVS gets route 0.
                novaFaktura.IDTRASY = IIf(vlastnikKlient.TRASAVS.HasValue, vlastnikKlient.TRASAVS, 0)
                ' With a title, the name is built from title, surname and first name. Without one,
                ' PRAJM is used as it is.
                If vlastnikKlient.TITUL <> "" Then
                    ' Surname and first name come from the summary row, not from the loaded
                    ' record. Title T, surname S and first name F give "T S F", separated by
                    ' single spaces.
                    novaFaktura.ONAZEV = $"{vlastnikKlient.TITUL} {KLIENT.PRIJMENI} {KLIENT.JMENO}"
                Else
                    ' Without a title, the row's PRAJM is used unchanged.
                    novaFaktura.ONAZEV = KLIENT.PRAJM
                End If
                ' Both entity branches take the recipient address from the summary row.
                novaFaktura.OULICE = KLIENT.ULICE
                novaFaktura.OPSC = KLIENT.PSC
                novaFaktura.OMESTO = KLIENT.MESTO
                ' Any exception while reading the payment method falls back to "převodem".
                Try
                    novaFaktura.Zpusobuhrady = vlastnikKlient.PLACENI.PLACENI1
                Catch ex As Exception
                    ' This is the same default that every civilian invoice gets.
                    novaFaktura.Zpusobuhrady = "převodem"
                End Try

            ElseIf KLIENT.ENTITA = "C" Then
                'CIVILISTÉ
                novaFaktura.ID = KLIENT.ID
                ' No record is loaded for civilians. RODNE, OKRSEK and IDTRASY keep whatever
                ' defaults a new FAKTURA has, and an "OK" placeholder reads that default district.
                novaFaktura.ONAZEV = KLIENT.PRAJM
                novaFaktura.OULICE = KLIENT.ULICE
                novaFaktura.OPSC = KLIENT.PSC
                novaFaktura.OMESTO = KLIENT.MESTO
                ' Civilians have no OSCIS, so an "OC" placeholder in their symbols becomes "0".
                novaFaktura.OSCIS = 0
                ' "C" makes NahradVSSS pass the ID as the second argument instead of the first.
                novaFaktura.Typ = "C"
                novaFaktura.Zpusobuhrady = "převodem"
            End If
            ' The constant symbol comes from configuration and is the same on every invoice.
            novaFaktura.KS = myConfig.fks
            ' The issue date and the taxable date are both the single day chosen in the report
            ' dialog.
            novaFaktura.DVYSTAVENI = Duskutecneni
            ' MesicRok uses SkutecnyFiltr.Mesic, while the Zneni text below uses prvniho. The two
            ' name the same month only if Mesic and prvniho fall in that month.
            novaFaktura.DUSKUTECNENI = Duskutecneni
            ' The due date is fsplatnost days after Duskutecneni; with fsplatnost 14 it falls two
            ' weeks later.
            novaFaktura.DSPLATNOSTI = DateAdd(DateInterval.Day, myuserSettings.fsplatnost, Duskutecneni)
            ' The month name is formatted with the current culture.
            novaFaktura.Zneni = "Fakturujeme Vám za stravu v měsíci " & SkutecnyFiltr.prvniho.ToString("MMMM yyyy")
            ' Must run after ID, OSCIS, OKRSEK and Typ are set, because the templates read them.
            ' It also writes the resulting VS to the database.
            NahradVSSS(novaFaktura, SkutecnyFiltr.prvniho, myContext)
            ' The invoice total is BUDEPLATIT from the summary, not a sum of the detail lines
            ' below.
            novaFaktura.SDPH = KLIENT.BUDEPLATIT
            ' Detail lines come from one of two procedures, chosen by entity. The row shapes are
            ' the same, and only civilian lines also clear JEDNOTKA.
            If KLIENT.ENTITA = "K" Then
                'SPECIFIKA Klient
                Dim seznamObedu = myContext.SpSeznamObeduNaStvrzence(KLIENT.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho)
                For Each OBED In seznamObedu
                    Dim novaPolozka As New FAKDETAIL
                    ' POPIS is the meal name and POCET the count. The unit price goes to BEZDPH1
                    ' and SDPH1, and the line total goes to BEZDPH and SDPH.
                    novaPolozka.POPIS = OBED.NAZEV
                    novaPolozka.POCET = OBED.POCETX
                    ' CENAX and CELKEM are taken as delivered. The total is not recomputed here as
                    ' count times price.
                    novaPolozka.BEZDPH1 = OBED.CENAX
                    ' The same price and total go into both the without-VAT and with-VAT fields,
                    ' so no VAT is added on the lines.
                    novaPolozka.BEZDPH = OBED.CELKEM
                    novaPolozka.SDPH1 = OBED.CENAX
                    novaPolozka.SDPH = OBED.CELKEM
                    ' Lines are added through the invoice's FAKDETAILs collection, so the report
                    ' reaches them through their invoice.
                    novaFaktura.FAKDETAILs.Add(novaPolozka)
                Next
            ElseIf KLIENT.ENTITA = "C" Then
                'SPECIFIKA Civilisti
                Dim seznamObedu = myContext.SpSeznamObeduNaStvrzenceC(KLIENT.ID, SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho)
                For Each OBED In seznamObedu
                    Dim novaPolozka As New FAKDETAIL
                    novaPolozka.POPIS = OBED.NAZEV
                    novaPolozka.POCET = OBED.POCETX
                    novaPolozka.BEZDPH1 = OBED.CENAX
                    novaPolozka.BEZDPH = OBED.CELKEM
                    novaPolozka.SDPH1 = OBED.CENAX
                    novaPolozka.SDPH = OBED.CELKEM
                    ' Only civilian lines get an empty unit.
                    novaPolozka.JEDNOTKA = ""
                    ' Civilian lines are added the same way as client lines.
                    novaFaktura.FAKDETAILs.Add(novaPolozka)
                Next
            End If
            ' The invoice is added to the list only after its VS, SS and all lines are filled.
            seznamFaktur.Add(novaFaktura)


        Next
        ' The report receives the filter's first and last day, 0 and False, and is named
        ' "Faktura".
        Dim NovyTisk As New rptFaktura(SkutecnyFiltr.prvniho, SkutecnyFiltr.posledniho, 0, False) With {.ReportName = "Faktura"}
        ' All invoices go into one preview, not one report per invoice.
        mod9.ZobrazReport(NovyTisk, seznamFaktur)
    End Sub

    ''' <summary>
    ''' Fills VS and SS from the configured templates by replacing placeholders. yyyy, yy and mm
    ''' come from Prvniho, OC is OSCIS, OK is the district number, and RA/RB is the series number.
    ''' </summary>
    Private Sub NahradVSSS(ByRef myFaktura As FAKTURA, Prvniho As Date, myContext As DDataContext)
        ' Any VS the invoice already carries stays in front of the template, and the placeholders
        ' are then replaced in the combined text.
        Dim sVS = myFaktura.VS & myConfig.VsFaktury
        ' SS is built the same way, from the existing SS plus the SS template.
        Dim sSS = myFaktura.SS & myConfig.SSFaktury
        ' Any exception here is passed on to the caller, so the prefix and the write-back below
        ' do not run.
        Try
            ' "yyyy" must be replaced before "yy"; otherwise "yyyy" would turn into the two-digit
            ' year written twice.
            sVS = Replace(sVS, "yyyy", Prvniho.ToString("yyyy"))
            ' Running after "yyyy", this catches only a two-letter year. Take template "yymmOC",
            ' month 3 of a year ending in 24, and OSCIS 15: it ends as "240315".
            sVS = Replace(sVS, "yy", Prvniho.ToString("yy"))
            ' The lowercase "mm" in the template means month, written as two digits.
            sVS = Replace(sVS, "mm", Prvniho.ToString("MM"))
            ' Placeholders replaced earlier leave only digits, so they cannot create a new "OC" or
            ' "OK". For civilians the text inserted here is "0".
            sVS = Replace(sVS, "OC", myFaktura.OSCIS.ToString)
            ' The district's CISLO is looked up only when the template contains "OK".
            If InStr(sVS, "OK") > 0 Then sVS = Replace(sVS, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))
            ' Typ decides the argument position of the ID in NajdiRACislo. Only "K" and "C" are
            ' handled, so any other Typ leaves RA and RB in the text.
            If myFaktura.Typ = "K" Then
                ' RA inserts the series number as is. RB pads it to four digits, so 7 becomes
                ' "0007". Clients pass their ID first, and civilians pass it second.
                If InStr(sVS, "RA") > 0 Then sVS = Replace(sVS, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext).Value)
                ' RA and RB are checked separately, and each runs its own NajdiRACislo call, so a
                ' template holding both queries the series number twice.
                If InStr(sVS, "RB") > 0 Then sVS = Replace(sVS, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                ' Civilian series numbers are looked up with the ID as the second argument,
                ' matching the write-back below.
                If InStr(sVS, "RA") > 0 Then sVS = Replace(sVS, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext).Value)
                If InStr(sVS, "RB") > 0 Then sVS = Replace(sVS, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If
            ' SS goes through the same replacements in the same order as VS. A change to the VS
            ' steps must be copied here.
            sSS = Replace(sSS, "yyyy", Prvniho.ToString("yyyy"))
            sSS = Replace(sSS, "yy", Prvniho.ToString("yy"))
            sSS = Replace(sSS, "mm", Prvniho.ToString("MM"))
            sSS = Replace(sSS, "OC", myFaktura.OSCIS.ToString)
            If InStr(sSS, "OK") > 0 Then sSS = Replace(sSS, "OK", NTS(Udaj(myFaktura.OKRSEK, "CISLO", "OKRSEK")))
            If myFaktura.Typ = "K" Then
                If InStr(sSS, "RA") > 0 Then sSS = Replace(sSS, "RA", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext).Value)
                If InStr(sSS, "RB") > 0 Then sSS = Replace(sSS, "RB", String.Format("{0:0000}", NajdiRACislo(myFaktura.ID, 0, Prvniho, myContext)))
            ElseIf myFaktura.Typ = "C" Then
                If InStr(sSS, "RA") > 0 Then sSS = Replace(sSS, "RA", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext).Value)
                If InStr(sSS, "RB") > 0 Then sSS = Replace(sSS, "RB", String.Format("{0:0000}", NajdiRACislo(0, myFaktura.ID, Prvniho, myContext)))
            End If
            ' Spaces, hyphens, dots and slashes are removed from both symbols, so "12-34/5"
            ' becomes "12345".
            sVS = Replace(sVS, " ", "")
            sVS = Replace(sVS, "-", "")
            sVS = Replace(sVS, ".", "")
            sVS = Replace(sVS, "/", "")
            sSS = Replace(sSS, " ", "")
            sSS = Replace(sSS, "-", "")
            sSS = Replace(sSS, ".", "")
            sSS = Replace(sSS, "/", "")
        Catch ex As Exception
            ' The exception is rethrown unchanged, so the caller's loop stops at the failing
            ' invoice.
            Throw
        End Try
        ' The prefix is added only when it is above zero; prefix 9 and "12345" give "912345".
        If myConfig.PrefixFaktury > 0 Then
            ' The prefix goes in front of the already cleaned VS, and the prefix itself is not
            ' cleaned.
            myFaktura.VS = myConfig.PrefixFaktury.ToString & sVS
        Else
            ' With a zero or negative prefix, the cleaned VS is stored unchanged.
            myFaktura.VS = sVS
        End If
        ' Stores the final VS for this invoice's ID and period.
        If myFaktura.Typ = "C" Then
            ' Civilians store the VS with their ID as the second argument and 0 as the first, the
            ' same convention NajdiRACislo uses.
            myContext.SpRadaAktualizujVS(0, myFaktura.ID, Prvniho, myFaktura.VS)
        Else
            ' Every type other than "C", clients included, uses the first argument.
            myContext.SpRadaAktualizujVS(myFaktura.ID, 0, Prvniho, myFaktura.VS)
        End If
        ' SS is set only on the invoice. It gets no prefix and is not written to the database.
        myFaktura.SS = sSS
    End Sub

    ''' <summary>
    ''' Exports the whole grid to a temp file and opens it with the program associated with the
    ''' extension. GetTempFileName creates an empty .tmp file, and the export goes to a new name
    ''' with ".xls" appended.
    ''' </summary>
    Public Sub mnuExcel_Click(sender As Object, e As EventArgs)
        ' soubor is assigned only inside the Try. Any failure, from the temp name through the
        ' export to the launch, ends in the same message.
        Dim soubor As String
        Try
            ' Appending the extension to the returned .tmp path gives a new name, and that
            ' extension decides which program opens the file.
            soubor = System.IO.Path.GetTempFileName() & ".xls"
            ' PrintSelectedRowsOnly stays set on the view, so every export handler sets it
            ' explicitly before exporting.
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = False
            ' The export runs through the grid's view, so it uses the PrintSelectedRowsOnly value
            ' just set.
            grdTabulka.ExportToXls(soubor)
            ' Starting a file path opens it with the program registered for its extension. With no
            ' registered program, an exception is raised and reported below.
            System.Diagnostics.Process.Start(soubor)
        Catch ex As Exception
            ' Only the exception message is shown, and the export is not retried.
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This matches mnuExcel_Click except that it exports only the selected rows.
    ''' </summary>
    Private Sub mnuExcelVybrane_Click(sender As Object, e As EventArgs)
        Dim soubor As String
        Try
            soubor = System.IO.Path.GetTempFileName() & ".xls"
            ' True limits the export to the selected rows.
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = True
            grdTabulka.ExportToXls(soubor)
            System.Diagnostics.Process.Start(soubor)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This is the HTML counterpart of mnuExcel_Click. The ".html" name makes the registered
    ''' browser open the file.
    ''' </summary>
    Private Sub toolExportHTML_Click(sender As Object, e As EventArgs)
        Dim soubor As String
        Try
            soubor = System.IO.Path.GetTempFileName() & ".html"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = False
            grdTabulka.ExportToHtml(soubor)
            System.Diagnostics.Process.Start(soubor)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This exports only the selected rows to HTML. The flag is set again by every other handler,
    ''' so it does not carry over.
    ''' </summary>
    Private Sub toolExportHTMLVybrane_Click(sender As Object, e As EventArgs)
        Dim soubor As String
        Try
            soubor = System.IO.Path.GetTempFileName() & ".html"
            grdTabulkaView.OptionsPrint.PrintSelectedRowsOnly = True
            grdTabulka.ExportToHtml(soubor)
            System.Diagnostics.Process.Start(soubor)
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The second argument of each exporter selects all rows (False) or only the selected rows
    ''' (True), matching the paired menu items.
    ''' </summary>
    Public Sub mnuOds_Click(sender As Object, e As EventArgs)
        ' modOO.ExportDxGrid takes the view rather than the grid control, and it does not touch
        ' PrintSelectedRowsOnly here.
        modOO.ExportDxGrid(grdTabulkaView, False)
    End Sub

    ''' <summary>
    ''' True asks modOO.ExportDxGrid for only the selected rows.
    ''' </summary>
    Public Sub mnuOdsVybrane_Click(sender As Object, e As EventArgs)
        modOO.ExportDxGrid(grdTabulkaView, True)
    End Sub

    ''' <summary>
    ''' JSON, XML and CSV go through ExportJsonXml with the view and the same True/False row choice.
    ''' </summary>
    Public Sub mnuJSON_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToJSON(grdTabulkaView, False)
    End Sub

    Public Sub mnuJSONVybrane_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToJSON(grdTabulkaView, True)
    End Sub

    ''' <summary>
    ''' This is the XML export of all rows.
    ''' </summary>
    Public Sub mnuXML_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToXML(grdTabulkaView, False)
    End Sub

    Public Sub mnuXMLVybrane_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToXML(grdTabulkaView, True)
    End Sub

    ''' <summary>
    ''' This is the CSV export of all rows. The selected-rows variant follows.
    ''' </summary>
    Public Sub mnuCSV_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToCSV(grdTabulkaView, False)
    End Sub

    Public Sub mnuCSVVybrane_Click(sender As Object, e As EventArgs)
        ExportJsonXml.ExportGridViewToCSV(grdTabulkaView, True)
    End Sub

    ''' <summary>
    ''' Saves the grid layout first, then opens the filter dialog for the current agenda. The
    ''' dialog's result is not checked; its Filtr is copied back whether it was confirmed or
    ''' cancelled.
    ''' </summary>
    Private Sub cmdFiltr_Click(sender As Object, e As EventArgs) Handles cmdFiltr.Click
        ' The layout is saved for every agenda, including those that then open no dialog.
        UlozLayoutDB()
        ' Each dialog case follows the same steps: hand the current Filtr to the dialog, show it
        ' modally, then read Filtr back from it.
        Select Case Agenda
            Case TypAgendy.Zavislost
                Dim frm As New frmZavislostFiltr
                ' The dialog gets the form's current Filtr object, so it starts from the filter
                ' now in use.
                frm.Filtr = Filtr
                frm.ShowDialog()
                ' Whatever the dialog holds in Filtr when it closes becomes the form's filter.
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.IPP
                Dim frm As New frmIPPFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Pracovnici
                Dim frm As New frmPracovnikFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Smeny
                Dim frm As New frmOdpracFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.PlanKlienti
                Dim frm As New frmPlanKlientiFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Dokumenty
                Dim frm As New frmDokumentyFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Tankovani
                Dim frm As New frmTankovaniFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Zapujcky
                Dim frm As New frmPrevodkaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Vydejky
                Dim frm As New frmVydejkaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Prijemky
                Dim frm As New frmPrijemkaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' KSS has its own filter dialog type and otherwise follows the common pattern.
            Case TypAgendy.KSS
                Dim frm As New frmKSSFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.VzdelavaciAktivita
                Dim frm As New frmVzdelavaniFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Stiznosti
                Dim frm As New frmStiznostFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.HistoriePrihlaseni
                Dim frm As New frmHistoriePrihlaseniFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.HistorieZaznamu
                Dim frm As New frmHistorieZaznamuFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' Print history uses the same filter dialog as record history.
            Case TypAgendy.HistorieTisku
                Dim frm As New frmHistorieZaznamuFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' Self-sufficiency tests use frmTestSobestacnostFiltr. cmdTisk later casts Filtr to
            ' TestSobestacnostFiltr for this agenda.
            Case TypAgendy.TestySobestacnosti
                Dim frm As New frmTestSobestacnostFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Smlouvy
                Dim frm As New frmSmlouvaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.UkonySmlouvy
                Dim frm As New frmUkonyFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Klienti
                Dim frm As New frmKlientFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' Contacts use the client filter dialog.
            Case TypAgendy.Kontakty
                Dim frm As New frmKlientFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.KnihaDPS
                Dim frm As New frmKnihaDPSFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Kontroly
                Dim frm As New frmKontrolaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Ukony
                Dim frm As New frmUkonFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' The meals filter is later cast to ObedFiltr by cmdTisk, and TiskFakturObedy reads
            ' its period, route, district and month.
            Case TypAgendy.Obedy
                Dim frm As New frmObedFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                ' The flag is set only for meals, care, all-clients cash desk and payment agendas,
                ' after the dialog closes. Nothing here resets it.
                pouzitFiltrDialog = True
                ' Filtr is read back after the flag is set, in the same order as the other flagged
                ' agendas.
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Pece2023
                Dim frm As New frmPeceFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                pouzitFiltrDialog = True
                Filtr = frm.Filtr
                Exit Sub
            Case TypAgendy.Pokladna_VsichniKlienti
                Dim frm As New frmPokladnaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                pouzitFiltrDialog = True
                Filtr = frm.Filtr
                Exit Sub
            ' Unlike the all-clients cash desk, the single-client cash desk does not set
            ' pouzitFiltrDialog.
            Case TypAgendy.Pokladna_JedenKlient
                Dim frm As New frmPokladnaFiltrJedenKlient
                frm.Filtr = Filtr
                frm.ShowDialog()
                Filtr = frm.Filtr
                Exit Sub
            ' All four payment agendas share frmPlatbaFiltr, and cmdTisk casts their filter to
            ' PlatbaFiltr.
            Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim frm As New frmPlatbaFiltr
                frm.Filtr = Filtr
                frm.ShowDialog()
                pouzitFiltrDialog = True
                Filtr = frm.Filtr
                Exit Sub
            ' These agendas have no filter dialog; only the layout save above happens. Agendas not
            ' listed in any case also do nothing further.
            Case TypAgendy.KontrolyTexty, TypAgendy.KontrolyDokumenty, TypAgendy.Trasy, TypAgendy.Setreni, TypAgendy.Pece, TypAgendy.SmenyZamek, TypAgendy.CiloveSkupiny,
                    TypAgendy.Zamky, TypAgendy.ZamkyKlienti, TypAgendy.ZamkyKontroly, TypAgendy.ZamkyIPP,
                    TypAgendy.Klienti_Smlouvy, TypAgendy.Klienti_Zavislost, TypAgendy.Klienti_Kontrola, TypAgendy.Klienti_Kontakty, TypAgendy.Klienti_IPP, TypAgendy.Klienti_Udalosti, TypAgendy.Klienti_Dokumenty, TypAgendy.Klienti_Zapujcky, TypAgendy.Klienti_Zamky,
                    TypAgendy.Pracovnici_Dokumenty, TypAgendy.Pracovnici_Udalosti,
                    TypAgendy.Civilisti, TypAgendy.Cisobeda, TypAgendy.PolozkySkladu, TypAgendy.Sklady, TypAgendy.UkonyMimoEvid
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Saves the grid layout, offers the reports of the current agenda in frmReportDialog2 and shows
    ''' the chosen one, built from the current Filtr and the rows marked in the grid. An agenda not
    ''' listed here prints nothing.
    ''' </summary>
    Private Sub cmdTisk_Click(sender As Object, e As EventArgs) Handles cmdTisk.Click
        ' The layout is saved even if the report dialog is then cancelled.
        UlozLayoutDB()
        ' Report names added with AddReport are matched by exact text against SelectedReport in
        ' the inner Select blocks. A name must be spelled the same in both places.
        Dim frmRD2 As New frmReportDialog2
        ' The keys 1, 5 and 10 go to the jubilee procedures through CByte, and the text is printed
        ' in the report header.
        Dim intervaly As New Dictionary(Of Integer, String) From {{1, "Každé narozeniny"}, {5, "Každých 5 let"}, {10, "Každých 10 let"}}
        Select Case Agenda
            ' Clients and contacts share one set of reports. Only the column used for the marked
            ' IDs differs.
            Case TypAgendy.Klienti, TypAgendy.Kontakty
                frmRD2.AddReport("Seznam klientů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Kontakty klientů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Jubilea", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi, intervaly)
                ' Cancelling the dialog ends the click with nothing printed. Every agenda case
                ' below does the same.
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                ' DirectCast raises InvalidCastException when Filtr is not a KlientFiltr, and only
                ' Jubilea reads it.
                Dim _Filtr = DirectCast(Filtr, KlientFiltr)
                ' Contact rows carry the client in KLIENT_ID and client rows in ID, so both
                ' agendas end up with client IDs.
                Dim idKlientu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, If(Agenda = TypAgendy.Kontakty, "KLIENT_ID", "ID"))
                Select Case frmRD2.SelectedReport
                    Case "Seznam klientů"
                        ' Marked clients are sorted by surname, then first name. ADRESA joins
                        ' street and city with ", ".
                        Dim klienti = (From k In myContext.KLIENTs Where idKlientu.Contains(k.ID) Order By k.PRIJMENI, k.JMENO
                                       Select k.PRAJM, k.NAROZENDNE, k.TELEFON, ADRESA = k.ULICE & ", " & k.MESTO, k.PATRO).ToList
                        ZobrazReport(New rptSeznamKlientu(lblFiltr.Text) With {.ReportName = frmRD2.SelectedReport}, klienti)
                    Case "Kontakty klientů"
                        Dim kontakty As New List(Of SpKontaktResult)
                        ' SpKontakt runs once per marked client, and the results are appended in
                        ' the order of idKlientu.
                        For Each klientID In idKlientu
                            kontakty.AddRange(myContext.SpKontakt(klientID))
                        Next
                        ZobrazReport(New rptKontakty With {.ReportName = frmRD2.SelectedReport}, kontakty)
                    Case "Jubilea"
                        ' Jubilea ignores the marked rows. It uses the dialog's period, the chosen
                        ' interval and the filter's district.
                        Dim jubilea = myContext.SpJubilea(frmRD2.DatumOd, frmRD2.DatumDo, CByte(frmRD2.ComboBoxData.Key), _Filtr.Okrsek).ToList
                        ' The header reads "from - to, interval text", built from the dialog's
                        ' date strings and the combo's value.
                        ZobrazReport(New rptJubilea($"{frmRD2.DatumOdJakoRetezec} - {frmRD2.DatumDoJakoRetezec}, {frmRD2.ComboBoxData.Value}") With {.ReportName = frmRD2.SelectedReport}, jubilea)
                End Select

            Case TypAgendy.KnihaDPS
                frmRD2.AddReport("Jubilea obyvatel DPS", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi, intervaly)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, KnihaDPSFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Jubilea obyvatel DPS"
                        ' The DPS jubilee list is limited by the filter's DPS instead of a
                        ' district.
                        Dim jubilea = myContext.SpJubileaKnihaDPS(frmRD2.DatumOd, frmRD2.DatumDo, CByte(frmRD2.ComboBoxData.Key), _Filtr.DPS).ToList
                        ZobrazReport(New rptJubileaKnihaDPS($"{frmRD2.DatumOdJakoRetezec} - {frmRD2.DatumDoJakoRetezec}, {frmRD2.ComboBoxData.Value}") With {.ReportName = frmRD2.SelectedReport}, jubilea)
                End Select

            Case TypAgendy.Pece2023
                frmRD2.AddReport("Seznam péče", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Rozbor péče", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, PeceFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Seznam péče"
                        ' The marked rows supply both client IDs and task IDs. The procedure gets
                        ' the clients, and its result is then kept only for the marked tasks.
                        Dim idUkonu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "UKONYID")
                        ' GetValueOrDefault turns a missing UKONYID into 0, so such rows stay only
                        ' when 0 is among the marked task IDs. Rows are ordered by FAKULTATIVNI,
                        ' then PRAJM.
                        Dim pece = myContext.SpPS9BeginPece2014(_Filtr.prvniho, _Filtr.posledniho, _Filtr.Okrsek, _Filtr.Ukon, _Filtr.ZpusobPlaceni, SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), _Filtr.Donator, _Filtr.Pecovatelka).Where(Function(p) idUkonu.Contains(p.UKONYID.GetValueOrDefault)).OrderBy(Function(p) p.FAKULTATIVNI).ThenBy(Function(p) p.PRAJM).ToList
                        ZobrazReport(New rptSeznamPece(_Filtr.Okrsek) With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.prvniho, .DatumDo = _Filtr.posledniho}, pece)
                    Case "Rozbor péče"
                        ' Rozbor péče ignores the marked rows and uses only the filter's period,
                        ' district and Donator.
                        ZobrazReport(New rptRozborPece(_Filtr.Okrsek, _Filtr.Donator) With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.prvniho, .DatumDo = _Filtr.posledniho}, myContext.SpPS9RozborPece(_Filtr.prvniho, _Filtr.posledniho, _Filtr.Okrsek, _Filtr.Donator).ToList)
                End Select

            ' Dependency reports do not read Filtr. Their period comes from the report dialog, or
            ' there is none.
            Case TypAgendy.Zavislost
                frmRD2.AddReport("Závislost za období", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi)
                frmRD2.AddReport("Stupně závislosti", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi)
                frmRD2.AddReport("Graf stupňů závislosti", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi)
                frmRD2.AddReport("Součty závislosti", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Závislost za období"
                        ZobrazReport(New rptZavislostObdobi With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd, .DatumDo = frmRD2.DatumDo}, myContext.SpPrintKlientZavislostiObdobi(frmRD2.DatumOd, frmRD2.DatumDo).ToList)
                    Case "Stupně závislosti", "Graf stupňů závislosti"
                        ' The cast gives both branches of If a common type. Without it, the two
                        ' report classes would have no type to agree on.
                        Dim report As clsWelberioSeasonReport = If(frmRD2.SelectedReport = "Stupně závislosti", New rptZavislostiStupne, CType(New rptZavislostiGraf, clsWelberioSeasonReport))
                        report.ReportName = frmRD2.SelectedReport
                        ' This report loads its own data through SetDataSourceObecneP2, so
                        ' ZobrazReport is called without a list.
                        report.SetDataSourceObecneP2(0, 1, frmRD2.DatumOd, frmRD2.DatumDo)
                        ZobrazReport(report, True)
                    Case "Součty závislosti"
                        ' The totals are a snapshot, and the report's date is simply today.
                        ZobrazReport(New rptZavislostSoucty With {.ReportName = frmRD2.SelectedReport, .DatumOd = Today}, myContext.SpPrintKlientZavislosti().ToList)
                End Select

            Case TypAgendy.TestySobestacnosti
                frmRD2.AddReport("Hodnocení soběstačnosti", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Prázdný test ADL", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Prázdný test IADL", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, TestSobestacnostFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Hodnocení soběstačnosti"
                        ' A filter district of 0 leaves the header empty. Any other value prints
                        ' the district's NAZEV.
                        ZobrazReport(New rptTestSobestacnosti(If(_Filtr.okrsek = 0, "", Udaj(_Filtr.okrsek, "NAZEV", "OKRSEK"))) With {.ReportName = frmRD2.SelectedReport}, myContext.SpPrintHodnoceniSobestacnosti(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.okrsek).ToList)
                    Case "Prázdný test ADL"
                        ' The blank test forms are shown without data.
                        ZobrazReport(New rptTestADL_blank With {.ReportName = frmRD2.SelectedReport}, True)
                    Case "Prázdný test IADL"
                        ZobrazReport(New rptTestIADL_blank With {.ReportName = frmRD2.SelectedReport}, True)
                End Select

            Case TypAgendy.IPP
                frmRD2.AddReport("Termíny revizí", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Osobní cíle", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Chybějící IPP", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, IPPFiltr)
                ' The marked plan IDs feed both list reports. Chybějící IPP does not use them.
                Dim idPlanu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                Select Case frmRD2.SelectedReport
                    Case "Termíny revizí"
                        ' The procedure result is materialized before filtering, so the marked-ID
                        ' test and the projection run in memory.
                        Dim terminy = (From r In myContext.SpSeznamIPP(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Status, _Filtr.Okrsek, _Filtr.StatusIPP, _Filtr.DatumOdRevize, _Filtr.DatumDoRevize).ToList
                                       Where idPlanu.Contains(r.ID.GetValueOrDefault) Order By r.DatumPříšTíRevize
                                       Select PRAJM = r.Klient, KLICOVY = r.KlíčOvýPracovníK, DSESTAVENI = r.DatumSestavení, DATUM = r.DatumPříšTíRevize,
                                           DNU = If(r.DatumPříšTíRevize.HasValue, CStr((r.DatumPříšTíRevize.Value - Today).Days), ""), PRERUSEN = If(r.Akt_Klient_ = "Ano", "Ne", "Ano")).ToList
                        ' In terminy, DNU counts days from today to the next revision, so a
                        ' revision ten days ago gives "-10", and rows without one get "". PRERUSEN
                        ' inverts the active flag: "Ano" becomes "Ne", and anything else becomes
                        ' "Ano".
                        ZobrazReport(New rptTerminyRevizi(lblFiltr.Text) With {.ReportName = frmRD2.SelectedReport}, terminy)
                    Case "Osobní cíle"
                        ' Here the marked plan IDs are matched against Revizes.ID, ordered by
                        ' client, then by date.
                        Dim cile = (From r In myContext.Revizes Where idPlanu.Contains(r.ID) Order By r.KLIENTKLIENT.PRIJMENI, r.KLIENTKLIENT.JMENO, r.DATUM
                                    Select r.KLIENTKLIENT.PRAJM, DSESTAVENI = r.DATUM, OSCIL = r.Oscil).ToList
                        ZobrazReport(New rptOsobniCile(lblFiltr.Text) With {.ReportName = frmRD2.SelectedReport}, cile)
                    Case "Chybějící IPP"
                        ' This uses the dialog's single day and ignores the grid.
                        ZobrazReport(New rptIPPNeexistujici With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd}, myContext.SpPrintIPPNeexistujici(frmRD2.DatumOd).ToList)
                End Select

            Case TypAgendy.Kontroly
                frmRD2.AddReport("Záznamy", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Počet a doba záznamů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, KontrolaFiltr)
                Dim idZaznamu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                ' The marked records are loaded once, before the choice, and both reports use this
                ' list.
                Dim zaznamy = (From k In myContext.KONTROLAs Where idZaznamu.Contains(k.ID) Order By k.DATUM, k.CASOD
                               Select k.DATUM, k.KLIENTKLIENT.PRAJM, k.TEXT, k.CASOD, k.CASDO, k.PROVEDL).ToList
                Select Case frmRD2.SelectedReport
                    Case "Záznamy"
                        ZobrazReport(New rptKontrola2(_Filtr.Provedl) With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.DatumOd, .DatumDo = _Filtr.DatumDo}, zaznamy)
                    Case "Počet a doba záznamů"
                        ' Records are grouped by who made them. DOBA sums hours only where both
                        ' times exist, so 8:00 to 9:30 adds 1.5, and a record missing a time
                        ' counts in POCET but adds 0.
                        Dim doby = (From k In zaznamy Group By k.PROVEDL Into Group Order By PROVEDL
                                    Select PROVEDL, POCET = Group.Count, DOBA = Group.Sum(Function(z) If(z.CASOD.HasValue AndAlso z.CASDO.HasValue, (z.CASDO.Value - z.CASOD.Value).TotalHours, 0))).ToList
                        ZobrazReport(New rptDobaKontrol With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.DatumOd, .DatumDo = _Filtr.DatumDo}, doby)
                End Select

            Case TypAgendy.Pracovnici
                frmRD2.AddReport("Seznam pracovníků", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Vzdělávání pracovníků", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi)
                frmRD2.AddReport("Obědy pracovníků", KategorieTiskuEnum.Zakladni, PozadujeKalendar.LibovolneObdobi)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, PracovnikFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Seznam pracovníků"
                        Dim idPracovniku = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' The procedure result is narrowed to the marked worker IDs in memory.
                        Dim pracovnici = myContext.SpPS9SeznamPracovniku(_Filtr.Status, _Filtr.Skupina1, _Filtr.Skupina2).Where(Function(p) idPracovniku.Contains(p.ID)).ToList
                        ZobrazReport(New rptSeznamPracovniku(lblFiltr.Text) With {.ReportName = frmRD2.SelectedReport}, pracovnici)
                    Case "Vzdělávání pracovníků"
                        ' Where marked IDs go to a procedure, SeznamIDdevx is used. Where they are
                        ' tested with Contains, SeznamPoleID is used.
                        ZobrazReport(New rptPracovniciVzdelavani With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd, .DatumDo = frmRD2.DatumDo}, myContext.SpPrintVzdelavani(SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID"), frmRD2.DatumOd, frmRD2.DatumDo).ToList)
                    Case "Obědy pracovníků"
                        ZobrazReport(New rptPracovniciObedy With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd, .DatumDo = frmRD2.DatumDo}, myContext.SpPrintPracovniciObedy(frmRD2.DatumOd, frmRD2.DatumDo, SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")).ToList)
                End Select

            Case TypAgendy.Smeny
                frmRD2.AddReport("Výkaz práce pracovníka", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Výkaz práce za den", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Výkaz práce za měsíc", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Výkaz práce za měsíc s péčí", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Snímek dne pracovníka", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Graf péče a směn pracovníka", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, OdpracFiltr)
                ' The month reports cover the filter's month, from its first day to the value
                ' mod9.PosledniSekunda gives.
                Dim prvniho = mod9.Prvniho(_Filtr.Mesic)
                Dim posledniho = mod9.PosledniSekunda(_Filtr.Mesic.Month, _Filtr.Mesic.Year)
                ' The worker comes from the focused row, not from the marked rows, so the
                ' single-worker reports need a focused row.
                Dim pracovnikID = modDevExpress.GetFocusedRowID(grdTabulkaView, "PRACOVNIK_ID")
                Select Case frmRD2.SelectedReport
                    Case "Výkaz práce pracovníka"
                        ' Both DATUM and CASOD come from DatumOd, and the report formats one as a
                        ' date and the other as a time.
                        Dim smeny = (From r In myContext.Spps9SeznamOdprac(prvniho, posledniho) Where r.PRACOVNIK_ID = pracovnikID
                                     Select DATUM = r.DatumOd, CASOD = r.DatumOd, CASDO = r.DatumDo, CAS = r.ČAs, POZNAMKA = If(r.PoznáMka, ""), HODIN = r.Hodin).ToList
                        ZobrazReport(New rptVykazPrace(Udaj(pracovnikID, "PRAJM", "PRACOVNIK")) With {.ReportName = frmRD2.SelectedReport, .DatumOd = prvniho, .DatumDo = posledniho}, smeny)
                    Case "Výkaz práce za den"
                        ZobrazReport(New rptVykazPraceDen With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd}, myContext.SpPrintOdpracDen(frmRD2.DatumOd).ToList)
                    Case "Výkaz práce za měsíc"
                        ' This and the next report use the same monthly data with different
                        ' layouts.
                        ZobrazReport(New rptVykazPraceMesic With {.ReportName = frmRD2.SelectedReport, .DatumOd = prvniho, .DatumDo = posledniho}, myContext.SpPrintOdpracMesic(prvniho, posledniho).ToList)
                    Case "Výkaz práce za měsíc s péčí"
                        ZobrazReport(New rptVykazPraceMesicPece With {.ReportName = frmRD2.SelectedReport, .DatumOd = prvniho, .DatumDo = posledniho}, myContext.SpPrintOdpracMesic(prvniho, posledniho).ToList)
                    Case "Snímek dne pracovníka"
                        ZobrazReport(New rptSnimekDneGraf(Udaj(pracovnikID, "PRAJM", "PRACOVNIK"), pracovnikID) With {.ReportName = frmRD2.SelectedReport, .DatumOd = frmRD2.DatumOd}, myContext.SpPrintOdpracSnimekDneGraf(frmRD2.DatumOd, pracovnikID).ToList)
                    Case "Graf péče a směn pracovníka"
                        ' Per day of the month, the hours of the worker's shifts and of the care he recorded (the day chart's services).
                        Dim smeny = myContext.Spps9SeznamOdprac(prvniho, posledniho).Where(Function(r) r.PRACOVNIK_ID = pracovnikID AndAlso r.TYP = "O").ToList
                        ' Range yields one row per day, 30 for a 30-day month. Shift hours are
                        ' summed by start date, and care hours call SpPrintOdpracSnimekDneGraf
                        ' once for each day.
                        Dim dny = (From d In Enumerable.Range(0, Date.DaysInMonth(prvniho.Year, prvniho.Month)) Let den = prvniho.AddDays(d)
                                   Select DEN = den.Day, SMENA_HODIN = smeny.Where(Function(r) r.DatumOd.Value.Date = den).Sum(Function(r) r.Hodin),
                                       PECE_HODIN = myContext.SpPrintOdpracSnimekDneGraf(den, pracovnikID).Where(Function(r) r.NAZEV <> "Nečinnost").Sum(Function(r) r.HODIN)).ToList
                        ZobrazReport(New rptVykazPraceGrafPece(Udaj(pracovnikID, "PRAJM", "PRACOVNIK")) With {.ReportName = frmRD2.SelectedReport, .DatumOd = prvniho, .DatumDo = posledniho}, dny)
                End Select

            Case TypAgendy.PlanKlienti
                frmRD2.AddReport("Plán práce pečovatelek", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, PlanKlientiFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Plán práce pečovatelek"
                        ' The plan covers the filter's dates. The first procedure argument is
                        ' fixed at 0.
                        ZobrazReport(New rptPlanProPecovatelky($"{_Filtr.DatumOd:d} - {_Filtr.DatumDo:d}") With {.ReportName = frmRD2.SelectedReport}, myContext.SpPlanPracePecovatelky(0, _Filtr.DatumOd, _Filtr.DatumDo).ToList)
                End Select

            Case TypAgendy.VzdelavaciAktivita
                frmRD2.AddReport("Účastníci vzdělávání", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, VzdelavaniFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Účastníci vzdělávání"
                        Dim idAktivit = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' Attendance rows of the marked activities are joined to their form name
                        ' and ordered by worker, then by date.
                        Dim ucastnici = (From vp In myContext.VZDELAVANI_PRACOVNIKs Where idAktivit.Contains(vp.VZDELAVANI)
                                         Join f In myContext.VwVzdelavaciAktivityFormies On vp.VZDELAVANIVZDELAVANI.FORMA Equals f.ID
                                         Order By vp.PRACOVNIKPRACOVNIK.PRIJMENI, vp.PRACOVNIKPRACOVNIK.JMENO, vp.VZDELAVANIVZDELAVANI.DATUM
                                         Select vp.PRACOVNIKPRACOVNIK.PRAJM, vp.VZDELAVANIVZDELAVANI.DATUM, VZDELAVANI = vp.VZDELAVANIVZDELAVANI.NAZEV, f.FORMA, vp.VZDELAVANIVZDELAVANI.HODINY).ToList
                        ' Missing filter dates default to the Date type's default value in the
                        ' header.
                        ZobrazReport(New rptPracovniciVzdelavani With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.DatumOd.GetValueOrDefault, .DatumDo = _Filtr.DatumDo.GetValueOrDefault}, ucastnici)
                End Select

            Case TypAgendy.Stiznosti
                frmRD2.AddReport("Seznam stížností", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Seznam označených stížností", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Označené stížnosti podrobně", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, StiznostFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Seznam stížností"
                        ' An empty district prints no district name, and the period defaults like
                        ' the education report.
                        ZobrazReport(New rptStiznosti(If(_Filtr.Okrsek = 0, "", Udaj(_Filtr.Okrsek, "NAZEV", "OKRSEK"))) With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.DatumOd.GetValueOrDefault, .DatumDo = _Filtr.DatumDo.GetValueOrDefault}, myContext.SpPrintStiznostiSeznam(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Okrsek).ToList)
                    Case "Seznam označených stížností"
                        ' Both marked-complaint reports pass the marked IDs straight to their
                        ' procedures.
                        ZobrazReport(New rptStiznostiOznacenym With {.ReportName = frmRD2.SelectedReport}, myContext.SpPrintStiznostiSeznamOznacenym(SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")).ToList)
                    Case "Označené stížnosti podrobně"
                        ZobrazReport(New rptStiznost With {.ReportName = frmRD2.SelectedReport}, myContext.SpPrintStiznosti(SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")).ToList)
                End Select

            Case TypAgendy.Smlouvy
                frmRD2.AddReport("Seznam platných smluv", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Seznam platných smluv"
                        Dim idSmluv = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' Contracts are ordered by client, then by start date. Each row carries
                        ' the client's address and the case number.
                        Dim smlouvy = (From r In myContext.ROZHODNUTIs Where idSmluv.Contains(r.ID) Order By r.KLIENTKLIENT.PRIJMENI, r.KLIENTKLIENT.JMENO, r.DZAHAJENI
                                       Select r.KLIENTKLIENT.PRAJM, r.KLIENTKLIENT.ULICE, r.KLIENTKLIENT.PSC, r.KLIENTKLIENT.MESTO, r.DZAHAJENI, r.CJEDNACI).ToList
                        ZobrazReport(New rptSeznamPlatnychSmluv With {.ReportName = frmRD2.SelectedReport}, smlouvy)
                End Select

            Case TypAgendy.Dokumenty
                frmRD2.AddReport("Největší dokumenty", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Největší dokumenty"
                        ' This report takes no filter and no marked rows.
                        ZobrazReport(New rptDokumentyNejvetsi With {.ReportName = frmRD2.SelectedReport}, myContext.SpPrintDokumentyNejvetsi().ToList)
                End Select

            Case TypAgendy.Ukony
                frmRD2.AddReport("Seznam úkonů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Čárové kódy úkonů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("QR kódy úkonů", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                ' The marked task IDs serve all three task reports.
                Dim idUkonu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                Select Case frmRD2.SelectedReport
                    Case "Seznam úkonů"
                        ' The list has name, base price, limit price and unit, ordered by name.
                        Dim ukony = (From u In myContext.UKONs Where idUkonu.Contains(u.ID) Order By u.NAZEV Select u.NAZEV, u.BEZNACENA, u.LIMITCENA, u.JEDNOTKA).ToList
                        ZobrazReport(New rptSeznamUkonu With {.ReportName = frmRD2.SelectedReport}, ukony)
                    Case "Čárové kódy úkonů", "QR kódy úkonů"
                        ' One label per client whose valid contract has the marked task, with the code the reader scans (database|K<client>|U<task>).
                        Dim stitky = (From y In myContext.UKONies Where idUkonu.Contains(y.UKON) AndAlso y.ROZHODNUTIROZHODNUTI.DZAHAJENI <= Today AndAlso (y.ROZHODNUTIROZHODNUTI.DUKONCENI Is Nothing OrElse y.ROZHODNUTIROZHODNUTI.DUKONCENI >= Today)
                                      Let k = y.ROZHODNUTIROZHODNUTI.KLIENTKLIENT
                                      Order By k.OKRSEKOKRSEK.NAZEV, y.UKONUKON.NAZEV, k.PRIJMENI, k.JMENO
                                      Select OKRSEK = k.OKRSEKOKRSEK.NAZEV, y.UKONUKON.NAZEV, k.PRAJM, BARCODE = GlobaldbName & "|K" & k.ID & "|U" & y.UKON).ToList
                        ' QR and barcode labels use identical data and differ only in report
                        ' class.
                        If frmRD2.SelectedReport = "QR kódy úkonů" Then
                            ZobrazReport(New rptQRUkon With {.ReportName = frmRD2.SelectedReport}, stitky)
                        Else
                            ZobrazReport(New rptBCUkon With {.ReportName = frmRD2.SelectedReport}, stitky)
                        End If
                End Select

            Case TypAgendy.Trasy
                frmRD2.AddReport("Čárové kódy trasy", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("QR kódy trasy", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Čárové kódy trasy", "QR kódy trasy"
                        ' The meal tasks of the valid contracts of the clients on the marked routes (weekday or weekend), as spTrasaDenKody codes them.
                        Dim idTras = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' A client on the marked weekday route is labelled with that route.
                        ' Otherwise the label is the TRASANE route, so a client on two marked
                        ' routes appears once per task.
                        Dim stitky = (From y In myContext.UKONies Where y.UKONUKON.OBEDOVY AndAlso y.ROZHODNUTIROZHODNUTI.DZAHAJENI <= Today AndAlso (y.ROZHODNUTIROZHODNUTI.DUKONCENI Is Nothing OrElse y.ROZHODNUTIROZHODNUTI.DUKONCENI >= Today)
                                      Let k = y.ROZHODNUTIROZHODNUTI.KLIENTKLIENT
                                      Where (k.TRASAVS.HasValue AndAlso idTras.Contains(k.TRASAVS.Value)) OrElse (k.TRASANE.HasValue AndAlso idTras.Contains(k.TRASANE.Value))
                                      Let trasa = If(k.TRASAVS.HasValue AndAlso idTras.Contains(k.TRASAVS.Value), k.TRASAVSTRASY.NAZEV, k.TRASY.NAZEV)
                                      Order By trasa, k.PRIJMENI, k.JMENO, y.UKONUKON.NAZEV
                                      Select TRASA = trasa, KLIENTID = k.ID, k.PRAJM, NAZEVUKONU = y.UKONUKON.NAZEV, BARCODE = GlobaldbName & "|K" & k.ID & "|U" & y.UKON).ToList
                        ' The QR and barcode route labels share one list, as the task labels do.
                        If frmRD2.SelectedReport = "QR kódy trasy" Then
                            ZobrazReport(New rptQRTrasa With {.ReportName = frmRD2.SelectedReport}, stitky)
                        Else
                            ZobrazReport(New rptBCTrasa With {.ReportName = frmRD2.SelectedReport}, stitky)
                        End If
                End Select

            Case TypAgendy.Tankovani
                frmRD2.AddReport("Seznam tankování", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, TankovaniFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Seznam tankování"
                        Dim idTankovani = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' Fuel records are ordered by plate, then date. auto joins the plate and
                        ' the description with a space.
                        Dim tankovani = (From t In myContext.TANKOVANIs Where idTankovani.Contains(t.ID) Order By t.AUTOAuto.SPZ, t.DATUM
                                         Select t.DATUM, t.KC, t.LITRU, t.TACHOMETR, auto = t.AUTOAuto.SPZ & " " & t.AUTOAuto.POPIS, AUTOID = t.AUTO).ToList
                        ZobrazReport(New rptSeznamTankovani With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.DatumOd, .DatumDo = _Filtr.DatumDo}, tankovani)
                End Select

            Case TypAgendy.Vydejky
                frmRD2.AddReport("Výdejka", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Výdejka"
                        ' A marked row's ID is the first movement of its document; its lines are the movements of that document.
                        Dim idPohybu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        Dim doklady = (From p In myContext.POHYBs Where idPohybu.Contains(p.ID) Select p.DOKLAD).ToList
                        ' Issues are stored with negative counts, so a count of -3 at price 10
                        ' shows POCET 3 and CELKEM 30.
                        Dim polozky = (From p In myContext.POHYBs Where doklady.Contains(p.DOKLAD) Order By p.DOKLAD, p.ID
                                       Select p.DATUM, p.DOKLAD, POCET = -p.POCET, p.CENA, CELKEM = -p.POCET * p.CENA, NAZEVZBOZI = p.ZBOZIZBOZI.NAZEV, p.LEGENDA).ToList
                        ZobrazReport(New rptVydejka(frmRD2.SelectedReport) With {.ReportName = frmRD2.SelectedReport}, polozky)
                End Select

            Case TypAgendy.Klice
                frmRD2.AddReport("Seznam klientů s klíči", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Seznam klientů s klíči"
                        Dim idKlicu = SeznamPoleID(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                        ' Clients join to keys through KLIC, so clients with no key, or with an
                        ' unmarked key, are left out.
                        Dim klice = (From k In myContext.KLIENTs, c In myContext.KLICs Where k.KLIC = c.ID AndAlso idKlicu.Contains(c.ID) Order By k.PRIJMENI, k.JMENO
                                     Select k.PRIJMENI, k.JMENO, KLICOD = c.NAZEV).ToList
                        ZobrazReport(New rptKlice(lblFiltr.Text) With {.ReportName = frmRD2.SelectedReport}, klice)
                End Select

            Case TypAgendy.Obedy
                frmRD2.AddReport("Faktury za stravné", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Stravenky", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, ObedFiltr)
                Select Case frmRD2.SelectedReport
                    Case "Faktury za stravné"
                        ' The single day picked in the dialog becomes the issue and taxable date
                        ' of every meal invoice.
                        TiskFakturObedy(_Filtr, frmRD2.DatumOd)
                    Case "Stravenky"
                        ' Meal tickets use the ENTITA_A_ID column, the same key the meal invoices
                        ' filter on.
                        ZobrazReport(New rptStravenky With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.prvniho, .DatumDo = _Filtr.posledniho}, myContext.SpPrintStravenky(SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ENTITA_A_ID"), _Filtr.prvniho, _Filtr.posledniho).ToList)
                End Select

            Case TypAgendy.Pokladna_VsichniKlienti, TypAgendy.Pokladna_JedenKlient
                ' The cash-book report is offered only for all clients. Documents are offered for
                ' both cash-desk agendas.
                If Agenda = TypAgendy.Pokladna_VsichniKlienti Then frmRD2.AddReport("Pokladna", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Pokladní doklady", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Select Case frmRD2.SelectedReport
                    Case "Pokladna"
                        ' The cast stays inside this case because only the all-clients agenda
                        ' offers Pokladna.
                        Dim _Filtr = DirectCast(Filtr, PokladnaFiltr)
                        ' The sort order comes from cmbRaditPokladnu's index. The 0 and the 2 are
                        ' passed unchanged.
                        Dim pokladna = myContext.SpPS9Pokladna(0, _Filtr.prvniho, _Filtr.posledniho, cmbRaditPokladnu.SelectedIndex, 2, _Filtr.DruhPokladny).ToList
                        ZobrazReport(New rptPokladna(_Filtr.DruhPokladny) With {.ReportName = frmRD2.SelectedReport, .DatumOd = _Filtr.prvniho, .DatumDo = _Filtr.posledniho}, pokladna)
                    Case "Pokladní doklady"
                        Dim doklad As New rptPokladniDoklad With {.ReportName = frmRD2.SelectedReport}
                        ' PredalPrijalPakarna sets the signature labels on ReportDD.
                        ReportDD = doklad
                        PredalPrijalPakarna()
                        ' ReportDD is cleared once the labels are set, so it no longer points at
                        ' this report.
                        ReportDD = Nothing
                        ZobrazReport(doklad, myContext.SpPrintPokladniDoklady(SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")).ToList)
                End Select

            Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                frmRD2.AddReport("Stvrzenky", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Seznam pro vybírání", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny)
                frmRD2.AddReport("Faktury", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Vyúčtování", KategorieTiskuEnum.Zakladni, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Faktury do PDF (každá zvlášť)", KategorieTiskuEnum.Exporty, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Faktury e-mailem", KategorieTiskuEnum.Exporty, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Faktury ISDOC", KategorieTiskuEnum.Exporty, PozadujeKalendar.JedenDen)
                frmRD2.AddReport("Složenky pro poštu", KategorieTiskuEnum.Exporty, PozadujeKalendar.Zadny)
                If frmRD2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                Dim _Filtr = DirectCast(Filtr, PlatbaFiltr)
                ' Key 0 with empty text is passed to every invoice call, in place of a chosen
                ' task.
                Dim vsechnyUkony As New KeyValuePair(Of Integer, String)(0, "")
                Dim ids = SeznamIDdevx(grdTabulka, MetodaVyberuEnum.Oznacene, "ID")
                ' radky stays Nothing on the post-office path, because neither report branch below
                ' runs then.
                Dim radky As IList = Nothing
                Select Case frmRD2.SelectedReport
                    Case "Faktury"
                        ' Invoices and settlements differ only in the third argument. The dialog's
                        ' day is passed as the date.
                        TiskFaktur(_Filtr, vsechnyUkony, False, frmRD2.DatumOd)
                    Case "Vyúčtování"
                        TiskFaktur(_Filtr, vsechnyUkony, True, frmRD2.DatumOd)
                    Case "Faktury do PDF (každá zvlášť)"
                        ' The PDF and e-mail variants reuse TiskFaktur with a named flag.
                        TiskFaktur(_Filtr, vsechnyUkony, False, frmRD2.DatumOd, PDFZvlast:=True)
                    Case "Faktury e-mailem"
                        TiskFaktur(_Filtr, vsechnyUkony, False, frmRD2.DatumOd, EmailZvlast:=True)
                    Case "Faktury ISDOC"
                        ' ISDOC goes through its own exporter with the same arguments as the plain
                        ' invoices.
                        ExportFakturyISDOC(_Filtr, vsechnyUkony, False, frmRD2.DatumOd)
                    Case "Stvrzenky", "Seznam pro vybírání", "Složenky pro poštu"
                        ' The marked rows with an amount due, sorted by payment method for the list's groups.
                        Dim posta = frmRD2.SelectedReport = "Složenky pro poštu"
                        ' The marked rows with an amount due are loaded by the procedure for the
                        ' agenda and sorted by ZPUSOBUHRADY.
                        Select Case Agenda
                            Case TypAgendy.Platba_Klasicky
                                ' Overload resolution picks ExportSlozenekPosta by the list's
                                ' element type. Each payment agenda passes its own result type.
                                Dim seznam = myContext.SpPS9BeginPlatba(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", "", ids, _Filtr.Donator).Where(Function(x) x.BUDEPLATIT > 0).OrderBy(Function(x) x.ZPUSOBUHRADY).ToList
                                If posta Then ExportSlozenekPosta(seznam) Else radky = seznam
                            Case TypAgendy.Platba_Spojeny
                                Dim seznam = myContext.SpPS9BeginSpojenaPlatba(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", "", ids, _Filtr.Donator).Where(Function(x) x.BUDEPLATIT > 0).OrderBy(Function(x) x.ZPUSOBUHRADY).ToList
                                If posta Then ExportSlozenekPosta(seznam) Else radky = seznam
                            Case TypAgendy.Platba_Spojeny_Dopredu
                                Dim seznam = myContext.SpPS9BeginSpojenaPlatbaDopredu(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", "", ids, _Filtr.Donator).Where(Function(x) x.BUDEPLATIT > 0).OrderBy(Function(x) x.ZPUSOBUHRADY).ToList
                                If posta Then ExportSlozenekPosta(seznam) Else radky = seznam
                            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                                ' Unlike the other three, the refund agenda keeps negative amounts
                                ' too. ExportSlozenekPosta still skips exact zeros.
                                Dim seznam = myContext.SpPS9BeginSpojenaPlatbaDopreduVratka(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", "", ids, _Filtr.Donator).Where(Function(x) x.BUDEPLATIT <> 0).OrderBy(Function(x) x.ZPUSOBUHRADY).ToList
                                If posta Then ExportSlozenekPosta(seznam) Else radky = seznam
                        End Select
                        ' For Složenky pro poštu neither branch matches, so only the file export
                        ' takes place.
                        If frmRD2.SelectedReport = "Stvrzenky" Then
                            ZobrazReport(New rptStvrzenky1(Agenda, _Filtr.prvniho, _Filtr.posledniho, 0, Today) With {.ReportName = frmRD2.SelectedReport}, radky)
                        ElseIf frmRD2.SelectedReport = "Seznam pro vybírání" Then
                            ' The title names the filter's first month, and lblFiltr.Text is
                            ' passed as the second argument.
                            ZobrazReport(New rptSeznamProVybirani($"Seznam pro vybírání {_Filtr.prvniho:MMMM yyyy}", lblFiltr.Text, False) With {.ReportName = frmRD2.SelectedReport}, radky)
                        End If
                End Select
        End Select
    End Sub


End Class
