Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Users, histories, bulk changes and locks through the program's own code: a user made as
''' frmUzivatel saves him logs in with his own rights; the record and print histories list what modLog wrote; the bulk
''' changes run the commands their forms send and change the rows they name; each lock is listed, refuses a second lock of
''' its period and closes its period only.
''' </summary>
Public Class UzivateleZamkyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    Private Function Prihlas() As DDataContext
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Return mod9.GetAnotherContext()
    End Function

    ''' <summary>Closes the message boxes the program shows meanwhile.</summary>
    Private Shared Sub BezHlaseni(akce As Action)
        Using zavri As New Timer With {.Interval = 200}
            AddHandler zavri.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                           f.Close()
                                       Next
                                   End Sub
            zavri.Start()
            akce()
        End Using
    End Sub


    ''' <summary>Care as the care calendar records it; a new PECE goes to spPrihlasPeciUkonu9 (DDataContext.InsertPECE), which has no
    ''' body yet, so the row is written by the data layer's command.</summary>
    Private Shared Sub Pece(db As DDataContext, ukony As Integer, datum As Date, pocet As Decimal, cena As Decimal, Optional obed As Decimal? = Nothing, Optional pecovatelka As Integer? = Nothing)
        db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, PECOVATELKA) VALUES ({0}, {1}, {2}, {3}, NULLIF({4}, -1), NULLIF({5}, -1))", ukony, datum, pocet, cena, If(obed, -1D), If(pecovatelka, -1))
    End Sub

    <Fact>
    Public Sub AUserMadeHereLogsInWithHisOwnRights()
        Dim db = Prihlas()
        ' frmUzivatel.SaveData of a new user: his login, then his rights (no contracts)
        Dim tester As New OBEDY With {.NAZEV = "tester", .SMLOUVY = False, .KONTAKTY = True}
        BezHlaseni(Sub() Assert.True(tester.CreateUserDB(db, "Tajne-1")))
        tester.SetUserDBStatus(db)
        db.OBEDies.InsertOnSubmit(tester)
        db.SubmitChanges()

        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", "tester", "Tajne-1"))
        Assert.False(modul.JePravo(modul.PravaEnum.Smlouvy, "tester"))
        Assert.True(modul.JePravo(modul.PravaEnum.Kontakty, "tester"))
        Assert.Equal(0, mod9.GetContext(False).ExecuteQuery(Of Integer)("select is_srvrolemember('sysadmin')").First())
        Assert.Equal(0, mod9.GetContext(False).ExecuteQuery(Of Integer)("select is_srvrolemember('securityadmin')").First())
    End Sub

    <Fact>
    Public Sub AUserMadeInTheUsersWindowGetsNoServerRole()
        Prihlas()
        Using forma As New frmSpravaUzivatelu
            forma.Show()
            forma.txtJmeno.Text = "pisar"
            forma.txtHeslo.Text = "Tajne-2"
            BezHlaseni(Sub() forma.cmdNewUser.PerformClick())
        End Using
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", "pisar", "Tajne-2"))
        Assert.Equal(0, mod9.GetContext(False).ExecuteQuery(Of Integer)("select is_srvrolemember('securityadmin')").First())
    End Sub

    <Fact>
    Public Sub TheHistoriesListTheEditsAndPrints()
        Dim db = Prihlas()
        Dim klient As New KLIENT With {.JMENO = "Eva", .PRIJMENI = "Malá", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        modLog.VytvorLogManualne(db, klient, Data.Linq.ChangeAction.Update)
        modLog.LogujReport("rptKlienti", "TISK")

        Dim zaznam = db.SpSeznamLogZaznamy(Today, Today, 0).Single(Function(z) z.IDEntity = klient.ID)
        Assert.Equal("úprava", zaznam.Akce)
        Assert.Equal("tisk", db.SpSeznamLogPrint(Today, Today, 100).Single(Function(t) t.Sestava = "rptKlienti").Akce)
    End Sub

    <Fact>
    Public Sub AManualLogLetsTheCallerKnowItsChangesWereNotSaved()
        Dim db = Prihlas()
        ' a service added to a contract with no task chosen yet is still pending when a deleted one is logged (frmKlient.5)
        db.UKONies.InsertOnSubmit(New UKONY With {.ROZHODNUTI = 1})
        Dim smazany = db.UKONs.First()
        Assert.Throws(Of ValidacniException)(Sub() modLog.VytvorLogManualne(db, smazany, Data.Linq.ChangeAction.Delete))
    End Sub

    <Fact>
    Public Sub EachBulkChangeChangesTheRowsItNames()
        Dim db = Prihlas()
        Dim stara As New PRACOVNIK With {.JMENO = "Olga", .PRIJMENI = "Stará", .EMAIL = ""}
        Dim nova As New PRACOVNIK With {.JMENO = "Nora", .PRIJMENI = "Nová", .EMAIL = ""}
        db.PRACOVNIKs.InsertAllOnSubmit({stara, nova})
        db.SubmitChanges()
        Dim hygiena = db.UKONs.Single(Function(u) u.ZKRATKA = "HYG")
        Dim dovoz = db.UKONs.Single(Function(u) u.ZKRATKA = "DOV")
        Dim klient As New KLIENT With {.JMENO = "Ida", .PRIJMENI = "Horká", .OKRSEK = db.OKRSEKs.First.ID, .PECOVATELKA = stara.ID, .klicovy = stara.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim r As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = #1/1/2020#, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(r)
        db.SubmitChanges()
        Dim y As New UKONY With {.ROZHODNUTI = r.ID, .UKON = hygiena.ID, .CENA = 135, .CETNOSTSLOVY = ""}
        Dim o As New UKONY With {.ROZHODNUTI = r.ID, .UKON = dovoz.ID, .CENA = 35, .CETNOSTSLOVY = ""}
        db.UKONies.InsertAllOnSubmit({y, o})
        db.SubmitChanges()
        Pece(db, y.ID, #6/3/2021#, 1, 135)
        Pece(db, y.ID, #7/3/2021#, 1, 135)
        Pece(db, o.ID, #6/4/2021#, 1, 35, Nothing, stara.ID)
        db.SubmitChanges()

        ' the bulk changes of carer, key worker and price send these commands (frmHZPecovatelky, frmHZKlicoveho, frmHZCeny), the removal of a month's care spOdstranPeci (HromadnaZmena)
        modul.ExecuteActionCommand(db, "spZmenPecovatelku " & stara.ID & ", " & nova.ID, False)
        modul.ExecuteActionCommand(db, "spZmenKlicoveho " & stara.ID & ", " & nova.ID, False)
        modul.ExecuteActionCommand(db, "spZmenCenuUkonu @UkonID = " & hygiena.ID & ", @StaraCena=135, @NovaCena=150, @DoSeznamu=0, @DoRozhodnuti=1, @DoBudoucich=0, @DoPece=1" &
                                   ", @DoPeceOd=" & modul.SQLDate(#6/1/2021#) & ", @DoPeceDo=" & modul.SQLDate(#6/30/2021#) & ", @Okrsek=''", False)
        ' the carer off the meal deliveries of June, as frmStart's handler queries them
        Dim obedy = (From p In db.PECEs Where p.UKONYUKONY.UKONUKON.OBEDOVY And p.DATUM >= #6/1/2021# And p.DATUM <= #6/30/2021# Select p).ToList
        Assert.Single(obedy)
        obedy.Single().PECOVATELKA = Nothing
        db.SubmitChanges()

        Dim kontrola = mod9.GetAnotherContext()
        Dim k = kontrola.KLIENTs.Single(Function(x) x.ID = klient.ID)
        Assert.Equal(nova.ID, k.PECOVATELKA)
        Assert.Equal(nova.ID, k.klicovy)
        Assert.Equal(150, CInt(kontrola.UKONies.Single(Function(x) x.ID = y.ID).CENA))
        Assert.Equal({150, 135}, kontrola.PECEs.Where(Function(p) p.UKONY = y.ID).OrderBy(Function(p) p.DATUM).Select(Function(p) CInt(p.CENAUKONU.Value)).ToArray())
        Assert.Null(kontrola.PECEs.Single(Function(p) p.UKONY = o.ID).PECOVATELKA)

        modul.ExecuteActionCommand(db, "spOdstranPeci " & modul.SQLDate(#6/1/2021#) & ", " & modul.SQLDate(#6/30/2021#) & ", ''", False)
        Assert.Equal({#7/3/2021#}, mod9.GetAnotherContext().PECEs.Where(Function(p) p.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENT = klient.ID).Select(Function(p) p.DATUM.Value).ToArray())
    End Sub

    <Fact>
    Public Sub EachLockIsListedAndClosesItsPeriodOnly()
        Dim db = Prihlas()
        Dim klient As New KLIENT With {.JMENO = "Ema", .PRIJMENI = "Zámková", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        ' a client lock needs care in its month
        Dim r As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = #1/1/2022#, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(r)
        db.SubmitChanges()
        Dim y As New UKONY With {.ROZHODNUTI = r.ID, .UKON = db.UKONs.First().ID, .CENA = 1, .CETNOSTSLOVY = "", .JENSOUCTYZAMESIC = False, ._1 = True, ._3 = True}
        db.UKONies.InsertOnSubmit(y)
        db.SubmitChanges()
        Pece(db, y.ID, #4/5/2022#, 1, 0)
        db.SubmitChanges()
        db.ExecuteCommand("INSERT INTO LOCK (DATUMOD, DATUMDO, TYPZAMKU) VALUES ({0}, {1}, 1)", #3/1/2022#, #3/31/2022#)
        ' a client care lock for April, made for the marked clients as the care register makes it
        Assert.Equal(klient.ID, db.SpZamekKlientCreate(klient.ID.ToString(), #4/1/2022#, #4/30/2022#, 0).GetResult(Of SpZamekKlientCreateResult)().Single().ID)
        ' Předpokládat péči (Mondays and Wednesdays) fills his open May, not his locked April
        For Each mesic As Short In {4, 5}
            modul.PrihlasPeciKlientovi(db, mesic, 2022, klient.ID, clsKonfiguraceUser.GetSingleton)
        Next
        Dim dny = mod9.GetAnotherContext().PECEs.Where(Function(p) p.UKONY = y.ID).Select(Function(p) p.DATUM.Value).ToList()
        Assert.Equal({#4/5/2022#}, dny.Where(Function(d) d.Month = 4))
        Assert.Equal(9, dny.Where(Function(d) d.Month = 5).Count())
        For Each datum In {#3/10/2022#, #4/10/2022#}
            db.ExecuteCommand("INSERT INTO KONTROLA (KLIENT, DATUM, DULEZITOST, SKUPINA1, SKUPINA2, ZAMEK) VALUES ({0}, {1}, 1, '', '', 0)", klient.ID, datum)
        Next
        Dim zamceno = Function(datum As Date) mod9.GetAnotherContext().ExecuteQuery(Of Boolean)("SELECT ZAMEK FROM KONTROLA WHERE KLIENT = {0} AND DATUM = {1}", klient.ID, datum).Single()

        ' the care lock and the client care lock are listed
        Assert.Equal("Obědové úkony", db.SpSeznamZamku.Single().TypZáMku)
        Assert.Equal("Zámková Ema", db.SpSeznamZamkuKlientVse(#1/1/2000#, #1/1/2100#).Single().Klient)
        Assert.Equal(New Date?(#4/1/2022#), db.SpPrintZamkyKlient(Today, Today, klient.ID).Single().New_from)
        ' the care register's lock column (frmBeginKlient2.LoadPeceZamky) reads the client's lock of April
        Assert.Equal(klient.ID, db.SpPS9BeginPece2014AddOnZamek(#4/1/2022#, #4/30/2022#).GetResult(Of SpPS9BeginPece2014AddOnZamekResult1)().Single().ID)
        ' the shifts lock: frmOdpracZamek closes this month (its default), so its shift is locked (frmOdprac refuses it) and last month's not
        For Each den In {Today, Today.AddMonths(-1)}
            db.ExecuteCommand("INSERT INTO ODPRAC (DATUMOD, DATUMDO, ZAMEK) VALUES ({0}, {1}, 0)", den.AddHours(7), den.AddHours(15))
        Next
        Using smeny As New frmOdpracZamek With {.ID = 0}
            smeny.Show()
            Assert.True(smeny.CallSaveData())
        End Using
        Assert.True(db.FnOdpracZamekExists(mod9.Prvniho(Today)))
        Assert.Equal({True, False}, mod9.GetAnotherContext().ODPRACs.OrderByDescending(Function(o) o.DATUMOD).Select(Function(o) o.ZAMEK).ToArray())
        ' a record lock to the end of March closes March's record, not April's, and no earlier lock may follow it
        Assert.Equal(0L, db.FnKontrolaZamek(#3/31/2022#))
        Dim zamek As New KONTROLA_ZAMEK With {.DATUM = #3/31/2022#}
        db.KONTROLA_ZAMEKs.InsertOnSubmit(zamek)
        db.SubmitChanges()
        zamek.UzavriAgendu(db)
        Assert.Equal(1L, db.FnKontrolaZamek(#3/15/2022#))
        Assert.True(zamceno(#3/10/2022#))
        Assert.False(zamceno(#4/10/2022#))
        ' cancelled, March's record is open again
        db.SpZrusUzavirkuKontrola(zamek.ID)
        Assert.False(zamceno(#3/10/2022#))
        Assert.Equal(0L, db.FnKontrolaZamek(#3/31/2022#))
        Assert.Equal(0L, db.FnIPPZamek(#3/31/2022#))
    End Sub

End Class
