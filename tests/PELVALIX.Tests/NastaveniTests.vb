Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Menu Nastavení: the code-list registers (frmBeginKlient2 over their spPS9Cis… procedures, their entries edited in forms on
''' frmBasicEdit), the provider configuration with its regions (frmZENTETROKonfigurace → frmKraje) and the program options
''' (frmMoznosti), each run from the main window as the program joins it.
''' </summary>
Public Class NastaveniTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    ''' <summary>
    ''' The program's start on a fresh main window: frmStart's Load logs in through frmLogon. Under the test runner
    ''' My.Application.Info is the runner's, so the start warns that the database is newer: that message box is closed.
    ''' </summary>
    Private Function Spust() As frmStart
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        Dim hlavni = PELVALIX.My.MyProject.Forms.frmStart
        ulozenyServer = modStart.LoadFromRegistry("UsedServer", ".")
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

    Private ulozenyServer As String

    ''' <summary>Closes the main window with the windows it opened; the login's saved server is put back.</summary>
    Private Sub Konec(hlavni As frmStart)
        For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x IsNot hlavni AndAlso x.Visible).ToList()
            f.Close()
        Next
        hlavni.Close()
        modStart.SaveToRegistry("UsedServer", ulozenyServer)
    End Sub

    Private Shared Function Radek(okno As frmBeginKlient2, id As Integer) As Integer
        For i = 0 To okno.grdTabulkaView.DataRowCount - 1
            If CInt(okno.grdTabulkaView.GetRowCellValue(i, "ID")) = id Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub TheCodeListsListTheirRowsAndADietIsAddedAndEditedThroughTheRegister()
        Dim hlavni = Spust()
        Try
            ' the lists that get no rows from seed.sql get one through the program's data layer
            Dim db = mod9.GetAnotherContext()
            db.KLICs.InsertOnSubmit(New KLIC With {.NAZEV = "Klíč 1"})
            db.DUCHODs.InsertOnSubmit(New DUCHOD With {.NAZEV = "Starobní"})
            db.SVATKies.InsertOnSubmit(New SVATKY With {.DATUM = New Date(2026, 12, 24), .NAZEV = "Štědrý den"})
            db.ZdrojKontaktus.InsertOnSubmit(New ZdrojKontaktu With {.NAZEV = "Internet"})
            db.KONTROLATEXTs.InsertOnSubmit(New KONTROLATEXT With {.NAZEV = "Dobrý stav", .TEXT = "Klient spolupracuje."})
            db.UKON_KATEGORIEs.InsertOnSubmit(New UKON_KATEGORIE With {.NAZEV = "Osobní péče"})
            db.OSOBNICILEs.InsertOnSubmit(New OSOBNICILE With {.NAZEV = "Samostatnost", .ZNENI = "Nakupuje sám."})
            db.PLATies.InsertOnSubmit(New PLATY With {.PRAXEOD = 0, .PRAXEDO = 2, .STUPEN = 1, .TRIDA1 = 15000})
            db.DONATORs.InsertOnSubmit(New DONATOR With {.NAZEV = "OÚ Lhota"})
            db.PRACOVISTEs.InsertOnSubmit(New PRACOVISTE With {.NAZEV = "DPS Slunce", .JETODPS = True, .OKRSEK = db.OKRSEKs.First.ID})
            db.DONORs.InsertOnSubmit(New DONOR With {.NAZEV = "Nadace"})
            db.SubmitChanges()

            For Each agenda In {TypAgendy.Klice, TypAgendy.Duchody, TypAgendy.TypyBytu, TypAgendy.VelikostiBytu, TypAgendy.Pohyblivost,
                                TypAgendy.Diety, TypAgendy.DuvodyUkonceni, TypAgendy.Pracoviste, TypAgendy.Okrsky, TypAgendy.Svatky,
                                TypAgendy.ZdrojKontaktu, TypAgendy.KontrolyTexty, TypAgendy.SkupinyUkonu, TypAgendy.KategorieUkonu,
                                TypAgendy.Cisobeda, TypAgendy.OsobniCile, TypAgendy.PlatyPracovniku, TypAgendy.ZivMinVyziva,
                                TypAgendy.ZivMinDomacnost, TypAgendy.ObecniUrady, TypAgendy.ZpusobyPlaceni, TypAgendy.Prispevovatele}
                modul.NahrajAgendu(agenda)
                Dim okno = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = agenda)
                Assert.True(okno.grdTabulkaView.DataRowCount > 0, agenda.ToString())
                If agenda <> TypAgendy.Diety Then okno.Close()
            Next

            ' the diets register: Nový… stores a diet in frmDieta, the register lists it; Otevřít… keeps an edit
            Dim diety = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
            Assert.Equal(3, diety.grdTabulkaView.DataRowCount)
            diety.cmdNovy.PerformClick()
            Dim nova = Application.OpenForms.OfType(Of frmDieta).Single()
            nova.txtNazev.Text = "Bezlepková"
            nova.txtNazev.DataBindings(0).WriteValue()
            nova.panCudliky.cmdOK.PerformClick()
            Dim id = mod9.GetAnotherContext().DIETAs.Single(Function(d) d.NAZEV = "Bezlepková").ID
            diety.Filtr = diety.Filtr          ' as its Activated does when the edit window closes
            Assert.Equal(4, diety.grdTabulkaView.DataRowCount)

            diety.grdTabulkaView.FocusedRowHandle = Radek(diety, id)
            diety.cmdOtevrit.PerformClick()
            Dim upravovana = Application.OpenForms.OfType(Of frmDieta).Single()
            Assert.Equal("Bezlepková", upravovana.txtNazev.Text)
            upravovana.txtNazev.Text = "Bezlepková dieta"
            upravovana.txtNazev.DataBindings(0).WriteValue()
            upravovana.panCudliky.cmdOK.PerformClick()
            Assert.Equal("Bezlepková dieta", mod9.GetAnotherContext().DIETAs.Single(Function(d) d.ID = id).NAZEV)
            diety.Filtr = diety.Filtr
            Assert.Equal("Bezlepková dieta", diety.grdTabulkaView.GetRowCellValue(Radek(diety, id), "NáZev"))
        Finally
            Konec(hlavni)
        End Try
    End Sub

    <Fact>
    Public Sub TheProviderKeepsItsIdAndANewRegionAndTheRegionsMenuShowsIt()
        Dim hlavni = Spust()
        Try
            ' Nastavení › OK-Poskytovatel: the user types the provider's IČO, sets the regions (Praha is there from seed.sql,
            ' Středočeský is added) and confirms both dialogs
            Using hlidac As New Timer With {.Interval = 200}
                AddHandler hlidac.Tick, Sub()
                                            Dim kraje = Application.OpenForms.OfType(Of frmKraje).FirstOrDefault(Function(f) f.Visible)
                                            If kraje IsNot Nothing Then
                                                kraje.chlKraje.SetItemChecked(1, True)
                                                kraje.btnOK.PerformClick()
                                                Exit Sub
                                            End If
                                            Dim okp = Application.OpenForms.OfType(Of frmZENTETROKonfigurace).FirstOrDefault(Function(f) f.Visible)
                                            If okp Is Nothing Then Exit Sub
                                            If okp.txtICO.Text = "" Then
                                                okp.txtICO.Text = "12345678"
                                                okp.txtICO.DataBindings(0).WriteValue()
                                                ' the regions dialog is modal: it opens after this tick, whose timer goes on within it
                                                okp.BeginInvoke(New Action(AddressOf okp.btnKraje.PerformClick))
                                            Else
                                                okp.panCudliky.cmdOK.PerformClick()
                                            End If
                                        End Sub
                hlidac.Start()
                hlavni.OKPoskytovatelToolStripMenuItem.PerformClick()
                hlidac.Stop()
            End Using

            Dim db = mod9.GetAnotherContext()
            Assert.Equal(12345678, db.OKPs.Single().ICO)
            Assert.Equal({1, 2}, db.PUSOBNOSTs.Select(Function(p) p.KRAJ).OrderBy(Function(k) k).ToArray())
            Assert.True(hlavni.mnuKrajeStredocesky.Available)
            Assert.False(hlavni.mnuKrajeJihocesky.Available)

            ' after a restart the dialog shows what was stored
            Using znovu As New frmZENTETROKonfigurace
                znovu.Show()
                Assert.Equal("12345678", znovu.txtICO.Text)
            End Using
        Finally
            Konec(hlavni)
        End Try
    End Sub

    <Fact>
    Public Sub ProgramOptionsKeepAChangedValueAndOpenTheContractSettings()
        Dim hlavni = Spust()
        Try
            ' the user's settings as the program's start migrates them (under the test runner the start stops before it)
            modStart.UpgradeSettingsFromMysettingsToXML(clsKonfiguraceUser.GetSingleton)

            ' Nastavení › Možnosti…: a message for the payee of the payment slips, OK
            hlavni.MožnostiToolStripMenuItem.PerformClick()
            Dim moznosti = Application.OpenForms.OfType(Of frmMoznosti).Single()
            moznosti.txtZpravaProPrijemce.Text = "Platba za péči"
            moznosti._cmdMoznosti_0.PerformClick()
            Assert.Equal("Platba za péči", modul.LoadDBConfig(mod9.GetAnotherContext()).SlozenkaZpravaProPrijemce)

            ' opened again (as after a restart, from the database), it shows the message; its contract settings list the template
            hlavni.MožnostiToolStripMenuItem.PerformClick()
            moznosti = Application.OpenForms.OfType(Of frmMoznosti).Single()
            Assert.Equal("Platba za péči", moznosti.txtZpravaProPrijemce.Text)
            moznosti.tabMoznosti.SelectedTab = moznosti.tabSetreniASmlouvy
            moznosti.cmdMore.PerformClick()
            Dim smlouvy = Application.OpenForms.OfType(Of frmNastaveniRozhodnuti).Single()
            Assert.Equal(4, smlouvy.dbgData.Columns.Count)
            Assert.Equal("Smlouva o poskytnutí pečovatelské služby", smlouvy.dbgData.Rows(0).Cells("NAZEV").Value)
        Finally
            Konec(hlavni)
        End Try
    End Sub

End Class
