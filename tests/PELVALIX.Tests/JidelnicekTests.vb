Imports PELVALIX
Imports Xunit

''' <summary>
''' The menu (frmJidelnicek): meal numbers chosen for days of a week with no care yet are saved as care records (LINQ's
''' insert of a PECE, spPrihlasPeciUkonu9) with the contract's count and price and the meal type's price, and the week reads them back.
''' </summary>
Public Class JidelnicekTests
    Implements IClassFixture(Of StandInServer)

    Public Sub New(sql As StandInServer)
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
        mod9.NatahniCiselniky(mod9.GetContext()) ' as the login does
    End Sub

    <Fact>
    Public Sub TheMenuSavesTheChosenMealsAsCareOfTheDays()
        Dim db = mod9.GetAnotherContext()
        Dim dieta As New CISOBEDA With {.ZKRATKA = "DI", .NAZEV = "Dieta", .CENAOBEDA = 95}
        db.CISOBEDAs.InsertOnSubmit(dieta)
        Dim klient As New KLIENT With {.PRIJMENI = "Jídelníčková", .JMENO = "Jana", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = New Date(2026, 11, 1), .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        Dim obed As New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = db.UKONs.First(Function(u) u.OBEDOVY).ID, .CENA = 35, .CETNOSTSLOVY = ""}
        db.UKONies.InsertOnSubmit(obed)
        db.SubmitChanges()

        ' the week of Monday 7 December 2026: a diet on Monday and Tuesday, the usual meal on Wednesday
        Dim tyden As New frmJidelnicek.Jidelnicek With {.UkonyID = obed.ID, .TydenOd = New Date(2026, 12, 7)}
        Assert.True(tyden.Load())
        tyden.Pondeli = dieta.ID : tyden.Utery = dieta.ID : tyden.Streda = klient.cisobeda
        tyden.Save()

        Dim znovu As New frmJidelnicek.Jidelnicek With {.UkonyID = obed.ID, .TydenOd = tyden.TydenOd}
        znovu.Load()
        Assert.Equal(New Byte?() {dieta.ID, dieta.ID, klient.cisobeda, 0}, New Byte?() {znovu.Pondeli, znovu.Utery, znovu.Streda, znovu.Ctvrtek})
        ' the contract's count and price, the meal type's price (the diet's 95, the usual meal's 90)
        Dim pece = mod9.GetAnotherContext().PECEs.Where(Function(p) p.UKONY = obed.ID).OrderBy(Function(p) p.DATUM).ToList()
        Assert.Equal({"1 35 95", "1 35 95", "1 35 90"}, pece.Select(Function(p) $"{p.POCET:0} {p.CENAUKONU:0} {p.CENAOBEDA:0}"))
    End Sub

End Class
