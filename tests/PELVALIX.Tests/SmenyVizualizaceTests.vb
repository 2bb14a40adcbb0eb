Imports PELVALIX
Imports Xunit

''' <summary>
''' The shift visualisation (frmSmenyVizualizace): a shift deleted elsewhere leaves the view when it reloads the days.
''' </summary>
Public Class SmenyVizualizaceTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub AShiftDeletedElsewhereLeavesTheViewOnItsReload()
        Dim db = mod9.GetAnotherContext()
        Dim pracovnik As New PRACOVNIK With {.PRIJMENI = "Směnová", .JMENO = "Iva", .AKTUALNI = True, .EMAIL = ""}
        db.PRACOVNIKs.InsertOnSubmit(pracovnik)
        db.SubmitChanges()
        ' The shift falls on Tuesday 15 December 2026, inside the week that starts on Monday 14
        ' December, which is set below.
        Dim smena As New ODPRAC With {.PRACOVNIK = pracovnik.ID, .DATUMOD = New Date(2026, 12, 15, 7, 0, 0), .DATUMDO = New Date(2026, 12, 15, 15, 0, 0)}
        db.ODPRACs.InsertOnSubmit(smena)
        db.SubmitChanges()
        ' The settings singleton's filter is set before the window opens, so the window shows that
        ' worker's week from its first load.
        Dim filtr = clsKonfiguraceUser.GetSingleton.VizualizaceSmenyFiltr
        filtr.SchedulerViewType = DevExpress.XtraScheduler.SchedulerViewType.Week
        filtr.SchedulerStartDate = New Date(2026, 12, 14)
        filtr.Pracovnik = pracovnik.ID
        clsKonfiguraceUser.GetSingleton.VizualizaceCteckyWidth = 800
        clsKonfiguraceUser.GetSingleton.VizualizaceCteckyHeight = 600

        Dim start = Hlavni.Otevri(sql)
        Dim okno As New frmSmenyVizualizace
        Try
            okno.Show()
            ' The shift is deleted through this test's own context, so the open window learns of
            ' it only by reading the database again.
            Assert.Single(okno.SchedulerStorage1.Appointments.Items)
            db.ODPRACs.DeleteOnSubmit(smena)
            db.SubmitChanges()
            ' the user moves a week on and back
            filtr.SchedulerStartDate = New Date(2026, 12, 21)
            filtr.SchedulerStartDate = New Date(2026, 12, 14)
            Assert.Empty(okno.SchedulerStorage1.Appointments.Items)
        Finally
            ' This runs even when an assert fails, so the window that Otevri opened doesn't stay
            ' open for later tests.
            Hlavni.Zavri(start)
        End Try
    End Sub

End Class
