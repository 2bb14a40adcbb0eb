' Menu actions for planning meals and care and for printing reports. Most of them show a period
' dialog (frmObdobiLib) and often a list picker (frmSearchKlient), then put the chosen dates, IDs
' or names into a stored-procedure call or SQL text and hand the report to ZobrazReport. The
' Prihlas routines run stored procedures that generate meal or care entries for one month, and
' first ask for confirmation when that month starts more than 50 days ahead. TiskCarek fills the
' DATUMY table with the days of one month, then merges reports built per client into a single
' document. Cancelling a selection dialog ends the action before any database command or report is
' run.
Partial Public Module modul

    Public Sub ObedyPoTrasach()
        Dim fObdobi As New frmObdobiLib
        fObdobi.ShowDialog()
        ' Any result other than Cancel counts as confirming the period, so the report runs for
        ' DatumOd..DatumDo.
        If fObdobi.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            Dim Rep As New rptUzaverkaPoTrasach
            Rep.SetDataSourceSQL("spUzaverkaPoTrasach {0}, {1}", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo))
            ZobrazReport(Rep, True)
        End If
    End Sub

    ''' <summary>
    ''' Vypocita obedy civilistum a zapise jich prihlasene pocty do udaju klienta
    ''' </summary>
    Public Sub PrihlasObedCivilistum(Mesic%, Rok%)
        ' Month and year are joined into the command text as plain integers, month first, so the
        ' procedure receives them by position.
        ExecuteActionCommand(GetContext(False), "spPrihlasObedCivilistum " & Mesic & "," & Rok & ";", False)
    End Sub

    ''' <summary>
    ''' Vypocita obedy zamestnancum a zapise jich prihlasene pocty do udaju klienta
    ''' </summary>
    Public Sub PrihlasObedPracovnikum(Mesic%, Rok%)
        ExecuteActionCommand(GetContext(False), "spPrihlasObedPracovnikum " & Mesic & "," & Rok & ";", False)
    End Sub

    ''' <summary>
    ''' The confirmation below runs before any database work, so a No answer leaves the data
    ''' untouched.
    ''' </summary>
    Public Sub PrihlasObedTrasam(ByRef Mesic As Short, ByRef Rok As Short, myuserSettings As clsKonfiguraceUser)
        Dim Pocet As Integer
        Dim Zprava As String
        ' This is the whole-day distance from now to the first day of the chosen month. A month 81
        ' days away gives Pocet = 81 and triggers the question. A month up to 50 days ahead, or a
        ' past month (negative Pocet), runs without asking.
        Pocet = DateDiff(DateInterval.Day, Now, DateSerial(Rok, Mesic, 1))
        Zprava = $"Přihlašujete péči na dlouhou dobu dopředu, je to to, co chcete?{ vbCrLf + vbCrLf}Přihlašujete na období {Mesic}/{Rok}, to je ode dneška za {Pocet} dní.{vbCrLf + vbCrLf}Pokud budete pokračovat, vytvoří program předpoklad péče na období {Mesic}/{Rok} na základě uzavřených smluv, které má k dispozici k dnešnímu dni.{vbCrLf + vbCrLf}Pokud se mezi dneškem a obdobím {Mesic}/{Rok} ve smlouvách u klientů cokoli změní (rozsah úkonů, cena apod.), budete muset v agendě Péče provést odpovídající změny ručně.{vbCrLf + vbCrLf}Důrazně doporučujeme NEPOKRAČOVAT a vygererovat úkony na {Mesic}/{Rok} později.{vbCrLf + vbCrLf}Mám pokračovat a vygenerovat úkony na {Mesic}/{Rok}?"
        If Pocet > 50 Then
            If DotazovaciHlaseni(Zprava) <> vbYes Then
                Exit Sub
            End If
        End If
        ' Years up to 2012 use the older procedure without a district argument. Later years call
        ' spPrihlasObedTrasam2016, which also gets @Okrsek from PravaNaOkrsek("", False), quoted
        ' as a string literal.
        If Rok <= 2012 Then
            ExecuteActionCommand(GetContext(False), String.Format("spPrihlasObedTrasam @Mesic={0}, @Rok={1}, @Stroj={2}, @CenaObedaVS={3}, @CenaObedaNe={4};", Mesic, Rok, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne)), False)
        Else
            ExecuteActionCommand(GetContext(False), String.Format("spPrihlasObedTrasam2016 @Mesic={0}, @Rok={1}, @Stroj={2}, @CenaObedaVS={3}, @CenaObedaNe={4}, @Okrsek='{5}';", Mesic, Rok, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne), PravaNaOkrsek("", False)), False)
        End If

    End Sub

    ''' <summary>
    ''' This overload opens its own context through GetContext(False). The overload below runs the
    ''' same command on the DataContext the caller passes in.
    ''' </summary>
    Public Sub PrihlasPeciKlientovi(ByRef Mesic As Short, ByRef Rok As Short, ByRef KlientID As Integer, myuserSettings As clsKonfiguraceUser)
        Dim Pocet As Integer
        Dim Zprava As String
        ' The same 50-day rule as in PrihlasObedTrasam: only months more than 50 days ahead need
        ' an explicit Yes.
        Pocet = DateDiff(DateInterval.Day, Now, DateSerial(Rok, Mesic, 1))
        Zprava = $"Přihlašujete péči na dlouhou dobu dopředu, je to to, co chcete?{ vbCrLf + vbCrLf}Přihlašujete na období {Mesic}/{Rok}, to je ode dneška za {Pocet} dní.{vbCrLf + vbCrLf}Pokud budete pokračovat, vytvoří program předpoklad péče na období {Mesic}/{Rok} na základě uzavřených smluv, které má k dispozici k dnešnímu dni.{vbCrLf + vbCrLf}Pokud se mezi dneškem a obdobím {Mesic}/{Rok} ve smlouvách u klientů cokoli změní (rozsah úkonů, cena apod.), budete muset v agendě Péče provést odpovídající změny ručně.{vbCrLf + vbCrLf}Důrazně doporučujeme NEPOKRAČOVAT a vygererovat úkony na {Mesic}/{Rok} později.{vbCrLf + vbCrLf}Mám pokračovat a vygenerovat úkony na {Mesic}/{Rok}?"

        If Pocet > 50 Then
            If DotazovaciHlaseni(Zprava) <> vbYes Then
                Exit Sub
            End If
        End If

        ' @Stroj comes from myuserSettings.typ, and both meal prices pass through NaAmeriku before
        ' being formatted into the command.
        ExecuteActionCommand(GetContext(False), String.Format("spPrihlasPeciKlientovi @Mesic={0}, @Rok={1}, @Klient={2}, @Stroj={3}, @CenaObedaVS={4}, @CenaObedaNe={5};", Mesic, Rok, KlientID, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne)), False)

    End Sub

    ''' <summary>
    ''' Takes the caller's DataContext, so the procedure runs through the context the caller is
    ''' already working with rather than a fresh one. Mesic is passed ByVal here, unlike the other
    ''' overload.
    ''' </summary>
    Public Sub PrihlasPeciKlientovi(DB As DDataContext, Mesic As Short, ByRef Rok As Short, ByRef KlientID As Integer, myuserSettings As clsKonfiguraceUser)
        Dim Pocet As Integer
        Dim Zprava As String
        Pocet = DateDiff(DateInterval.Day, Now, DateSerial(Rok, Mesic, 1))
        Zprava = $"Přihlašujete péči na dlouhou dobu dopředu, je to to, co chcete?{ vbCrLf + vbCrLf}Přihlašujete na období {Mesic}/{Rok}, to je ode dneška za {Pocet} dní.{vbCrLf + vbCrLf}Pokud budete pokračovat, vytvoří program předpoklad péče na období {Mesic}/{Rok} na základě uzavřených smluv, které má k dispozici k dnešnímu dni.{vbCrLf + vbCrLf}Pokud se mezi dneškem a obdobím {Mesic}/{Rok} ve smlouvách u klientů cokoli změní (rozsah úkonů, cena apod.), budete muset v agendě Péče provést odpovídající změny ručně.{vbCrLf + vbCrLf}Důrazně doporučujeme NEPOKRAČOVAT a vygererovat úkony na {Mesic}/{Rok} později.{vbCrLf + vbCrLf}Mám pokračovat a vygenerovat úkony na {Mesic}/{Rok}?"

        If Pocet > 50 Then
            If DotazovaciHlaseni(Zprava) <> vbYes Then
                Exit Sub
            End If
        End If

        ' Identical to the other overload's command except that it executes on DB.
        ExecuteActionCommand(DB, String.Format("spPrihlasPeciKlientovi @Mesic={0}, @Rok={1}, @Klient={2}, @Stroj={3}, @CenaObedaVS={4}, @CenaObedaNe={5};", Mesic, Rok, KlientID, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne)), False)

    End Sub

    Public Sub PrihlasPeciVsem(ByRef Mesic As Short, ByRef Rok As Short, myuserSettings As clsKonfiguraceUser)
        Dim Pocet As Integer
        Dim Zprava As String
        Pocet = DateDiff(DateInterval.Day, Now, DateSerial(Rok, Mesic, 1))
        Zprava = $"Přihlašujete péči na dlouhou dobu dopředu, je to to, co chcete?{ vbCrLf + vbCrLf}Přihlašujete na období {Mesic}/{Rok}, to je ode dneška za {Pocet} dní.{vbCrLf + vbCrLf}Pokud budete pokračovat, vytvoří program předpoklad péče na období {Mesic}/{Rok} na základě uzavřených smluv, které má k dispozici k dnešnímu dni.{vbCrLf + vbCrLf}Pokud se mezi dneškem a obdobím {Mesic}/{Rok} ve smlouvách u klientů cokoli změní (rozsah úkonů, cena apod.), budete muset v agendě Péče provést odpovídající změny ručně.{vbCrLf + vbCrLf}Důrazně doporučujeme NEPOKRAČOVAT a vygererovat úkony na {Mesic}/{Rok} později.{vbCrLf + vbCrLf}Mám pokračovat a vygenerovat úkony na {Mesic}/{Rok}?"
        If Pocet > 50 Then
            If DotazovaciHlaseni(Zprava) <> vbYes Then
                Exit Sub
            End If
        End If
        ' The split by year matches PrihlasObedTrasam: up to 2012 the plain procedure runs; from
        ' 2013 on, the 2016 variant runs and gets the district filter from PravaNaOkrsek.
        If Rok <= 2012 Then
            ExecuteActionCommand(GetContext(False), String.Format("spPrihlasPeciVsem @Mesic={0}, @Rok={1}, @Stroj={2}, @CenaObedaVS = {3}, @CenaObedaNe={4};", Mesic, Rok, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne)), False)
        Else
            ExecuteActionCommand(GetContext(False), String.Format("spPrihlasPeciVsem2016 @Mesic={0}, @Rok={1}, @Stroj={2}, @CenaObedaVS = {3}, @CenaObedaNe={4}, @Okrsek='{5}';", Mesic, Rok, myuserSettings.typ, NaAmeriku(myuserSettings.vs), NaAmeriku(myuserSettings.ne), PravaNaOkrsek("", False)), False)
        End If

    End Sub

    ''' <summary>
    ''' With VsechnyOkrsky False the user must first pick a district, and cancelling that pick ends
    ''' the routine. With True the picker is never shown and its VysledekText is passed on
    ''' untouched.
    ''' </summary>
    Public Sub RozborPeceZaObdobi(Optional ByRef VsechnyOkrsky As Boolean = False)
        Dim fObdobi As New frmObdobiLib
        Dim fSearch As New frmSearchKlient

        If Not VsechnyOkrsky Then
            fSearch.SQL = "SELECT ID, NAZEV FROM OKRSEK ORDER BY NAZEV"
            fSearch.ShowDialog("Zvolte okrsek")
            If fSearch.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        fObdobi.ShowDialog()

        If fObdobi.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            Dim report As New rptRozborPeceObdobi(False, VsechnyOkrsky, fSearch.VysledekText)
            ' Single quotes in the district name are doubled so the name stays one SQL string
            ' literal; a name like O'Brien becomes O''Brien.
            report.SetDataSourceSQL("spPS9RozborPece {0}, {1}, '{2}'", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo), Replace(fSearch.VysledekText, "'", "''"))
            ZobrazReport(report, True)
        End If
    End Sub

    Public Sub RozborPeceZaObdobiAObec(Optional ByRef VsechnyObce As Boolean = False)
        Dim fObdobi As New frmObdobiLib
        Dim fSearch As New frmSearchKlient

        If Not VsechnyObce Then
            ' The extra row with ID -1000 lets the user ask for all offices at once; that choice
            ' is checked after the period dialog.
            fSearch.SQL = "SELECT ID, NAZEV FROM DONATOR UNION ALL SELECT -1000 AS ID, '(všechny úřady)' AS NAZEV ORDER BY NAZEV"
            fSearch.ShowDialog("Zvolte obec")
            If fSearch.DialogResult = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        fObdobi.ShowDialog()

        If fObdobi.DialogResult <> Windows.Forms.DialogResult.Cancel Then
            ' Choosing the -1000 row switches to a different report, rptRozborPeceObce, which
            ' takes only the date range. A real municipality, or VsechnyObce = True, goes to
            ' rptRozborPeceObdobi instead.
            If Not VsechnyObce And fSearch.Vysledek = -1000 Then
                Dim report1 As New rptRozborPeceObce
                report1.SetDataSourceSQL("spPS9RozborPeceObce {0}, {1}", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo))
                ZobrazReport(report1, True)
            Else
                Dim report As New rptRozborPeceObdobi(True, VsechnyObce, fSearch.VysledekText)
                ' The third procedure argument is left empty and the municipality name goes
                ' fourth, whereas RozborPeceZaObdobi fills the third with the district name.
                report.SetDataSourceSQL("spPS9RozborPece {0}, {1},'','{2}'", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo), Replace(fSearch.VysledekText, "'", "''"))
                ZobrazReport(report, True)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Unlike RozborPeceZaObdobi, this passes the district's ID rather than its name to the
    ''' procedure. The name is read with Udaj only for the report constructor.
    ''' </summary>
    Public Sub RozborPeceZaObdobiADPS(Optional ByRef VsechnyOkrsky As Boolean = False)
        Dim fObdobi As New frmObdobiLib
        Dim fSearch As New frmSearchKlient

        If Not VsechnyOkrsky Then
            fSearch.SQL = "SELECT ID, NAZEV FROM OKRSEK ORDER BY NAZEV"
            fSearch.ShowDialog("Zvolte okrsek")
            If fSearch.DialogResult = DialogResult.Cancel Then
                fSearch = Nothing
                fObdobi = Nothing
                Exit Sub
            End If
        End If

        fObdobi.ShowDialog()

        If fObdobi.DialogResult = DialogResult.Cancel Then
            fSearch = Nothing
            fObdobi = Nothing
            Exit Sub
        End If

        Dim Report As rptRozporPece2

        If Not VsechnyOkrsky Then
            Report = New rptRozporPece2(False, Udaj(fSearch.Vysledek, "NAZEV", "OKRSEK"))
            ' The ID is converted to text and quoted; the all-districts branch below passes an
            ' unquoted 0 instead.
            Report.SetDataSourceSQL("spRozborPeceDPS {0}, {1}, '{2}'", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo), CStr(fSearch.Vysledek))
        Else
            Report = New rptRozporPece2(True, "")
            Report.SetDataSourceSQL("spRozborPeceDPS {0}, {1}, 0", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo))
        End If

        ZobrazReport(Report, True)

    End Sub

    ''' <summary>
    ''' Moves the window to the top-left corner of the MDI client area of frmStart and sizes it to
    ''' fill that area.
    ''' </summary>
    Public Sub Roztahni(ByRef Okno As Form)
        Okno.Left = 0
        Okno.Top = 0
        Okno.Height = frmStart.GetMdiClient.ClientSize.Height
        Okno.Width = frmStart.GetMdiClient.ClientSize.Width
    End Sub

    ''' <summary>
    ''' Vytvori prazdne rozhodnuti pri vzniku klienta
    ''' </summary>
    Public Function PrazdneRozhodnuti(ByRef Klient As Integer, myContext As DDataContext) As ROZHODNUTI
        ' Emptin starts at 0; FindSmlouva is then called with whatever value it holds after the
        ' stored-procedure call.
        Dim Emptin As Integer = 0
        myContext.SpVratPrazdneRozhodnuti(Klient, Emptin)
        ' The found ROZHODNUTI is attached to the client's ROZHODNUTIs collection in myContext.
        ' The returned value comes from a second FindSmlouva lookup with the same ID.
        FindKlient(Klient, myContext).ROZHODNUTIs.Add(FindSmlouva(Emptin, myContext))
        Return FindSmlouva(Emptin, myContext)
    End Function

    Public Sub TiskAktivnichKlientu()
        Dim fObdobi As New frmObdobiLib
        Dim fOkrsek As New frmSearchKlient

        fObdobi.ShowDialog()

        If fObdobi.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' UNION adds a row with ID 0 labelled as all districts; ID 0 is the value the CASE in the
        ' query below treats as no filter.
        fOkrsek.SQL = "SELECT ID, NAZEV FROM OKRSEK UNION SELECT 0, '--všechny okrsky--' AS NAZEV ORDER BY NAZEV"
        fOkrsek.ShowDialog("Vyberte okrsek ze seznamu")

        If fOkrsek.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim Rep As rptAktivniPodleOkrsku
        ' For a real district, its NAZEV is looked up and passed to the report; for 0, the report
        ' gets Nothing.
        If fOkrsek.Vysledek <> 0 Then
            Rep = New rptAktivniPodleOkrsku(Udaj(fOkrsek.Vysledek, "NAZEV", "OKRSEK"))
        Else
            Rep = New rptAktivniPodleOkrsku(Nothing)
        End If
        ' DISTINCT keeps a client with many care rows in the period to one line. When {2} is 0 the
        ' CASE compares KLIENT.OKRSEK with itself, so the district condition does not narrow the
        ' result. Only care rows with POCET other than 0 count.
        Rep.SetDataSourceSQL("SELECT DISTINCT KLIENT.ID, PRAJM, TELEFON, NAROZENDNE, ISNULL(ULICE, '')+' '+ISNULL(MESTO,'') + ' ' + ISNULL(PSC, '') AS ADRESA , PATRO FROM KLIENT JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI JOIN PECE ON UKONY.ID = PECE.UKONY WHERE KLIENT.OKRSEK = CASE {2} WHEN 0 THEN KLIENT.OKRSEK ELSE {2} END AND PECE.DATUM BETWEEN {0} AND {1} AND PECE.POCET <> 0 ORDER BY KLIENT.PRAJM;", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo), fOkrsek.Vysledek)

        ZobrazReport(Rep, True)
    End Sub

    Public Sub TiskAktivnichKlientuDleObci()
        Dim fObdobi As New frmObdobiLib
        Dim fOkrsek As New frmSearchKlient

        fObdobi.ShowDialog()

        If fObdobi.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' Same pattern as TiskAktivnichKlientu, but the list is DONATOR rows and 0 stands for all
        ' municipalities.
        fOkrsek.SQL = "SELECT ID, NAZEV FROM DONATOR UNION SELECT 0, '--všechny obce--' AS NAZEV ORDER BY NAZEV"
        fOkrsek.ShowDialog("Vyberte obec ze seznamu")

        If fOkrsek.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim Rep As rptAktivniPodleObci
        If fOkrsek.Vysledek <> 0 Then
            Rep = New rptAktivniPodleObci(Udaj(fOkrsek.Vysledek, "NAZEV", "DONATOR"))
        Else
            Rep = New rptAktivniPodleObci(Nothing)
        End If
        ' ISNULL turns a missing KLIENT.DONATOR into 0, so with the all-municipalities choice
        ' those clients stay in and are grouped under '?? nezadaná obec'. A specific municipality
        ' never matches them. Only care rows with POCET above 0 make a client active here.
        Rep.SetDataSourceSQL("SELECT DISTINCT ISNULL(DONATOR.NAZEV, '?? nezadaná obec') AS DONATOR, PRAJM, KLIENT.ID  FROM KLIENT JOIN ROZHODNUTI ON KLIENT.ID = ROZHODNUTI.KLIENT JOIN UKONY ON ROZHODNUTI.ID = UKONY.ROZHODNUTI JOIN PECE ON UKONY.ID = PECE.UKONY LEFT JOIN DONATOR ON KLIENT.DONATOR = DONATOR.ID WHERE ISNULL(KLIENT.DONATOR,0) = CASE {2} WHEN 0 THEN ISNULL(KLIENT.DONATOR,0) ELSE {2} END AND PECE.DATUM BETWEEN {0} AND {1} AND PECE.POCET > 0 ORDER BY DONATOR, PRAJM", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo), fOkrsek.Vysledek)

        ZobrazReport(Rep, True)
    End Sub

    Public Sub TiskCarek(ByRef R As List(Of Integer), ByRef Datum As Date, Optional ByVal Vylepsene As Boolean = False)
        ' The month and year of Datum pick the month whose days are written to DATUMY.
        Dim jak As Integer = R.Count
        Dim Pocet As Integer
        ' DATUMY is emptied first, so after the loop below it holds exactly one row per day of
        ' this month.
        ExecuteActionCommand(GetContext(False), "TRUNCATE TABLE DATUMY", False)
        Dim DenInteger As Integer
        Dim Mesic As Integer = Month(Datum)
        Dim Rok As Integer = Year(Datum)
        Dim DenText As String
        Dim Caption As String
        Dim Pecovatelka As String
        Dim Klicovy As String
        Dim CelkemDnu As Byte

        Dim Report As clsWelberioReport
        Dim Report1 As clsWelberioReport

        Dim Kontext As DDataContext = GetContext(False)
        Dim Moje As ZENTETRO
        ' A single ZENTETRO row is used as is. With no row, a new empty ZENTETRO is passed to KlientCanvas.
        If Kontext.OKPs.Count = 1 Then
            Moje = Kontext.OKPs.First
        ElseIf Kontext.OKPs.Count = 0 Then
            Moje = New ZENTETRO
        End If
        ' CelkemDnu comes from PocetDnu; for a 30-day month the loop inserts 30 rows. DENVTYDNU
        ' holds the "ddd" day abbreviation in the current culture.
        CelkemDnu = PocetDnu(Mesic, Rok)
        For DenInteger = 1 To CelkemDnu
            DenText = DateSerial(Rok, Mesic, DenInteger).ToString("ddd")
            ExecuteActionCommand(GetContext(False), "INSERT INTO DATUMY (DATUM, DENVTYDNU) VALUES (" & SQLDate(DateSerial(Rok, Mesic, DenInteger)) & ", '" & DenText & "');", False)
        Next
        Pocet = 1
        For Each Klient As Integer In R
            Dim Kl As KLIENT = FindKlient(Klient, Kontext)
            ' Caption joins name, street, town and OSCIS, for example "PRAJM, ULICE MESTO; Os. č.:
            ' OSCIS".
            Caption = String.Format("{0}, {1} {2}; Os. č.: {3}", Kl.PRAJM, Kl.ULICE, Kl.MESTO, Kl.OSCIS)
            ' KLIENT.PECOVATELKA holds a PRACOVNIK ID; its PRAJM is read and passed through NTS.
            ' KLICOVY is resolved the same way on the next line.
            Pecovatelka = NTS(Udaj(CInt(Udaj(Klient, "PECOVATELKA", "KLIENT")), "PRAJM", "PRACOVNIK"))
            Klicovy = NTS(Udaj(CInt(Udaj(Klient, "KLICOVY", "KLIENT")), "PRAJM", "PRACOVNIK"))
            ' The first report collects every page. Each later report is run and its
            ' pages are appended to it. A report is skipped when KlientCanvas returns
            ' Nothing.
            If Pocet = 1 Then
                Report = KlientCanvas(Moje, Klient, Datum, Caption, Pecovatelka, Klicovy, Vylepsene)
                ' Pocet is not increased when the first report is Nothing, so the next client
                ' again takes the Pocet = 1 branch and becomes the collecting report.
                If Report Is Nothing Then Continue For
                Report.Run()
            Else
                Report1 = KlientCanvas(Moje, Klient, Datum, Caption, Pecovatelka, Klicovy, Vylepsene)
                If Not (Report1 Is Nothing) Then
                    Report1.Run()
                    ' Each later client's pages are appended to the first report's document, so
                    ' one preview shows all clients in the order of R.
                    Report.Document.Pages.AddRange(Report1.Document.Pages)
                End If
            End If
            Pocet = Pocet + 1
            ' DoEvents lets the window repaint and handle input between clients during a long run.
            Application.DoEvents()
        Next
        ZobrazReport(Report, False)
    End Sub

    Public Sub TiskPortfolia(Optional ByRef Rozepsane As Boolean = False)
        ' Rozepsane picks the itemised portfolio report, which calls spPortfolio with argument 1;
        ' otherwise spPortfolio runs with no argument.
        If Rozepsane Then
            ZobrazReport(New rptPortfolioRozpis, "spPortfolio 1")
        Else
            ZobrazReport(New rptPortfolio, "spPortfolio")
        End If
    End Sub

    Public Sub TiskUkonuPoOkrscichAKlientech()

        Dim fKlient As New frmSearchKlient
        Dim fOkresloObdobi As New frmObdobiLib

        ' UNION ALL adds an ID 0 row meaning all districts; that 0 is passed to the procedure
        ' unquoted as its third argument.
        fKlient.SQL = "select id, nazev from okrsek UNION ALL SELECT 0 as id, '--- všechny okrsky ---' as NAZEV ORDER BY NAZEV"

        fKlient.ShowDialog("Zvolte okrsek")

        If fKlient.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        fOkresloObdobi.ShowDialog()

        If fOkresloObdobi.DialogResult <> DialogResult.Cancel Then
            ' The report constructor gets the displayed district text, which is the all-districts
            ' label when ID 0 was chosen.
            Dim Report As New rptUkonyPoKlientech(fKlient.VysledekText)
            Report.SetDataSourceSQL("spStatistikaUkonuPoOkrsichAKlientech {0}, {1}, {2}", SQLDate(fOkresloObdobi.DatumOd), SQLDate(fOkresloObdobi.DatumDo), CStr(fKlient.Vysledek))
            ZobrazReport(Report, True)
        End If
    End Sub

    Public Sub UkonyPodleZkratek()
        Dim fObdobi As New frmObdobiLib
        fObdobi.ShowDialog()
        ' Only the period is chosen here; there is no district or client filter.
        If fObdobi.DialogResult = DialogResult.Cancel Then
            Exit Sub
        End If

        Dim Report As New rptUkonyPodleZkratek
        Report.SetDataSourceSQL("spUkonyPodleZkratek {0}, {1}", SQLDate(fObdobi.DatumOd), SQLDate(fObdobi.DatumDo))

        ZobrazReport(Report, True)
    End Sub

End Module
