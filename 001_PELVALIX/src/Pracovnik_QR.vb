''' <summary>
''' Builds a fixed, ordered list of eighteen ReportQR rows for a report, each pairing a text label
''' with a code string made from GlobalServerName, GlobaldbName and a running number.
''' GetReportDataSource is shared and keeps no state of its own. Each call creates a new list and
''' reads the two global values as they are at that moment. ReportQR is the plain row type whose
''' BARLABEL and BARCODE properties the rows fill.
''' </summary>
Public Class Pracovnik_QR

    Public Shared Function GetReportDataSource() As List(Of ReportQR)
        Dim riadky As New List(Of ReportQR)

        ' The parts are separated by pipes: server name, database name, then the letter D and the
        ' row number. For example, a server SRV, a database DB and number 3 give SRV|DB|D3.
        Dim template As String = "{0}|{1}|D{2}"

        ' Numbers run from 1 to 18 in the order the rows are added, so list index i holds number i
        ' + 1.
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Příchod",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 1)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Odchod",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 2)
                   })
        ' From number 3 on, rows come in pairs: an odd number goes with a "(začátek)" label and
        ' the next even number with the matching "(konec)" label.
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Přestávka (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 3)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Přestávka (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 4)
                   })

        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Nemoc (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 5)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Nemoc (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 6)
                   })

        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Lékař (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 7)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Lékař (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 8)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "OČR (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 9)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "OČR (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 10)
                   })

        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Dovolená (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 11)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Dovolená (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 12)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Náhradní volno (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 13)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Náhradní volno (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 14)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Překážky v práci (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 15)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Překážky v práci (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 16)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Jiné (začátek)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 17)
                   })
        riadky.Add(New ReportQR() With {
                   .BARLABEL = "Jiné (konec)",
                   .BARCODE = String.Format(template, GlobalServerName, GlobaldbName, 18)
                   })

        ' Callers get a new list on every call, so changing it has no effect on later calls.
        Return riadky

    End Function

End Class


''' <summary>
''' Row shape used by GetReportDataSource: BARLABEL holds the text label and BARCODE the formatted
''' code string.
''' </summary>
Public Class ReportQR

    Public Property BARLABEL As String
    Public Property BARCODE As String

End Class
