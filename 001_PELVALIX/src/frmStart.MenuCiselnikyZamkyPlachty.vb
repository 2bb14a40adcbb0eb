' Handles the main MDI window's menu and toolbar commands for code lists, locks, billing, meal
' sheets, statistics reports, remote support and help, mostly by checking a right with JePravo and
' then opening an agenda through NahrajAgendu with a TypAgendy value. Most report commands follow
' one path: a modal period dialog (frmObdobiLib) collects dates, Cancel ends the handler, and the
' dates are formatted into a stored-procedure call or SELECT that a report's data-source method
' receives before ZobrazReport shows it. The three spent-time report commands first run
' StravenyCasNastavitOdhady, which fills default durations on UKON rows that lack one and then
' copies every UKON.CAS onto the linked UKONY rows. The field ach caches the form's MdiClient once
' GetMdiClient has found it.
Partial Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cache for GetMdiClient; it stays Nothing until a lookup finds an MdiClient among the form's
    ''' controls.
    ''' </summary>
    Private ach As System.Windows.Forms.MdiClient

    Private Sub ObědyPoOkrscíchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObědyPoOkrscíchToolStripMenuItem.Click
        ' The period dialog is modal, so its dates are read only after it closes; the handler
        ' checks the form's DialogResult property rather than the value ShowDialog returns.
        Dim frm As New frmObdobiLib
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim Report As New rptObedyPoOkrscich
        ' DatumOdSQL and DatumDoSQL fill the {0} and {1} placeholders as the stored procedure's
        ' two arguments.
        Report.SetDataSourceSQL("spObedyPoOkrscichStat {0}, {1}", frm.DatumOdSQL, frm.DatumDoSQL)
        ZobrazReport(Report, True)

    End Sub

    Private Sub ObědyPoTrasáchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObědyPoTrasáchToolStripMenuItem.Click
        ObedyPoTrasach()
    End Sub

    Private Sub PrůměrnýVěkKlientůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrůměrnýVěkKlientůToolStripMenuItem.Click
        ' The prompt defaults to the previous calendar year; on Cancel InputBox returns an empty
        ' string, which IsNumeric rejects, so the handler returns without a report.
        Dim rok As String = InputBox("Zadejte kalendářní rok pro výpočet", "Pečovatelská služba James edition", Year(Now()) - 1)
        If IsNumeric(rok) = False Then Exit Sub
        ' The typed year is appended as the procedure's only argument and also goes into the
        ' caption passed to the report's constructor.
        ZobrazReport(New rptPrumernyVekKlientu("Pro klienty, kterým byly provedeny úkony během roku " & rok), "spPrumernyVekKlientu " & rok)
    End Sub

    Private Sub PohlavíKlientůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PohlavíKlientůToolStripMenuItem.Click
        Dim frm As New frmObdobiLib
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim Report As New rptPohlavi
        ' Here the dates come from the dialog's DateTime values formatted by SQLDate, not from its
        ' DatumOdSQL and DatumDoSQL properties.
        Report.SetDataSourceSQL("spPohlavi {0}, {1}", SQLDate(frm.DatumOd), SQLDate(frm.DatumDo))
        ZobrazReport(Report, True)
    End Sub

    Private Sub VěkovéRozpětíKlientůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VěkovéRozpětíKlientůToolStripMenuItem.Click
        VekoveRozpetiKlientu()
    End Sub

    Private Sub NastavitOdhadyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastavitOdhadyToolStripMenuItem.Click
        StravenyCasNastavitOdhady()
    End Sub

    ''' <summary>
    ''' Gives each UKON that has no CAS but has a unit in JEDNOTKA a default CAS chosen by that
    ''' unit, saves the context, then copies UKON.CAS onto the UKONY rows joined to it. The
    ''' spent-time reports call this before querying, so UKONY rows then carry a duration.
    ''' </summary>
    Public Sub StravenyCasNastavitOdhady()
        Dim C As DDataContext = GetAnotherContext()

        ' Rows that already have a CAS keep it, and rows whose JEDNOTKA is null or empty stay
        ' without a CAS.
        For Each uk As UKON In C.UKONs
            If Not uk.CAS.HasValue Then
                If Not String.IsNullOrEmpty(uk.JEDNOTKA) Then
                    ' The order of tests matters: the substring test for "hod" runs first, so any
                    ' unit containing it gets 70, while "kg" and "km" must match exactly, so a
                    ' unit such as "Kg" falls through to the last branch.
                    If uk.JEDNOTKA.Contains("hod") Then
                        uk.CAS = 70 'hours
                    ElseIf uk.JEDNOTKA = "kg" Then
                        uk.CAS = 40 'kg
                    ElseIf uk.JEDNOTKA = "km" Then
                        uk.CAS = 10 '"km"
                    Else
                        ' Any other unit, e.g. "ks", gets 5 when OBEDOVY is set and 20 otherwise.
                        If uk.OBEDOVY Then
                            uk.CAS = 5 'oběd, dietní strava
                        Else
                            uk.CAS = 20 'ostatní
                        End If

                    End If
                End If
            End If
        Next

        ' The new values are saved before the UPDATE below, which reads UKON.CAS from the database
        ' and would otherwise miss this loop's unsaved changes.
        SaveToDB(C, True, False)


        ' The join overwrites CAS on every UKONY row that has a matching UKON, including rows that
        ' already held a value, so afterwards each such UKONY row holds its UKON's duration.
        Dim S As String = "UPDATE UKONY SET CAS = UKON.CAS FROM UKONY JOIN UKON ON UKONY.UKON = UKON.ID"

        ' The raw statement runs through the same context C that saved the defaults.
        C.ExecuteCommand(S)

    End Sub

    Private Sub ZobrazitVýsledkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZobrazitVýsledkyToolStripMenuItem.Click
        Dim frm As New frmObdobiLib
        Dim frmsearch As New frmSearchKlient

        ' Set before ShowDialog so the setting is in effect when the dialog opens.
        frm.RezimJedenMesic = False
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' The durations are filled only after the period is confirmed and before the report reads
        ' data, so a cancelled dialog leaves UKON and UKONY untouched.
        StravenyCasNastavitOdhady()

        Dim Report As New rptStravenyCas
        Report.SetDataSourceObecneP2(0, 1, frm.DatumOd, frm.DatumDo)
        ZobrazReport(Report, True)

        ' ReportDD is cleared after the report has been handed to ZobrazReport.
        ReportDD = Nothing


    End Sub

    Private Sub ZobrazitVýsledkynaležatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZobrazitVýsledkynaležatoToolStripMenuItem.Click
        Dim frm As New frmObdobiLib
        Dim frmSearch As New frmSearchKlient

        frm.RezimJedenMesic = False
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' The same order as the upright variant: confirm the period, fill durations, then build
        ' the report.
        StravenyCasNastavitOdhady()

        Dim Report As New rptStravenyCasNalezato
        Report.SetDataSourceObecneP2(0, 1, frm.DatumOd, frm.DatumDo)
        ZobrazReport(Report, True)
        ReportDD = Nothing
    End Sub

    Private Sub ZobrazitPodkladyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZobrazitPodkladyToolStripMenuItem.Click
        Dim frm As New frmObdobiLib
        Dim frmSearch As New frmSearchKlient

        frm.RezimJedenMesic = False
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Durations are updated before the worker is chosen, so cancelling the worker picker below
        ' still leaves the updated CAS values in place.
        StravenyCasNastavitOdhady()

        ' The picker lists workers by PRAJM, sorted by surname and then first name; after the
        ' dialog Vysledek holds the chosen ID and VysledekText its shown text.
        frmSearch.SQL = "SELECT ID, PRAJM AS NAZEV FROM PRACOVNIK ORDER BY PRIJMENI, JMENO"
        frmSearch.ShowDialog("Zvolte pečovatelku")

        ' Cancelling here ends the handler after CAS has already been updated.
        If frmSearch.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim sql As String = "SELECT KLIENT.PRAJM AS KLIENT, " & _
            " PECE.DATUM, UKON.NAZEV, PECE.POCET*UKONY.CAS/60 AS CELKEM " & _
            "FROM (KLIENT INNER JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT) INNER JOIN ((UKON INNER JOIN UKONY ON UKON.ID = UKONY.UKON) " & _
            "INNER JOIN (PECE INNER JOIN PRACOVNIK ON PECE.PECOVATELKA = PRACOVNIK.ID) ON UKONY.ID = PECE.UKONY) ON ROZHODNUTI.ID = UKONY.ROZHODNUTI " & _
            "WHERE (((PECE.DATUM) Between " & SQLDate(frm.DatumOd) & " And " & SQLDate(frm.DatumDo) & ") AND ((PECE.POCET)>0) AND ((UKONY.CAS) Is Not Null) AND ((PECE.PECOVATELKA)=" & frmSearch.Vysledek & ")) " & _
            "ORDER BY DATUM, KLIENT, NAZEV"

        ' The chosen worker's display text goes into the report's constructor.
        Dim Report As New rptCasPodklady(frmSearch.VysledekText)
        ' Placeholders {0} and {1} get the SQLDate-formatted bounds and {2} the worker ID as a
        ' string. CELKEM is POCET times UKONY.CAS divided by 60 per care record, e.g. 3 × 20 / 60
        ' = 1. Only records in the date range with positive POCET, non-null CAS and the chosen
        ' worker are included, joined from KLIENT through ROZHODNUTI and UKONY to PECE.
        Report.SetDataSourceSQL("SELECT KLIENT.PRAJM AS KLIENT, " & _
            " PECE.DATUM, UKON.NAZEV, PECE.POCET*UKONY.CAS/60 AS CELKEM " & _
            "FROM (KLIENT INNER JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT) INNER JOIN ((UKON INNER JOIN UKONY ON UKON.ID = UKONY.UKON) " & _
            "INNER JOIN (PECE INNER JOIN PRACOVNIK ON PECE.PECOVATELKA = PRACOVNIK.ID) ON UKONY.ID = PECE.UKONY) ON ROZHODNUTI.ID = UKONY.ROZHODNUTI " & _
            "WHERE (((PECE.DATUM) Between {0} And {1}) " & _
            " AND ((PECE.POCET)>0) AND ((UKONY.CAS) Is Not Null) AND ((PECE.PECOVATELKA)={2})) " & _
            "ORDER BY DATUM, KLIENT, NAZEV", _
            SQLDate(frm.DatumOd), SQLDate(frm.DatumDo), CStr(frmSearch.Vysledek))
        ZobrazReport(Report, True)
    End Sub

    Private Sub PortfolioSlužebToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PortfolioSlužebToolStripMenuItem.Click
        ' The Boolean picks one of two portfolio print variants; the sibling handler below passes
        ' True.
        TiskPortfolia(False)
    End Sub

    Private Sub PortfolioSlužebrozpisToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PortfolioSlužebrozpisToolStripMenuItem.Click
        TiskPortfolia(True)
    End Sub

    Private Sub ZapůjčenýKlíčToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZapůjčenýKlíčToolStripMenuItem.Click
        ' Each code-list item opens its agenda through NahrajAgendu with a TypAgendy value and
        ' Nothing as second argument, without a rights check.
        NahrajAgendu(TypAgendy.Klice, Nothing)
    End Sub

    Private Sub DůchodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DůchodToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Duchody, Nothing)
    End Sub

    Private Sub TypBytuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypBytuToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.TypyBytu, Nothing)
    End Sub

    Private Sub TypKlientaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub VelikostBytuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VelikostBytuToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.VelikostiBytu, Nothing)
    End Sub

    Private Sub PohyblivostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PohyblivostToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Pohyblivost, Nothing)
    End Sub

    Private Sub DietaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DietaToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Diety, Nothing)
    End Sub

    Private Sub LékařToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LékařToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Lekari, Nothing)
    End Sub

    Private Sub DůvodUkončeníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DůvodUkončeníToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.DuvodyUkonceni, Nothing)
    End Sub

    Private Sub PracovníZařazeníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracovníZařazeníToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Funkce, Nothing)
    End Sub

    Private Sub PracovištěDPSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracovištěDPSToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Pracoviste, Nothing)
    End Sub

    Private Sub OkrskyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkrskyToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Okrsky, Nothing)
    End Sub

    Private Sub RozvozovéTrasyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RozvozovéTrasyToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Trasy, Nothing)
    End Sub

    Private Sub SvátkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SvátkyToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Svatky, Nothing)
    End Sub

    Private Sub ÚkonyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚkonyToolStripMenuItem.Click
        ' Unlike the neighbouring code lists, the acts list needs the CiselnikUkonu right; a
        ' denial shows an information message, not an error.
        If JePravo(PravaEnum.CiselnikUkonu, "") Then
            NahrajAgendu(TypAgendy.Ukony, Nothing)
        Else
            InformacniHlaseni("Nemáte právo nastavovat úkony.")
        End If
    End Sub

    Private Sub SkupinyÚkonůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkupinyÚkonůToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.SkupinyUkonu, Nothing)
    End Sub

    Private Sub KategorieÚkonůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KategorieÚkonůToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.KategorieUkonu, Nothing)
    End Sub

    Private Sub TypyObědůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypyObědůToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Cisobeda, Nothing)
    End Sub

    Private Sub OsobníCíleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsobníCíleToolStripMenuItem.Click
        UpravOsobniCile()
    End Sub

    Private Sub PlatyPracovníkůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlatyPracovníkůToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.PlatyPracovniku, Nothing)
    End Sub

    Private Sub NaVýživuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaVýživuToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.ZivMinVyziva, Nothing)
    End Sub

    Private Sub NaDomácnostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaDomácnostToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.ZivMinDomacnost, Nothing)
    End Sub

    Private Sub PřispěvovateléToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PřispěvovateléToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.ObecniUrady, Nothing)
    End Sub

    Private Sub ZpůsobÚhradyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZpůsobÚhradyToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.ZpusobyPlaceni, Nothing)
    End Sub

    ''' <summary>
    ''' One handler serves three menu items; the clicked item's caption is read as the filter passed
    ''' to HromadnaZmena.
    ''' </summary>
    Private Sub PečovatelkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PečovatelkyToolStripMenuItem.Click, CenyToolStripMenuItem.Click, OdstranitZáznamyOPéčiToolStripMenuItem.Click
        Dim mnu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Filtr As String = mnu.Text
        HromadnaZmena(Filtr)
        ' After HromadnaZmena returns, the caption is written back from Filtr.
        mnu.Text = Filtr
    End Sub

    Private Sub KlíčovéhoPracovníkaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlíčovéhoPracovníkaToolStripMenuItem.Click
        frmHZKlicoveho.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared by the lock menu item, the split button's main click and the care-agenda lock item,
    ''' all gated by the ZamkyPece right.
    ''' </summary>
    Private Sub ZámkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZámkyToolStripMenuItem.Click, toolZamek2.ButtonClick, ZámkyAgendyPéčeToolStripMenuItem.Click
        If JePravo(PravaEnum.ZamkyPece, "") Then
            NahrajAgendu(TypAgendy.Zamky, Nothing)
        Else
            ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If
    End Sub

    Private Sub ZamkyKlientiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZamkyKlientiToolStripMenuItem.Click, ZámkyAgendyPéčeKlientůToolStripMenuItem.Click
        ' The right is held in a variable so the same value feeds both the check and
        ' JePravoChyboveHlaseni's message.
        Dim rslt As PravaEnum = PravaEnum.ZamkyKlient
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.ZamkyKlienti, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    ''' <summary>
    ''' Record-lock agenda, opened from the toolbar button or the menu, gated by the ZamkyKontroly
    ''' right.
    ''' </summary>
    Private Sub ToolStripZamekZaznamu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZamekZaznamu.Click, ZámkyAgendyZáznamůToolStripMenuItem.Click
        If JePravo(PravaEnum.ZamkyKontroly, "") Then
            NahrajAgendu(TypAgendy.ZamkyKontroly, Nothing)
        Else
            ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If
    End Sub

    Private Sub ZámkyIPPToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ZámkyIPPToolStripMenuItem.Click, ZámekAgendyIPPToolStripMenuItem.Click
        If JePravo(PravaEnum.ZamkyIPP, "") Then
            NahrajAgendu(TypAgendy.ZamkyIPP, Nothing)
        Else
            ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If
    End Sub

    Private Sub ZámekLidskéZdrojeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZámekLidskéZdrojeToolStripMenuItem.Click, ZámkyAgendyLidskéZdrojeToolStripMenuItem.Click
        If JePravo(PravaEnum.ZamkySmeny, "") Then
            NahrajAgendu(TypAgendy.SmenyZamek, Nothing)
        Else
            ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If
    End Sub

    Private Sub S3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S3ToolStripMenuItem.Click
        ' And evaluates both operands; the window opens only for user "sa" on a cloud
        ' installation, the same rule frmStart_Shown uses to show this item.
        If UserName() = "sa" And Cloud.IsCloud() = True Then
            Dim frm As New frmS3
            frm.ShowDialog()
        Else
            ChyboveHlaseni("Toto okno je pouze správce aplikace (sa).")
        End If

    End Sub

    Private Sub MožnostiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MožnostiToolStripMenuItem.Click, toolMoznosti.Click
        ' Shown modelessly through the form's default instance, so repeated clicks reuse one
        ' options window.
        frmMoznosti.Show()
    End Sub

    Private Sub KaskádaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KaskádaToolStripMenuItem.Click
        ' LayoutMdi rearranges the open MDI child windows; the next three handlers choose other
        ' layouts.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub DlaždiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DlaždiceToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub DlaždiceSvisleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DlaždiceSvisleToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub UspořádatIkonyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UspořádatIkonyToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub ObsahToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObsahToolStripMenuItem.Click, toolHelp.Click
        ' Opens the help file named by HelpProvider1's HelpNamespace.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub VyhledatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VyhledatToolStripMenuItem.Click
        ' HelpNavigator.Find opens the help file's search page, here with an empty search term.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Find, "")
    End Sub

    Private Sub NovinkyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovinkyToolStripMenuItem.Click
        ' Any error from UkazNovinky is shown to the user as an error message.
        Try
            UkazNovinky()
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try

    End Sub

    Private Sub NovéVerzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovéVerzeToolStripMenuItem.Click
        ZjistiNovouVerzi(-1, True)
    End Sub

    Private Sub StránkyProgramuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StránkyProgramuToolStripMenuItem.Click, toolStrankyProgramu.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub toolFacebook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolFacebook.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/vendor.page.example")
    End Sub

    Private Sub StránkyPodporyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StránkyPodporyToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub SouvisejícíPrávníNormyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SouvisejícíPrávníNormyToolStripMenuItem.Click
        Napoveda("zakony")
    End Sub

    Private Sub OSystémuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OSystémuToolStripMenuItem.Click
        frmAbout.Show()
    End Sub

    Private Sub VozidlaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VozidlaToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Auta, Nothing)
    End Sub

    Private Sub PalivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PalivaToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Paliva, Nothing)
    End Sub

    Private Sub TankováníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TankováníToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Tankovani, Nothing)
    End Sub

    Private Sub SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem.Click
        ' The billing agendas below all require the Uctovani right and report a denial through
        ' JePravoChyboveHlaseni.
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.Platba_Spojeny_Dopredu, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    Private Sub SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem.Click
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.Platba_Spojeny_Dopredu_Vratka, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    Private Sub ÚhradyZaÚkonyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÚhradyZaÚkonyToolStripMenuItem.Click, toolUhrady.Click
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.Platba_Klasicky, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    Private Sub SpojenéÚhradyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpojenéÚhradyToolStripMenuItem.Click
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.Platba_Spojeny, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    ''' <summary>
    ''' The care agenda is gated by the same Uctovani right as the billing agendas.
    ''' </summary>
    Private Sub PéčeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PéčeToolStripMenuItem.Click, toolPece.Click
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            NahrajAgendu(TypAgendy.Pece2023, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    ''' <summary>
    ''' Scans the form's Controls once for the MdiClient and caches it in ach; if none is found it
    ''' returns Nothing and the next call scans again.
    ''' </summary>
    Public Function GetMdiClient() As MdiClient
        If ach Is Nothing Then
            For Each ctl As Control In Controls
                If TypeOf ctl Is MdiClient Then
                    ach = CType(ctl, MdiClient)
                    Exit For
                End If
            Next
        End If

        Return ach
    End Function

    Private Sub ToolStripSplitButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolKlienti.Click

    End Sub

    Private Sub SeznamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolSmlouvy.Click, SeznamToolStripMenuItem.Click
        If JePravo(PravaEnum.Smlouvy, "") Then
            NahrajAgendu(TypAgendy.Smlouvy, Nothing)
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení Smluv.")
        End If
    End Sub

    Private Sub SmlouvyUkonyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmlouvyUkonyToolStripMenuItem.Click
        If JePravo(PravaEnum.Smlouvy, "") Then
            NahrajAgendu(TypAgendy.UkonySmlouvy, Nothing)
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení úkonů smluv (oprávnění Smlouvy).")
        End If
    End Sub

    Private Sub NastaveníToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NastaveníToolStripMenuItem1.Click
        frmMoznosti.Show()
        frmMoznosti.tabMoznosti.SelectedTab = frmMoznosti.tabSetreniASmlouvy
    End Sub

    ''' <summary>
    ''' Returns the rendered width of s in pixels, rounded by CInt. The typographic format leaves
    ''' out the padding the default format adds, and MeasureTrailingSpaces makes trailing spaces
    ''' count, so "ab " measures wider than "ab". The layout width of 1024 makes longer text wrap,
    ''' which keeps the reported width near that limit.
    ''' </summary>
    Private Function StringLength(ByVal g As Graphics, ByVal s As String, ByVal f As Font) As Integer
        ' Cloned so the flag change below alters only this copy of the format.
        Dim toLength As StringFormat = CType(StringFormat.GenericTypographic.Clone, StringFormat)
        toLength.FormatFlags = toLength.FormatFlags Or System.Drawing.StringFormatFlags.MeasureTrailingSpaces

        Return CInt(g.MeasureString(s, f, 1024, toLength).Width())
    End Function

    Private Sub mdicli_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mdicli.SizeChanged
        ' Invalidating the whole client area on resize makes it repaint fully at the new size
        ' instead of only the newly exposed strips.
        CType(sender, MdiClient).Invalidate()
    End Sub

    Private Sub MěsíčníÚčtováníToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MěsíčníÚčtováníToolStripMenuItem.Click, toolObedy.Click
        Dim rslt As PravaEnum = PravaEnum.Uctovani
        If JePravo(rslt, "") Then
            ' Monthly meal billing, also reachable from the toolbar, gated by Uctovani.
            NahrajAgendu(TypAgendy.Obedy, Nothing)
        Else
            JePravoChyboveHlaseni(rslt)
        End If
    End Sub

    Private Sub PlachtaZaměstnancůToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PlachtaZaměstnancůToolStripMenuItem.Click
        If JePravo(PravaEnum.Plachta, "") Then
            Dim frm As New frmPlachta
            ' PlachtaPro is set before Show so the sheet opens for the chosen group of diners; the
            ' four sheet handlers differ only in this value.
            frm.PlachtaPro = frmPlachta.Stravnici.Pracovnici
            frm.Show()
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení Plachty.")
        End If

    End Sub

    Private Sub PlachtaCizíchStrávníkůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlachtaCizíchStrávníkůToolStripMenuItem.Click
        If JePravo(PravaEnum.Plachta, "") Then
            Dim frm As New frmPlachta
            frm.PlachtaPro = frmPlachta.Stravnici.Civilisti
            frm.Show()
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení Plachty.")
        End If
    End Sub

    Private Sub PlachtaKlientůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlachtaKlientůToolStripMenuItem.Click, toolPlachta.Click
        If JePravo(PravaEnum.Plachta, "") Then
            Dim frm As New frmPlachta
            frm.PlachtaPro = frmPlachta.Stravnici.Klienti_DleTras
            frm.Show()
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení Plachty.")
        End If
    End Sub

    Private Sub PlachtaKlientůPodleTypuObědaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlachtaKlientůPodleTypuObědaToolStripMenuItem.Click
        If JePravo(PravaEnum.Plachta, "") Then
            Dim frm As New frmPlachta
            frm.PlachtaPro = frmPlachta.Stravnici.Klienti_DleTypu
            frm.Show()
        Else
            ChyboveHlaseni("Nemáte odpovídající práva pro zobrazení Plachty.")
        End If
    End Sub

    Private Sub OknoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OknoToolStripMenuItem.Click

    End Sub

    Private Sub toolPodpora_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VzdalenaPomocToolStripSplitButton.ButtonClick, VzdalenaPomocTWToolStripMenuItem.Click, VzdalenaPomocTW.Click
        ' The support program starts only if its executable sits in the application directory;
        ' otherwise the click does nothing and shows no message.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\podpora2024.exe") Then
            Process.Start(My.Application.Info.DirectoryPath & "\podpora2024.exe")
        End If
    End Sub

    Private Sub VzdalenaPomocVNC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VzdalenaPomocVNCToolStripMenuItem.Click, VzdalenaPomocVNC.Click
        'dohlízení nesmí už nikdy běžet při spuštění programu ani SPS, jinak by bylo dobré ukončit shadow Cooperation VNC Server (pokud je spuštěn)
        Try
            ' Every running process with this name is killed before the support tool starts. The
            ' Try wraps the whole loop, so the first failing Kill stops it and leaves the rest
            ' running, but the launch below still happens.
            Dim p As Process() = Process.GetProcessesByName("winvnc")
            For Each X In p
                X.Kill()
            Next
        Catch ex As Exception
        End Try

        If IO.File.Exists(My.Application.Info.DirectoryPath & "\podporaVNC2020.exe") Then
            Process.Start(My.Application.Info.DirectoryPath & "\podporaVNC2020.exe")
        End If
    End Sub

    Private Sub toolAutoupdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles toolAutoupdate.Click
        ' Same pattern: the updater starts only when its executable exists in the application
        ' directory.
        If FileExists(My.Application.Info.DirectoryPath & "\autoupdate.exe") Then
            Process.Start(My.Application.Info.DirectoryPath & "\autoupdate.exe")
        End If
    End Sub

    Private Sub frmStart_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' Visibility is set once the window is shown: the debug item depends on IsDEbug, and the
        ' S3 item appears only for user "sa" on a cloud installation.
        DebugMenuItem.Visible = IsDEbug()
        S3ToolStripMenuItem.Visible = UserName() = "sa" And Cloud.IsCloud()
    End Sub

    Private Sub ShowDashboard()
        ' The dashboard is embedded as a non-top-level MDI child docked to fill the client area,
        ' then shown and made visible.
        Dim DB As New frmDashboard
        DB.TopLevel = False
        DB.MdiParent = Me
        DB.Dock = Windows.Forms.DockStyle.Fill

        DB.Show()
        DB.Visible = True

    End Sub

    Private Sub DenníPlánToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DenníPlánToolStripMenuItem.Click
    End Sub

    Private Sub SkladyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkladyToolStripMenuItem1.Click
        NahrajAgendu(TypAgendy.Sklady, Nothing)
    End Sub

    Private Sub PodleOkrskůToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodleOkrskůToolStripMenuItem.Click
        ' Defaults to the current year; Cancel or non-numeric input skips the report without a
        ' message. The year becomes the procedure's argument, and the sibling handler uses the
        ' same report with a procedure grouped by municipality.
        Dim rok As String = InputBox("Zadejte rok pro vytvoření sestavy", "Počty klientů", Year(Now()))
        If IsNumeric(rok) Then ZobrazReport(New rptPoctyKlientu, "spPoctyKlientuStat " & rok)
    End Sub

    Private Sub PodleObcíToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PodleObcíToolStripMenuItem.Click
        Dim rok As String = InputBox("Zadejte rok pro vytvoření sestavy", "Počty klientů", Year(Now()))
        If IsNumeric(rok) Then ZobrazReport(New rptPoctyKlientu, "spPoctyKlientuStatDleObci " & rok)
    End Sub

    Private Sub PokladnyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokladnyToolStripMenuItem.Click
        NahrajAgendu(TypAgendy.Pokladny, Nothing)
    End Sub

    ''' <summary>
    ''' Counts care plans dated in the chosen period with three COUNT queries and shows the totals
    ''' in one information message.
    ''' </summary>
    Private Sub PočetVytvořenýchIPPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PočetVytvořenýchIPPToolStripMenuItem.Click
        Dim frm As New frmObdobiLib
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim SQLTXT As String = String.Format("SELECT COUNT(*) AS POCET FROM REVIZE WHERE DATUM BETWEEN {0} AND {1};", frm.DatumOdSQL, frm.DatumDoSQL)
        ' ExecuteQuery(Of Integer) maps the single COUNT(*) row, and First takes that value.
        Dim pocetVsechRevizi As Integer = myContext.ExecuteQuery(Of Integer)(SQLTXT).First
        ' Counts records in the period whose ID appears as a non-null prvnirevize in
        ' vwPrvniRevize.
        SQLTXT = String.Format("SELECT COUNT(*) AS POCET FROM REVIZE WHERE DATUM BETWEEN {0} AND {1} AND ID IN (SELECT prvnirevize FROM vwPrvniRevize where prvnirevize is not null);", frm.DatumOdSQL, frm.DatumDoSQL)
        Dim pocetPrvnichRevizi As Integer = myContext.ExecuteQuery(Of Integer)(SQLTXT).First
        ' The complement of the previous count within the same period; the null filter in the
        ' subquery matters because NOT IN against a list containing NULL matches no rows. E.g. 10
        ' records in total with 4 found in the view leaves 6 here.
        SQLTXT = String.Format("SELECT COUNT(*) AS POCET FROM REVIZE WHERE DATUM BETWEEN {0} AND {1} AND ID NOT IN (SELECT prvnirevize FROM vwPrvniRevize where prvnirevize is not null);", frm.DatumOdSQL, frm.DatumDoSQL)
        Dim pocetNovychRevizi As Integer = myContext.ExecuteQuery(Of Integer)(SQLTXT).First

        ' Placeholders {2}, {3} and {4} receive the total, the count found in the view and the
        ' count not found, in that order; dates use the short date format.
        InformacniHlaseni(String.Format("V období od {0} do {1} jste vytvořili celkem {2} individuálních plánů péče. Nových: {3}, Revizí: {4}", frm.DatumOd.ToShortDateString(), frm.DatumDo.ToShortDateString(), pocetVsechRevizi, pocetPrvnichRevizi, pocetNovychRevizi))
    End Sub
End Class
