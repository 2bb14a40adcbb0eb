Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Clients, contracts and care through their own forms in the logged-in main window: a new contract's
''' date and number, the end of a contract, a service whose delete the server refuses, the calendar's carer, the self-sufficiency test's points, a card's own need,
''' the client card's charts and the printed contacts.
''' </summary>
Public Class KlientiFormyTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly sql As StandInServer
    ''' <summary>
    ''' The main window each test opens in the constructor and Dispose closes.
    ''' </summary>
    Private ReadOnly hlavni As frmStart
    Private ReadOnly db As DDataContext

    ''' <summary>
    ''' xUnit runs the constructor before each test and Dispose after it, so every test gets a fresh
    ''' logged-in main window.
    ''' </summary>
    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        hlavni = Global.PELVALIX.Tests.Hlavni.Otevri(sql)
        db = mod9.GetAnotherContext()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Zavirej dismisses any question a closing form asks. The other forms close first, from a
        ' copied list, then the main window.
        Zavirej(Sub()
                    For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x IsNot hlavni).ToList()
                        f.Close()
                    Next
                    Global.PELVALIX.Tests.Hlavni.Zavri(hlavni)
                End Sub)
        ' Clears the default frmStart instance so the next test's Hlavni.Otevri does not reuse the
        ' closed one.
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
    End Sub

    ''' <summary>A client with a contract from the 1st of last month: personal hygiene (the seeded service 1) every day.</summary>
    Private Function KlientSeSmlouvou(prijmeni As String) As UKONY
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = prijmeni, .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = db.RSABLONAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        ' PrazdneRozhodnuti gives a contract tracked by db. Its start, its type and the service
        ' are stored together by the SubmitChanges below.
        Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
        ' The first day of the month before today's; in January this is 1 December of the previous
        ' year.
        smlouva.DZAHAJENI = DateSerial(Today.Year, Today.Month, 1).AddMonths(-1)
        smlouva.TYP = 0
        ' All seven weekday flags are set with VYCHOZIPOCET 1, so each day gets one act at 135.
        Dim ukon As New UKONY With {.UKON = 1, .CENA = 135, ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, ._6 = True, ._7 = True,
                                    .ZAKOLIK = 1, .KOLIKRAT = 1, .JENSOUCTYZAMESIC = False, .VYCHOZIPOCET = 1, .CETNOSTSLOVY = "denně"}
        smlouva.UKONies.Add(ukon)
        db.SubmitChanges()
        ' Care is announced only for the start month. Tests needing this month's care call
        ' PrihlasPeciKlientovi again.
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(smlouva.DZAHAJENI.Value.Month), CShort(smlouva.DZAHAJENI.Value.Year), klient.ID, clsKonfiguraceUser.GetSingleton)
        Return ukon
    End Function

    <Fact>
    Public Sub ANewContractIsDatedTodayAndNumberedFromItsTemplate()
        Dim sablona = db.RSABLONAs.First
        ' The template's number pattern, with CISLO 7 as the number the form takes.
        sablona.CJEDNACI = "####/YYYY"
        sablona.CISLO = 7
        db.SubmitChanges()
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Smluvní", .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = sablona.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()

        ' the client card's Nová…
        Dim f As New frmSmlouva
        f.ID = modul.PrazdneRozhodnuti(klient.ID, db).ID
        ' Zavirej gives back the messages shown; none are expected while the form opens.
        Assert.Empty(Zavirej(Sub() f.Show()))
        Assert.Equal(Today, Date.Parse(f.txtUkonyOd.Text))
        ' "####" becomes 7 padded to four digits and "YYYY" the year, giving "0007/" and the
        ' current year.
        Assert.Equal("0007/" & Today.Year, f.txtCjednaci.Text)
        ' OK saves; any question it asks is dismissed by Zavirej.
        Zavirej(Sub() f.panCudliky.cmdOK.PerformClick())
        Dim smlouva = mod9.GetAnotherContext().ROZHODNUTIs.Single(Function(r) r.KLIENT = klient.ID)
        Assert.Equal("0007/" & Today.Year, smlouva.CJEDNACI)
        Assert.Equal(Today, smlouva.DZAHAJENI.Value)
    End Sub

    <Fact>
    Public Sub AContractEndGetsTypeFourTheChosenReasonAndZeroesTheLaterCare()
        Dim ukon = KlientSeSmlouvou("Ukončený")
        Dim klient = ukon.ROZHODNUTIROZHODNUTI.KLIENT.Value
        ' Nine days after the 1st, which is the 10th of last month.
        Dim konec = ukon.ROZHODNUTIROZHODNUTI.DZAHAJENI.Value.AddDays(9)

        ' Ukončit smluvní vztah: the card gives the form the client's empty contract; its question about the later care is
        ' answered Yes
        Dim f As New frmSmlouvaKonec
        f.TatoSmlouvaID = modul.PrazdneRozhodnuti(klient, db).ID
        f.Show()
        ' The end date box starts at today before the test types konec.
        Assert.Equal(Today, Date.Parse(f.txtUkonyOd.Text))
        f.txtUkonyOd.Text = konec.ToShortDateString()
        f.txtUkonyOd.DataBindings(0).WriteValue()       ' the user leaves the box
        ' Reason index 1; the assertion below expects the second UKONCENI by ID.
        f.cmbUkonceni.SelectedIndex = 1
        ' Ano clicks OK and answers Yes to the question about the later care.
        Ano(Sub() f.cmdOk.PerformClick())

        Dim db2 = mod9.GetAnotherContext()
        ' The end is stored as a separate contract record of TYP 4 for the same client.
        Dim zaznam = db2.ROZHODNUTIs.Single(Function(r) r.KLIENT = klient AndAlso r.TYP = 4)
        Assert.Equal(konec, zaznam.DZAHAJENI.Value)
        Assert.Equal(db2.UKONCENIs.OrderBy(Function(u) u.ID).Skip(1).First.ID, zaznam.UKONCENI.Value)
        ' Care after the end date stays as rows, with count 0.
        Assert.True(db2.PECEs.Where(Function(p) p.UKONY = ukon.ID AndAlso p.DATUM > konec).All(Function(p) p.POCET = 0))
        ' Days 1 to 10 inclusive keep their one act each: 10 rows.
        Assert.Equal(10, db2.PECEs.Where(Function(p) p.UKONY = ukon.ID AndAlso p.POCET > 0).Count())
    End Sub

    <Fact>
    Public Sub AServiceTheServerRefusesToDeleteKeepsItsCare()
        Dim ukon = KlientSeSmlouvou("Plánovaný")
        ' Care rows before the delete attempt, to compare after it.
        Dim pece = db.PECEs.Count(Function(p) p.UKONY = ukon.ID)
        ' work planned on the service: the server's FK_PLANPRACE_UKONY refuses its delete (the stand-in keeps no foreign keys:
        ' a trigger of its database stands for it)
        db.PLANPRACEs.InsertOnSubmit(New PLANPRACE With {.UKONY = ukon.ID, .DATUM = Today, .POCET = 1})
        db.SubmitChanges()
        Using c = sql.Server.OpenDatabase("psx"), cmd = c.CreateCommand()
            ' RAISE(ABORT, ...) aborts the DELETE of a service with planned work and gives the
            ' message text the constraint would.
            cmd.CommandText = "CREATE TRIGGER FK_PLANPRACE_UKONY BEFORE DELETE ON UKONY WHEN EXISTS (SELECT 1 FROM PLANPRACE WHERE UKONY = OLD.ID) " &
                              "BEGIN SELECT RAISE(ABORT, 'The DELETE statement conflicted with the REFERENCE constraint FK_PLANPRACE_UKONY.'); END"
            cmd.ExecuteNonQuery()
        End Using
        Try
            Dim f As New frmSmlouva
            f.ID = ukon.ROZHODNUTI
            Assert.Empty(Zavirej(Sub() f.Show()))
            ' Smazat úkon: its question about the care answered Yes, then the error
            Assert.Equal(2, Ano(Sub() f.btnSmazatUkon.PerformClick()))
            Dim db2 = mod9.GetAnotherContext()
            ' The refused delete left all the care rows in place.
            Assert.Equal(pece, db2.PECEs.Count(Function(p) p.UKONY = ukon.ID))
            ' No deletion of this service's care was logged, since it was not carried out.
            Assert.Empty(db2.LOG_ZAZNAMs.Where(Function(l) l.ENTITA = "PECE" AndAlso l.STRING.EndsWith("UKONY=" & ukon.ID)))

            ' the plan removed, the service goes with its care
            db.PLANPRACEs.DeleteAllOnSubmit(db.PLANPRACEs.Where(Function(p) p.UKONY = ukon.ID))
            db.SubmitChanges()
            Assert.Equal(1, Ano(Sub() f.btnSmazatUkon.PerformClick()))
            db2 = mod9.GetAnotherContext()
            Assert.Empty(db2.UKONies.Where(Function(u) u.ID = ukon.ID))
            Assert.Empty(db2.PECEs.Where(Function(p) p.UKONY = ukon.ID))
            ' The one successful delete logs the care's removal once.
            Assert.Single(db2.LOG_ZAZNAMs.Where(Function(l) l.ENTITA = "PECE" AndAlso l.STRING.EndsWith("UKONY=" & ukon.ID)))
        Finally
            ' The trigger is dropped even after a failure, so other tests can delete services.
            Using c = sql.Server.OpenDatabase("psx"), cmd = c.CreateCommand()
                cmd.CommandText = "DROP TRIGGER FK_PLANPRACE_UKONY"
                cmd.ExecuteNonQuery()
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub TheCalendarShowsTheCarersNameAndStoresTheChosenOnesID()
        db.PRACOVNIKs.InsertAllOnSubmit({New PRACOVNIK With {.JMENO = "Eva", .PRIJMENI = "Pečová", .AKTUALNI = True},
                                         New PRACOVNIK With {.JMENO = "Petra", .PRIJMENI = "Malá", .AKTUALNI = True}})
        db.SubmitChanges()
        Dim eva = db.PRACOVNIKs.Single(Function(p) p.JMENO = "Eva")
        ' The first day has Eva as carer and the second has none, so one row tests display and the
        ' other parsing.
        Dim dny As New List(Of PECE) From {New PECE With {.PECOVATELKA = eva.ID}, New PECE}

        ' the carer column as frmKalendar2 adds it
        Using mrizka As New clsBetterGridView With {.AutoGenerateColumns = False}
            ' The combo's list is the query's rows: the ID as value, PRAJM as the shown text.
            mrizka.Columns.Add(mod9.VytvorSloupecCombo("PECOVATELKA", "Pečovatelka", "SELECT ID, PRAJM AS NAZEV FROM PRACOVNIK WHERE AKTUALNI = 1 ORDER BY PRAJM"))
            mrizka.DataSource = dny
            Dim okno As New Form
            okno.Controls.Add(mrizka)
            ' Shown so the grid creates its rows and cells from the data source.
            okno.Show()
            ' The stored ID is shown as the carer's PRAJM.
            Assert.Equal("Pečová Eva", mrizka.Rows(0).Cells(0).FormattedValue)
            Dim bunka = mrizka.Rows(1).Cells(0)
            ' Parsing the shown name gives back Petra's ID, the value the grid stores.
            Assert.Equal(db.PRACOVNIKs.Single(Function(p) p.JMENO = "Petra").ID, bunka.ParseFormattedValue("Malá Petra", bunka.InheritedStyle, Nothing, Nothing))
            okno.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheCareAgendaOpensTheServicesCalendarInTheMainWindow()
        Dim ukon = KlientSeSmlouvou("Kalendářový")
        ' KlientSeSmlouvou announced only last month's care; this adds the current month for the
        ' agenda.
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(Today.Month), CShort(Today.Year), ukon.ROZHODNUTIROZHODNUTI.KLIENT.Value, clsKonfiguraceUser.GetSingleton)
        ' Péče, Otevřít… on the client's service
        modul.NahrajAgendu(TypAgendy.Pece2023)
        Application.DoEvents()
        ' DoEvents above let the agenda open; Single picks the Pece2023 one among the MDI
        ' children.
        Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Pece2023)
        ' its own row (Klienti2 foresees this month's care of the client it shows first)
        agenda.grdTabulkaView.FocusedRowHandle = Enumerable.Range(0, agenda.grdTabulkaView.DataRowCount).First(Function(i) CInt(agenda.grdTabulkaView.GetRowCellValue(i, "UKONYID")) = ukon.ID)
        ' Otevřít opens the calendar of the focused row's service.
        agenda.cmdOtevrit.PerformClick()
        Application.DoEvents()
        Dim kalendar = hlavni.MdiChildren.OfType(Of frmKalendar2).Single()
        ' The calendar shows the service whose row was focused.
        Assert.Equal(ukon.ID, kalendar.TytoUkony.ID)
        ' at the top left, where its Load puts it: a calendar joining the main window only in its Load got a new handle
        ' there (away from that place) and left the first one behind, which ended the program once the calendar closed
        Assert.Equal(0, kalendar.Left)
        ' Closing it must leave the main window and the program running.
        kalendar.Close()
    End Sub

    <Fact>
    Public Sub KlientiTwoShowsItsFirstClientWithoutAClick()
        KlientSeSmlouvou("Prvý")
        ' Kartotéky › Klienti2: the focused first row's details (without its SelectionChanged they waited for a click)
        hlavni.Klienti2ToolStripMenuItem.PerformClick()
        Dim klienti = hlavni.MdiChildren.OfType(Of frmTabulka3).Single()
        ' The client shown in the focused first row, whose details the label must show.
        Dim klient = CStr(modDevExpress.GetFocusedRowValue(klienti.grdTabulkaView, "Klient"))
        Dim konec = Now.AddSeconds(10)
        ' Pumps messages for up to ten seconds, since the label is filled while the form processes
        ' them; no click is made.
        While Not klienti.lblKlient.Text.StartsWith(klient & ",") AndAlso Now < konec
            Application.DoEvents()
        End While
        Assert.StartsWith(klient & ",", klienti.lblKlient.Text)
        klienti.Close()
    End Sub

    <Fact>
    Public Sub KlientiTwoPrintsTheInvoiceOfTheChosenClientsMonth()
        KlientSeSmlouvou("Fakturní")
        ' Kartotéky › Klienti2: the client's row, the previous month (his care), Tisk. sestavy › Faktura; with no
        ' template for the specific symbol, as in the default settings
        hlavni.Klienti2ToolStripMenuItem.PerformClick()
        Dim klienti = hlavni.MdiChildren.OfType(Of frmTabulka3).Single()
        Dim view = klienti.grdTabulkaView
        ' Exactly one row belongs to the client made here.
        Dim radek = Enumerable.Range(0, view.DataRowCount).Single(Function(i) CStr(view.GetRowCellValue(i, "Klient")).StartsWith("Fakturní"))
        view.FocusedRowHandle = radek
        view.ClearSelection()
        view.SelectRow(radek)
        ' The previous month, where KlientSeSmlouvou announced his care.
        klienti.btnPredMesic.Checked = True
        ' Clicking the Faktura link of the payments group prints for the selected row and month.
        klienti.NavBarControl1.PerformLinkClick(klienti.NavBarGroupPlatby.ItemLinks.Cast(Of DevExpress.XtraNavBar.NavBarItemLink).Single(Function(l) l.Item Is klienti.itemFaktura))
        Dim tisk = Application.OpenForms.OfType(Of frmTisk).Single()
        Assert.Contains(tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts), Function(t) t.Contains("Fakturní Jan"))
        tisk.Close()
        klienti.Close()
    End Sub

    <Fact>
    Public Sub ThePrintedCashBookStartsFromTheBalanceBeforeItsMonth()
        Dim klient = KlientSeSmlouvou("Pokladní").ROZHODNUTIROZHODNUTI.KLIENT.Value
        Dim pokladna As New DRUHpokladny With {.NAZEV = "Hlavní"}
        db.DRUHpokladnies.InsertOnSubmit(pokladna)
        db.SubmitChanges()
        ' A 500 payment of the client for this month (OBDOBI is its 1st) into the new cash box.
        db.POKLADNAs.InsertOnSubmit(New POKLADNA With {.DRUHPOKLADNY = pokladna.ID, .SLOUPEC = 2, .STRAVNIK = klient, .CASTKA = 500, .DATUM = Today, .OBDOBI = Today.AddDays(1 - Today.Day)})
        db.SubmitChanges()
        ' Klienti2 › Pokladna, Tisk… › Pokladna
        modul.NahrajAgendu(TypAgendy.Pokladna_VsichniKlienti, New PokladnaFiltr With {.Mesic = Today.AddDays(1 - Today.Day)})
        Application.DoEvents()
        Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Pokladna_VsichniKlienti)
        ' Prints the agenda's "Pokladna" report and gives back its preview form.
        Dim tisk = Tiskni(agenda, "Pokladna")
        Assert.Contains(tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts), Function(t) t.Contains("Pokladní Jan"))
        tisk.Close()
        agenda.Close()
    End Sub

    <Fact>
    Public Sub TheTestsPointsFollowTheChosenRatings()
        Dim ukon = KlientSeSmlouvou("Hodnocený")
        Dim f As New frmTestSobestacnost
        f.ID = 0
        ' ID 0 is a new test, here of type ADL.
        f.TYP = TestSobestacnostiTypEnum.ADL
        Assert.Empty(Zavirej(Sub()
                                 f.Show()
                                 Application.DoEvents()
                             End Sub))
        Dim hodnoceni = f.XtraScrollableControlADL.Controls.OfType(Of DevExpress.XtraEditors.ComboBoxEdit).ToList()
        ' Ten ADL activities, one rating box each.
        Assert.Equal(10, hodnoceni.Count)
        hodnoceni(0).SelectedIndex = 1      ' the best of the first activity
        hodnoceni(1).SelectedIndex = 2      ' with help
        ' The two ratings together give 15 points.
        Assert.Equal("15", f.lblPocetBodu.Text)
        Assert.NotEmpty(f.lblHodnoceniText.Text)
        Zavirej(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub ANewOwnNeedOfACardGetsItsOwnNumber()
        ' a card's own need of the first theme (frmKSS: Přidat vlastní potřebu)
        Dim f As New frmKSSPotreba
        f.ID = 0
        ' Tema 1 is the first theme, to which the new need belongs.
        f.Tema = 1
        Assert.Empty(Zavirej(Sub() f.Show()))
        f.ActiveControl = f.txtNazev
        f.txtNazev.Text = "Vlastní potřeba"
        ' OK must save without a message; Zavirej would collect one.
        Assert.Empty(Zavirej(Sub() f.panCudliky.cmdOK.PerformClick()))
        Dim potreba = mod9.GetAnotherContext().KSSPOTREBAs.Single(Function(p) p.NAZEV = "Vlastní potřeba")
        ' The saved need got a number of its own from the database.
        Assert.NotEqual(0, potreba.ID)
        Assert.True(potreba.CUSTOMIZED)
    End Sub

    <Fact>
    Public Sub ABirthNumberWithADayTheMonthHasNotKeepsTheBirthDate()
        Dim klient As New KLIENT With {.NAROZENDNE = New Date(1955, 2, 3)}
        ' 30 February does not exist, so the day in "550230" cannot give a date. The earlier birth
        ' date stays as it was.
        klient.RODNE = "550230/1234"
        Assert.Equal(New Date(1955, 2, 3), klient.NAROZENDNE.Value)
    End Sub

    <Fact>
    Public Sub TheClientCardsChartsTotalHisCare()
        Dim ukon = KlientSeSmlouvou("Grafový")
        Dim klient = ukon.ROZHODNUTIROZHODNUTI.KLIENT
        Dim mesic = ukon.ROZHODNUTIROZHODNUTI.DZAHAJENI.Value
        Dim dnu = Date.DaysInMonth(mesic.Year, mesic.Month)
        ' Each day of the start month has one act at 135, so a 30-day month totals 4050.
        Assert.Equal(135D * dnu, db.SpGrafPeceKlient(klient, 3).Single(Function(g) g.MESIC = mesic).CELKEM.Value)
        ' The service is a basic one, so that month's care is marked not facultative.
        Assert.Equal(False, db.SpGrafPeceZaklFakKlient(klient, 3).Single(Function(g) g.MESIC = mesic).FAKULTATIVNI)
        ' Acts taken equal the number of days, one a day.
        Assert.Equal(CDec(dnu), db.SpGrafOdebraneUkonyKlient(klient, 3).Single().CELKEM.Value)
        Assert.Equal("Základní", db.SpGrafUkonyZaklFakKlient(klient, 3).Single().NAZEV)
        ' The client has no meals, so the meals chart has no rows.
        Assert.Empty(db.SpGrafObedyKlient(klient, 3))
    End Sub

    <Fact>
    Public Sub ThePrintedContactsShowTheClientAndHisDefaultContact()
        Dim klient = KlientSeSmlouvou("Kontaktní").ROZHODNUTIROZHODNUTI.KLIENT.Value
        db.KONTAKTs.InsertOnSubmit(New KONTAKT With {.KLIENT = klient, .PRIJMENI = "Syn", .JEVYCHOZI = True, .INFORMOVAT_TEXT = "", .HESLO = ""})
        db.SubmitChanges()
        Dim tisk As New rptKontakty
        tisk.DataSource = db.SpKontakt(klient).ToList()
        tisk.Run()
        ' The client and his one default contact fit on one page.
        Assert.Equal(1, tisk.Document.Pages.Count)
    End Sub

    <Fact>
    Public Sub EditsInTheCalendarAfterARightClickAreSavedByOk()
        Dim ukon = KlientSeSmlouvou("Pravoklik")
        ' The calendar is opened directly as an MDI child of the main window, for the service's
        ' start month.
        Dim kalendar As New frmKalendar2 With {.MdiParent = hlavni}
        kalendar.TytoUkony = mod9.FindUkony(ukon.ID, mod9.GetAnotherContext())
        kalendar.Mesic = ukon.ROZHODNUTIROZHODNUTI.DZAHAJENI.Value
        kalendar.Show()
        Application.DoEvents()
        ' a right click on the grid (one row on that day, so no menu), then a changed count and OK
        kalendar.dgwObedy.CurrentCell = kalendar.dgwObedy.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        ' OnMouseUp is protected, so reflection calls it with a right-button event at (5, 5), as a
        ' real click would raise.
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kalendar.dgwObedy, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
        ' The care row behind the current cell, changed in place as the grid would change it.
        Dim pece = DirectCast(kalendar.dgwObedy.CurrentRow.DataBoundItem, PECE)
        pece.POCET = 3
        kalendar.btnOk.PerformClick()
        ' OK must save the edit made after the right click.
        Assert.Equal(3D, mod9.GetAnotherContext().PECEs.Single(Function(p) p.ID = pece.ID).POCET.Value)
    End Sub

    <Fact>
    Public Sub AContactMadeDefaultStaysDefaultWhenSavedAgain()
        Dim klient = KlientSeSmlouvou("Výchozí").ROZHODNUTIROZHODNUTI.KLIENT.Value
        Dim dcera As New KONTAKT With {.KLIENT = klient, .PRIJMENI = "Dcera", .JEVYCHOZI = True, .INFORMOVAT_TEXT = "", .HESLO = ""}
        ' Dcera is the default contact; Syn is made default through the form.
        Dim syn As New KONTAKT With {.KLIENT = klient, .PRIJMENI = "Syn", .JEVYCHOZI = False, .INFORMOVAT_TEXT = "", .HESLO = ""}
        db.KONTAKTs.InsertAllOnSubmit({dcera, syn})
        db.SubmitChanges()
        Dim f As New frmKontakt
        f.ID = syn.ID
        f.Show()
        f.chkVychozi.Checked = True
        ' WriteValue pushes the checked box into the bound contact before saving.
        f.chkVychozi.DataBindings(0).WriteValue()
        ' saved twice in the same form, the question whether to replace the default answered Yes
        Dim ulozit = GetType(frmBasicEdit).GetMethod("SaveData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Ano(Sub()
                ' The second save must find Syn already default and keep him so.
                Assert.True(CBool(ulozit.Invoke(f, {False})))
                Assert.True(CBool(ulozit.Invoke(f, {False})))
            End Sub)
        f.Close()
        Dim kontakty = mod9.GetAnotherContext().KONTAKTs.Where(Function(k) k.KLIENT = klient).ToList()
        Assert.True(kontakty.Single(Function(k) k.ID = syn.ID).JEVYCHOZI)
        ' Dcera is no longer default: only one default contact remains.
        Assert.False(kontakty.Single(Function(k) k.ID = dcera.ID).JEVYCHOZI)
    End Sub

End Class
