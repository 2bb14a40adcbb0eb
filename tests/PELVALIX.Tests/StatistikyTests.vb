Imports PELVALIX
Imports Xunit

''' <summary>
''' Statistika over clients, contracts and a month of care stored through the program's data layer: the statistics
''' read the procedures and views of 001's Database folder as the program's reports and DDataContext methods call them.
''' Novák (district 1) is in care since 2025 and has hygiene and meals in November 2026; Dvořáková (district 2) begins on
''' 10 November; Svoboda (district 2) ends on 20 November with an ending contract.
''' </summary>
Public Class StatistikyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer
    Private Shared ReadOnly Od As New Date(2026, 11, 1)
    Private Shared ReadOnly Do_ As New Date(2026, 11, 30)
    Private Shared ulozeno As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        If ulozeno Is sql Then Exit Sub
        Dim db = mod9.GetAnotherContext()
        Dim okrsek2 As New OKRSEK With {.NAZEV = "Okrsek 2", .OSCISOD = 10000, .OSCISDO = 19999}
        db.OKRSEKs.InsertOnSubmit(okrsek2)
        db.SubmitChanges()
        Dim novak = Klient(db, "Novák", "Jan", True, 1, New Date(2025, 1, 15))
        Dim dvorakova = Klient(db, "Dvořáková", "Marie", False, okrsek2.ID, New Date(2026, 11, 10))
        Dim svoboda = Klient(db, "Svoboda", "Petr", True, okrsek2.ID, New Date(2026, 6, 1))
        db.ROZHODNUTIs.InsertOnSubmit(New ROZHODNUTI With {.KLIENT = svoboda.ID, .TYP = 4, .DZAHAJENI = New Date(2026, 11, 20), .DROZHODNUTI = New Date(2026, 11, 20), .UKONCENI = 2})
        db.SubmitChanges()
        ' hygiene (UKON 1, 60 minutes, 135 Kč/hod) and meal delivery (UKON 2, 10 minutes, 35 Kč and a 90 Kč meal)
        Pece(db, novak, 1, 60, {New Date(2026, 11, 2)}, 2, 135, 0)
        Pece(db, novak, 2, 10, {New Date(2026, 11, 2), New Date(2026, 11, 3)}, 1, 35, 90)
        Pece(db, dvorakova, 1, 60, {New Date(2026, 11, 12)}, 1, 135, 0)
        Pece(db, svoboda, 1, 60, {New Date(2026, 11, 5)}, 1, 135, 0)
        ulozeno = sql
    End Sub

    Private Shared Function Klient(db As DDataContext, prijmeni As String, jmeno As String, muz As Boolean, okrsek As Integer, od As Date) As ROZHODNUTI
        Dim k As New KLIENT With {.PRIJMENI = prijmeni, .JMENO = jmeno, .MUZ = muz, .OKRSEK = okrsek, .NAROZENDNE = New Date(1945, 3, 10)}
        db.KLIENTs.InsertOnSubmit(k)
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = k.ID, .TYP = 0, .DZAHAJENI = od, .DROZHODNUTI = od, .CJEDNACI = prijmeni}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        Return smlouva
    End Function

    Private Shared Sub Pece(db As DDataContext, smlouva As ROZHODNUTI, ukon As Integer, cas As Short, dny As Date(), pocet As Decimal, cena As Decimal, obed As Decimal)
        Dim sluzba As New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = ukon, .CAS = cas, .CETNOSTSLOVY = ""}
        db.UKONies.InsertOnSubmit(sluzba)
        db.SubmitChanges()
        ' DDataContext inserts PECE through spPrihlasPeciUkonu9, which has no body yet: the care goes in as the program's own command
        For Each den In dny
            db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA) VALUES ({0}, {1}, {2}, {3}, {4})", sluzba.ID, den, pocet, cena, obed)
        Next
    End Sub

    <Fact>
    Public Sub VykazCountsTheClientsAtTheStartTheGrowthTheLossAndAtTheEndPerDistrict()
        ' the summary Výkaz (Statistika_Verze3): rptStatistika over spStatPoctyKlientu
        Dim rpt As New rptStatistika
        rpt.SetDataSourceSQL("spStatPoctyKlientu {0}, {1}", SQLDate(Od), SQLDate(Do_))
        rpt.Run()
        Dim texty = rpt.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        ' district 2: Svoboda at the start, Dvořáková begun, Svoboda ended: 1 + 1 - 1 = 1 at the end, 2 in total; 2 contracts issued (her starting one, his ending one)
        Dim i = texty.IndexOf("Okrsek 2")
        Assert.Equal({"1", "1", "1", "2", "1", "2"}, texty.Skip(i + 1).Take(6))
    End Sub

    <Fact>
    Public Sub CareAnalysisSumsTheCountPriceVisitsAndClientsOfAServiceInADistrict()
        ' the care analysis (RozborPeceZaObdobi, district 2): hygiene of Dvořáková and Svoboda
        Dim hygiena = mod9.GetAnotherContext().SpPS9RozborPece(Od, Do_, "Okrsek 2", "").Single()
        Assert.Equal("Pomoc při osobní hygieně", hygiena.NAZEV)
        Assert.Equal({2D, 270D, 2D, 2D}, {hygiena.POCET.Value, hygiena.CELKEM.Value, CDec(hygiena.NAVSTEV), CDec(hygiena.KLIENTU)})
    End Sub

    <Fact>
    Public Sub TaskStatisticsCountTheServicesOfEachDistrict()
        ' the task statistics (frmUkonyPoOkrscich): the services of district 1
        Dim ukony = mod9.GetAnotherContext().SpUkonyPoOkrscichStat(Od, Do_).Where(Function(u) u.OKRSEK = "Okrsek 1").ToDictionary(Function(u) u.UKON, Function(u) u.CELKEM.Value)
        Assert.Equal(2D, ukony("Pomoc při osobní hygieně"))
        Assert.Equal(2D, ukony("Dovoz nebo donáška jídla"))
    End Sub

    <Fact>
    Public Sub MealsAreCountedPerDistrictOfTheClient()
        ' the meals per district (Obědy po okrscích): Novák's two meals; no meals in district 2
        Dim obedy = mod9.GetAnotherContext().SpObedyPoOkrscichStat(Od, Do_).ToList()
        Assert.Equal("Okrsek 1", obedy.Single().NAZEV)
        Assert.Equal(2D, obedy.Single().POCET.Value)
    End Sub

    <Fact>
    Public Sub ChartsCountHoursPerMonthAndLeaveEndedClientsOutOfTheActiveOnes()
        ' the chart "Počty hodin po měsících" (rptHodinyNalezato): 4 hours of hygiene and 2 × 10 minutes of delivery
        Dim mesic = mod9.GetAnotherContext().SpprintGrafHodinyVObdobi(Od, Do_).Single()
        Assert.Equal(4.3333D, Math.Round(mesic.Celkem.Value, 4))
        ' the chart "Klienti podle věku" reads the clients of vwIntervalAktivni: Svoboda's care has ended
        Dim aktivni = mod9.GetAnotherContext().ExecuteQuery(Of String)("SELECT PRAJM FROM KLIENT WHERE ID IN (SELECT KLIENT FROM vwIntervalAktivni)").ToList()
        Assert.Contains("Novák Jan", aktivni)
        Assert.DoesNotContain("Svoboda Petr", aktivni)
    End Sub

End Class
