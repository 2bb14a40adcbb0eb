' Menu handlers on the start form that run data checks, reports, exports and database maintenance.
' Most report handlers follow the same path: show frmObdobiLib or frmReportDialog2 modally, stop
' on Cancel, put the chosen start and end dates into a stored-procedure or SQL string, and pass
' the report to ZobrazReport. Check handlers first count the rows a stored procedure returns on
' myContext. When there are none they show an information message, otherwise the matching report.
' The card-reader actions are gated by JePravo(PravaEnum.Ctecky), and the MPSV podklady handlers
' finish by showing and then clearing the shared ReportDD.
Imports System.IO
Imports PELVALIX.modCtecky

Partial Friend Class frmStart
    Inherits System.Windows.Forms.Form


    Private Sub CoJePowerBenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoJePowerBenchToolStripMenuItem.Click

        Napoveda("powerbench")

    End Sub

    Private Sub ChciSePřidatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChciSePřidatToolStripMenuItem.Click

    End Sub

    Private Sub KontrolaOsobníchČíselToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolaOsobníchČíselToolStripMenuItem.Click

        ' A count of zero means the 2009 check procedure returned no rows. Only then is the
        ' success message shown instead of the report.
        If myContext.SpKontrolaOSCIS2009.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ' The report is given the procedure name as a string. The rows counted above are not
            ' handed to it.
            ZobrazReport(New rptKontrolaOsCis, "spKontrolaOSCIS2009")
        End If

    End Sub

    Private Sub KontrolaPohlavíToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolaPohlavíToolStripMenuItem.Click

        ZobrazReport(New rptKontrolaPohlavi, "spKontrolaPohlavi2009")

    End Sub

    Private Sub PodkladyProVýkazToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodkladyProVýkazToolStripMenuItem.Click

        ZobrazReport(New rptMPSV, "spMPSV2009")

    End Sub

    Private Sub KontrolaÚkonůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolaÚkonůToolStripMenuItem.Click

        ' Same pattern as the personal-number check, using the 2009 category check procedure.
        If myContext.SpKontrolaKategorii2009.Count = 0 Then
            InformacniHlaseni("Všechny základní činnosti v roce 2009 mají přidělenou kategorii.")
        Else
            ZobrazReport(New rptKontrolaUkonu, "spKontrolaKategorii2009")
        End If

    End Sub

    Private Sub KontrolaNadmořskéVýškyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolaNadmořskéVýškyToolStripMenuItem.Click

        ' Only clients whose NADMORSKA is Nothing are looked up, so a second run skips clients
        ' already filled. The lookup text is "ULICE, MESTO", for example "Nádražní 3, Kolín".
        For Each k As KLIENT In myContext.KLIENTs
            If k.NADMORSKA Is Nothing Then
                k.NADMORSKA = NadmorskaVyska(String.Format("{0}, {1}", k.ULICE, k.MESTO))
                ' The save sits inside the loop, so each client is written as soon as its value is
                ' set rather than once after all lookups.
                SaveToDB(myContext, True)
                ' DoEvents lets the form repaint and handle input between the lookups while the
                ' loop runs.
                Application.DoEvents()
            End If
        Next

        InformacniHlaseni("Nadmořská výška byla přepočítána.")

    End Sub

    Private Sub OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem.Click

        Dim ctl As New frmObdobiLib
        ' The one-month mode is set before ShowDialog so the dialog opens in that mode.
        ctl.RezimJedenMesic = True
        ctl.ShowDialog()

        ' Cancel leaves before the confirmation question, so nothing is changed.
        If ctl.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Message = DotazovaciHlaseni("Opravdu chcete v tomto měsíci odstranit pečovatelku u všech úkonů svázaných s obědem? Tato operace je nevratná.")
        If Message = MsgBoxResult.Yes Then
            ' The query picks care records whose linked úkon has OBEDOVY set and whose DATUM lies
            ' between DatumOd and DatumDo, both ends included. ToList loads them before any of
            ' them is modified.
            Dim l = (From p In myContext.PECEs Where p.UKONYUKONY.UKONUKON.OBEDOVY And p.DATUM >= ctl.DatumOd And p.DATUM <= ctl.DatumDo Select p).ToList
            For Each p In l
                p.PECOVATELKA = Nothing
            Next
            ' One SubmitChanges writes all the cleared PECOVATELKA values together, after the loop
            ' has finished.
            myContext.SubmitChanges()
            InformacniHlaseni("Příkaz byl proveden.")
        End If

    End Sub

    Private Sub NačístInformaceZeČtečkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NačístInformaceZeČtečkyToolStripMenuItem.Click

        Dim pravo As PravaEnum = PravaEnum.Ctecky
        If JePravo(pravo) Then
            ' The executable is expected in the application's own directory, and the path is built
            ' by joining that directory, a backslash and the file name.
            If FileExists(My.Application.Info.DirectoryPath & "\" & "peepatch.exe") Then
                Process.Start(My.Application.Info.DirectoryPath & "\" & "peepatch.exe")
                ' The start form closes only after the process has been started. When the file is
                ' missing the form stays open and only the message is shown.
                Close()
            Else
                InformacniHlaseni(String.Format("Soubor {0} potřebný pro zpracování dat ze čteček nebyl nalezen.", My.Application.Info.DirectoryPath & "\" & "peepatch.exe"))
                Exit Sub
            End If
        Else
            JePravoChyboveHlaseni(pravo)
            Exit Sub
        End If

    End Sub

    Private Sub SpárovatČtečkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpárovatČtečkuToolStripMenuItem.Click

        Dim pravo As PravaEnum = PravaEnum.Ctecky
        If JePravo(pravo) Then
            ' A new clsCtecka is created on each click, so no reader object is kept between
            ' clicks.
            Dim cte As New clsCtecka
            cte.Pair()
        Else
            JePravoChyboveHlaseni(pravo)
            Exit Sub
        End If

    End Sub

    Private Sub InformaceOČtečceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformaceOČtečceToolStripMenuItem.Click

        Dim ctecka As New clsCtecka
        ' The reader's time is set and muting is disabled before its status is displayed, all on
        ' the same new clsCtecka instance.
        ctecka.SetTime()
        ctecka.DisableMuting()
        ctecka.DisplayStatus()

    End Sub

    Private Sub ZpracovatInformaceZeČtečekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpracovatInformaceZeČtečekToolStripMenuItem.Click
        Dim pravo As PravaEnum = PravaEnum.Ctecky
        If JePravo(pravo) Then
            ' ZpracujInfoZeCtecek runs only after the same Ctecky right check as reading and
            ' pairing.
            ZpracujInfoZeCtecek()
        Else
            JePravoChyboveHlaseni(pravo)
            Exit Sub
        End If

    End Sub

    Private Sub VizualizovatDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VizualizovatDataToolStripMenuItem.Click

    End Sub

    Private Sub VizualPečovatelkyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VizualPečovatelkyToolStripMenuItem1.Click
        ' frmVizualizace is used through its default instance, so repeated clicks show the same
        ' form object. The client view below creates a new form on each click.
        frmVizualizace.Show()

    End Sub

    Private Sub VizualKlientiToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VizualKlientiToolStripMenuItem1.Click
        Dim f As New frmVizualizaceKlient
        f.Show()
    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the toolForum button. Process.Start opens the
    ''' address with the system's default handler.
    ''' </summary>
    Private Sub DiskusníFórumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiskusníFórumToolStripMenuItem.Click, toolForum.Click

        Process.Start("https://www.careforum.example/blog")

    End Sub

    Private Sub XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XToolStripMenuItem.Click
        ' vse = False runs the analysis for a limited range of districts. The all-districts item
        ' below passes True to the same method.
        Dim vse As Boolean = False
        RozborPeceZaObdobi(vse)
    End Sub

    Private Sub OkrsekADPSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OkrsekADPSToolStripMenuItem.Click
        Dim vse As Boolean = False
        ' The ADPS variant of the analysis, also called with vse = False.
        RozborPeceZaObdobiADPS(vse)
    End Sub

    Private Sub VšechnyOkrskyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VšechnyOkrskyToolStripMenuItem.Click
        Dim vse As Boolean = True
        RozborPeceZaObdobi(vse)
    End Sub

    Private Sub TabulkaExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabulkaExcelToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        ' On Cancel the dialog reference is cleared and the handler returns without building the
        ' pivot.
        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then o = Nothing : Exit Sub

        ' The procedure call is built as "spPS9RozborPeceExcel <from>, <to>" with dates formatted
        ' by SQLDate. The first array lists "Jednotka úkonu" and "Název úkonu", the second lists
        ' "Základní/Fakultativní", and "Počet" is summed with xlSum.
        PivotUniv(String.Format("spPS9RozborPeceExcel {0}, {1}", SQLDate(o.DatumOd), SQLDate(o.DatumDo)), New String() {"Jednotka úkonu", "Název úkonu"}, New String() {"Základní/Fakultativní"}, "Počet", ExcelSummaryTypeEnum.xlSum)
    End Sub

    Private Sub TabulkaSKSSExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TabulkaSKSSExcelToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then o = Nothing : Exit Sub

        ' Unlike the table above, the second field array is empty here, and the first array lists
        ' five fields ending with "Název úkonu".
        PivotUniv(String.Format("spPS9RozborPeceKssExcel {0}, {1}", SQLDate(o.DatumOd), SQLDate(o.DatumDo)), New String() {"Oblast", "Téma", "Potřeba", "Detail", "Název úkonu"}, New String() {}, "Počet", ExcelSummaryTypeEnum.xlSum)
    End Sub

    Private Sub OKPoskytovatelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OKPoskytovatelToolStripMenuItem.Click
        frmZENTETROKonfigurace.ShowDialog()
        ' The menu is refreshed after the configuration dialog closes, whatever its dialog result.
        NastavNabidkuKraje(myContext)
    End Sub

    Private Sub KontrolaOsobníchČíselToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KontrolaOsobníchČíselToolStripMenuItem1.Click
        ' The 2010 version of the personal-number check: an empty result gives the message, any
        ' rows give the report.
        If myContext.SpKontrolaOSCIS2010.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptKontrolaOsCis, "spKontrolaOSCIS2010")
        End If
    End Sub

    Private Sub KontrolaPohlavíToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KontrolaPohlavíToolStripMenuItem1.Click
        ZobrazReport(New rptKontrolaPohlavi, "spKontrolaPohlavi2010")
    End Sub


    Private Sub VytiskonoutPodkladyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VytiskonoutPodkladyToolStripMenuItem.Click
        Dim konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)

        Dim nadpis As String = "Statistika MPSV 2010 (kontrolní sestava)"

        ' The report layout and the year-specific procedure are chosen by the service type
        ' configured in ZENTETRO. Years 2010 and 2011 reuse the 2013 layouts and differ only in the
        ' title and the procedure.
        Select Case konfigurace.OKPSLUZBA
            ' The report title is passed to the report's constructor, so the same 2013 layout
            ' prints the 2010 heading.
            Case OKPSSlozkaEnum.ODL : ZobrazReport(New rptMPSV2013_ODL(nadpis), "spMPSV2010ODL")
            Case OKPSSlozkaEnum.DS : ZobrazReport(New rptMPSV2013_DS(nadpis), "spMPSV2010DS")
            Case OKPSSlozkaEnum.CDS : ZobrazReport(New rptMPSV2013_CDS(nadpis), "spMPSV2010CDS")
            Case OKPSSlozkaEnum.OA : ZobrazReport(New rptMPSV2013_OA(nadpis), "spMPSV2010OA")
            Case OKPSSlozkaEnum.Pecovatelska : ZobrazReport(New rptMPSV2013_pecovatelska(nadpis), "spMPSV2010")
            ' An unsupported service type only gets the message. Execution still continues to the
            ' ReportDD display below.
            Case Else : InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", konfigurace.OKPSLUZBA))
        End Select


        ' This runs after every branch of the Select, including Case Else, and shows whatever
        ' ReportDD holds at that point.
        ZobrazReport(ReportDD, True)
        ' ReportDD is cleared so a later call does not show the same report again.
        ReportDD = Nothing
    End Sub

    Private Sub DnůPéčeVObdobiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DnůPéčeVObdobiToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim r As New rptDnuPece
        ' The inner query keeps distinct pairs of client ID and date where POCET > 0, and the
        ' outer query counts those pairs per client, ordered by PRAJM. For example, two entries on
        ' the 1st and one on the 3rd give pocetdnu = 2. The {0} and {1} placeholders receive
        ' DatumOdSQL and DatumDoSQL, and BETWEEN includes both dates.
        r.SetDataSourceSQL("select klient.id, klient.prajm, COUNT(*) as pocetdnu from klient join (select DISTINCT klient.ID, PECE.DATUM from KLIENT join ROZHODNUTI on klient.ID = rozhodnuti.KLIENT join UKONY on rozhodnuti.ID = ukony.ROZHODNUTI join PECE on ukony.id = pece.ukony where pece.DATUM between {0} and {1} and pece.POCET > 0 ) x on klient.id = x.id group by klient.id, klient.prajm order by KLIENT.PRAJM", o.DatumOdSQL, o.DatumDoSQL)

        ZobrazReport(r, True)
    End Sub

    Private Sub DnuPeceZaRokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DnuPeceZaRokToolStripMenuItem.Click
        Dim frm As New frmReportDialog2
        ' The title registered here must match the Case string below exactly, or no report is
        ' shown after OK.
        frm.AddReport("Počet dnů s péčí za rok", TypKategorie.Zakladni, PozadujeKalendar.JedenRok)

        Select Case frm.ShowDialog
            Case Windows.Forms.DialogResult.Cancel : Exit Sub
            Case Else
                Select Case frm.SelectedReport
                    Case "Počet dnů s péčí za rok"
                        ' The report receives the plain DatumOd and DatumDo values, while the
                        ' procedure string below uses the SQL-formatted SQLDatumOd and SQLDatumDo.
                        Dim r As New rptDnuPeceSmlouva(frm.DatumOd, frm.DatumDo)
                        r.ReportName = frm.SelectedReport
                        Dim StoredProcedure As String = String.Format("spPrintDnuPeceZarok {0}, {1}", frm.SQLDatumOd, frm.SQLDatumDo)
                        ZobrazReport(r, StoredProcedure)
                End Select
        End Select
    End Sub

    Private Sub VšedníDnyVsSoNeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VšedníDnyVsSoNeToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim r As New rptVsedniVsSoNeSv
        ' The weekday-versus-weekend report takes its data from spVsedniVsSoNeSv for the chosen
        ' period.
        r.SetDataSourceSQL("spVsedniVsSoNeSv {0}, {1}", o.DatumOdSQL, o.DatumDoSQL)

        ZobrazReport(r, True)
    End Sub

    Private Sub MPSV2010_execute_ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MPSV2010_execute_ToolStripMenuItem.Click
        ' DoIT is called with the year 2010. It has no period dialog or configuration check before
        ' it.
        DoIT(2010)
    End Sub

    Private Sub SpupdatestatsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SpupdatestatsToolStripMenuItem.Click
        ' Each maintenance command runs on a new context from GetContext, not on myContext.
        ' sp_updatestats refreshes SQL Server statistics for the current database.
        GetContext().ExecuteCommand("sp_updatestats")
    End Sub

    Private Sub ShrinkDBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShrinkDBToolStripMenuItem.Click
        ' In SQL Server, passing 0 to DBCC SHRINKDATABASE targets the current database.
        GetContext().ExecuteCommand("DBCC SHRINKDATABASE (0)")
    End Sub

    Private Sub SmrskniPéčiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SmrskniPéčiToolStripMenuItem.Click
        ' Runs spVycistiPeci with no arguments and no confirmation question.
        GetContext().ExecuteCommand("spVycistiPeci")
    End Sub

    Private Sub PřeindexujToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PřeindexujToolStripMenuItem.Click
        GetContext().ExecuteCommand("spPreindexuj")
    End Sub

    Private Sub CílovéSkupinyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CílovéSkupinyToolStripMenuItem.Click
        ' Opens the CiloveSkupiny agenda with no extra argument.
        NahrajAgendu(TypAgendy.CiloveSkupiny, Nothing)
    End Sub

    Private Sub PouzeFakultativníSlužbyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PouzeFakultativníSlužbyToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim r As New rptPouzeFakultativni
        ' Same period-report pattern, fed by spPouzeFakultativni2.
        r.SetDataSourceSQL("spPouzeFakultativni2 {0}, {1}", o.DatumOdSQL, o.DatumDoSQL)

        ZobrazReport(r, True)
    End Sub

    Private Sub AktivníKlientiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AktivníKlientiToolStripMenuItem.Click
        TiskAktivnichKlientu()
    End Sub

    Private Sub AktivniKlientiPodleObciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AktivniKlientiPodleObciToolStripMenuItem.Click
        TiskAktivnichKlientuDleObci()
    End Sub

    Private Sub DenníPočtyKlientůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DenníPočtyKlientůToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim r As New rptDenniPoctyKlientu
        ' Same period-report pattern, fed by spDenniPoctyKlientu.
        r.SetDataSourceSQL("spDenniPoctyKlientu {0}, {1}", o.DatumOdSQL, o.DatumDoSQL)

        ZobrazReport(r, True)
    End Sub

    ''' <summary>
    ''' Three menu items share this handler. After a single date dialog, the handler picks the
    ''' report by the clicked control's Name.
    ''' </summary>
    Private Sub DotacePodleKlientůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DotacePodleKlientůToolStripMenuItem.Click, DotacePodleÚkonůToolStripMenuItem.Click, DotacePodleKlientůAÚkonůToolStripMenuItem.Click
        Dim o As New frmObdobiLib
        o.ShowDialog()

        If o.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub


        ' sender is Object, so .name is resolved at run time. Renaming one of these items in the
        ' designer makes its click show no report, without any error.
        If sender.name = "DotacePodleKlientůToolStripMenuItem" Then
            Dim r As New rptDotace
            ' These branches format the dates with SQLDate(o.DatumOd) rather than the dialog's
            ' DatumOdSQL property used by the other reports.
            r.SetDataSourceSQL("spDotace {0}, {1}", SQLDate(o.DatumOd), SQLDate(o.DatumDo))

            ZobrazReport(r, True)
        ElseIf sender.name = "DotacePodleÚkonůToolStripMenuItem" Then
            Dim r As New rptDotace2
            r.SetDataSourceSQL("spDotace2 {0}, {1}", SQLDate(o.DatumOd), SQLDate(o.DatumDo))
            ZobrazReport(r, True)
        ElseIf sender.name = "DotacePodleKlientůAÚkonůToolStripMenuItem" Then
            Dim r As New rptDotace3
            r.SetDataSourceSQL("spDotace3 {0}, {1}", SQLDate(o.DatumOd), SQLDate(o.DatumDo))
            ZobrazReport(r, True)
        End If

    End Sub

    Private Sub MPSV2011KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2011KontrolaOscis.Click
        ' The 2011 version of the personal-number check.
        If myContext.SpKontrolaOSCIS2011.Count = 0 Then
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptKontrolaOsCis, "spKontrolaOSCIS2011")
        End If

    End Sub

    Private Sub MPSV2011KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2011KontrolaPohlavi.Click
        ZobrazReport(New rptKontrolaPohlavi, "spKontrolaPohlavi2011")
    End Sub

    Private Sub MPSV2011Podklady_Click(sender As Object, e As EventArgs) Handles MPSV2011Podklady.Click
        Dim konfigurace As ZENTETRO = ZentetroKonfigurace(myContext)

        Dim nadpis As String = "Statistika MPSV 2011 (kontrolní sestava)"

        Select Case konfigurace.OKPSLUZBA
            ' Same service-type dispatch as the 2010 podklady, with 2011 procedure names and the
            ' 2011 title.
            Case OKPSSlozkaEnum.ODL : ZobrazReport(New rptMPSV2013_ODL(nadpis), "spMPSV2011ODL")
            Case OKPSSlozkaEnum.DS : ZobrazReport(New rptMPSV2013_DS(nadpis), "spMPSV2011DS")
            Case OKPSSlozkaEnum.CDS : ZobrazReport(New rptMPSV2013_CDS(nadpis), "spMPSV2011CDS")
            Case OKPSSlozkaEnum.OA : ZobrazReport(New rptMPSV2013_OA(nadpis), "spMPSV2011OA")
            Case OKPSSlozkaEnum.Pecovatelska : ZobrazReport(New rptMPSV2013_pecovatelska(nadpis), "spMPSV2011")
            ' As in 2010, the unsupported case shows the message and then still falls through to
            ' the ReportDD display.
            Case Else : InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 600 000 000, dohodneme další postup.", konfigurace.OKPSLUZBA))
        End Select

        ' Shows and then clears ReportDD, as in the 2010 handler.
        ZobrazReport(ReportDD, True)
        ReportDD = Nothing
    End Sub

    Private Sub MPSV2011Export_Click(sender As Object, e As EventArgs) Handles MPSV2011Export.Click
        Dim ctx As DDataContext = GetContext()
        ' Before the 2011 export, clients with no OKPCILOVA are set to 24 and clients with no
        ' NAROZENDNE get 1940-01-01. These UPDATEs change KLIENT rows in the database, not only
        ' the exported data.
        ExecuteActionCommand(ctx, "UPDATE KLIENT SET OKPCILOVA = 24 WHERE OKPCILOVA IS NULL")
        ExecuteActionCommand(ctx, "UPDATE KLIENT SET NAROZENDNE = '1940-01-01' WHERE NAROZENDNE IS NULL")
        ' DoIT runs only after both updates have been executed on ctx.
        DoIT(2011)
    End Sub

    Private Sub PokusSeAktualizovatAktualizator()
        ' The temporary copy is expected in the application directory under the name
        ' autoupdate.exe.tmp.
        Dim soubor As String = Path.Combine(My.Application.Info.DirectoryPath, "autoupdate.exe.tmp")
        Try
            ' autoupdate.exe is overwritten first, and the .tmp file is deleted only after the
            ' copy succeeds.
            File.Copy(soubor, Path.Combine(My.Application.Info.DirectoryPath, "autoupdate.exe"), True)
            File.Delete(soubor)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub JakSeONásDozvěděliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JakSeONásDozvěděliToolStripMenuItem.Click
        ' Opens the ZdrojKontaktu agenda with no extra argument.
        NahrajAgendu(TypAgendy.ZdrojKontaktu, Nothing)
    End Sub

    Private Sub TextyZáznamůToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextyZáznamůToolStripMenuItem.Click
        ' Opens the KontrolyTexty agenda with no extra argument.
        NahrajAgendu(TypAgendy.KontrolyTexty, Nothing)
    End Sub

    Private Sub MPSV2012KontrolaOscis_Click(sender As Object, e As EventArgs) Handles MPSV2012KontrolaOscis.Click
        If myContext.SpKontrolaOSCIS2012.Count = 0 Then
            ' Unlike the earlier years, the message here is shown with an explicit 64 and a window
            ' title.
            InformacniHlaseni("Vaše osobní čísla jsou v programu přidělena správně.", 64, "Pečovatelská služba James edition")
        Else
            ZobrazReport(New rptKontrolaOsCis, "spKontrolaOSCIS2012")
        End If

    End Sub

    Private Sub MPSV2012KontrolaPohlavi_Click(sender As Object, e As EventArgs) Handles MPSV2012KontrolaPohlavi.Click
        ' The 2012 gender check, using the same report class as the earlier years.
        ZobrazReport(New rptKontrolaPohlavi, "spKontrolaPohlavi2012")
    End Sub


End Class
