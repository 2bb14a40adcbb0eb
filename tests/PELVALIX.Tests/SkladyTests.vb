Imports PELVALIX
Imports Xunit

''' <summary>
''' Stores: a receipt and an issue entered in their form (frmPrijemka, typ 1 and -1, as the registers open it for
''' Nový), numbered and saved by its OK, then the item's stock, average price and value as the item register, the stores
''' register and the stock-taking print read them.
''' </summary>
Public Class SkladyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    ''' <summary>The document as the user fills it in (the date is today's, the store the one offered first): the partner, one line; then OK.</summary>
    Private Shared Sub Doklad(typ As Short, partner As String, zbozi As ZBOZI, pocet As Decimal, cena As Decimal?)
        Dim frm As New frmPrijemka With {.typ = typ}
        frm.Show()
        frm.txtDodavatel.Text = partner
        frm.ValidateChildren()
        ' the line begun in the grid's new row, as a click into it begins it
        frm.dbgData2.CurrentCell = frm.dbgData2.Rows(frm.dbgData2.NewRowIndex).Cells(1)
        Dim radek = CType(frm.bsData.Current, POHYB_)
        radek.ZBOZI = zbozi.ID
        radek.POCET = pocet
        radek.CENA = cena
        frm._cmdX_0.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub AReceiptAndAnIssueEnteredInTheirFormMoveTheItemsStockAndValue()
        Dim db = mod9.GetAnotherContext()
        Dim berle As New ZBOZI With {.NAZEV = "Berle", .KOD = "BB01", .JEDNOTKA = "ks", .CENA = 800, .PUJCOVNE = 30}
        db.ZBOZIs.InsertOnSubmit(berle)
        db.SKLADies.InsertOnSubmit(New SKLADY With {.NAZEV = "Hlavní sklad"})
        db.SubmitChanges()

        Dim start = Hlavni.Otevri(sql)
        Try
            Doklad(1, "Medicco", berle, 3, 800)
            Doklad(-1, "Novák Jan", berle, 1, Nothing)
        Finally
            Hlavni.Zavri(start)
        End Try

        Dim db2 = mod9.GetAnotherContext()
        Dim rok = Today.Year
        Assert.Equal({"P1/" & rok, "V1/" & rok}, db2.POHYBs.Where(Function(p) p.ZBOZI = berle.ID).OrderBy(Function(p) p.DOKLAD).Select(Function(p) p.DOKLAD).ToArray())
        Dim polozka = db2.SpPS9SklPolozky().Single(Function(p) p.ID = berle.ID)
        Assert.Equal({2D, 800D, 1600D}, {polozka.PočEt.Value, polozka.PrůMěRnáCena.Value, polozka.Hodnota.Value})
        Assert.Equal({1, 1}, {polozka.PříJemky.Value, polozka.VýDejky.Value})
        Assert.Equal(1600D, db2.SpPS9Sklady().Single().HodnotaKč.Value)
        Dim inventura = db2.SpInventura(Today, db2.SKLADies.Single().ID).Single(Function(r) r.KOD = "BB01")
        Assert.Equal({2D, 1600D}, {inventura.MNOZSTVI.Value, inventura.CELKCENA.Value})
    End Sub

End Class
