Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports PELVALIX
Imports Xunit

''' <summary>
''' Forms of the started program on Mono (frmStart logged in through frmLogon), each
''' opened from the menu or register that opens it: an IADL test shows its activities, the contract templates store no
''' empty row of the grid, the meal sheet by meal type lists its clients on opening, a worker who gets meals shows
''' where he gets them, and a saved IADL test is listed in its register at once.
''' </summary>
Public Class FormyMonoTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer
    ''' <summary>
    ''' One context per test: xUnit builds a new instance of the class for each test, so the
    ''' constructor runs again.
    ''' </summary>
    Private ReadOnly db As DDataContext

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        db = mod9.GetAnotherContext()
    End Sub

    <Fact>
    Public Sub AnIadlTestShowsItsActivitiesAndIsSavedWithItsPoints()
        Dim klient As New KLIENT With {.PRIJMENI = "Soběstačná", .JMENO = "Eva", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        ' The checks run in the lambda that VHlavnimOkne gets, with the logged-in main window as
        ' hlavni.
        VHlavnimOkne(sql, Sub(hlavni)
                         modul.NahrajAgendu(TypAgendy.TestySobestacnosti)
                         ' The agenda's IADL item opens the test form as an MDI child of the main
                         ' window.
                         hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single().IADLToolStripMenuItem.PerformClick()
                         Dim test = hlavni.MdiChildren.OfType(Of frmTestSobestacnost).Single()
                         Assert.True(test.tabIADL.Visible)
                         Dim hodnoceni = test.XtraScrollableControlIADL.Controls.OfType(Of ComboBoxEdit).ToList()
                         ' One rating box per IADL activity, eight in all.
                         Assert.Equal(8, hodnoceni.Count)
                         hodnoceni.ForEach(Sub(c) c.SelectedIndex = 1)       ' the best of each activity
                         test.cmbKlient2.EditValue = klient.ID
                         ' OK saves and closes the form; IsDisposed shows it closed without an
                         ' error keeping it open.
                         test.panCudliky.cmdOK.PerformClick()
                         Assert.True(test.IsDisposed)
                     End Sub)
        ' The highest possible score is the top BODY of each activity (PORADI), summed. Two
        ' activities whose best options give 4 and 3 would make 7.
        Dim nejvic = db.TEST_CINNOSTs.Where(Function(c) c.TYP = "IADL").GroupBy(Function(c) c.PORADI).Sum(Function(g) g.Max(Function(c) c.BODY))
        ' The saved test is read back through the register's procedure for yesterday to today and
        ' found by the client's name.
        Dim ulozeny = db.SpSeznamTestySobestacnosti(Today.AddDays(-1), Today, True, 0).Single(Function(t) t.Klient = "Soběstačná Eva")
        Assert.Equal(nejvic, ulozeny.PočetBodů.Value)
    End Sub

    <Fact>
    Public Sub ASavedIadlTestIsListedInItsRegisterAtOnce()
        Dim klient As New KLIENT With {.PRIJMENI = "Hodnocená", .JMENO = "Jana", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        VHlavnimOkne(sql, Sub(hlavni)
                         modul.NahrajAgendu(TypAgendy.TestySobestacnosti)
                         Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
                         ' The count is taken before saving, so predtim + 1 afterwards shows the
                         ' register refreshed itself without being reopened.
                         Dim predtim = agenda.grdTabulkaView.DataRowCount
                         agenda.cmdNovy.PerformClick()                       ' Nový… › IADL
                         agenda.IADLToolStripMenuItem.PerformClick()
                         Dim test = hlavni.MdiChildren.OfType(Of frmTestSobestacnost).Single()
                         test.XtraScrollableControlIADL.Controls.OfType(Of ComboBoxEdit).ToList().ForEach(Sub(c) c.SelectedIndex = 1)
                         test.cmbKlient2.EditValue = klient.ID
                         test.panCudliky.cmdOK.PerformClick()
                         Assert.Equal(predtim + 1, agenda.grdTabulkaView.DataRowCount)
                     End Sub)
    End Sub

    <Fact>
    Public Sub TheContractTemplatesStoreNoEmptyRowOfTheirGrid()
        ' Template count before the form is used; it must be unchanged afterwards.
        Dim predtim = db.RSABLONAs.Count()
        VHlavnimOkne(sql, Sub(hlavni)
                         hlavni.MožnostiToolStripMenuItem.PerformClick()
                         Dim moznosti = Application.OpenForms.OfType(Of frmMoznosti).Single()
                         moznosti.tabMoznosti.SelectedTab = moznosti.tabSetreniASmlouvy
                         ' On the surveys-and-contracts tab, cmdMore opens the contract templates
                         ' form.
                         moznosti.cmdMore.PerformClick()
                         Dim sablony = Application.OpenForms.OfType(Of frmNastaveniRozhodnuti).Single()
                         ' Enter in the grid: the cursor moves on to its new row
                         sablony.dbgData.CurrentCell = sablony.dbgData.Rows(sablony.dbgData.Rows.Count - 1).Cells(0)
                         ' OK with the cursor on the new empty row must not store that row.
                         sablony.cmdOk.PerformClick()
                         moznosti.Close()
                     End Sub)
        ' A separate context reads what the database holds, not what db still tracks.
        Assert.Equal(predtim, mod9.GetAnotherContext().RSABLONAs.Count())
    End Sub

    <Fact>
    Public Sub TheMealSheetByMealTypeListsItsClientsOnOpening()
        ' The first day of the current month, so the contract starts in the month the sheet opens
        ' on.
        Dim mesic = New Date(Today.Year, Today.Month, 1)
        ' The client eats the first meal type, which the sheet must pick itself.
        Dim klient As New KLIENT With {.PRIJMENI = "Stravovaný", .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = mesic, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        db.UKONies.InsertOnSubmit(New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = db.UKONs.First(Function(u) u.OBEDOVY).ID, .CENA = 35, ._1 = True, .CETNOSTSLOVY = ""})
        db.SubmitChanges()
        ' a new user: no meal type saved yet
        clsKonfiguraceUser.GetSingleton.PlachtaTypobeda = 0
        clsKonfiguraceUser.GetSingleton.PlachtaMesic = mesic
        VHlavnimOkne(sql, Sub(hlavni)
                         hlavni.PlachtaKlientůPodleTypuObědaToolStripMenuItem.PerformClick()
                         Dim plachta = Application.OpenForms.OfType(Of frmPlachta).Single()
                         ' With PlachtaTypobeda 0, the sheet falls back to the first meal type and
                         ' shows its name.
                         Assert.Equal(db.CISOBEDAs.First.NAZEV, plachta.cmbTrasa.Text)
                         ' The client's row is there on opening, before any change of month or
                         ' type.
                         Assert.Contains(plachta.dbgObedy.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("stravnik").Value) = klient.PRAJM)
                         plachta.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AWorkerWhoGetsMealsShowsWhereHeGetsThemOnOpening()
        ' MAOBEDY marks a worker who gets meals, with his own meal price 80.
        Dim pracovnik As New PRACOVNIK With {.JMENO = "Eva", .PRIJMENI = "Obědová", .MAOBEDY = True, .CENAOBEDAVS = 80, .EMAIL = ""}
        db.PRACOVNIKs.InsertOnSubmit(pracovnik)
        db.SubmitChanges()
        VHlavnimOkne(sql, Sub(hlavni)
                         ' Pracovníci › Otevřít…
                         Dim karta As New frmPracovnik With {.ID = pracovnik.ID}
                         karta.Show()
                         ' The meals tab is chosen first, since its frames are checked for
                         ' visibility.
                         karta.SSTab1.SelectedTabPage = karta.tabObedy
                         Assert.True(karta.fraCeny.Visible)
                         Assert.True(karta.fraUpresnit.Visible)
                         karta.Close()
                     End Sub)
    End Sub
End Class
