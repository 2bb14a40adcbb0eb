Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Meals: a client on a route with a contract whose meal service is ticked Monday to Friday, the month of meals
''' made by the meal agenda's "Předpokládat vše" (modul.PrihlasObedTrasam), then what the daily order, the billing and the
''' meal sheet read from it.
''' </summary>
Public Class ObedyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer
    Private ReadOnly mesic As New Date(2026, 11, 1)

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    ''' <summary>A client on a new route (group Město) with a contract from 1 November 2026 and its meal service.</summary>
    Private Function KlientNaTrase(prijmeni As String, trasa As String) As UKONY
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.PRIJMENI = prijmeni, .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID,
                                       .TRASAVSTRASY = New TRASY With {.NAZEV = trasa, .SKUPINA = "Město"}}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = mesic, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        Dim obed As New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = db.UKONs.First(Function(u) u.OBEDOVY).ID, .CENA = 35,
                                    .CENAOBEDA = 90, ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, .CETNOSTSLOVY = ""}
        db.UKONies.InsertOnSubmit(obed)
        db.SubmitChanges()
        Return obed
    End Function

    <Fact>
    Public Sub TheMonthsMealsAreBilledOrderedForTheDayAndCrossTabulated()
        Dim obed = KlientNaTrase("Objednávková", "Západ")
        modul.PrihlasObedTrasam(CShort(mesic.Month), CShort(mesic.Year), clsKonfiguraceUser.GetSingleton)
        Dim db = mod9.GetAnotherContext()
        Dim klient = db.KLIENTs.Single(Function(k) k.PRIJMENI = "Objednávková")

        ' the monthly billing: 21 working days in November 2026, 21 × (90 + 35); the agenda opens a client's calendar for PRACOVNIK 0
        Dim uctovani = db.SpPS9BeginObedNEW(mesic, New Date(2026, 11, 30), 1, "", "", False, 0, "").Single(Function(r) r.ID = klient.ID)
        Assert.Equal(21D, uctovani.POCET.Value)
        Assert.Equal(2625D, uctovani.BUDEPLATIT.Value)
        Assert.Equal(0, uctovani.PRACOVNIK.Value)

        ' the daily order: Monday 2 November the client dines on his route, Sunday 1 November not
        Dim pondeli = db.SpPS9DenniObedyKlienti(New Date(2026, 11, 2), "").Single(Function(r) r.Prajm = klient.PRAJM)
        Assert.Equal(klient.TRASAVS, pondeli.Trasa)
        Assert.Empty(db.SpPS9DenniObedyKlienti(mesic, "").Where(Function(r) r.Prajm = klient.PRAJM))
        Dim tabulka = modul.CrosstabCanvas(New Date(2026, 11, 2), New Date(2026, 11, 2), "Město")
        Assert.Equal({"skupina", "trasa", db.CISOBEDAs.First.NAZEV}, tabulka.Fields.Cast(Of GrapeCity.ActiveReports.Data.Field).Select(Function(f) f.Name))
    End Sub

    <Fact>
    Public Sub TheMealSheetTicksTheBookedDaysAndATickBooksTheDay()
        Dim obed = KlientNaTrase("Plachtová", "Plachta")
        modul.PrihlasObedTrasam(CShort(mesic.Month), CShort(mesic.Year), clsKonfiguraceUser.GetSingleton)
        Dim nastaveni = clsKonfiguraceUser.GetSingleton
        nastaveni.PlachtaTrasa = mod9.GetAnotherContext().KLIENTs.Single(Function(k) k.PRIJMENI = "Plachtová").TRASAVS.Value
        nastaveni.PlachtaMesic = mesic

        Dim start = Hlavni.Otevri(sql)
        Dim plachta As New frmPlachta With {.PlachtaPro = frmPlachta.Stravnici.Klienti_DleTras}
        Try
            plachta.Show()
            Dim radek = plachta.dbgObedy.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = obed.ID)
            ' Monday 2 November is booked, Sunday 1 November is not; 21 working days in November 2026
            Assert.Equal(True, radek.Cells("2").FormattedValue)
            Assert.Equal(False, radek.Cells("1").FormattedValue)
            Assert.Equal(21, radek.Cells("celkem").Value)

            radek.Cells("1").Value = True
            Dim nedele = (From p In mod9.GetAnotherContext().PECEs Where p.UKONY = obed.ID And p.DATUM = mesic).Single()
            Assert.Equal(1D, nedele.POCET.Value)
            Assert.Equal(22, radek.Cells("celkem").Value)
        Finally
            plachta.Close()
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub TheMealSheetPrintsItsTotalAfterTheLastDay()
        Dim report As New rptPlachta("Plachta")
        mod9.VyrobPlachtu(report, mesic, "Plachta")
        Dim posledni = report.Sections("PageHeader").Controls("lblDen30")
        Dim celkem = report.Sections("PageHeader").Controls("lblCelkem")
        Assert.True(celkem.Left >= posledni.Left + posledni.Width - 0.001, $"Celkem at {celkem.Left}, day 30 ends at {posledni.Left + posledni.Width}")
    End Sub

End Class

''' <summary>The main window as the program starts it (frmStart's Load logs in through frmLogon), for the forms that open in it.</summary>
Friend Module Hlavni

    Private ulozenyServer As String

    Function Otevri(sql As StandInServer) As frmStart
        ulozenyServer = modStart.LoadFromRegistry("UsedServer", ".")
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        Dim hlavni = PELVALIX.My.MyProject.Forms.frmStart
        Using prihlaseni As New Timer With {.Interval = 200}
            AddHandler prihlaseni.Tick, Sub()
                                            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                f.Close()
                                            Next
                                            Dim logon = Application.OpenForms.OfType(Of frmLogon).FirstOrDefault(Function(f) f.Visible AndAlso f.txtPassword.Text = "")
                                            If logon Is Nothing Then Exit Sub
                                            logon.cmbServer.Text = sql.Address
                                            logon.txtName.Text = StandInServer.User
                                            logon.txtPassword.Text = StandInServer.Password
                                            logon.cmdOk.PerformClick()
                                        End Sub
            prihlaseni.Start()
            hlavni.Show()
            prihlaseni.Stop()
        End Using
        Return hlavni
    End Function

    ''' <summary>Runs a job in a freshly started main window, in Czech as the program's start (My.Application) sets it (the
    ''' start's message that the database is newer than the test runner's version is closed); the modal dialogs the job
    ''' meets are closed, the main window at the end.</summary>
    Sub VHlavnimOkne(sql As StandInServer, akce As Action(Of frmStart))
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs")
        Dim okno As frmStart = Nothing
        Try
            okno = Otevri(sql)
            Zavirej(Sub() akce(okno))
        Finally
            If okno IsNot Nothing Then Zavirej(Sub() Zavri(okno))
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    Sub Zavri(hlavni As frmStart)
        ' the main window's and the dashboard's workers hand their results to the window (Invoke): let them finish first
        Dim konec = Now.AddSeconds(1)
        While Now < konec
            Application.DoEvents()
        End While
        For Each f In hlavni.MdiChildren
            f.Close()
        Next
        hlavni.Close()
        modStart.SaveToRegistry("UsedServer", ulozenyServer)
    End Sub

End Module
