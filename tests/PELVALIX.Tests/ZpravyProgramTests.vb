Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Messages, maintenance and the program's own tools: an event the program stores is in the inbox and in
''' the print of the coming events; maintenance removes the care rows that record nothing; Aktualizační údaje keeps a typed
''' name and password; the updater started as the toolbar starts it keeps running; the dashboard shows the version, the unpaid invoice
''' and the training that the maker's servers (the update-server stand-in, reached through the program's proxy setting)
''' answer, and downloads the invoice.
''' </summary>
Public Class ZpravyProgramTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    Private Function Prihlas() As DDataContext
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Return mod9.GetAnotherContext()
    End Function

    <Fact>
    Public Sub AnEventOfTheProgramIsInTheInboxAndInThePrintOfTheComingEvents()
        Dim db = Prihlas()
        ' as frmSmlouva and frmIPP2 store the events of a contract or a plan (each says "Událost byla uložena.")
        Dialogy.Zavirej(Sub()
                            With New Messenger
                                .VytvorSysUdalost(db, Today.AddDays(3), "Kontrola u Nováků", "Přinést klíče")
                                .VytvorSysUdalost(db, Today.AddDays(-3), "Minulá porada", "")
                            End With
                        End Sub)

        ' frmSchranka.NactiPostu with the inbox's default filter (current events)
        Dim filtr As New UdalostiFiltr
        Dim posta = db.SpMsgUdalosti(modul.UserName, filtr.Status, filtr.Involve, filtr.Skupina1, filtr.Skupina2).Single()
        Assert.Equal("Kontrola u Nováků", posta.PREDMET)
        ' the importance as the inbox's column shows it (CreateGridColumnSchrankaZavaznost); a system event is a note
        Assert.Equal("poznámka", posta.ZAVAZNOST_TEXT)

        ' frmSchranka.btnTisk_Click's "Nadcházející události", the preview a child of the main window
        Dim start = Hlavni.Otevri(sql)
        Try
            mod9.ZobrazReport(New rptMsgAktualni() With {.ReportName = "Nadcházející události"}, String.Format("spPrintMsgAktualni '{0}'", modul.UserName.Replace("'", "''")))
            Dim texty = Application.OpenForms.OfType(Of frmTisk).Single().viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
            Assert.Contains(texty, Function(t) t.Contains("Kontrola u Nováků"))
            Assert.DoesNotContain(texty, Function(t) t.Contains("Minulá porada"))
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub ThePrintOfTheComingEventsRunAgainListsTheEventAgain()
        Dim db = Prihlas()
        Dialogy.Zavirej(Sub() Call New Messenger().VytvorSysUdalost(db, Today.AddDays(2), "Porada v DPS", ""))
        ' as mod9.ZobrazReport gives it the SQL, then run again as the preview reruns it (Restart, Run)
        Dim rpt As New rptMsgAktualni
        rpt.DataSource = New GrapeCity.ActiveReports.Data.SqlDBDataSource With {.ConnectionString = mod9.myConnection.ConnectionString, .SQL = String.Format("spPrintMsgAktualni '{0}'", modul.UserName.Replace("'", "''"))}
        rpt.Run()
        rpt.Restart()
        rpt.Run()
        Assert.Contains(rpt.Document.Pages.SelectMany(Function(p) p.Texts), Function(t) t.Contains("Porada v DPS"))
    End Sub

    <Fact>
    Public Sub TheEventPrintsShowTheSecondGroupUnderSkupina2()
        Dim db = Prihlas()
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Skupinový", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dialogy.Zavirej(Sub() Call New Messenger().VytvorSysUdalost(db, Today.AddDays(1), "Návštěva se skupinami", "", {klient}))
        Dim udalost = db.MSG_UDALOSTs.Single(Function(u) u.PREDMET = "Návštěva se skupinami")
        udalost.SKUPINA1 = "Terén"
        udalost.SKUPINA2 = "Domácnost"
        db.SubmitChanges()

        Try
            ' frmSchranka.btnTisk_Click's "Nadcházející události" and "Události klienta"
            For Each tisk In {New KeyValuePair(Of clsWelberioReport, String)(New rptMsgAktualni, String.Format("spPrintMsgAktualni '{0}'", modul.UserName.Replace("'", "''"))),
                              New KeyValuePair(Of clsWelberioReport, String)(New rptUdalostInvolve(RptUdalostiInvolveEnum.KLIENT, "Skupinový Jan"), String.Format("spPrintMsgKlienta {0}", klient.ID))}
                Dim rpt = tisk.Key
                rpt.DataSource = New GrapeCity.ActiveReports.Data.SqlDBDataSource With {.ConnectionString = mod9.myConnection.ConnectionString, .SQL = tisk.Value}
                rpt.Run()
                Dim texty = rpt.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
                Assert.Contains("Terén", texty)
                Assert.Contains("Domácnost", texty)
            Next
        Finally
            ' out of the inbox that the other cases read
            udalost.DELETED = True
            db.SubmitChanges()
        End Try
    End Sub

    <Fact>
    Public Sub MaintenanceRemovesTheCareRowsThatRecordNothing()
        Dim db = Prihlas()
        ' a cancelled day keeps its row with POCET 0 (calendars, meal sheets)
        db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET) VALUES ({0}, {1}, {2})", 1, #6/3/2021#, 1D)
        db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET) VALUES ({0}, {1}, {2})", 1, #6/4/2021#, 0D)

        ' Soubor › Údržba (frmStart.ÚdržbaToolStripMenuItem_Click)
        Assert.True(modul.ExecuteActionCommand(db, "spUdrzba", True))
        Assert.Equal({#6/3/2021#}, mod9.GetAnotherContext().PECEs.Select(Function(p) p.DATUM.Value).ToArray())
    End Sub

    <Fact>
    Public Sub AktualizacniUdajeKeepTheTypedName()
        Prihlas()
        Using f As New frmAktualizace
            f.Show()
            Assert.Equal("", f.txtUzivatel.Text)
            f.txtUzivatel.Focus()
            f.txtUzivatel.Text = "novak"
            f.txtHesloNesifrovane.Focus()
            f.txtHesloNesifrovane.Text = "tajne-heslo"
            f.btnOk.Focus()
            f.btnOk.PerformClick()
        End Using
        Using f As New frmAktualizace
            f.Show()
            Assert.Equal("novak", f.txtUzivatel.Text)
            ' the password is kept in the cipher that zavolejMagii writes and autoupdate.ini carries
            Assert.Equal("tajne-heslo", modul.desifruj(f.MyAktualizace.HESLO, "My.Settings.Password"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdaterStartedAsTheToolbarStartsItKeepsRunning()
        ' frmStart.toolAutoupdate_Click starts "<the program's folder>\autoupdate.exe"; under the test runner
        ' My.Application.Info is the runner's, so the program's folder is taken from its assembly.
        Dim p = Process.Start(Path.GetDirectoryName(GetType(frmStart).Assembly.Location) & "\autoupdate.exe")
        Try
            Assert.False(p.WaitForExit(5000))
        Finally
            p.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub TheDashboardShowsWhatTheMakersServersAnswerAndDownloadsTheUnpaidInvoice()
        Dim db = Prihlas()
        Dim dbguid = db.ExecuteQuery(Of String)("Select CAST(service_broker_guid as VARCHAR(36)) from Sys.Databases where name = db_name()").Single()
        Dim data = Path.Combine(Path.GetTempPath(), "pelvalix-vyrobce-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(data, "faktury"))
        Dim verze = PELVALIX.My.Application.Info.Version
        File.WriteAllText(Path.Combine(data, "version-ps4.txt"), verze.Major & "." & verze.Minor)
        File.WriteAllText(Path.Combine(data, "faktury.txt"), dbguid & ";2026-0117.pdf")
        Dim pdf = Text.Encoding.ASCII.GetBytes("%PDF-1.4 faktura 2026-0117")
        File.WriteAllBytes(Path.Combine(data, "faktury", "2026-0117.pdf"), pdf)
        File.WriteAllText(Path.Combine(data, "skoleni.txt"), dbguid & ";-30")
        Dim server As New UpdateServer(data, 0)
        server.Start()
        Dim otisk = server.Certificate.GetCertHashString()
        ServicePointManager.ServerCertificateValidationCallback = Function(s, cert, chain, errors) errors = Security.SslPolicyErrors.None OrElse cert.GetCertHashString() = otisk
        ' Nastavení › Možnosti's proxy box; the invoice's download takes the system's proxy (http_proxy)
        clsKonfiguraceUser.GetSingleton.proxy = "http://127.0.0.1:" & server.Port
        Dim systemova = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy(clsKonfiguraceUser.GetSingleton.proxy)
        Dim predtim = Directory.GetFiles(Path.GetTempPath(), "*.pdf")
        Dim dash As New frmDashboard
        Try
            dash.Show()
            Dim konec = Now.AddSeconds(30)
            While Now < konec AndAlso (dash.dlazAktualizace.Dlazdice_Popisek = "" OrElse dash.dlazPodpora2.Dlazdice_Popisek1 = "(popisek)" OrElse dash.dlazPodpora2.Dlazdice_Popisek2 = "(popisek)")
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            End While
            Assert.Equal("Vaše verze programu je aktuální.", dash.dlazAktualizace.Dlazdice_Popisek)
            Assert.Equal("Nezaplacené pohledávky.", dash.dlazPodpora2.Dlazdice_Popisek1)
            Assert.Equal("Poslední rok proběhlo.", dash.dlazPodpora2.Dlazdice_Popisek2)

            ' a click on the invoice half (dlazPodpora2_Click) downloads it into the temp folder and opens it (no viewer here)
            GetType(frmDashboard).GetMethod("dlazPodpora2_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dash, Nothing)
            Dim stazene = Directory.GetFiles(Path.GetTempPath(), "*.pdf").Except(predtim).ToList()
            Assert.Equal(pdf, File.ReadAllBytes(stazene.Single()))
            stazene.ForEach(Sub(s)
                                File.Delete(s)
                                File.Delete(Path.ChangeExtension(s, Nothing))
                            End Sub)
        Finally
            dash.Close()
            clsKonfiguraceUser.GetSingleton.proxy = ""
            WebRequest.DefaultWebProxy = systemova
            ServicePointManager.ServerCertificateValidationCallback = Nothing
            server.Stop()
            Directory.Delete(data, True)
        End Try
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowWhileTheDashboardStillLoadsEndsTheDashboardsWork()
        Prihlas()
        ' frmStart.ShowDashboard shows it as a child of the main window, which activates it
        Dim hlavni As New Form With {.IsMdiContainer = True}
        hlavni.Show()
        Dim dash As New frmDashboard With {.MdiParent = hlavni}
        dash.Show()
        Dim levyPanel = CType(GetType(frmDashboard).GetField("threadActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dash), Threading.Thread())(0)
        ' FormClosing aborts the left panel's worker; one that goes on waiting keeps the program from ending
        hlavni.Close()
        Assert.True(levyPanel.Join(5000))
    End Sub

End Class
