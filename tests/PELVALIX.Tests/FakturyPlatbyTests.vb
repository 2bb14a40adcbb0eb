Imports System.Globalization
Imports System.Threading
Imports PELVALIX
Imports Xunit

''' <summary>
''' Issue 34: an ABO statement read under a culture with a period as the decimal separator, and the invoice of the
''' combined payments for a client without a personal number (OSCIS).
''' </summary>
Public Class FakturyPlatbyTests
    Implements IClassFixture(Of StandInServer)

    Public Sub New(sql As StandInServer)
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub AboAmountIsReadInHundredthsUnderAnEnglishCulture()
        Dim puvodni = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Dim parser As New clsABOParser(New PlatbaFiltr With {.Mesic = #12/1/2025#}, TypAgendy.Platba_Klasicky)
            ' record 075: the amount "000000012345" (offset 48) is 123.45; value date and due date 5 March 2025
            Dim radek = "075" & New String("0"c, 45) & "000000012345" & New String("0"c, 31) & "050325" & New String("0"c, 25) & "050325"
            parser.Parse(radek & vbCrLf)
            Assert.Equal(123.45D, parser.Transakce.Single().Castka)
        Finally
            Thread.CurrentThread.CurrentCulture = puvodni
        End Try
    End Sub

    <Fact>
    Public Sub TheInvoiceOfTheCombinedPaymentsIsBuiltForAClientWithoutPersonalNumber()
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.PRIJMENI = "Bezčíselná", .JMENO = "Jana", .OKRSEK = db.OKRSEKs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim radek As New SpPS9BeginSpojenaPlatbaResult With {.ID = klient.ID, .PRIJMENI = "Bezčíselná", .JMENO = "Jana", .PRAJM = "Bezčíselná Jana", .BUDEPLATIT = 100}
        Dim faktura = New Faktury(db, modul.LoadDBConfig(db), clsKonfiguraceUser.GetSingleton).FakturaUhradaSpojeny(radek, #12/1/2025#, New KeyValuePair(Of Integer, String)(0, ""), False, #12/31/2025#)
        Assert.Equal("", faktura.OSCIS)
        Assert.Equal("Bezčíselná Jana", faktura.ONAZEV)
    End Sub

End Class
