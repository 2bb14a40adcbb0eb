Imports PELVALIX
Imports Xunit

''' <summary>
''' Address parsing (AdresaParser), as the address validation uses it for a street found by spFindUlice.
''' </summary>
Public Class AdresyTests

    <Fact>
    Public Sub AFoundStreetWithTheNumberInItsTextKeepsItsPostcode()
        Dim nalezena As New FindUliceResult With {.ULICE = "Třešňová 622/10", .OBEC = "Praha", .PSC = 11000}
        Dim adresa = New AdresaParser().ZiskatAdresu(nalezena)
        Assert.Equal("Praha", adresa.mesto)
        Assert.Equal(11000, adresa.psc)
    End Sub

End Class
