Imports PELVALIX
Imports Xunit

''' <summary>A check (KONTROLA) copied by Kopie keeps its client and texts.</summary>
Public Class KontrolaTests

    <Fact>
    Public Sub ACopiedCheckKeepsItsClientAndTexts()
        ' Every field set here is compared on the copy that Kopie returns.
        Dim kontrola As New KONTROLA With {.KLIENT = 7, .PROVEDL = "Nováková", .VEC = "Úklid", .TEXT = "Byt uklizen.", .MISTO = "Byt", .DULEZITOST = 3}

        Dim kopie = kontrola.Kopie()

        Assert.Equal(7, kopie.KLIENT)
        Assert.Equal("Nováková", kopie.PROVEDL)
        Assert.Equal("Úklid", kopie.VEC)
        Assert.Equal("Byt uklizen.", kopie.TEXT)
        Assert.Equal("Byt", kopie.MISTO)
        Assert.Equal(3, kopie.DULEZITOST)
    End Sub

    <Fact>
    Public Sub ATimeTypedWithFewMinutesKeepsTwoMinuteDigits()
        ' A time with a zero minute digit passes NaCas and keeps "05", not "5".
        Using box As New TimeTextBox With {.Text = "7:05"}
            Assert.True(modul.NaCas(box))
            Assert.Equal("7:05", box.Text)
        End Using
    End Sub

End Class
