Imports PELVALIX
Imports Xunit

''' <summary>A new contract (Smlouvy › Nový) starts as the program's empty decision of the client (PrazdneRozhodnuti).</summary>
Public Class SmlouvyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
    End Sub

    <Fact>
    Public Sub ANewContractIsAnEmptyDecisionOfTheClient()
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        Dim db = mod9.GetAnotherContext()
        ' The client takes the ID of the first stored district, so that it refers to an existing
        ' row.
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Novák", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()

        Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)

        Assert.Equal(klient.ID, smlouva.KLIENT)
        ' The contract must already appear in the client's ROZHODNUTIs collection, with no
        ' SubmitChanges in between, so it is linked to the same client object.
        Assert.Contains(smlouva, klient.ROZHODNUTIs)
    End Sub

End Class
