Imports System.IO
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The MPSV statistics: the checks the menus run before the statistics find the mistake put in and pass once it
''' is corrected; the client and employee figures of the years (2020 and the shared 20XX years) and the export's XML hold them.
''' Data go in through the program's data layer.
''' </summary>
Public Class MpsvTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    ''' <summary>Two clients with a contract each and care in 2009, 2020 and 2023 (hygiene 60 minutes a unit, a meal delivery), two workers
    ''' employed since 2012 and 2019.</summary>
    Private Function Data() As DDataContext
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim db = mod9.GetAnotherContext()
        If db.KLIENTs.Any() Then Return db
        Dim hygiena = db.UKONs.Single(Function(u) u.ZKRATKA = "HYG")
        Dim dovoz = db.UKONs.Single(Function(u) u.ZKRATKA = "DOV")
        hygiena.VYHLASKOVA_KATEGORIE = 2
        dovoz.VYHLASKOVA_KATEGORIE = 3
        Dim okrsek = db.OKRSEKs.First.ID
        Dim marie As New KLIENT With {.JMENO = "Marie", .PRIJMENI = "Nováková", .MUZ = False, .OSCIS = 1, .NAROZENDNE = #3/5/1940#, .OKRSEK = okrsek}
        Dim jan As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Dvořák", .MUZ = True, .OSCIS = 2, .NAROZENDNE = #7/1/1938#, .OKRSEK = okrsek}
        db.KLIENTs.InsertAllOnSubmit({marie, jan})
        db.SubmitChanges()
        Dim smlouvy = {marie, jan}.Select(Function(k) New ROZHODNUTI With {.KLIENT = k.ID, .DZAHAJENI = #1/1/2009#, .PLATNE = True}).ToArray()
        db.ROZHODNUTIs.InsertAllOnSubmit(smlouvy)
        db.SubmitChanges()
        Dim ukony = smlouvy.Select(Function(r) New UKONY With {.ROZHODNUTI = r.ID, .UKON = hygiena.ID, .CENA = 135, .CETNOSTSLOVY = ""}).ToList()
        ukony.Add(New UKONY With {.ROZHODNUTI = smlouvy(0).ID, .UKON = dovoz.ID, .CENA = 35, .CETNOSTSLOVY = ""})
        db.UKONies.InsertAllOnSubmit(ukony)
        db.SubmitChanges()
        For Each y In ukony.Take(2)
            Pece(db, y.ID, #3/2/2009#, 2, 135)
            Pece(db, y.ID, #3/2/2020#, 2, 135)
            Pece(db, y.ID, #3/3/2020#, 1, 135)
            Pece(db, y.ID, #5/2/2023#, 3, 135)
        Next
        Pece(db, ukony(2).ID, #3/3/2020#, 1, 35, 90)
        Dim jana As New PRACOVNIK With {.JMENO = "Jana", .PRIJMENI = "Svobodová", .MUZ = False, .OSCIS = 11, .VZDELANI = 3, .VYKAZ_MPSV = True, .AKTUALNI = True, .EMAIL = ""}
        Dim petr As New PRACOVNIK With {.JMENO = "Petr", .PRIJMENI = "Černý", .MUZ = True, .OSCIS = 12, .VZDELANI = 2, .VYKAZ_MPSV = True, .AKTUALNI = True, .EMAIL = ""}
        Dim funkce As New FUNKCE With {.NAZEV = "Pečovatelka"}
        db.PRACOVNIKs.InsertAllOnSubmit({jana, petr})
        db.FUNKCEs.InsertOnSubmit(funkce)
        db.SubmitChanges()
        db.KARIERAs.InsertAllOnSubmit({New KARIERA With {.PRACOVNIK = jana.ID, .FUNKCE = funkce.ID, .DATUMOD = #4/1/2012#, .FORMA_ZENTETRO = 1, .UVAZEK_ZENTETRO = 1},
                                       New KARIERA With {.PRACOVNIK = petr.ID, .FUNKCE = funkce.ID, .DATUMOD = #1/1/2019#, .FORMA_ZENTETRO = 2, .ROZSAH = 20}})
        db.SubmitChanges()
        Return db
    End Function


    ''' <summary>Care as the care calendar records it; a new PECE goes to spPrihlasPeciUkonu9 (DDataContext.InsertPECE), which has no
    ''' body yet, so the row is written by the data layer's command.</summary>
    Private Shared Sub Pece(db As DDataContext, ukony As Integer, datum As Date, pocet As Decimal, cena As Decimal, Optional obed As Decimal? = Nothing, Optional pecovatelka As Integer? = Nothing)
        db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, PECOVATELKA) VALUES ({0}, {1}, {2}, {3}, NULLIF({4}, -1), NULLIF({5}, -1))", ukony, datum, pocet, cena, If(obed, -1D), If(pecovatelka, -1))
    End Sub

    <Fact>
    Public Sub EachCheckFindsTheMistakeAndPassesWhenCorrected()
        Dim db = Data()
        Dim jan = db.KLIENTs.Single(Function(k) k.JMENO = "Jan")
        Dim marie = db.KLIENTs.Single(Function(k) k.JMENO = "Marie")
        Dim petr = db.PRACOVNIKs.Single(Function(p) p.JMENO = "Petr")
        Assert.Empty(db.SpKontrolaOSCIS2016(2020))
        Assert.Empty(db.SpMPSV2013_KontrolaZamestnanci)
        Assert.All(db.SpKontrolaPohlavi2016(2020), Sub(r) Assert.Equal("Pohlaví v pořádku", r.PODEZRELY))
        ' the mistakes: a duplicate personal number, a woman marked male, a duplicate worker number, a service without its category
        jan.OSCIS = 1 : marie.MUZ = True : petr.OSCIS = 11
        db.SubmitChanges()
        Assert.Equal({"Dvořák Jan", "Nováková Marie"}, db.SpKontrolaOSCIS2016(2020).Select(Function(r) r.PRAJM).ToArray())
        Assert.Equal("Podezřelé pohlaví", db.SpKontrolaPohlavi2016(2020).Single(Function(r) r.PRAJM = "Nováková Marie").PODEZRELY)
        Assert.Equal(2, db.SpMPSV2013_KontrolaZamestnanci.Count)
        Assert.Empty(db.SpKontrolaOSCIS2013)
        ' corrected
        db = mod9.GetAnotherContext()
        db.KLIENTs.Single(Function(k) k.JMENO = "Jan").OSCIS = 2
        db.KLIENTs.Single(Function(k) k.JMENO = "Marie").MUZ = False
        db.PRACOVNIKs.Single(Function(p) p.JMENO = "Petr").OSCIS = 12
        db.SubmitChanges()
        Assert.Empty(db.SpKontrolaOSCIS2016(2020))
        Assert.Empty(db.SpMPSV2013_KontrolaZamestnanci)
        Assert.All(db.SpKontrolaPohlavi2016(2020), Sub(r) Assert.Equal("Pohlaví v pořádku", r.PODEZRELY))
    End Sub

    <Fact>
    Public Sub TheYearsListTheClientsAndWorkersAndTheExportHoldsThem()
        Dim db = Data()
        Dim rok2020 = db.SpMPSV2020().ToList()
        Dim marie = rok2020.Single(Function(r) r.OSCIS = 1)
        Assert.Equal(2, rok2020.Count)
        Assert.Equal(3, marie.Hodinterennich)      ' 3 hours of hygiene and 10 minutes of meal delivery
        Assert.Equal(2, marie.Navstevterennich)    ' on two days
        Assert.Equal(1, marie.Mastravu)
        Assert.Equal(1, db.SpMPSV20XX(2023).Single(Function(r) r.OSCIS = 2).Navstevterennich)
        Dim zamestnanci = db.SpMPSV20XX_Zamestnanci(2023, False).ToList()
        Assert.Equal({"Černý Petr", "Svobodová Jana"}, zamestnanci.Select(Function(z) z.PRAJM).ToArray())
        Assert.Equal(11D, zamestnanci.Single(Function(z) z.OSCIS = 11).POCET_LET)
        Assert.Equal({"Svobodová Jana"}, db.SpMPSV2020_Zamestnanci(True).Select(Function(z) z.PRAJM).ToArray())
        ' the employee basis: each worker's positions, a part-time agreement with its hours a year
        Dim podklady As New rptMPSV_Zamestnanci2020(#1/1/2023#, #12/31/2023#) With {.DataSource = zamestnanci.ToArray()}
        podklady.Run()
        Assert.Contains("20 hod/rok", podklady.Document.Pages.SelectMany(Function(p) p.Texts))
        ' the client basis of 2009 (rptMPSV over spMPSV2009, as the menu shows it): the hygiene of the year's field care
        Dim rok2009 As New rptMPSV With {.DataSource = New GrapeCity.ActiveReports.Data.SqlDBDataSource With {.ConnectionString = mod9.myConnection.ConnectionString, .SQL = "spMPSV2009"}}
        rok2009.Run()
        Assert.Equal(2, rok2009.Document.Pages.SelectMany(Function(p) p.Texts).Count(Function(t) t = "1940" OrElse t = "1938"))

        ' the client data export of 2023 (DoIT, as the menu calls it once the provider has its identifier)
        Dim zentetro = db.OKPs.Single()
        zentetro.IDENTIFIKATORSLUZBY = 1234567
        db.SubmitChanges()
        Dim soubor = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "okposkytovatel-Pečovatelská služba-1234567-2023.xml")
        If File.Exists(soubor) Then File.Delete(soubor)
        Using zavri As New Timer With {.Interval = 200}
            AddHandler zavri.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                           f.Close()
                                       Next
                                   End Sub
            zavri.Start()
            modOKPoskytovatel.DoIT(2023)
        End Using
        Dim xml = File.ReadAllText(soubor)
        Assert.Contains("<RokVykazu>2023</RokVykazu>", xml)
        Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(xml, "<IdentifikatorUzivatele>").Count)
    End Sub

    ''' <summary>The client data export for respite care (OKPSLUZBA 8) of 2023: the days of the clients' field hygiene go in the ambulant part, which
    ''' the card carries though it has no hours, visits or activities of its own.</summary>
    <Fact>
    Public Sub TheRespiteExportKeepsTheDaysOfFieldCare()
        Dim xml = ExportOdlehcovacichSluzeb(Data(), 2023)
        Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(xml, "<CelkovyPocetDni>1</CelkovyPocetDni>").Count)
    End Sub

    ''' <summary>The client data export for respite care of 2016: meals are reported for the client who had a meal delivered, not for the other.</summary>
    <Fact>
    Public Sub TheRespiteExportOf2016ReportsTheMeals()
        Dim db = Data()
        Dim ukony = db.UKONies.OrderBy(Function(y) y.ID).ToArray()
        Pece(db, ukony(0).ID, #4/4/2016#, 1, 135)
        Pece(db, ukony(1).ID, #4/4/2016#, 1, 135)
        Pece(db, ukony(2).ID, #4/4/2016#, 1, 35, 90)
        Dim xml = ExportOdlehcovacichSluzeb(db, 2016)
        Assert.Equal(1, System.Text.RegularExpressions.Regex.Matches(xml, "<PoskytStravy>A</PoskytStravy>").Count)
    End Sub

    ''' <summary>The export of the year (DoIT, as the menu calls it) with the provider set to respite care; returns the file's XML.</summary>
    Private Function ExportOdlehcovacichSluzeb(db As DDataContext, rok As Integer) As String
        Dim zentetro = db.OKPs.Single()
        Dim sluzba = zentetro.OKPSLUZBA
        zentetro.OKPSLUZBA = 8
        zentetro.IDENTIFIKATORSLUZBY = 1234567
        db.SubmitChanges()
        mod9.GetContext(True)
        Dim soubor = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), $"okposkytovatel-Odlehčovací služby-1234567-{rok}.xml")
        If File.Exists(soubor) Then File.Delete(soubor)
        Try
            Using zavri As New Timer With {.Interval = 200}
                AddHandler zavri.Tick, Sub()
                                           For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                               f.Close()
                                           Next
                                       End Sub
                zavri.Start()
                modOKPoskytovatel.DoIT(rok)
            End Using
        Finally
            zentetro.OKPSLUZBA = sluzba
            db.SubmitChanges()
            mod9.GetContext(True)
        End Try
        Return File.ReadAllText(soubor)
    End Function

    <Fact>
    Public Sub AClientWithoutASexStillGetsTheMarksOfHisCare()
        ' spMPSV20XXODL's row of a client whose sex is not recorded (KLIENT.MUZ NULL): hygiene once and a meal in the field
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim data As New DataTable
        data.Columns.Add("PRAJM", GetType(String))
        data.Columns.Add("MUZ", GetType(Boolean))
        data.Columns.Add("hygienaterennich", GetType(Integer))
        data.Columns.Add("mastravu_terenni", GetType(Integer))
        data.Rows.Add("Dvořák Jan", True, 0, 0)
        data.Rows.Add("Nováková Marie", DBNull.Value, 1, 1)
        Dim rpt As New rptMPSV2017_ODL("Odlehčovací služby 2023") With {.DataSource = data}
        rpt.Run()
        ' her marks print as A/N like his, not as the stored numbers
        Assert.DoesNotContain("1", rpt.Document.Pages.SelectMany(Function(p) p.Texts))
    End Sub

End Class
