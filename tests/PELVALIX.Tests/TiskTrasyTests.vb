Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The agenda window's Tisk button for the routes register (frmBeginKlient2.cmdTisk_Click, TypAgendy.Trasy): the route's
''' bar-code labels name its clients and only the meal tasks of their valid contracts.
''' </summary>
Public Class TiskTrasyTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' Fixture shared by this class's tests; its address and login serve both the connection and
    ''' the logon form.
    ''' </summary>
    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub TheRouteLabelsShowTheMealTasksOfItsClients()
        ' A fresh main window logged in through frmLogon, as PrintTests does it.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        ' A fresh default instance, so nothing is left over from a main window an earlier test
        ' closed.
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        Dim hlavni = PELVALIX.My.MyProject.Forms.frmStart
        ' Kept so the Finally block can restore the registry's server after this test's logon.
        Dim ulozenyServer As String = modStart.LoadFromRegistry("UsedServer", ".")
        Try
            ' Fills and submits frmLogon on a 200 ms tick while Show waits in a dialog's message
            ' loop, closing any message box first.
            Using prihlaseni As New Timer With {.Interval = 200}
                AddHandler prihlaseni.Tick, Sub()
                                                For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                    f.Close()
                                                Next
                                                ' Skipping a logon whose password is already filled
                                                ' stops one logon from being submitted twice.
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
            ' A client on the route with a valid contract of a meal task (UKON 2) and a shopping task (UKON 3).
            Dim db = mod9.GetAnotherContext()
            Dim trasa As New TRASY With {.NAZEV = "Trasa Jih", .SKUPINA = ""}
            ' Because the new route hangs on the client's TRASAVSTRASY reference, LINQ to SQL
            ' inserts it together with the client, and both get their IDs on the submit.
            Dim klient As New KLIENT With {.JMENO = "Eva", .PRIJMENI = "Rozvozová", .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = db.RSABLONAs.First.ID, .TRASAVSTRASY = trasa}
            db.KLIENTs.InsertOnSubmit(klient)
            db.SubmitChanges()
            Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
            ' A start yesterday makes the contract valid today, so its tasks count as those of a
            ' valid contract.
            smlouva.DZAHAJENI = Today.AddDays(-1)
            smlouva.TYP = 0
            ' Task 2 is the meal task and task 3 the shopping task; only the first may reach the
            ' labels.
            For Each ukon In {2, 3}
                smlouva.UKONies.Add(New UKONY With {.UKON = ukon, .CENA = 35, .ZAKOLIK = 1, .KOLIKRAT = 1, .VYCHOZIPOCET = 1, .CETNOSTSLOVY = "denně"})
            Next
            db.SubmitChanges()

            modul.NahrajAgendu(TypAgendy.Trasy)
            Application.DoEvents()
            ' No agenda type is checked here, so this window must be the only agenda window open.
            Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single()
            Dim view = agenda.grdTabulkaView
            view.ClearSelection()
            ' Marks only the new route's row; if it is missing, nothing is marked and the text
            ' assertions below fail.
            For i = 0 To view.DataRowCount - 1
                If CInt(view.GetRowCellValue(i, "ID")) = trasa.ID Then view.SelectRow(i)
            Next

            Dim texty = Tiskni(agenda, "Čárové kódy trasy").viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
            Assert.Contains(texty, Function(t) t.Contains("Trasa Jih"))
            Assert.Contains(texty, Function(t) t.Contains("Rozvozová Eva"))
            Assert.Contains(texty, Function(t) t.Contains("Dovoz nebo donáška jídla"))
            ' The shopping task of the same contract must stay off the labels, since only meal
            ' tasks are printed.
            Assert.DoesNotContain(texty, Function(t) t.Contains("Nákup a pochůzky"))
        Finally
            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) TypeOf x Is frmTisk OrElse TypeOf x Is frmBeginKlient2).ToList()
                f.Close()
            Next
            hlavni.Close()
            modStart.SaveToRegistry("UsedServer", ulozenyServer)
        End Try
    End Sub

End Class
