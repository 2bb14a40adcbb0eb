' Builds a fixed-width payment-slip export for the post and fills two text labels on a receipt
' report. PredalPrijalPakarna reads the stored configuration and shows, fills or hides lblVlevo
' and lblVpravo in the Detail section of ReportDD. Both ExportSlozenekPosta overloads walk a list
' of payment rows. Each writes one "1" record per row with a nonzero amount, then a "2" trailer
' with the record count and total. Sender data comes from myuserSettings and repeats in every
' record, while payer data comes from each row. The text is written in code page 852 to a file
' beside the executable, named from a settings template.
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each label takes its receipt text from the configuration. An empty text hides the label
    ''' instead. A non-empty text makes the label visible again, so a label hidden by an earlier
    ''' call reappears once text is set.
    ''' </summary>
    Private Sub PredalPrijalPakarna()
        Dim volby As clsKonfigurace = LoadDBConfig(GetContext(False))


        If volby.StvrzenkaTextVlevo = "" Then
            ReportDD.Sections("Detail").Controls("lblVlevo").visible = False
        Else
            ReportDD.Sections("Detail").Controls("lblVlevo").visible = True
            ReportDD.Sections("Detail").Controls("lblVlevo").Text = volby.StvrzenkaTextVlevo
        End If

        If volby.StvrzenkaTextVpravo = "" Then
            ReportDD.Sections("Detail").Controls("lblVpravo").visible = False
        Else
            ReportDD.Sections("Detail").Controls("lblVpravo").visible = True
            ReportDD.Sections("Detail").Controls("lblVpravo").Text = volby.StvrzenkaTextVpravo
        End If


    End Sub


    ''' <summary>
    ''' Builds the whole file in one string before writing it. Rows whose BUDEPLATIT is zero produce
    ''' no record and advance neither the sequence number nor the total. An empty list still yields
    ''' a file holding only the trailer, with count 0 and total 0.00.
    ''' </summary>
    Private Sub ExportSlozenekPosta(seznam As List(Of SpPS9BeginPlatbaResult))
        Dim radek As String = ""
        Dim poradi As Integer = 0

        Dim ucet1 = myuserSettings.ucet1
        ' An empty account setting becomes zero so CInt and CLng below get a number; any other
        ' non-numeric text makes those conversions throw.
        If ucet1 = "" Then ucet1 = 0

        Dim ucet2 = myuserSettings.ucet2
        If ucet2 = "" Then ucet2 = 0

        Dim kodbanky As String = myuserSettings.kodbanky
        Dim ks As String = myuserSettings.ks

        Dim nazevasidlobanky As String = myuserSettings.nazevasidlobanky
        Dim adresamajitele1 As String = myuserSettings.adresamajitele1
        Dim adresamajitele2 As String = myuserSettings.adresamajitele2

        Dim ulicemajitele As String = myuserSettings.ulicemajitele
        Dim obecMajitele As String = myuserSettings.ObecMajitele
        Dim PscMajitele As String = myuserSettings.PscMajitele

        ' Val turns an empty or non-numeric setting into 0, so "3" gives "03" and "" gives "00".
        Dim ZpusobDistribuce As String = String.Format("{0:00}", Val(myuserSettings.ZpusobDistribuce))
        Dim soucetdedku As Decimal = 0

        For Each lp In seznam
            If lp.BUDEPLATIT = 0 Then
            Else
                poradi += 1

                radek += "1"
                ' The sequence number is right-aligned in five characters, so 7 becomes four
                ' spaces then "7". From 100000 records on, the Space count turns negative and
                ' Space throws.
                radek += Space(5 - Len(CStr(poradi))) & poradi
                ' The amount gets two decimals in the current culture, any comma becomes a dot,
                ' and the result is right-aligned in 11 characters. For example, 1234.5 gives
                ' "1234.50" after four spaces. An amount needing more than 11 characters makes
                ' Space throw.
                radek += Space(11 - Len(Replace(String.Format("{0:0.00}", lp.BUDEPLATIT), ",", "."))) & Replace(String.Format("{0:0.00}", lp.BUDEPLATIT), ",", ".")
                soucetdedku += lp.BUDEPLATIT

                radek += "00"
                radek += "110"
                ' The account prefix is zero-padded to 6 digits and the account number to 10, so
                ' 19 and 123456789 give "000019" and "0123456789".
                radek += String.Format("{0:000000}", CInt(ucet1)) & String.Format("{0:0000000000}", CLng(ucet2))
                ' Val never throws here; a non-numeric bank code is written as "0000".
                radek += String.Format("{0:0000}", Val(kodbanky))
                radek += String.Format("{0:000000}", lp.OSCIS) & String.Format("{0:0000}", lp.MESICROK)
                radek += String.Format("{0:0000}", Val(ks))
                ' The value from VSSSSlozenkaAdHoc is zero-padded to 10 digits. A longer value is
                ' written in full and shifts every later field in the record.
                radek += String.Format("{0:0000000000}", VSSSSlozenkaAdHoc(myuserSettings.csssslozenka, lp.MESICROK, lp.OSCIS, lp.RODNE, lp.CJEDNACI, lp.OKRSEK, 0))
                ' Each sender text is cut to its width with Left and padded with Space, so names
                ' longer than the field are truncated rather than pushing later fields.
                radek += Microsoft.VisualBasic.Left(nazevasidlobanky, 40) & Space(40 - Len(Microsoft.VisualBasic.Left(nazevasidlobanky, 40)))
                radek += Microsoft.VisualBasic.Left(adresamajitele1, 26) & Space(26 - Len(Microsoft.VisualBasic.Left(adresamajitele1, 26)))
                radek += Microsoft.VisualBasic.Left(adresamajitele2, 26) & Space(26 - Len(Microsoft.VisualBasic.Left(adresamajitele2, 26)))
                radek += Microsoft.VisualBasic.Left(Replace(ulicemajitele, "/", "/"), 20) & Space(20 - Len(Microsoft.VisualBasic.Left(Replace(ulicemajitele, "/", "/"), 20)))
                radek += Microsoft.VisualBasic.Left(obecMajitele, 20) & Space(20 - Len(Microsoft.VisualBasic.Left(obecMajitele, 20)))
                radek += Microsoft.VisualBasic.Left(PscMajitele, 5)

                radek += Microsoft.VisualBasic.Left(NTS(lp.PRAJM), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(NTS(lp.PRAJM), 30)))
                radek += Microsoft.VisualBasic.Left(Replace(NTS(lp.ULICE), "/", "/"), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(Replace(NTS(lp.ULICE), "/", "/"), 30)))
                ' A blank 30-character field between the payer's street and city.
                radek += Space(30)
                radek += Microsoft.VisualBasic.Left(NTS(lp.MESTO), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(NTS(lp.MESTO), 30)))
                radek += Microsoft.VisualBasic.Left(NTS(lp.PSC), 5) & Space(5 - Len(Microsoft.VisualBasic.Left(NTS(lp.PSC), 5)))

                ' Uses the first two and last two characters of MESICROK, so "0324" gives "Úhrada
                ' PS 03/24" followed by five spaces.
                radek += String.Format("Úhrada PS {0}/{1}     ", Microsoft.VisualBasic.Left(lp.MESICROK, 2), Microsoft.VisualBasic.Right(lp.MESICROK, 2))

                radek += "1"
                radek += Space(19)
                radek += "01"
                radek += vbCrLf
            End If


        Next

        ' The trailer repeats the record count right-aligned in 5 and then 6 characters, and the
        ' total in 14 and then 15.
        radek += "2"
        radek += Space(5 - Len(CStr(poradi))) & poradi
        radek += Space(6 - Len(CStr(poradi))) & poradi
        ' Only the total is rounded, to one decimal with Math.Round's default half-to-even rule,
        ' while each record keeps its exact amount. For example, 10.25 + 10.30 = 20.55 is written
        ' as "20.60".
        radek += Space(14 - Len(Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", ".")
        radek += Space(15 - Len(Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", ".")
        radek += ZpusobDistribuce
        radek += "110"
        radek += "1"
        radek += vbCrLf

        Dim nazev As String = myuserSettings.NazevSouboru
        ' "ddd" becomes the day of the year, without zero padding, with 1 January as day 1: 1
        ' February gives "32" and 5 January gives "5". "xxxxxx" becomes the contract number.
        nazev = nazev.Replace("ddd", DateDiff(DateInterval.Day, DateSerial(Year(Now), 1, 1), Now) + 1)
        nazev = nazev.Replace("xxxxxx", myuserSettings.CisloSmlouvy)

        ' Any existing file is deleted first, because Binary mode opens without truncating and a
        ' shorter export would leave old bytes at its end. A missing file or any other delete
        ' failure is ignored.
        Try
            Kill(My.Application.Info.DirectoryPath & "\" & nazev)
        Catch ex As Exception

        End Try


        ' File number 1 is fixed, so no other file may be open under that number while this runs.
        FileOpen(1, My.Application.Info.DirectoryPath & "\" & nazev, OpenMode.Binary)
        ' The string is taken as UTF-16 bytes and converted to code page 852. Characters that page
        ' lacks are replaced by the encoding's replacement fallback.
        Dim utf8Bytes = System.Text.Encoding.Unicode.GetBytes(radek)
        Dim west852 = System.Text.Encoding.GetEncoding(852)
        Dim west852Bytes = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, west852, utf8Bytes)
        ' ted napis se zkonvetovanou delkou jen jestli funguje tak v podstate jsem to psani zvuci delky jen na teto pozici
        FilePut(1, west852Bytes)
        ' Closing releases file number 1 so a later export can open it again.
        FileClose(1)


        modul.InformacniHlaseni("Seznam složenek pro českou poštu byl vyexportován do souboru " & My.Application.Info.DirectoryPath & "\" & nazev & ".")
    End Sub

    ''' <summary>
    ''' Same layout and steps as the overload above, but for SpPS9BeginSpojenaPlatbaResult rows. Any
    ''' change to the format must be made in both, or the two exports will differ.
    ''' </summary>
    Private Sub ExportSlozenekPosta(seznam As List(Of SpPS9BeginSpojenaPlatbaResult))
        Dim radek As String = ""
        Dim poradi As Integer = 0

        Dim ucet1 = myuserSettings.ucet1
        If ucet1 = "" Then ucet1 = 0

        Dim ucet2 = myuserSettings.ucet2
        If ucet2 = "" Then ucet2 = 0

        Dim kodbanky As String = myuserSettings.kodbanky
        Dim ks As String = myuserSettings.ks

        Dim nazevasidlobanky As String = myuserSettings.nazevasidlobanky
        Dim adresamajitele1 As String = myuserSettings.adresamajitele1
        Dim adresamajitele2 As String = myuserSettings.adresamajitele2

        Dim ulicemajitele As String = myuserSettings.ulicemajitele
        Dim obecMajitele As String = myuserSettings.ObecMajitele
        Dim PscMajitele As String = myuserSettings.PscMajitele

        Dim ZpusobDistribuce As String = String.Format("{0:00}", Val(myuserSettings.ZpusobDistribuce))
        Dim soucetdedku As Decimal = 0

        For Each lp In seznam
            If lp.BUDEPLATIT = 0 Then
            Else
                poradi += 1

                radek += "1"
                radek += Space(5 - Len(CStr(poradi))) & poradi
                radek += Space(11 - Len(Replace(String.Format("{0:0.00}", lp.BUDEPLATIT), ",", "."))) & Replace(String.Format("{0:0.00}", lp.BUDEPLATIT), ",", ".")
                ' soucetdedku sums the unrounded amounts; rounding happens only when the trailer
                ' is written.
                soucetdedku += lp.BUDEPLATIT

                radek += "00"
                radek += "110"
                radek += String.Format("{0:000000}", CInt(ucet1)) & String.Format("{0:0000000000}", CLng(ucet2))
                radek += String.Format("{0:0000}", Val(kodbanky))
                radek += String.Format("{0:000000}", lp.OSCIS) & String.Format("{0:0000}", lp.MESICROK)
                radek += String.Format("{0:0000}", Val(ks))
                radek += String.Format("{0:0000000000}", VSSSSlozenkaAdHoc(myuserSettings.csssslozenka, lp.MESICROK, lp.OSCIS, lp.RODNE, lp.CJEDNACI, lp.OKRSEK, 0))
                radek += Microsoft.VisualBasic.Left(nazevasidlobanky, 40) & Space(40 - Len(Microsoft.VisualBasic.Left(nazevasidlobanky, 40)))
                radek += Microsoft.VisualBasic.Left(adresamajitele1, 26) & Space(26 - Len(Microsoft.VisualBasic.Left(adresamajitele1, 26)))
                radek += Microsoft.VisualBasic.Left(adresamajitele2, 26) & Space(26 - Len(Microsoft.VisualBasic.Left(adresamajitele2, 26)))
                radek += Microsoft.VisualBasic.Left(Replace(ulicemajitele, "/", "/"), 20) & Space(20 - Len(Microsoft.VisualBasic.Left(Replace(ulicemajitele, "/", "/"), 20)))
                radek += Microsoft.VisualBasic.Left(obecMajitele, 20) & Space(20 - Len(Microsoft.VisualBasic.Left(obecMajitele, 20)))
                radek += Microsoft.VisualBasic.Left(PscMajitele, 5)

                radek += Microsoft.VisualBasic.Left(NTS(lp.PRAJM), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(NTS(lp.PRAJM), 30)))
                radek += Microsoft.VisualBasic.Left(Replace(NTS(lp.ULICE), "/", "/"), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(Replace(NTS(lp.ULICE), "/", "/"), 30)))
                radek += Space(30)
                radek += Microsoft.VisualBasic.Left(NTS(lp.MESTO), 30) & Space(30 - Len(Microsoft.VisualBasic.Left(NTS(lp.MESTO), 30)))
                radek += Microsoft.VisualBasic.Left(NTS(lp.PSC), 5) & Space(5 - Len(Microsoft.VisualBasic.Left(NTS(lp.PSC), 5)))

                radek += String.Format("Úhrada PS {0}/{1}     ", Microsoft.VisualBasic.Left(lp.MESICROK, 2), Microsoft.VisualBasic.Right(lp.MESICROK, 2))

                radek += "1"
                radek += Space(19)
                radek += "01"
                radek += vbCrLf
            End If


        Next

        ' The trailer is written even when every row was skipped, so the file is never empty.
        radek += "2"
        radek += Space(5 - Len(CStr(poradi))) & poradi
        radek += Space(6 - Len(CStr(poradi))) & poradi
        radek += Space(14 - Len(Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", ".")
        radek += Space(15 - Len(Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(soucetdedku, 1)), ",", ".")
        radek += ZpusobDistribuce
        radek += "110"
        radek += "1"
        radek += vbCrLf

        Dim nazev As String = myuserSettings.NazevSouboru
        ' The day number comes from Now at the moment of export, so running on another day gives a
        ' different file name for the same data.
        nazev = nazev.Replace("ddd", DateDiff(DateInterval.Day, DateSerial(Year(Now), 1, 1), Now) + 1)
        nazev = nazev.Replace("xxxxxx", myuserSettings.CisloSmlouvy)

        Try
            Kill(My.Application.Info.DirectoryPath & "\" & nazev)
        Catch ex As Exception

        End Try


        FileOpen(1, My.Application.Info.DirectoryPath & "\" & nazev, OpenMode.Binary)
        Dim utf8Bytes = System.Text.Encoding.Unicode.GetBytes(radek)
        Dim west852 = System.Text.Encoding.GetEncoding(852)
        Dim west852Bytes = System.Text.Encoding.Convert(System.Text.Encoding.Unicode, west852, utf8Bytes)
        ' ted napis se zkonvetovanou delkou jen jestli funguje tak v podstate jsem to psani zvuci delky jen na teto pozici
        FilePut(1, west852Bytes)
        FileClose(1)


        ' The message shows the full path, because the file always goes to the executable's
        ' directory, not a user-chosen folder.
        modul.InformacniHlaseni("Seznam složenek pro českou poštu byl vyexportován do souboru " & My.Application.Info.DirectoryPath & "\" & nazev & ".")
    End Sub

End Class
