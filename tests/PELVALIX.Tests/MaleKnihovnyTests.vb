Imports System.IO
Imports System.Windows.Forms
Imports ClosedXML.Excel
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Xunit

''' <summary>
''' The small outside libraries as 001's own code uses them (QR payment code with its
''' IBAN, the barcode reader, the month extensions of Date, the Excel pivot export).
''' </summary>
Public Class MaleKnihovnyTests

    <Fact>
    Public Sub QrPlatbaNeseIbanUctuAChybnyKodBankyQrKodVynecha()
        Dim detail As New Detail, bar As New Barcode
        ' Bank code 0800, prefix 19 padded to six digits and the number to ten give the IBAN; the
        ' amount is written with two decimals, the date as yyyyMMdd and the message in capitals
        ' without diacritics.
        PELVALIX.QRKodPlatba.SetPlatbaBarCode(detail, bar, "19-2000145399/0800", 1234.5D, #3/5/2024#, "Úhrada péče", "123", "", "")
        Assert.Equal("SPD*1.0*ACC:CZ6508000000192000145399*AM:1234.50*CC:CZK*DT:20240305*MSG:UHRADA PECE*X-VS:123", bar.Text)

        ' The frame is found by this Tag, so the failing call below has something to hide.
        Dim ramecek As New Line With {.Tag = "QR platba"}
        detail.Controls.Add(ramecek)
        ' The bank code "08A0" has a letter in it, so no payment string comes out.
        Zavirej(Sub() PELVALIX.QRKodPlatba.SetPlatbaBarCode(detail, bar, "19-2000145399/08A0", 10D, #3/5/2024#, "", "", "", ""))
        Assert.Equal("", bar.Text)
        Assert.False(ramecek.Visible)
    End Sub

    <Fact>
    Public Sub CteckaBezZarizeniNeniPripojenaANicNecte()
        BezServeru(Sub()
                       Dim ctecka As New PELVALIX.clsCtecka
                       Assert.False(ctecka.JePripojena)
                       Assert.Equal(0, ctecka.DeviceID)
                       Dim data As List(Of PELVALIX.CTECKADATA) = Nothing
                       ' Zavirej must hand back exactly one item for the read attempt.
                       Dim hlaseni = Zavirej(Sub() data = ctecka.ReadBarcodes())
                       Assert.Null(data)
                       Assert.Single(hlaseni)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ZamekKlientaZabereCelyMesicAValueDateBereDen()
        ' 17 February 10:30 is set, so the lock should cover 1 to 29 February, as 2024 is a leap
        ' year.
        Dim zamek As New PELVALIX.LOCK_KLIENT With {.MESIC = #2/17/2024 10:30:00 AM#}
        Assert.Equal(#2/1/2024#, zamek.DATUMOD)
        Assert.Equal(#2/29/2024#, zamek.DATUMDO)
        ' The stored month is moved to its first day, and the time is dropped.
        Assert.Equal(#2/1/2024#, zamek.MESIC)
        ' Am.Datum keeps only the date, so 23:59 on 31 December is still that day.
        Assert.Equal(#12/31/2023#, PELVALIX.valueDate(New Date?(#12/31/2023 11:59:00 PM#), PELVALIX.Am.Datum))
    End Sub

    <Fact>
    Public Sub KontingencniTabulkaDoExceluZapiseSesitSeZdrojemASouctem()
        ' A second earlier, so a workbook written in the same second as the start still passes the
        ' LastWriteTime filter below.
        Dim zacatek = Date.Now.AddSeconds(-1)
        Dim data = {New With {.Trasa = "A", .Typ = "Oběd", .Pocet = 2, .Pozn = ""}, New With {.Trasa = "A", .Typ = "Oběd", .Pocet = 3, .Pozn = ""}, New With {.Trasa = "B", .Typ = "Večeře", .Pocet = 4, .Pozn = ""}}.ToList()
        ' the program runs in Czech, where Mono reads empty text as a number (NaN); Excel keeps it as text
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("cs")
        Zavirej(Sub()
                    PELVALIX.PivotUnivIList(data, {"Trasa"}, {"Typ"}, "Pocet", PELVALIX.ExcelSummaryTypeEnum.xlSum)
                    Application.RaiseIdle(EventArgs.Empty)
                End Sub)
        Threading.Thread.CurrentThread.CurrentCulture = kultura
        ' The newest .xlsx in the temp folder written since the start is taken as the export.
        Dim soubor = New DirectoryInfo(Path.GetTempPath()).GetFiles("*.xlsx").Where(Function(f) f.LastWriteTime >= zacatek).OrderBy(Function(f) f.LastWriteTime).Last()
        Using sesit As New XLWorkbook(soubor.FullName)
            Dim zdroj = sesit.Worksheet("zdroj")
            Assert.Equal("Trasa", zdroj.Cell(1, 1).GetString())
            ' Row 1 holds the headers, so row 4 is the third record and column 2 is its Typ.
            Assert.Equal("Večeře", zdroj.Cell(4, 2).GetString())
            Dim pivot = sesit.Worksheet("pivot").CellsUsed().Select(Function(c) c.GetString()).ToList()
            ' Route A sums 2 + 3 = 5; route B has only 4.
            Assert.Contains("5", pivot)
            Assert.Contains("4", pivot)
        End Using
        soubor.Delete()
    End Sub

    <Fact>
    Public Sub QrPlatbaZapiseVsZarovnanyMezeramiBezMezer()
        ' the pattern mode of the invoice pads VS with spaces to its ten boxes
        Dim detail As New Detail, bar As New Barcode
        ' The leading spaces must not reach X-VS.
        PELVALIX.QRKodPlatba.SetPlatbaBarCode(detail, bar, "19-2000145399/0800", 100D, #3/5/2024#, "", "    123456", "", "")
        Assert.EndsWith("*X-VS:123456", bar.Text)
    End Sub

End Class
