Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The meals register's "Faktury za stravné" (one invoice per marked client with his meals), the
''' bulk change of the meal price (Nastavení › Hromadná změna › Ceny, "Oběda (stravné)") and the client's name on the invoices
''' of the payments agendas.
''' </summary>
Public Class FakturyObedyTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' The fixture that every test of the class shares. Its Address, User and Password open the
    ''' connection, and Hlavni.Otevri gets the same fixture to start the main window.
    ''' </summary>
    Private ReadOnly sql As StandInServer

    ''' <summary>
    ''' Runs before each test. Asserting the connection here makes a test fail at once when the
    ''' "psx" database cannot be reached, not later inside a form.
    ''' </summary>
    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    ''' <summary>A client with a valid contract from 1 January 2023 of the meal service (delivery 35, meal 90) and its meals of the given days.</summary>
    Private Function KlientSObedy(prijmeni As String, ParamArray obedy As (Datum As Date, Pocet As Decimal)()) As (Klient As KLIENT, Obed As UKONY)
        Dim db = mod9.GetAnotherContext()
        ' OSCIS is one above the current count of clients, so with 12 clients stored the new one
        ' gets 13.
        Dim klient As New KLIENT With {.PRIJMENI = prijmeni, .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .OSCIS = db.KLIENTs.Count() + 1}
        db.KLIENTs.InsertOnSubmit(klient)
        ' Saved before the contract is built, because the contract takes klient.ID, which exists
        ' only after this submit. The same order holds for smlouva.ID and the service below.
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = #1/1/2023#, .PLATNE = True, .TYP = 0}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        ' The service is the first one flagged OBEDOVY. It has delivery price 35 and meal price
        ' 90, the same numbers each care row repeats in the INSERT below.
        Dim obed As New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = db.UKONs.First(Function(u) u.OBEDOVY).ID, .CENA = 35, .CENAOBEDA = 90, .CETNOSTSLOVY = ""}
        db.UKONies.InsertOnSubmit(obed)
        db.SubmitChanges()
        For Each o In obedy
            ' ExecuteCommand passes {0}..{2} as parameters, so the date and the decimal count
            ' reach the database without culture formatting.
            db.ExecuteCommand("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA) VALUES ({0}, {1}, {2}, 35, 90)", obed.ID, o.Datum, o.Pocet)
        Next
        ' Both are given back: the tests need the client's ID and name, and the service's ID and
        ' UKON.
        Return (klient, obed)
    End Function

    ''' <summary>Opens the agenda for December 2025, marks the clients' rows and prints the chosen report; gives back its pages' texts.</summary>
    Private Function Tiskni(okno As frmStart, agendaTyp As TypAgendy, filtr As ObecnyFiltr, sestava As String, sloupec As String, ParamArray oznacene As String()) As List(Of List(Of String))
        ' DoEvents lets the agenda's MDI child appear and fill its grid before it is looked up.
        modul.NahrajAgendu(agendaTyp, filtr)
        Application.DoEvents()
        ' Single fails the test if the agenda did not open, or opened twice.
        Dim agenda = okno.MdiChildren.OfType(Of frmBeginKlient2).Single()
        Dim view = agenda.grdTabulkaView
        ' Clearing first keeps in the selection only the rows whose column value is listed in
        ' oznacene.
        view.ClearSelection()
        For i = 0 To view.DataRowCount - 1
            ' Values are compared as text, so callers pass the exact cell text, such as "K" & ID
            ' or CStr(ID).
            If oznacene.Contains(CStr(view.GetRowCellValue(i, sloupec))) Then view.SelectRow(i)
        Next
        ' Each page becomes the list of its texts, so a test can check one invoice page at a time.
        Return Dialogy.Tiskni(agenda, sestava).viewer.Document.Pages.Select(Function(p) p.Texts.ToList()).ToList()
    End Function

    Private Shared Sub ZavriTisky(okno As frmStart)
        ' ToList copies the matching forms first, because closing them changes
        ' Application.OpenForms during the loop; the main window closes last.
        For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) TypeOf x Is frmTisk OrElse TypeOf x Is frmBeginKlient2).ToList()
            f.Close()
        Next
        Hlavni.Zavri(okno)
    End Sub

    <Fact>
    Public Sub MealInvoicesAreBuiltForEachMarkedClientWithHisMeals()
        ' Two clients with different meal counts on different December days (22 and 31), so each
        ' invoice page can be told apart by its count.
        Dim a = KlientSObedy("Stravníková", (#12/1/2025#, 22D))
        Dim b = KlientSObedy("Obědová", (#12/2/2025#, 31D))
        Dim okno = Hlavni.Otevri(sql)
        Try
            ' the meals register marks its rows by ENTITA_A_ID ("K" and the client's ID)
            Dim stranky = Tiskni(okno, TypAgendy.Obedy, New ObedFiltr With {.Mesic = #12/1/2025#}, "Faktury za stravné", "ENTITA_A_ID", "K" & a.Klient.ID, "K" & b.Klient.ID)
            ' Two marked clients give two pages, one invoice each.
            Assert.Equal(2, stranky.Count)
            Dim faktura = stranky.Single(Function(s) s.Contains("Stravníková Jan"))
            Assert.Contains(faktura, Function(t) t.StartsWith("22"))
            Assert.Contains(stranky.Single(Function(s) s.Contains("Obědová Jan")), Function(t) t.StartsWith("31"))
        Finally
            ' Runs even when an assertion fails, so no preview or agenda stays open for the next
            ' test.
            ZavriTisky(okno)
        End Try
    End Sub

    <Fact>
    Public Sub MealInvoicesArePrintedWithoutAVariableSymbolWhenItHasNoTemplate()
        Dim k = KlientSObedy("Bezsymbolová", (#12/3/2025#, 4D))
        Dim db = mod9.GetAnotherContext()
        ' The stored settings are changed before the main window opens, so the print reads an
        ' empty VsFaktury template.
        Dim nastaveni = modul.LoadDBConfig(db)
        nastaveni.VsFaktury = ""
        modul.SaveDBConfig(db, nastaveni)
        Dim okno = Hlavni.Otevri(sql)
        Try
            Dim stranky = Tiskni(okno, TypAgendy.Obedy, New ObedFiltr With {.Mesic = #12/1/2025#}, "Faktury za stravné", "ENTITA_A_ID", "K" & k.Klient.ID)
            ' Single also checks that the one marked client gives exactly one page.
            Assert.Contains("Bezsymbolová Jan", stranky.Single())
        Finally
            ZavriTisky(okno)
            ' Puts "RAyyyy" back even when the print fails, so the other tests print with a
            ' template again.
            nastaveni.VsFaktury = "RAyyyy"
            modul.SaveDBConfig(db, nastaveni)
        End Try
    End Sub

    <Fact>
    Public Sub TheMealPriceChangesOnTheValidContractsAndInTheChosenMonthsCare()
        ' Care on 10 January and 10 February 2023. Only January falls in the range
        ' 2023-01-01..2023-01-31 entered below, so only that row should change.
        Dim k = KlientSObedy("Cenová", (#1/10/2023#, 1D), (#2/10/2023#, 1D))
        Dim zpravy As List(Of String) = Nothing
        ' HromadnaZmena does not return while its form is open. The form is therefore filled from
        ' timer ticks every 200 ms on the same thread.
        Using vyplnit As New Timer With {.Interval = 200}
            AddHandler vyplnit.Tick, Sub()
                                         ' An empty new price marks a form not yet filled, so
                                         ' ticks after the filling find nothing and exit.
                                         Dim f = Application.OpenForms.OfType(Of frmHZCeny).FirstOrDefault(Function(x) x.Visible AndAlso x.txtNovaCena.Text = "")
                                         If f Is Nothing Then Exit Sub
                                         ' SelectedIndex 1 is the choice whose effect the
                                         ' assertions check: CENAOBEDA changes, not CENA.
                                         f.cmbZmenaCeho.SelectedIndex = 1
                                         f.cmbUkon.SelectedItem = f.cmbUkon.Items.Cast(Of UKON).Single(Function(u) u.ID = k.Obed.UKON)
                                         f.txtPuvodniCena.Text = "90"
                                         f.txtNovaCena.Text = "100"
                                         f.chkDoRozhodnuti.Checked = True
                                         f.chkDoPece.Checked = True
                                         f.txtDatumOd.Text = "2023-01-01"
                                         f.txtDatumDo.Text = "2023-01-31"
                                         ' Dialogy.Zavirej clicks OK and collects the messages
                                         ' shown meanwhile; exactly one is expected.
                                         zpravy = Dialogy.Zavirej(Sub() f.cmdOk.PerformClick())
                                     End Sub
            vyplnit.Start()
            modul.HromadnaZmena("Ceny")
            vyplnit.Stop()
        End Using
        Assert.Single(zpravy)

        Dim db = mod9.GetAnotherContext()
        ' chkDoRozhodnuti changed the contract's meal price from 90 to 100.
        Assert.Equal(100D, db.UKONies.Single(Function(y) y.ID = k.Obed.ID).CENAOBEDA.Value)
        ' By date: the January row (in range, via chkDoPece) is 100, and the February row keeps
        ' 90.
        Assert.Equal({100D, 90D}, db.PECEs.Where(Function(p) p.UKONY = k.Obed.ID).OrderBy(Function(p) p.DATUM).Select(Function(p) p.CENAOBEDA.Value).ToArray())
    End Sub

    <Fact>
    Public Sub TheInvoiceOfTheCombinedPaymentsNamesTheClient()
        Dim k = KlientSObedy("Fakturovaná", (#12/3/2025#, 5D))
        Dim okno = Hlavni.Otevri(sql)
        Try
            ' This agenda marks rows by the client's bare numeric ID, not by "K" and the ID as the
            ' meals register does.
            Dim stranky = Tiskni(okno, TypAgendy.Platba_Spojeny, New PlatbaFiltr With {.Mesic = #12/1/2025#}, "Faktury", "ID", CStr(k.Klient.ID))
            Dim texty = stranky.Single()
            ' the customer's name box (OPRAJM) under his name (ONAZEV); the recipient's (PPRAJM) is empty
            Assert.Contains("Fakturovaná Jan", texty)
            ' Some text, once trimmed, is the surname alone.
            Assert.Contains(texty, Function(t) t.Trim() = "Fakturovaná")
            ' Neither field name appears as literal text on the page.
            Assert.DoesNotContain(texty, Function(t) t = "OPRAJM" OrElse t = "PPRAJM")
        Finally
            ' Runs even after a failed assertion, so the forms don't stay open for the next test.
            ZavriTisky(okno)
        End Try
    End Sub

End Class
