Imports PELVALIX
Imports Xunit

''' <summary>A task (UKON) saved without a group is put into the first group by its validation; the frequency
''' text of a client's task (UKONY) follows the chosen days.</summary>
Public Class UkonTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub ATaskTakenOutOfItsGroupIsSavedInTheFirstGroup()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim db = mod9.GetAnotherContext()
        Dim ukon = db.UKONs.First
        ' the task taken out of its group: the reference holds Nothing, the key becomes 0
        ukon.SKUPINAUKONUSkupinaukonu = Nothing

        Assert.True(mod9.SaveToDB(db, True, False))

        Dim prvni = mod9.GetAnotherContext().Skupinaukonus.Min(Function(s) s.ID)
        Assert.Equal(prvni, mod9.GetAnotherContext().UKONs.Single(Function(u) u.ID = ukon.ID).SKUPINAUKONU)
    End Sub

    <Fact>
    Public Sub WeekdaysWithAnUnsetDayFlagAndNoTickGiveTheWeeklyText()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        ' a row whose day columns are NULL
        Dim ukony As New UKONY With {._1 = Nothing}

        ukony.ZAKOLIK = -1

        Assert.Equal("týdně", ukony.CETNOSTSLOVY)
    End Sub

    <Fact>
    Public Sub SwitchingFromMonthlyToChosenDaysCountsTheTickedDays()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim ukony As New UKONY With {.ZAKOLIK = 28, .KOLIKRAT = 4}
        ukony._1 = True
        ukony._3 = True

        ukony.ZAKOLIK = -1

        Assert.Equal("2 x týdně (PO,ST)", ukony.CETNOSTSLOVY)
    End Sub

End Class
