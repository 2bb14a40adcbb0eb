Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' The shifts register's Tisk (frmBeginKlient2.cmdTisk_Click) in the logged-in main window: the month's work per worker.
''' </summary>
Public Class SmenyTiskTests
    Implements IClassFixture(Of StandInServer), IDisposable

    Private ReadOnly sql As StandInServer
    ''' <summary>
    ''' The main window is shared by the constructor, the test and Dispose.
    ''' </summary>
    Private ReadOnly hlavni As frmStart
    ''' <summary>
    ''' The context is opened only after the login, so it uses the connection that the login
    ''' established.
    ''' </summary>
    Private ReadOnly db As DDataContext

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        ' frmStart's Load logs in through frmLogon; the message boxes of the runner's own version are closed.
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        ' Setting the default instance to Nothing makes the next read of My.Forms create a new
        ' main window, not one left by an earlier test.
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
        hlavni = PELVALIX.My.MyProject.Forms.frmStart
        ' The login stores the server it used, so the user's saved server is read here and written
        ' back after the login.
        Dim ulozenyServer As String = modStart.LoadFromRegistry("UsedServer", ".")
        ' A Windows Forms timer ticks on the UI thread, so it can act while hlavni.Show is still
        ' in frmStart's Load waiting for the login.
        Using prihlaseni As New Timer With {.Interval = 200}
            AddHandler prihlaseni.Tick, Sub()
                                            For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                                f.Close()
                                            Next
                                            ' Only a visible login with an empty password is
                                            ' filled in, so a form already filled and submitted is
                                            ' not filled again on a later tick.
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
        modStart.SaveToRegistry("UsedServer", ulozenyServer)
        db = mod9.GetAnotherContext()
    End Sub

    ''' <summary>
    ''' The other forms are closed before the main window, and the default instance is cleared so
    ''' that the next test starts fresh.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Zavirej(Sub()
                    For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x IsNot hlavni).ToList()
                        f.Close()
                    Next
                    hlavni.Close()
                End Sub)
        PELVALIX.My.MyProject.Forms.frmStart = Nothing
    End Sub

    <Fact>
    Public Sub TheMonthlyWorkPrintTotalsEachWorkersShifts()
        ' This gives the first day of the month: on the 17th, AddDays(1 - 17) moves back 16 days
        ' to the 1st.
        Dim mesic = Today.AddDays(1 - Today.Day)
        Dim pracovnik As New PRACOVNIK With {.JMENO = "Jana", .PRIJMENI = "Směnová", .AKTUALNI = True, .EMAIL = ""}
        db.PRACOVNIKs.InsertOnSubmit(pracovnik)
        db.SubmitChanges()
        ' The shifts run 7:00 to 15:00 (8 h) and, the next day, 7:00 to 10:30 (3.5 h), which is
        ' 11.5 h in all.
        db.ODPRACs.InsertAllOnSubmit({New ODPRAC With {.PRACOVNIK = pracovnik.ID, .DATUMOD = mesic.AddHours(7), .DATUMDO = mesic.AddHours(15)},
                                      New ODPRAC With {.PRACOVNIK = pracovnik.ID, .DATUMOD = mesic.AddDays(1).AddHours(7), .DATUMDO = mesic.AddDays(1).AddHours(10.5)}})
        db.SubmitChanges()
        ' Kartotéky › Směny, Tisk… › Výkaz práce za měsíc
        modul.NahrajAgendu(TypAgendy.Smeny, New OdpracFiltr With {.Mesic = mesic})
        Application.DoEvents()
        ' Other agendas may be open in the main window, so the shifts agenda is picked by its
        ' Agenda value.
        Dim agenda = hlavni.MdiChildren.OfType(Of frmBeginKlient2).Single(Function(f) f.Agenda = TypAgendy.Smeny)
        Dim tisk = Tiskni(agenda, "Výkaz práce za měsíc")
        Dim texty = tisk.viewer.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        Assert.Contains(texty, Function(t) t.Contains("Směnová Jana"))
        ' Either decimal separator is accepted, because the number's format follows the current
        ' culture.
        Assert.Contains(texty, Function(t) t.Contains("11,5") OrElse t.Contains("11.5"))
        tisk.Close()
        agenda.Close()
    End Sub
End Class
