Imports System.IO
Imports PELVALIX
Imports Xunit

''' <summary>
''' Clients, contracts and care through the program's own modules, forms and DDataContext methods against
''' the stand-in: contract validity, the month's expected care and its calendar, Klienti2, deleting a client, the
''' self-sufficiency tests, documents, the printouts of contacts and complaints, care plans and social service cards.
''' </summary>
Public Class KlientiPeceTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' Fixture server shared by every test in the class. Its address is used for the connection in
    ''' the constructor and by Hlavni.Otevri in the tests that open the main window.
    ''' </summary>
    Private ReadOnly sql As StandInServer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts by connecting mod9 to the
    ''' fixture's server. A connection that fails stops the test here rather than inside a later
    ''' query.
    ''' </summary>
    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    ''' <summary>A client with a contract from the first day of last month: personal hygiene (the seeded service 1) on weekdays.</summary>
    Private Shared Function KlientSeSmlouvou(prijmeni As String, db As DDataContext) As UKONY
        ' The first seeded district and template are taken only so that OKRSEK and RSABLONA point
        ' at rows that exist.
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = prijmeni, .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = db.RSABLONAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        ' Submitted before PrazdneRozhodnuti is called, so that klient.ID has been assigned when
        ' the contract is created for it.
        db.SubmitChanges()
        Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
        smlouva.DZAHAJENI = MinulyMesic()
        smlouva.TYP = 0
        ' Days _1 to _5 are ticked and _6, _7 are not, five times per seven days, which matches
        ' "ve všední dny". The price of 135 is what the Klienti2 test multiplies by the weekday
        ' count.
        Dim ukon As New UKONY With {.UKON = 1, .CENA = 135, ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, ._6 = False, ._7 = False,
                                    .ZAKOLIK = 7, .KOLIKRAT = 5, .JENSOUCTYZAMESIC = False, .VYCHOZIPOCET = 1, .CETNOSTSLOVY = "ve všední dny"}
        smlouva.UKONies.Add(ukon)
        ' One SubmitChanges stores both the contract's start and type and its new service. Callers
        ' reach the contract through ROZHODNUTIROZHODNUTI and the client through the contract.
        db.SubmitChanges()
        Return ukon
    End Function

    Private Shared Function MinulyMesic() As Date
        ' First day of the previous month, so the whole month lies before today. In March 2024 it
        ' gives 1 February 2024, and in January AddMonths(-1) rolls back to December of the year
        ' before.
        Return DateSerial(Today.Year, Today.Month, 1).AddMonths(-1)
    End Function

    Private Shared Function PracovniDny(mesic As Date) As Integer
        ' Counts the days of the month that are neither Saturday nor Sunday. February 2024 has 29
        ' days and starts on a Thursday: four full weeks give 20 weekdays, plus Thursday the 29th,
        ' so 21.
        Return Enumerable.Range(0, Date.DaysInMonth(mesic.Year, mesic.Month)).Count(Function(d) mesic.AddDays(d).DayOfWeek <> DayOfWeek.Saturday AndAlso mesic.AddDays(d).DayOfWeek <> DayOfWeek.Sunday)
    End Function

    <Fact>
    Public Sub ANewContractIsValidUntilTheEndOfCare()
        ' db stays open so the end-of-care decision is added through the context that created the
        ' contract. The checks go through fresh contexts so they read the database instead of
        ' tracked entities.
        Dim db = mod9.GetAnotherContext()
        Dim ukon = KlientSeSmlouvou("Platný", db)
        Dim smlouva = ukon.ROZHODNUTIROZHODNUTI
        Dim klient = smlouva.KLIENT.Value
        ' the empty decision is marked for frmSmlouva to date and number it
        Assert.Equal("<není>", modul.PrazdneRozhodnuti(klient, mod9.GetAnotherContext()).CJEDNACI)

        ' od is the contract's start, so recomputing validity for its month must mark the contract
        ' valid.
        Dim od = MinulyMesic()
        modul.NastavPlatnaRozhodnuti(CShort(od.Month), CShort(od.Year))
        ' Both the PLATNE flag and the active-interval view must include the contract.
        Assert.True(mod9.GetAnotherContext().ROZHODNUTIs.Single(Function(r) r.ID = smlouva.ID).PLATNE)
        Assert.Contains(mod9.GetAnotherContext().VwIntervalAktivnis, Function(a) a.ID = smlouva.ID)

        ' an end of care (as frmSmlouvaKonec saves it) on the 10th ends the contract that day
        Dim konec = modul.PrazdneRozhodnuti(klient, db)
        konec.TYP = 4
        ' The "<není>" marker that PrazdneRozhodnuti puts in CJEDNACI is cleared, and UKONCENI
        ' takes the first seeded reason.
        konec.CJEDNACI = ""
        konec.DZAHAJENI = od.AddDays(9)
        konec.UKONCENI = db.UKONCENIs.First.ID
        db.SubmitChanges()
        ' Validity is recomputed for the same month, so an end falling inside it now turns the
        ' contract's PLATNE off.
        modul.NastavPlatnaRozhodnuti(CShort(od.Month), CShort(od.Year))
        Assert.False(mod9.GetAnotherContext().ROZHODNUTIs.Single(Function(r) r.ID = smlouva.ID).PLATNE)
        ' The contract still counts on the end day itself (od + 9) and stops on the day after (od
        ' + 10), so the end date is inclusive.
        Assert.Equal(smlouva.ID, modul.PlatnaSmlouvaKeDni(klient, od.AddDays(9), mod9.GetAnotherContext()))
        Assert.Null(modul.PlatnaSmlouvaKeDni(klient, od.AddDays(10), mod9.GetAnotherContext()))
        ' Once its only contract has ended, the client has no row at all in VwIntervalAktivni.
        Assert.DoesNotContain(mod9.GetAnotherContext().VwIntervalAktivnis, Function(a) a.KLIENT = klient)
        Dim smlouvy = mod9.GetAnotherContext().SpPS9SeznamSmluv(klient).ToList()
        ' Every row the contract list returns for this client must read "Ne".
        Assert.All(smlouvy, Sub(s) Assert.Equal("Ne", s.Platné_))
    End Sub

    <Fact>
    Public Sub PredpokladatVseFillsTheWeekdaysAndTheCalendarShowsTheMonth()
        Dim ukon = KlientSeSmlouvou("Kalendář", mod9.GetAnotherContext())
        Dim mesic = MinulyMesic()
        ' Předpokládat vše… twice: the second adds nothing
        modul.PrihlasPeciVsem(CShort(mesic.Month), CShort(mesic.Year), clsKonfiguraceUser.GetSingleton)
        modul.PrihlasPeciVsem(CShort(mesic.Month), CShort(mesic.Year), clsKonfiguraceUser.GetSingleton)
        ' Only care rows of this service are counted, so rows left by other tests' clients don't
        ' affect the number.
        Dim pece = mod9.GetAnotherContext().PECEs.Where(Function(p) p.UKONY = ukon.ID).ToList()
        ' Exactly one row per weekday: the second PrihlasPeciVsem call created no duplicates, and
        ' no weekend rows were made.
        Assert.Equal(PracovniDny(mesic), pece.Count)
        Assert.All(pece, Sub(p) Assert.True(p.DATUM.Value.DayOfWeek <> DayOfWeek.Saturday AndAlso p.DATUM.Value.DayOfWeek <> DayOfWeek.Sunday))
        ' The month runs from its first day to its last (AddMonths(1).AddDays(-1)). Single picks
        ' this client's row, whose HODIN must equal the number of care rows created.
        Dim hodin = mod9.GetAnotherContext().SpPS9BeginPece2014AddOn(mesic, mesic.AddMonths(1).AddDays(-1)).Single(Function(h) h.ID = ukon.ROZHODNUTIROZHODNUTI.KLIENT)
        Assert.Equal(CDec(PracovniDny(mesic)), hodin.HODIN.Value)

        ' Otevřít… opens the calendar of the service: every day of the month, the weekdays ticked
        Using kalendar As New frmKalendar2
            ' The service is given to the calendar as a fresh UKONY from FindUkony before the
            ' month is set.
            kalendar.TytoUkony = mod9.FindUkony(ukon.ID, mod9.GetAnotherContext())
            kalendar.Mesic = mesic
            ' Rows are read through DataBoundItem, so the test checks the PECE items behind the
            ' grid rather than the text in its cells.
            Dim radky = kalendar.dgwObedy.Rows.Cast(Of Windows.Forms.DataGridViewRow).Select(Function(r) DirectCast(r.DataBoundItem, PECE)).ToList()
            ' One row per calendar day, weekends included. ObedPrihlasen is true only on the
            ' weekdays that have care.
            Assert.Equal(Date.DaysInMonth(mesic.Year, mesic.Month), radky.Count)
            Assert.Equal(PracovniDny(mesic), radky.Where(Function(p) p.ObedPrihlasen).Count())
        End Using
    End Sub

    <Fact>
    Public Sub Klienti2ListsTheClientWithHisServiceButtons()
        Dim ukon = KlientSeSmlouvou("Tabulka", mod9.GetAnotherContext())
        Dim mesic = MinulyMesic()
        ' Care is booked for this one client only, for the same month that SpKlientUkony is asked
        ' about below.
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(mesic.Month), CShort(mesic.Year), ukon.ROZHODNUTIROZHODNUTI.KLIENT.Value, clsKonfiguraceUser.GetSingleton)
        ' A new KlientFiltr passes its untouched property values, and the client must appear among
        ' the results as "surname name".
        Dim f As New KlientFiltr
        Dim db = mod9.GetAnotherContext()
        Assert.Contains(db.SpPs9KlientiLight(f.Status, f.Okrsek, f.Klicovy, f.Pecovatelka, f.Trasavs, f.DPS, f.Ulice, f.PSC, f.Mesto, f.Lekar, f.Klic, f.Ukon,
                                            f.Pouzeukon, f.Donator, f.Skupina1, f.Skupina2), Function(k) k.Klient = "Tabulka Jan")
        ' Over the month's range, the client's single service gives exactly one button.
        Dim tlacitko = db.SpKlientUkony(ukon.ROZHODNUTIROZHODNUTI.KLIENT, mesic, mesic.AddMonths(1).AddDays(-1)).Single()
        ' the button opens the calendar of the contract's service (FindUkony of UKON)
        Assert.Equal(ukon.ID, tlacitko.UKON)
        ' CELKOVA_CENA is the price times the care days: in a month with 21 weekdays, 135 × 21 =
        ' 2835.
        Assert.Equal(135D * PracovniDny(mesic), tlacitko.CELKOVA_CENA.Value)
    End Sub

    <Fact>
    Public Sub DeletingAClientRemovesHisContractsCareAndContacts()
        Dim ukon = KlientSeSmlouvou("Smazaný", mod9.GetAnotherContext())
        Dim klient = ukon.ROZHODNUTIROZHODNUTI.KLIENT.Value
        Dim mesic = MinulyMesic()
        ' Care and a contact are added so that the delete has rows to remove in each dependent
        ' table. The contact gets empty strings for INFORMOVAT_TEXT and HESLO.
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(mesic.Month), CShort(mesic.Year), klient, clsKonfiguraceUser.GetSingleton)
        Dim db = mod9.GetAnotherContext()
        db.KONTAKTs.InsertOnSubmit(New KONTAKT With {.KLIENT = klient, .PRIJMENI = "Syn", .INFORMOVAT_TEXT = "", .HESLO = ""})
        db.SubmitChanges()

        ' Odstranit › Úplně vymazat z databáze
        modul.ExecuteActionCommand(db, "spOdstranKlienta " & klient, False)

        ' A fresh context, so the checks query the database and not the entities db still tracks.
        db = mod9.GetAnotherContext()
        Assert.False(db.KLIENTs.Any(Function(k) k.ID = klient))
        Assert.False(db.ROZHODNUTIs.Any(Function(r) r.KLIENT = klient))
        ' Care rows are looked up by the service's ID because PECE references UKONY, not the
        ' client.
        Assert.False(db.PECEs.Any(Function(p) p.UKONY = ukon.ID))
        Assert.False(db.KONTAKTs.Any(Function(k) k.KLIENT = klient))
    End Sub

    <Fact>
    Public Sub ATestFilledInByActivitiesGetsItsPointsAndEvaluation()
        Dim db = mod9.GetAnotherContext()
        Dim klient = KlientSeSmlouvou("Testovaný", db).ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' The ADL activities fall into ten groups by PORADI. Each group holds the rating options
        ' for one activity, each with its BODY.
        Dim cinnosti = db.TEST_CINNOSTs.Where(Function(c) c.TYP = "ADL").ToList()
        Assert.Equal(10, cinnosti.Select(Function(c) c.PORADI).Distinct().Count())
        ' Two tests, taken two days ago and one day ago, so they sort by date and both fall inside
        ' the seven-day range queried below.
        For Each datum In {Today.AddDays(-2), Today.AddDays(-1)}
            Dim test As New TEST_KLIENT With {.KLIENT = klient, .TYP = "ADL", .DATUM = datum}
            db.TEST_KLIENTs.InsertOnSubmit(test)
            ' Submitted before the ratings are inserted, so test.ID exists for the INSERT.
            db.SubmitChanges()
            ' as frmTestSobestacnost stores the chosen ratings: the best of each activity, on the later test the worst of the first
            For Each skupina In cinnosti.GroupBy(Function(c) c.PORADI)
                ' Each group gets its highest-BODY option, except group 1 on the later test, which
                ' gets the lowest. The two tests therefore differ in one activity only.
                Dim volba = If(datum = Today.AddDays(-1) AndAlso skupina.Key = 1, skupina.OrderBy(Function(c) c.BODY).First, skupina.OrderByDescending(Function(c) c.BODY).First)
                db.ExecuteCommand("INSERT INTO TEST_HODNOCENI (TEST_KLIENT, TEST_CINNOST, [TEXT]) VALUES ({0}, {1}, {2})", test.ID, volba.ID, "")
            Next
            ' Ten ratings stored per test, one for each activity.
            Assert.Equal(10, db.SpTestSobestacnostiHodnoceni(test.ID).Count())
        Next
        ' With True as the third argument every test in the range is listed. Sorting by Datum puts
        ' the earlier test first.
        Dim vse = db.SpSeznamTestySobestacnosti(Today.AddDays(-7), Today, True, 0).Where(Function(t) t.Klient = "Testovaný Jan").OrderBy(Function(t) t.Datum).ToList()
        ' The first test scores 100 and is rated "nezávislý". Swapping activity 1's best option
        ' for its worst costs 10 points, which gives 90 and "lehká závislost".
        Assert.Equal({100, 90}, vse.Select(Function(t) t.PočetBodů.Value))
        Assert.Equal({"nezávislý", "lehká závislost"}, vse.Select(Function(t) t.Hodnocení))
        ' only the latest test of each client
        Dim posledni = db.SpSeznamTestySobestacnosti(Today.AddDays(-7), Today, False, 0).Single(Function(t) t.Klient = "Testovaný Jan")
        ' Pořadí 2 numbers this test as the client's second one by date.
        Assert.Equal(2, posledni.Pořadí)
    End Sub

    <Fact>
    Public Sub AClientsDocumentLargerThanAChunkComesBackWhole()
        Dim db = mod9.GetContext(True)
        Dim klient = KlientSeSmlouvou("Dokument", db).ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' 2,500,000 bytes cycling through (i × 7) mod 256. The content is not uniform, so a lost
        ' or cut-off part changes what is downloaded.
        Dim obsah = Enumerable.Range(0, 2500000).Select(Function(i) CByte((i * 7) Mod 256)).ToArray()
        Dim soubor = Path.GetTempFileName()
        File.WriteAllBytes(soubor, obsah)
        ' The record is inserted first with a one-byte DOKUMENT and empty strings in its text
        ' columns. UploadDokument then stores the file's content under zaznam.ID.
        Dim zaznam As New DOKUMENTYKLIENT With {.KLIENT = klient, .POPIS = "Sken", .SOUBOR = "sken.bin", .VELIKOST = obsah.Length, .DOKUMENT = New Data.Linq.Binary({0}),
                                                .ORIGINALPC = "", .ORIGINALURL = "", .MD5HASH = "", .ETAG = ""}
        db.DOKUMENTYKLIENTs.InsertOnSubmit(zaznam)
        db.SubmitChanges()
        ' Dokumenty works on the table and the load and save procedures named here.
        Dim dokument As New Dokumenty(db, "DOKUMENTYKLIENT", "SpLoadDokumentKlient", "SpSaveDokumentKlient")
        Try
            ' The upload is given the full array length, the same value as VELIKOST.
            Assert.True(dokument.UploadDokument(New UploadDokumentParam(zaznam.ID, "sken.bin", soubor, "", "", obsah.Length)))
            Dim stazeny = dokument.DownloadDokument(New DownloadDokumentParam(zaznam.ID, "sken.bin", False))
            ' Compared byte for byte before the downloaded copy is deleted. The source temp file
            ' is deleted in Finally, even when an assert fails.
            Assert.Equal(obsah, File.ReadAllBytes(stazeny.FullName))
            File.Delete(stazeny.FullName)
        Finally
            File.Delete(soubor)
        End Try
        ' The document list shows the stored file name under Název.
        Assert.Equal("sken.bin", db.SpSeznamDokumentyKlient(klient).Single().Název)
    End Sub

    <Fact>
    Public Sub ThePrintedContactsAndMarkedComplaints()
        Dim db = mod9.GetAnotherContext()
        Dim klient = KlientSeSmlouvou("Kontaktovaný", db).ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' The contact has TELEFON, MOBIL and JEVYCHOZI set, which the printout joins into one
        ' phone field and labels.
        db.KONTAKTs.InsertOnSubmit(New KONTAKT With {.KLIENT = klient, .PRIJMENI = "Kontaktovaný", .JMENO = "Petr", .TELEFON = "222", .MOBIL = "777",
                                                     .JEVYCHOZI = True, .INFORMOVAT = True, .INFORMOVAT_TEXT = "", .HESLO = ""})
        Dim stiznosti = {New STIZNOST With {.STEZOVATEL = "A", .DATUMSTIZNOSTI = Today, .TYP = 1},
                         New STIZNOST With {.STEZOVATEL = "B", .DATUMSTIZNOSTI = Today, .TYP = 2},
                         New STIZNOST With {.STEZOVATEL = "C", .DATUMSTIZNOSTI = Today, .TYP = 3}}
        ' Each complaint's text columns are set to empty strings before insertion.
        For Each s In stiznosti
            s.POPISSTIZNOSTI = "" : s.POPISVYRIZENI = "" : s.ZPUSOBOBEZNAMENISTEZOVATELE = "" : s.OPATRENI = ""
        Next
        db.STIZNOSTs.InsertAllOnSubmit(stiznosti)
        db.SubmitChanges()

        ' SpKontakt returns the client's own row first (Typ "Klient"), then the contact.
        Dim kontakty = db.SpKontakt(klient).ToList()
        Assert.Equal({"Klient", "Kontakt"}, kontakty.Select(Function(k) k.Typ))
        ' Phone and mobile are joined with ", ".
        Assert.Equal("222, 777", kontakty(1).Telefon)
        Assert.Equal("výchozí kontakt", kontakty(1).JEVYCHOZI_TEXT)
        ' The marked IDs go in as one comma-separated string. Only the first and third complaints
        ' are marked, so B is left out.
        Dim oznacene = db.SpPrintStiznostiSeznamOznacenym($"{stiznosti(0).ID},{stiznosti(2).ID}").ToList()
        Assert.Equal({"A", "C"}, oznacene.Select(Function(s) s.STEZOVATEL))
        ' The second row is C, whose TYP 3 prints as "připomínka".
        Assert.Equal("připomínka", oznacene(1).TYP)
    End Sub

    <Fact>
    Public Sub ThePrintedCarePlanHasItsClientAndServices()
        Dim db = mod9.GetAnotherContext()
        Dim klient = KlientSeSmlouvou("Plánovaný", db).ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' A plan with one service row, service 1, carrying frequency, description and risk.
        Dim plan As New Revize With {.KLIENT = klient, .DATUM = Today, .zamerenipece = "Domácnost"}
        plan.UKONYRs.Add(New UKONYR With {.UKON = 1, .CETNOST = "denně", .POPIS = "Ranní hygiena", .RIZIKA = "pád"})
        db.Revizes.InsertOnSubmit(plan)
        db.SubmitChanges()

        ' The printout header has a single row, with the client as "surname name" in Prajm.
        Dim tisk = db.SpPS9TiskRevize(plan.ID).Single()
        Assert.Equal("Plánovaný Jan", tisk.Prajm)
        Assert.Equal(1, tisk.PORADI)
        ' The sub-report's single row names the service from service 1's record.
        Dim ukony = db.SpPS9TiskRevizeSub(plan.ID).Single()
        Assert.Equal("Pomoc při osobní hygieně", ukony.NAZEV)
        ' The risk typed on the plan's row is what SpKSSRizikaPopisIPP returns for the client and
        ' service 1.
        Assert.Equal("pád", db.SpKSSRizikaPopisIPP(klient, 1).Single().RIZIKA)

        ' frmIPP2's "Vytisknout IPP...": the plan, taller than a page, begins on the first page below the title
        Dim start = Hlavni.Otevri(sql)
        Try
            mod9.ZobrazReport(New rptIPP("Individuální plán péče"), $"spps9TiskRevize {plan.ID}")
            ' ZobrazReport shows the preview in a frmTisk found among the open forms. Single fails
            ' if there is none or more than one.
            Dim nahled = Windows.Forms.Application.OpenForms.OfType(Of frmTisk).Single()
            Assert.Contains(nahled.viewer.Document.Pages(0).Texts, Function(t) t.Contains("Domácnost"))
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub AServiceTakenOutOfThePlanComesBackWhenTheCurrentServicesAreLoadedAgain()
        Dim db = mod9.GetAnotherContext()
        Dim smlouva = KlientSeSmlouvou("Vyřazený", db).ROZHODNUTIROZHODNUTI
        Dim klient = smlouva.KLIENT.Value
        ' Sets the client's current contract, without which vwAktualniUkony would list nothing for
        ' him.
        smlouva.KLIENTKLIENT.ROZHODNUTI = smlouva.ID        ' his current contract, whose services vwAktualniUkony lists
        db.SubmitChanges()
        Dim start = Hlavni.Otevri(sql)
        Try
            ' the client card's Nový plán; "Načíst aktuální úkony" puts the contract's service in it
            Dim f As New frmIPP2 With {.Klient = klient}
            ' ID 0 starts the form on a new plan.
            f.ID = 0
            Dialogy.Zavirej(Sub() f.Show())
            ' The wizard is put on WizardPage7 before btnNacist2 is clicked.
            f.WizardControlIPP.SelectedPage = f.WizardPage7
            Dialogy.Zavirej(Sub() f.btnNacist2.PerformClick())
            ' Kept as a function so that each call re-reads UKONYRs through a fresh context, using
            ' f.ID as it is at that moment.
            Dim ukony = Function() mod9.GetAnotherContext().UKONYRs.Where(Function(u) u.REVIZE = f.ID).Select(Function(u) u.UKON).ToList()
            Assert.Equal({1}, ukony())

            ' Delete on its row, the question answered Yes, takes it out of the plan; loading again puts it back
            f.grdTabulkaUkonyView.FocusedRowHandle = 0
            Dim tabulka = f.grdTabulkaUkony.Controls.OfType(Of Windows.Forms.DataGridView)().Single()
            ' Control.OnKeyUp is protected, so it is invoked by reflection on the grid's inner
            ' DataGridView to deliver a Delete key-up as if typed.
            Dialogy.Ano(Sub() GetType(Windows.Forms.Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tabulka, {New Windows.Forms.KeyEventArgs(Windows.Forms.Keys.Delete)}))
            Assert.Empty(ukony())
            Dialogy.Zavirej(Sub() f.btnNacist2.PerformClick())
            ' Loading again restores the service exactly once: the list is {1}, not a duplicate.
            Assert.Equal({1}, ukony())
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub ASocialServiceCardCountsTheDetailsItAddresses()
        Dim db = mod9.GetAnotherContext()
        Dim klient = KlientSeSmlouvou("Kartový", db).ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' The card uses OKPSLUZBA 4, the same value passed to SpKSSOblasti below.
        Dim karta As New KSS With {.KLIENT = klient, .DATUM = Today, .OKPSLUZBA = 4}
        db.KSSes.InsertOnSubmit(karta)
        db.SubmitChanges()
        ' The first need of that area and its first detail offered for this card.
        Dim potreba = db.SpKSSOblasti(4, karta.ID).First()
        Dim detail = db.SpKSSPotrebaDetaily(potreba.POTREBA_ID, karta.ID).First()
        ' A raw insert ties the detail to the card with service 1.
        db.ExecuteCommand("INSERT INTO KSSPOLOZKY (KSS, KSSPOTREBADETAIL, UKON) VALUES ({0}, {1}, 1)", karta.ID, detail.ID)

        Dim strom = db.SpKSSOblasti(4, karta.ID).Single(Function(o) o.POTREBA_ID = potreba.POTREBA_ID)
        ' The need now counts one detail in use.
        Assert.Equal(1, strom.DETAILU_POUZITO)
        ' A detail already used on the card is no longer offered for it.
        Assert.DoesNotContain(db.SpKSSPotrebaDetaily(potreba.POTREBA_ID, karta.ID), Function(d) d.ID = detail.ID)
        ' The card list for today counts one need addressed on this card.
        Assert.Equal(1, db.SpSeznamKSS(Today, Today, 2, 2).Single(Function(k) k.ID = karta.ID).ŘešenýchPotřeb)
    End Sub

End Class
