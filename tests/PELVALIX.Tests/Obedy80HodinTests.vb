Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' In the logged-in main window: the care over 80 hours (frmPece80Hodin), the workers' meals print of the
''' workers register and the meal vouchers of the meals register (frmBeginKlient2.cmdTisk_Click), over December 2026.
''' </summary>
Public Class Obedy80HodinTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' The server fixture, kept so each test can open the logged-in main window on it.
    ''' </summary>
    Private ReadOnly sql As StandInServer
    ''' <summary>
    ''' The month all three tests book and print; their periods run to 31 December 2026.
    ''' </summary>
    Private ReadOnly prosinec As New Date(2026, 12, 1)

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        ' Each test instance connects mod9 to the fixture's server before any data context is
        ' made.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    ''' <summary>
    ''' A client with a contract from 1 December 2026 holding the service <paramref name="ukon"/> every day, holidays too,
    ''' <paramref name="pocet"/> times; the month's care booked as the program's "Předpokládat" books it.
    ''' </summary>
    Private Function Sluzba(prijmeni As String, ukon As Integer, pocet As Decimal, db As DDataContext) As KLIENT
        ' The client takes the first district and the first meal kind, so these required links are
        ' filled.
        Dim klient As New KLIENT With {.PRIJMENI = prijmeni, .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        ' Submitted at once, so the generated klient.ID is known for the contract; smlouva.ID is
        ' needed the same way by the service.
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = prosinec, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        ' All seven day flags plus TAKEVESVATEK put the service on every day, so December gives 31
        ' days of pocet each.
        db.UKONies.InsertOnSubmit(New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = ukon, .CENA = 135, .CENAOBEDA = 90, .VYCHOZIPOCET = pocet, .TAKEVESVATEK = True,
                                                  ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, ._6 = True, ._7 = True,
                                                  .ZAKOLIK = 1, .KOLIKRAT = 1, .JENSOUCTYZAMESIC = False, .CETNOSTSLOVY = "denně"})
        db.SubmitChanges()
        ' The booking gets its own context, which reads the rows just committed; month and year go
        ' in as Short.
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(prosinec.Month), CShort(prosinec.Year), klient.ID, clsKonfiguraceUser.GetSingleton)
        Return klient
    End Function

    ''' <summary>Tisk… of the register, the report chosen in the dialog; the texts of the report's pages.</summary>
    Private Function Tiskni(agenda As frmBeginKlient2, sestava As String) As List(Of String)
        Dim tisk = Dialogy.Tiskni(agenda, sestava)
        ' The texts of all pages are flattened into one list, so the asserts find a text whatever
        ' page it lands on.
        Dim texty = tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        tisk.Close()
        Return texty
    End Function

    <Fact>
    Public Sub TheClientOver80HoursIsListedWithHisCare()
        Dim db = mod9.GetAnotherContext()
        ' The first hourly service that is not optional; both clients book it.
        Dim hodinova = db.UKONs.First(Function(u) u.JEDNOTKA = "hod" AndAlso Not u.FAKULTATIVNI).ID
        ' 31 days of 3 hours: 93 hours at 135 Kč; the other client 31 days of 2 hours
        Sluzba("Hodinový", hodinova, 3, db)
        ' 31 × 2 = 62 hours, under 80, so this client must not be listed.
        Sluzba("Krátký", hodinova, 2, db)

        ' The care form runs inside the logged-in main window, which is opened first and closed in
        ' Finally.
        Dim start = Hlavni.Otevri(sql)
        Dim okno As New frmPece80Hodin(prosinec)
        Try
            okno.Show()
            Application.DoEvents()
            ' Assert.Single shows that the 62-hour client was left out.
            Dim klient = Assert.Single(CType(okno.bsKlienti.DataSource, List(Of SpPS9BeginPece80HodinKlientiResult)))
            Assert.Equal("Hodinový Jan", klient.PRAJM)
            Assert.Equal(93D, klient.HODIN.Value)
            Assert.True(klient.OK.Value)
            Dim pece = okno.grdPeceView
            ' One row per day of December.
            Assert.Equal(31, pece.DataRowCount)
            ' The prices in GridColumn1 add up to 93 × 135 = 12 555 Kč.
            Assert.Equal(93D * 135, Enumerable.Range(0, pece.DataRowCount).Sum(Function(i) CDec(pece.GetRowCellValue(i, "GridColumn1"))))
        Finally
            okno.Close()
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub TheWorkersMealsPrintTotalsTheirMealsOfThePeriod()
        Dim db = mod9.GetAnotherContext()
        Dim pracovnici = {New PRACOVNIK With {.PRIJMENI = "Strávníková", .JMENO = "Eva", .AKTUALNI = True, .EMAIL = ""},
                          New PRACOVNIK With {.PRIJMENI = "Obědová", .JMENO = "Jana", .AKTUALNI = True, .EMAIL = ""}}
        db.PRACOVNIKs.InsertAllOnSubmit(pracovnici)
        db.SubmitChanges()
        ' 2 + 2 meals at 78,75 Kč in December (315 Kč), one on 30 November outside the period
        For Each p In pracovnici
            ' AddDays(1) and AddDays(30) fall inside December; AddDays(-1) is 30 November, which
            ' the period must drop.
            db.OBEDYPs.InsertAllOnSubmit({New OBEDYP With {.PRACOVNIK = p.ID, .DATUM = prosinec.AddDays(1), .POCET = 1, .CENAOBEDA = 78.75D},
                                          New OBEDYP With {.PRACOVNIK = p.ID, .DATUM = prosinec.AddDays(30), .POCET = 1, .CENAOBEDA = 78.75D},
                                          New OBEDYP With {.PRACOVNIK = p.ID, .DATUM = prosinec.AddDays(-1), .POCET = 1, .CENAOBEDA = 78.75D}})
        Next
        db.SubmitChanges()
        ' The print reads its period from the user settings singleton, so the settings are set
        ' before the window opens.
        clsKonfiguraceUser.GetSingleton.DatumOd = prosinec
        clsKonfiguraceUser.GetSingleton.DatumDo = New Date(2026, 12, 31)

        Dim start = Hlavni.Otevri(sql)
        Try
            modul.NahrajAgendu(TypAgendy.Pracovnici, New PracovnikFiltr)
            Application.DoEvents()
            Dim agenda = start.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Pracovnici)
            Dim view = agenda.grdTabulkaView
            ' Selection is cleared, so only the two new workers go into the print.
            view.ClearSelection()
            For Each p In pracovnici
                ' Rows are found by ID because their order in the grid is not fixed.
                view.SelectRow(Enumerable.Range(0, view.DataRowCount).First(Function(i) CInt(view.GetRowCellValue(i, "ID")) = p.ID))
            Next
            Dim texty = Tiskni(agenda, "Obědy pracovníků")
            ' {0:d} uses the current culture's short date, as the report's header does.
            Assert.Contains(String.Format("Období: {0:d} - {1:d}", prosinec, New Date(2026, 12, 31)), texty)
            Assert.Contains("Strávníková Eva", texty)
            Assert.Contains("Obědová Jana", texty)
            ' 4 × 78.75 = 315, printed with four decimals.
            Assert.Contains(315D.ToString("F4"), texty)
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub TheMealVouchersGiveTheMarkedClientOneForEachMeal()
        Dim db = mod9.GetAnotherContext()
        ' One meal a day, so there are 31 meals in December.
        Dim klient = Sluzba("Stravenkový", db.UKONs.First(Function(u) u.OBEDOVY).ID, 1, db)

        Dim start = Hlavni.Otevri(sql)
        Try
            ' The meals register is filtered to December.
            modul.NahrajAgendu(TypAgendy.Obedy, New ObedFiltr With {.Mesic = prosinec})
            Application.DoEvents()
            Dim agenda = start.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Obedy)
            Dim view = agenda.grdTabulkaView
            view.ClearSelection()
            ' The row's ENTITA_A_ID is "K" followed by the client's ID.
            view.SelectRow(Enumerable.Range(0, view.DataRowCount).First(Function(i) CStr(view.GetRowCellValue(i, "ENTITA_A_ID")) = "K" & klient.ID))
            Dim texty = Tiskni(agenda, "Stravenky")
            ' a voucher for each of the 31 days of December
            Assert.Equal(31, texty.Where(Function(t) t = "Stravenkový Jan").Count)
            ' The voucher's period covers the whole of December.
            Assert.Contains(String.Format("Období od {0:d} do {1:d}", prosinec, New Date(2026, 12, 31)), texty)
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

End Class
