Imports PELVALIX
Imports Xunit

''' <summary>
''' The main registers of frmBeginKlient2 over their procedures' bodies in 001's Database folder: a worker stored through the
''' program's data layer is listed by the workers register (spPS9SeznamPracovniku) with the register's default filter and
''' with "current workers", and not with "former workers".
''' </summary>
Public Class RegistryTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub AStoredWorkerIsListedByTheWorkersRegister()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim db = mod9.GetAnotherContext()
        Dim novy As New PRACOVNIK With {.PRIJMENI = "Horáková", .JMENO = "Eva", .OSCIS = 7, .EMAIL = "", .SKUPINA1 = "Sever",
                                        .NAROZENDNE = New Date(1970, 3, 2)}
        db.PRACOVNIKs.InsertOnSubmit(novy)
        db.SubmitChanges()

        Dim filtr As New PracovnikFiltr
        Dim register = mod9.GetAnotherContext().SpPS9SeznamPracovniku(filtr.Status, filtr.Skupina1, filtr.Skupina2).ToList()
        Dim radek = Assert.Single(register, Function(r) r.ID.GetValueOrDefault() = novy.ID)
        Assert.Equal("Horáková Eva", radek.PříJmeníAJméNo)
        Assert.Equal(7, radek.OsobníčíSlo.Value)
        Assert.Equal(New Date(1970, 3, 2), radek.DatumNarození.Value)
        Assert.True(radek.VYKAZ_MPSV.Value)

        Assert.Contains(mod9.GetAnotherContext().SpPS9SeznamPracovniku(0, "Sever", Nothing), Function(r) r.ID.GetValueOrDefault() = novy.ID)
        Assert.DoesNotContain(mod9.GetAnotherContext().SpPS9SeznamPracovniku(1, Nothing, Nothing), Function(r) r.ID.GetValueOrDefault() = novy.ID)
        Assert.DoesNotContain(mod9.GetAnotherContext().SpPS9SeznamPracovniku(2, "Jih", Nothing), Function(r) r.ID.GetValueOrDefault() = novy.ID)
    End Sub

End Class
