Imports System.Globalization
Imports System.Threading
Imports PELVALIX
Imports Xunit

''' <summary>
''' An ABO statement read under a culture with a period as the decimal separator, and the invoice of the
''' combined payments for a client without a personal number (OSCIS).
''' </summary>
Public Class FakturyPlatbyTests
    Implements IClassFixture(Of StandInServer)

    ''' <summary>
    ''' Only connects. No fixture field is kept, since no test here opens the main window.
    ''' </summary>
    Public Sub New(sql As StandInServer)
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub AboAmountIsReadInHundredthsUnderAnEnglishCulture()
        ' The thread's culture is kept so Finally can restore it for later tests on the same
        ' thread.
        Dim puvodni = Thread.CurrentThread.CurrentCulture
        ' en-US has a period as the decimal separator. The expected 123.45 shows the twelve-digit
        ' field is read as hundredths under it.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Dim parser As New clsABOParser(New PlatbaFiltr With {.Mesic = #12/1/2025#}, TypAgendy.Platba_Klasicky)
            ' record 075: the amount "000000012345" (offset 48) is 123.45; value date and due date 5 March 2025
            Dim radek = "075" & New String("0"c, 45) & "000000012345" & New String("0"c, 31) & "050325" & New String("0"c, 25) & "050325"
            ' The CRLF ends the record as a line of a statement file does.
            parser.Parse(radek & vbCrLf)
            Assert.Equal(123.45D, parser.Transakce.Single().Castka)
        Finally
            Thread.CurrentThread.CurrentCulture = puvodni
        End Try
    End Sub

    <Fact>
    Public Sub TheInvoiceOfTheCombinedPaymentsIsBuiltForAClientWithoutPersonalNumber()
        Dim db = mod9.GetAnotherContext()
        ' OSCIS is left unset, which is the case under test.
        Dim klient As New KLIENT With {.PRIJMENI = "Bezčíselná", .JMENO = "Jana", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        ' The procedure's result row is built by hand, so FakturaUhradaSpojeny runs without the
        ' agenda.
        Dim radek As New SpPS9BeginSpojenaPlatbaResult With {.ID = klient.ID, .PRIJMENI = "Bezčíselná", .JMENO = "Jana", .PRAJM = "Bezčíselná Jana", .BUDEPLATIT = 100}
        Dim faktura = New Faktury(db, modul.LoadDBConfig(db), clsKonfiguraceUser.GetSingleton).FakturaUhradaSpojeny(radek, #12/1/2025#, New KeyValuePair(Of Integer, String)(0, ""), False, #12/31/2025#)
        ' A client without OSCIS gives an empty string on the invoice, not a failure.
        Assert.Equal("", faktura.OSCIS)
        Assert.Equal("Bezčíselná Jana", faktura.ONAZEV)
    End Sub

    <Fact>
    Public Sub SeparateFacultativeItemsEndEachGroupWithItsSum()
        Dim polozky As New DataTable
        ' The columns carry the names and types the detail report binds to.
        For Each sloupec In {"POPIS", "JEDNOTKA", "FAKULTATIVNISLOVY"}
            polozky.Columns.Add(sloupec, GetType(String))
        Next
        For Each sloupec In {"POCET", "BEZDPH1", "SDPH"}
            polozky.Columns.Add(sloupec, GetType(Decimal))
        Next
        ' Two "Základní" rows (100 + 50 = 150 with VAT) and one "Fakultativní" row (30).
        polozky.Rows.Add("Úklid", "ks", "Základní", 1D, 100D, 100D)
        polozky.Rows.Add("Nákup", "ks", "Základní", 1D, 50D, 50D)
        polozky.Rows.Add("Dovoz", "ks", "Fakultativní", 1D, 30D, 30D)
        Dim detail As New rptFakturaDetail_Zvlast With {.DataSource = polozky}
        detail.Run()
        Dim texty = detail.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        ' each group's "Celkem" is followed by the sum of its amounts with VAT
        Dim celkem = Enumerable.Range(0, texty.Count).Where(Function(i) texty(i) = "Celkem").Select(Function(i) texty(i + 1))
        ' One sum per group, in the rows' order: 150, then 30.
        Assert.Equal({"150", "30"}, celkem)
    End Sub

End Class
