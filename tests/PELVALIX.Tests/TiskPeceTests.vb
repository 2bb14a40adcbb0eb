Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The care agenda's Tisk button (frmBeginKlient2.cmdTisk_Click, TypAgendy.Pece2023): the list of the care of the marked
''' rows for the filter's month, shown in frmTisk.
''' </summary>
Public Class TiskPeceTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' Fixture shared by this class's tests; its address and login are used for the connection and
    ''' for the logon form below.
    ''' </summary>
    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub TiskInTheCareAgendaListsTheCareOfTheMarkedRows()
        ' The connection has to succeed before the main window is built; if it fails, the
        ' assertion stops the test here.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        ' Setting the My.Forms default instance to Nothing makes the next read create a new
        ' frmStart, so a window closed by an earlier test is not reused.
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        Dim hlavni = PELVALIX.My.MyProject.Forms.frmStart
        ' Remembers the registry's server ("." when none) so the Finally block can put it back,
        ' whatever the logon leaves there.
        Dim ulozenyServer As String = modStart.LoadFromRegistry("UsedServer", ".")
        Try
            ' A Windows Forms timer ticks only while a message loop runs, such as that of a dialog
            ' opened during Show, and then fills and submits the logon for the test.
            Using prihlaseni As New Timer With {.Interval = 200}
                AddHandler prihlaseni.Tick, Sub()
                                                For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                    f.Close()
                                                Next
                                                ' Only a visible logon with an empty password is
                                                ' filled, so one already filled and submitted is not
                                                ' filled again on a later tick.
                                                Dim logon = Application.OpenForms.OfType(Of frmLogon).FirstOrDefault(Function(f) f.Visible AndAlso f.txtPassword.Text = "")
                                                If logon Is Nothing Then Exit Sub
                                                logon.cmbServer.Text = sql.Address
                                                logon.txtName.Text = StandInServer.User
                                                logon.txtPassword.Text = StandInServer.Password
                                                logon.cmdOk.PerformClick()
                                            End Sub
                ' Started before Show and stopped right after it, so no tick runs once the main
                ' window is up.
                prihlaseni.Start()
                hlavni.Show()
                prihlaseni.Stop()
            End Using
            ' two clients with a daily service from the 1st of last month, its care booked through the program
            Dim db = mod9.GetAnotherContext()
            ' First day of last month: for a run on 15 March 2025, DateSerial gives 1 March and
            ' AddMonths(-1) gives 1 February, a whole month already past.
            Dim mesic = DateSerial(Today.Year, Today.Month, 1).AddMonths(-1)
            Dim ukony As New List(Of UKONY)
            ' Both clients get care, but only the first one's row is marked, so the second surname
            ' must be missing from the print.
            For Each prijmeni In {"Tiskový", "Vynechaný"}
                Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = prijmeni, .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = db.RSABLONAs.First.ID}
                db.KLIENTs.InsertOnSubmit(klient)
                ' Submitting here assigns klient.ID before the contract is made for it.
                db.SubmitChanges()
                Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
                smlouva.DZAHAJENI = mesic
                smlouva.TYP = 0
                Dim ukon As New UKONY With {.UKON = 1, .CENA = 135, ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, ._6 = True, ._7 = True,
                                            .ZAKOLIK = 1, .KOLIKRAT = 1, .JENSOUCTYZAMESIC = False, .VYCHOZIPOCET = 1, .CETNOSTSLOVY = "denně"}
                smlouva.UKONies.Add(ukon)
                ' The task has to be stored before care is booked, because the booking uses a new
                ' context that reads only what is in the database.
                db.SubmitChanges()
                modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(mesic.Month), CShort(mesic.Year), klient.ID, clsKonfiguraceUser.GetSingleton)
                ' The task's ID is only set by the submit and is used to find the grid row to
                ' mark.
                ukony.Add(ukon)
            Next

            modul.NahrajAgendu(TypAgendy.Pece2023, New PeceFiltr With {.Mesic = mesic})
            Application.DoEvents()
            ' Exactly one care agenda window is expected among the main window's children; Single
            ' throws otherwise.
            Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Pece2023)
            Dim view = agenda.grdTabulkaView
            view.ClearSelection()
            ' First throws if the task's row is not listed, which makes the test fail before
            ' anything is printed.
            view.SelectRow(Enumerable.Range(0, view.DataRowCount).First(Function(i) CInt(view.GetRowCellValue(i, "UKONYID")) = ukony(0).ID))

            Dim tisk = Tiskni(agenda, "Seznam péče")
            Dim texty = tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
            Assert.Contains(texty, Function(t) t.Contains("Tiskový Jan"))
            Assert.DoesNotContain(texty, Function(t) t.Contains("Vynechaný"))
            ' Daily care over a whole month gives as many days as the month has: for February 2025
            ' the print must show "28".
            Assert.Contains(texty, Function(t) t.Contains(Date.DaysInMonth(mesic.Year, mesic.Month).ToString()))
        Finally
            ' ToList copies the list first because closing a form changes Application.OpenForms;
            ' the child windows are closed before the main window.
            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) TypeOf x Is frmTisk OrElse TypeOf x Is frmBeginKlient2).ToList()
                f.Close()
            Next
            hlavni.Close()
            modStart.SaveToRegistry("UsedServer", ulozenyServer)
        End Try
    End Sub

End Class
