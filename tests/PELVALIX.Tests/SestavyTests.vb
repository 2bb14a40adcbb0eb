Imports Xunit

''' <summary>
''' 001's own section reports run over data the test hands them, as the program hands
''' them a procedure's result; the values reach the pages.
''' </summary>
Public Class SestavyTests

    <Fact>
    Public Sub PeceKlientaVMegaSestaveVypiseUkonyASoucet()
        ' The totals are 2 × 50 = 100 and 1 × 250 = 250, so the sum line should read 100 + 250 =
        ' 350.
        Dim pece As New List(Of PELVALIX.SpPrintMegaSestavaKlientPeceResult) From {
            New PELVALIX.SpPrintMegaSestavaKlientPeceResult With {.UKON = "Nákup", .POCET = 2D, .CENAUKONU = 50D, .CELKEM = 100D},
            New PELVALIX.SpPrintMegaSestavaKlientPeceResult With {.UKON = "Úklid", .POCET = 1D, .CENAUKONU = 250D, .CELKEM = 250D}}
        Dim rpt As New PELVALIX.rptMegaPeceSub With {.DataSource = pece}
        rpt.Run()
        Dim texty = rpt.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        ' The first twelve texts are the four headers, then each line's four values, printed
        ' without decimal places.
        Assert.Equal({"Úkon", "Počet", "Cena", "Celkem", "Nákup", "2", "50", "100", "Úklid", "1", "250", "250"}, texty.Take(12))
        ' Searching from index 4 skips the header "Celkem" at index 3 and finds the sum line's
        ' label, whose next text is the total.
        Assert.Equal("350", texty(texty.IndexOf("Celkem", 4) + 1))
    End Sub

    <Fact>
    Public Sub ZaznamZeVcerejsihoVeceraJeStaryJedenDen()
        Dim kontrola As New List(Of PELVALIX.SpPrintMegaSestavaKlientKontrolaResult) From {
            New PELVALIX.SpPrintMegaSestavaKlientKontrolaResult With {.POCET = 3, .DATUM = Today.AddDays(-1).AddHours(20), .TEXT = "Návštěva"}}
        Dim rpt As New PELVALIX.rptMegaZaznamySub With {.DataSource = kontrola}
        rpt.Run()
        Assert.Contains("1", rpt.Document.Pages.SelectMany(Function(p) p.Texts))
    End Sub

    <Fact>
    Public Sub ZapojeniDoZpravySeskupujePodleEntity()
        Dim data As New DataTable
        data.Columns.Add("ENTITA", GetType(String))
        data.Columns.Add("PRAJM", GetType(String))
        data.Rows.Add("Klient", "Novák Jan")
        data.Rows.Add("Klient", "Dvořák Petr")
        data.Rows.Add("Pracovník", "Malá Eva")
        Dim rpt As New PELVALIX.rptMsgInvolve With {.DataSource = data}
        rpt.Run()
        ' "Klient" appears once for its two rows, so ENTITA is printed as a group header above its
        ' names.
        Assert.Equal({"Klient", "Novák Jan", "Dvořák Petr", "Pracovník", "Malá Eva"}, rpt.Document.Pages.SelectMany(Function(p) p.Texts))
    End Sub

End Class
