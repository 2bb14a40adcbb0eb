Imports System.Reflection
Imports PELVALIX
Imports Xunit

''' <summary>
''' Workers, shifts and QR and payments and the cash desk over a client, two workers and a month of
''' care stored through the program's data layer: Novák has a contract with hygiene (135 Kč an hour) and meal delivery
''' (35 Kč and a 90 Kč meal); in November 2026 Horáková gave him two hours of hygiene and three meals, in December two
''' meals are ordered. The tests read the procedures of 001's Database folder as the program's own code calls them.
''' </summary>
Public Class PlatbyPracovniciTests
    Implements IClassFixture(Of StandInServer)

    Private Shared ReadOnly Listopad As New Date(2026, 11, 1)
    Private Shared ReadOnly KonecListopadu As New Date(2026, 11, 30)
    Private Shared ulozeno As StandInServer
    Private Shared klient, horakova, dvorak As Integer
    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        If ulozeno Is sql Then Exit Sub
        Dim db = mod9.GetAnotherContext()
        Dim novak As New KLIENT With {.PRIJMENI = "Novák", .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .PLANOVAT = True}
        Dim eva As New PRACOVNIK With {.PRIJMENI = "Horáková", .JMENO = "Eva", .EMAIL = ""}
        Dim petr As New PRACOVNIK With {.PRIJMENI = "Dvořák", .JMENO = "Petr", .EMAIL = ""}
        db.KLIENTs.InsertOnSubmit(novak)
        db.PRACOVNIKs.InsertOnSubmit(eva)
        db.PRACOVNIKs.InsertOnSubmit(petr)
        db.SubmitChanges()
        klient = novak.ID : horakova = eva.ID : dvorak = petr.ID
        Dim smlouva = modul.PrazdneRozhodnuti(klient, db)
        smlouva.DZAHAJENI = New Date(2026, 10, 1)
        Dim hygiena As New UKONY With {.UKON = 1, .CENA = 135, .CAS = 60, .CETNOSTSLOVY = ""}
        Dim dovoz As New UKONY With {.UKON = 2, .CENA = 35, .CENAOBEDA = 90, .CAS = 10, .CETNOSTSLOVY = ""}
        smlouva.UKONies.Add(hygiena)
        smlouva.UKONies.Add(dovoz)
        db.SubmitChanges()
        ' DDataContext inserts PECE through spPrihlasPeciUkonu9 (the care register's, without a body here): the care goes in as
        ' the program's own command
        For Each den In {2, 4}
            db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, PECOVATELKA) VALUES ({0}, {1}, 1, 135, {2})", hygiena.ID, New Date(2026, 11, den), horakova)
        Next
        For Each den In {New Date(2026, 11, 2), New Date(2026, 11, 3), New Date(2026, 11, 4), New Date(2026, 12, 1), New Date(2026, 12, 2)}
            db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, PECOVATELKA) VALUES ({0}, {1}, 1, 35, 90, {2})", dovoz.ID, den, horakova)
        Next
        ulozeno = sql
    End Sub

    <Fact>
    Public Sub AnInvoiceForTasksListsTheServicesAndTheirSumIsTheAmountToPay()
        ' payments for tasks: Tisk › Faktury builds the invoice of a register row (TiskFaktur → Faktury.FakturaUhradaKlasicky)
        Dim db = mod9.GetAnotherContext()
        Dim radek = db.SpPS9BeginPlatba(Listopad, KonecListopadu, 2, "", "", "", "", "", "").Single()
        Assert.Equal({270D, 105D, 375D}, {radek.NEOBEDY.Value, radek.OBEDY.Value, CDec(radek.BUDEPLATIT)})
        Dim faktura = New Faktury(db, modul.LoadDBConfig(db), clsKonfiguraceUser.GetSingleton).FakturaUhradaKlasicky(radek, Listopad, New KeyValuePair(Of Integer, String)(0, ""), False, New Date(2026, 12, 1))
        Assert.Equal({"Dovoz nebo donáška jídla", "Pomoc při osobní hygieně"}, faktura.FAKDETAILs.Select(Function(r) r.POPIS))
        Assert.Equal({3D, 2D}, faktura.FAKDETAILs.Select(Function(r) r.POCET))
        Assert.Equal(faktura.SDPH, faktura.FAKDETAILs.Sum(Function(r) r.SDPH))
        ' the variable symbol "RAyyyy" takes the client's document number of the month, kept with it in the series
        Assert.Equal("12026", faktura.VS)
        Assert.Equal("12026", db.RADAs.Single(Function(r) r.KLIENT = klient).VS)
    End Sub

    <Fact>
    Public Sub CombinedPaymentsAddTheBoardOfTheMonthOfTheNextMonthAndSettleTheOnePaidAhead()
        Dim db = mod9.GetAnotherContext()
        ' combined payments: the tasks and the board of November's three meals
        Dim spojena = db.SpPS9BeginSpojenaPlatba(Listopad, KonecListopadu, 2, "", "", "", "", "", "").Single()
        Assert.Equal({270D, 375D + 270D}, {spojena.STRAVA.Value, CDec(spojena.BUDEPLATIT)})
        ' combined payments ahead: the tasks of November and the board of December's two meals, paid ahead
        Dim dopredu = db.SpPS9BeginSpojenaPlatbaDopredu(Listopad, KonecListopadu, 2, "", "", "", "", "", "").Single()
        Assert.Equal({180D, 375D + 180D}, {dopredu.STRAVA.Value, CDec(dopredu.BUDEPLATIT)})
        ' combined payments ahead with a refund: 200 Kč was paid ahead for November's meals, so 70 Kč are still to pay for them
        Dim db2 = mod9.GetAnotherContext()
        db2.POKLADNAs.InsertOnSubmit(New POKLADNA With {.STRAVNIK = klient, .SLOUPEC = 1, .CASTKA = 200, .DATUM = New Date(2026, 10, 30), .OBDOBI = Listopad})
        Assert.True(mod9.SaveToDB(db2, False, False))
        Dim vratka = db.SpPS9BeginSpojenaPlatbaDopreduVratka(Listopad, KonecListopadu, 2, "", "", "", "", "", "").Single()
        Assert.Equal({70D, 375D + 180D + 70D}, {vratka.VRATKA.Value, CDec(vratka.BUDEPLATIT)})
        db2.POKLADNAs.DeleteOnSubmit(db2.POKLADNAs.Single(Function(p) p.SLOUPEC = 1))
        Assert.True(mod9.SaveToDB(db2, False, False))
    End Sub

    <Fact>
    Public Sub CombinedPaymentsGoToTheCashDeskAsTheClientsCharges()
        ' combined payments › Do pokladny: November's tasks (375 Kč) and board (270 Kč) are charged to the client, not paid by him
        Dim db = mod9.GetAnotherContext()
        Dim pokladna As New DRUHpokladny With {.NAZEV = "Spojené"}
        db.DRUHpokladnies.InsertOnSubmit(pokladna)
        db.SubmitChanges()
        Dim spojene As New frmBeginKlient2 With {.Agenda = TypAgendy.Platba_Spojeny}
        spojene.Filtr = New PlatbaFiltr With {.Mesic = Listopad}
        Dim sada = db.SpPS9BeginSpojenaPlatba(Listopad, KonecListopadu, 2, "", "", "", "", "", "")
        GetType(frmBeginKlient2).GetMethod("DoPokladnyJakoPredpisSpojenychUhrad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(spojene, {sada, pokladna.ID})
        spojene.Dispose()
        Dim db2 = mod9.GetAnotherContext()
        Dim zapsane = db2.POKLADNAs.Where(Function(p) p.DRUHPOKLADNY = pokladna.ID).OrderBy(Function(p) p.SLOUPEC).ToList
        Assert.Equal({-2, -1}, zapsane.Select(Function(p) p.SLOUPEC.Value))
        Assert.Equal({375D, 270D}, zapsane.Select(Function(p) p.CASTKA.Value))
        db2.POKLADNAs.DeleteAllOnSubmit(zapsane)
        db2.DRUHpokladnies.DeleteOnSubmit(db2.DRUHpokladnies.Single(Function(d) d.ID = pokladna.ID))
        Assert.True(mod9.SaveToDB(db2, False, False))
    End Sub

    <Fact>
    Public Sub ACashDeskPaymentIsListedForItsClientAndMonthAndLowersWhatHeOwes()
        Dim db = mod9.GetAnotherContext()
        Dim pokladna As New DRUHpokladny With {.NAZEV = "Hlavní"}
        db.DRUHpokladnies.InsertOnSubmit(pokladna)
        ' payments for tasks › Do pokladny: the tasks of November charged to the client; the cash desk: he pays 300 Kč on 3 December for November
        db.POKLADNAs.InsertOnSubmit(New POKLADNA With {.STRAVNIK = klient, .SLOUPEC = -2, .CASTKA = 375, .DATUM = KonecListopadu, .OBDOBI = Listopad, .DRUHPOKLADNYDRUHpokladny = pokladna})
        db.POKLADNAs.InsertOnSubmit(New POKLADNA With {.STRAVNIK = klient, .SLOUPEC = 2, .CASTKA = 300, .DATUM = New Date(2026, 12, 3), .OBDOBI = Listopad, .DRUHPOKLADNYDRUHpokladny = pokladna})
        Assert.True(mod9.SaveToDB(db, False, False))
        ' an entry without operation, date and amount is refused by the save's validation (OK on an empty cash form)
        db.POKLADNAs.InsertOnSubmit(New POKLADNA With {.STRAVNIK = klient, .DRUHPOKLADNYDRUHpokladny = pokladna})
        Assert.False(mod9.SaveToDB(db, False, False))

        Dim db2 = mod9.GetAnotherContext()
        Dim prosinec = db2.SpPS9Pokladna(0, New Date(2026, 12, 1), New Date(2026, 12, 31), 0, 2, "").Single()
        Assert.Equal({"Novák Jan", "Klient-úkony"}, {prosinec.PRAJM, prosinec.POPIS})
        Assert.Equal(300D, prosinec.CASTKA.Value)
        Assert.Equal(Listopad, prosinec.OBDOBI.Value)
        Assert.Equal(300D, db2.SpPS9CisPokladny().Single().StavPokladny.Value)
        ' the client's liabilities: after the charge he owes 375 Kč, after the payment 75 Kč; the payment register counts it as paid for November
        Assert.Equal({375D, 75D}, db2.SpPohybyUctuKlienta(klient, "").Select(Function(r) r.DLUZI.Value))
        Assert.Equal(300D, db2.SpPS9BeginPlatba(Listopad, KonecListopadu, 2, "", "", "", "", "", "").Single().ZAPLACENO.Value)
    End Sub

    <Fact>
    Public Sub AShiftTakesItsPlannedClientsAndTheBulkCopyCarriesThemToAnotherDay()
        ' shifts: a shift of Horáková on 15 December with Novák in the morning (frmOdprac's plan), copied to the 16th
        Dim db = mod9.GetAnotherContext()
        Dim smena As New ODPRAC With {.PRACOVNIK = horakova, .DATUMOD = New Date(2026, 12, 15, 7, 0, 0), .DATUMDO = New Date(2026, 12, 15, 15, 0, 0)}
        db.ODPRACs.InsertOnSubmit(smena)
        Assert.True(mod9.SaveToDB(db, False, False))
        db.SpOdpracKlientSet(smena.ID, CStr(klient), "R")
        Assert.Equal(klient, db.FnOdpracKlientiCastDne(smena.ID, "R").Single().KLIENT.Value)
        Assert.Equal(1, db.SpOdpracHromadneKopie(CStr(smena.ID), New Date(2026, 12, 16)))
        Dim kopie = mod9.GetAnotherContext().ODPRACs.Single(Function(o) o.DATUMOD = New Date(2026, 12, 16, 7, 0, 0))
        Assert.Equal(klient, mod9.GetAnotherContext().FnOdpracKlientiCastDne(kopie.ID, "R").Single().KLIENT.Value)
        ' the shifts register counts the copy's planned client
        Assert.Equal(1, mod9.GetAnotherContext().Spps9SeznamOdprac(New Date(2026, 12, 16), New Date(2026, 12, 16, 23, 59, 0)).Single(Function(s) s.TYP = "O").PláN_Klienti.Value)
        ' the client plan marks his morning of the 15th taken (G), its noon taken in another part (Y), the 17th to plan (R)
        Dim plan = mod9.GetAnotherContext().SpSeznamPlanKlientuCastiDne(2, "", "", "", "", "", New Date(2026, 12, 15), 7).Single()
        Assert.Equal({"G", "Y", "R"}, {plan.DEN1_RANO, plan.DEN1_POLEDNE, plan.DEN3_RANO})
        Assert.Equal("Horáková", plan.PRACOVNIK1_RANO)
        ' the shift visualisation shows Horáková's two shifts
        Assert.Equal(2, mod9.GetAnotherContext().SpSeznamPracovnikSmenyVizualizace(New Date(2026, 12, 14), New Date(2026, 12, 20), horakova).Count(Function(s) s.TYP = "O"))
    End Sub

    <Fact>
    Public Sub TheWorkerCardListsHisCareerAbsencesAndTheValueOfHisCare()
        ' the tabs of Horáková's worker card
        Dim db = mod9.GetAnotherContext()
        db.ExecuteCommand("INSERT INTO KARIERA (PRACOVNIK, FUNKCE, DATUMOD, FORMA_ZENTETRO, UVAZEK_ZENTETRO, ROZSAH) VALUES ({0}, NULL, {1}, 1, 1, 40)", horakova, New Date(2025, 1, 1))
        db.NEODPRACs.InsertOnSubmit(New NEODPRAC With {.PRACOVNIK = horakova, .DATUMOD = New Date(2026, 12, 10, 7, 0, 0), .DATUMDO = New Date(2026, 12, 10, 15, 30, 0), .DUVOD = "Dovolená"})
        Assert.True(mod9.SaveToDB(db, False, False))
        Assert.Equal("hlavní pracovní poměr", db.SpKariera(horakova).Single().Forma)
        Assert.Equal(8.5D, db.SpSeznamPracovnikNeodprac(horakova, 0).Single().Hodin.Value)
        Assert.Empty(db.SpSeznamPracovnikNeodprac(dvorak, 0))
        Dim graf = db.SpGrafPecePracovnikKarta(horakova, 12).ToDictionary(Function(m) m.MESIC.Value, Function(m) m.CELKEM.Value)
        Assert.Equal(270D + 105D, graf(Listopad))
    End Sub

    <Fact>
    Public Sub TheQrReportAndDispatcherShowTheScansOfTheWorkersWithTheirDistanceFromTheClient()
        ' the QR worker report and dispatcher: QR scans of the mobile application (the reader 999999): Horáková at Novák's door and 7 km away, Dvořák now
        Dim db = mod9.GetAnotherContext()
        db.ExecuteCommand("UPDATE KLIENT SET LAT = 49.1951, LNG = 16.6068 WHERE ID = {0}", klient)
        Dim sken = Function(cas As Date, pracovnik As Integer, lat As Double?, lng As Double?) New CTECKADATA With {.CTECKA = 999999, .BC_TIMESTAMP = cas, .BC_STRID = CStr(pracovnik), .BC_BARDATA = $"psx|K{klient}|U1", .LAT = lat, .LNG = lng}
        db.CTECKADATAs.InsertOnSubmit(sken(New Date(2026, 12, 14, 8, 5, 0), horakova, 49.1955, 16.607))
        db.CTECKADATAs.InsertOnSubmit(sken(New Date(2026, 12, 14, 9, 0, 0), horakova, 49.25, 16.65))
        db.CTECKADATAs.InsertOnSubmit(sken(Now, dvorak, Nothing, Nothing))
        Assert.True(mod9.SaveToDB(db, False, False))
        Dim vykaz = db.SpQrVykaz(New Date(2026, 12, 14), horakova).ToList()
        Assert.Equal({"Novák Jan", "Novák Jan"}, vykaz.Select(Function(v) v.K_PRAJM))
        Assert.Equal("Pomoc při osobní hygieně", vykaz(0).U_NAZEV)
        Assert.InRange(vykaz(0).VZDALENOST.Value, 40, 60)
        Assert.InRange(vykaz(1).VZDALENOST.Value, 6500, 7200)
        Assert.Equal("Horáková Eva", db.SpQrVykazScammers(New Date(2026, 12, 1), New Date(2026, 12, 31), CStr(horakova), False).Single().P_PRAJM)
        Dim dispecer = db.SpQrDispecer(600)
        Assert.Equal("Dvořák Petr", dispecer.GetResult(Of SpQrDispecerResult1).Single().P_PRAJM)
        Assert.Equal(db.FnCheckSumQr(), dispecer.GetResult(Of SpQrDispecerResult2).Single().CHECK_SUM)
    End Sub

    <Fact>
    Public Sub TheReportDialogKeepsTheLastPeriodWhenClosedWithoutACalendar()
        ' the QR worker report's Tisk › Podezřelé kódy takes its period from the dialog's calendar, which shows the last one the user chose
        Dim volby = clsKonfiguraceUser.GetSingleton
        volby.DatumOd = New Date(2026, 12, 1)
        Using dialog As New frmReportDialog2
            dialog.AddReport("Export do formátu JSON", TypKategorie.Exporty, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, True)
            dialog.Show()
            dialog.Close()
        End Using
        Assert.Equal(New Date(2026, 12, 1), volby.DatumOd)
    End Sub

    <Fact>
    Public Sub ANewEventFromTheWorkerCardConcernsTheWorker()
        ' the worker card's Nová… on its events tab links the worker before the event window is shown (btnMsgNova_Click)
        Dim udalost As New frmUdalostUser With {.ID = 0}
        udalost.PridatInvolve(Nothing, mod9.GetAnotherContext().PRACOVNIKs.Single(Function(p) p.ID = horakova))
        udalost.Show()
        Assert.Equal("Horáková Eva", udalost.grdInvolveView.GetRowCellDisplayText(0, udalost.colInvolveJmeno))
        udalost.Dispose()
    End Sub

    <Fact>
    Public Sub ThePostExportWritesATenDigitAccountAndKeepsItsColumnsFixed()
        ' payments for tasks › Export pro Českou poštu (ExportSlozenekPosta): a ten-digit account, a one-digit constant symbol, a payer without a postal code
        Dim volby = clsKonfiguraceUser.GetSingleton
        Dim puvodni = {volby.ucet1, volby.ucet2, volby.kodbanky, volby.ks, volby.PscMajitele, volby.NazevSouboru}
        volby.ucet1 = "" : volby.ucet2 = "2800123456" : volby.kodbanky = "2010" : volby.ks = "8" : volby.PscMajitele = "11000" : volby.NazevSouboru = "posta-test.txt"
        Dim soubor = IO.Path.Combine(PELVALIX.My.MyProject.Application.Info.DirectoryPath, "posta-test.txt")
        Dim posta As New frmBeginKlient2 With {.Agenda = TypAgendy.Platba_Klasicky}
        Try
            GetType(frmBeginKlient2).GetField("myuserSettings", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(posta, volby)
            Dim platba As New SpPS9BeginPlatbaResult With {.BUDEPLATIT = 375, .OSCIS = 1, .MESICROK = "1126", .OKRSEK = mod9.GetAnotherContext().OKRSEKs.First.ID, .PRAJM = "Novák Jan", .ULICE = "Dlouhá 1", .MESTO = "Praha"}
            Using zavri As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler zavri.Tick, Sub()
                                           For Each f In Windows.Forms.Application.OpenForms.OfType(Of Windows.Forms.Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                               f.Close()
                                           Next
                                       End Sub
                zavri.Start()
                GetType(frmBeginKlient2).GetMethod("ExportSlozenekPosta", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(List(Of SpPS9BeginPlatbaResult))}, Nothing).Invoke(posta, {New List(Of SpPS9BeginPlatbaResult) From {platba}})
            End Using
            Dim radek = IO.File.ReadAllLines(soubor, Text.Encoding.GetEncoding(852)).First()
            ' account prefix and number from column 23, the constant symbol from column 53, and every record is 370 characters long
            Assert.Equal("0000002800123456", radek.Substring(22, 16))
            Assert.Equal("0008", radek.Substring(52, 4))
            Assert.Equal(370, radek.Length)
        Finally
            posta.Dispose()
            IO.File.Delete(soubor)
            volby.ucet1 = puvodni(0) : volby.ucet2 = puvodni(1) : volby.kodbanky = puvodni(2) : volby.ks = puvodni(3) : volby.PscMajitele = puvodni(4) : volby.NazevSouboru = puvodni(5)
        End Try
    End Sub

    <Fact>
    Public Sub CancellingTheNoteDialogOfAPaymentRowAddsNoNoteAndKeepsTheOneThereIs()
        ' payments for tasks: the context menu's Přidat poznámku and a double-click on the note column ask for the note in an
        ' input box, which gives back "" on Cancel
        Dim okno = Hlavni.Otevri(sql)
        Try
            modul.NahrajAgendu(TypAgendy.Platba_Klasicky, New PlatbaFiltr With {.Mesic = Listopad})
            Windows.Forms.Application.DoEvents()
            Dim agenda = okno.MdiChildren.OfType(Of frmBeginKlient2).Single()
            Dim view = agenda.grdTabulkaView
            Dim poznamky = Function() mod9.GetAnotherContext().DOKLADs.Where(Function(d) d.KLIENT = klient).Select(Function(d) d.POZNAMKA).ToList()
            Dim poklepej = Sub()
                               view.FocusedRowHandle = Enumerable.Range(0, view.DataRowCount).Single(Function(i) CInt(view.GetRowCellValue(i, "ID")) = klient)
                               Dim tabulka = agenda.grdTabulka.Controls.OfType(Of Windows.Forms.DataGridView)().Single()
                               Dim bunka = tabulka.GetCellDisplayRectangle(tabulka.Columns.Cast(Of Windows.Forms.DataGridViewColumn).Single(Function(c) c.Tag Is view.Columns("POZNAMKA")).Index, view.FocusedRowHandle, False)
                               ' the window is widened until the note column is in sight
                               agenda.Width += Math.Max(0, bunka.Right + 20 - tabulka.Width)
                               Zavirej(Sub() GetType(Windows.Forms.Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tabulka, {New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 2, bunka.X + 2, bunka.Y + 2, 0)}))
                           End Sub
            Zavirej(Sub() GetType(frmBeginKlient2).GetMethod("mnuOznacitDoklad_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(agenda, {New Windows.Forms.ToolStripMenuItem With {.Tag = klient}, EventArgs.Empty}))
            Assert.Empty(poznamky())
            poklepej()
            Assert.Empty(poznamky())
            Dim db = mod9.GetAnotherContext()
            db.DOKLADs.InsertOnSubmit(New DOKLAD With {.KLIENT = klient, .DATUM = Listopad, .AGENDA = CByte(FiltrPageEnum.PlatbaKlasicky), .POZNAMKA = "hotově"})
            db.SubmitChanges()
            poklepej()
            Assert.Equal({"hotově"}, poznamky())
            db.DOKLADs.DeleteAllOnSubmit(db.DOKLADs.Where(Function(d) d.KLIENT = klient))
            db.SubmitChanges()
        Finally
            Hlavni.Zavri(okno)
        End Try
    End Sub

End Class
