' Builds a fixed-width text file of payment slips from a list of result rows and writes it,
' encoded in code page 852, into the application's directory. Two overloads of ExportSlozenekPosta
' do the same work for two row types. Each reads account, bank and recipient settings from
' myuserSettings. It appends one line starting with "1" for every row whose BUDEPLATIT is nonzero,
' then one closing line starting with "2" that carries the line count and the total. The file name
' comes from the NazevSouboru setting with placeholders filled in, any older file of that name is
' deleted before writing, and a message reports the path.
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.DirectoryInfo
Imports System.Text
Imports System.Collections.Generic
Imports Microsoft.VisualBasic
Imports DevExpress.XtraPrinting
Imports GrapeCity.ActiveReports.Export.Pdf


Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' An empty list still produces a file holding only the closing line, with count 0 and total
    ''' "0.00".
    ''' </summary>
    Private Sub ExportSlozenekPosta(ByVal seznam As List(Of SpPS9BeginSpojenaPlatbaDopreduResult))
        Dim text As String = ""
        Dim cislo As Integer = 0

        Dim ucet1, ucet2 As String

        ucet1 = myuserSettings.ucet1
        ' An empty account setting becomes the string "0", so the CInt and CLng conversions in
        ' each line get a number instead of failing on an empty string.
        If ucet1 = "" Then
            ucet1 = 0
        End If
        ucet2 = myuserSettings.ucet2
        If ucet2 = "" Then
            ucet2 = 0
        End If

        Dim kodbanky As String = CStr(myuserSettings.kodbanky)
        Dim ksssuctovani As String = CStr(myuserSettings.ks)

        Dim nazevasidlobanky As String = CStr(myuserSettings.nazevasidlobanky)
        Dim adresamajitele1 As String = CStr(myuserSettings.adresamajitele1)
        Dim adresamajitele2 As String = CStr(myuserSettings.adresamajitele2)


        Dim ulicemajitele As String = CStr(myuserSettings.ulicemajitele)
        Dim ObecMajitele As String = CStr(myuserSettings.ObecMajitele)
        Dim PscMajitele As String = CStr(myuserSettings.PscMajitele)
        ' Val reads only the leading number of the setting, so "3" gives "03" and a setting with
        ' no leading digits gives "00".
        Dim DistribuceOznaceni As String = String.Format("{0:00}", Val(myuserSettings.ZpusobDistribuce))




        ' nyni projedem vsechny sablony a udelam seznam podle aktivniho stavu
        Dim celkempredpis As Decimal = 0
        For Each sablona In seznam
            ' Rows with a zero amount get no line, do not advance the counter and add nothing to
            ' the total.
            If sablona.BUDEPLATIT = 0 Then
            Else


                ' cislo numbers the written lines from 1, so after the loop it is also the count
                ' used in the closing line.
                cislo = cislo + 1
                text = text & "1" ' primá složenka
                ' Right-aligns the counter in 5 characters, e.g. 12 becomes three spaces plus
                ' "12"; the counter must stay within 5 digits, since a negative count makes Space
                ' throw.
                text = text + Space(5 - Len(CStr(cislo))) & cislo ' identifikátor plátce poškozeného podle VS
                ' Formats the amount with two decimals, turns a culture's decimal comma into a
                ' dot, and right-aligns it in 11 characters: 1234.5 becomes "1234.50" (7
                ' characters) after 4 spaces.
                text = text + Space(11 - Len(Replace(String.Format("{0:0.00}", sablona.BUDEPLATIT), ",", "."))) & Replace(String.Format("{0:0.00}", sablona.BUDEPLATIT), ",", ".") ' cástka složenky
                ' The total adds the unrounded amounts; rounding happens only when the closing
                ' line is written.
                celkempredpis = celkempredpis + sablona.BUDEPLATIT
                text = text & "00" ' mena cesky
                text = text & "110" ' druh platby 
                ' The account parts are zero-padded to 6 and 10 digits, e.g. ucet1 "19" gives
                ' "000019"; non-numeric settings make CInt or CLng throw.
                text = text + String.Format("{0:000000}", CInt(ucet1)) + String.Format("{0:0000000000}", CLng(ucet2)) ' cislo oznaceni kontro skupina
                text = text & String.Format("{0:0000}", Val(kodbanky))

                text = text + String.Format("{0:000000}", sablona.OSCIS) + String.Format("{0:0000}", sablona.MESICROK)

                text = text & String.Format("{0:0000}", Val(ksssuctovani)) ' css ks  podle navodu keicova palatba

                ' The ten-digit variable symbol comes from modul.VSSSSlozenkaAdHoc, which gets the
                ' slip setting, this row's fields and a final 0, and its result is zero-padded.
                text = text & String.Format("{0:0000000000}", modul.VSSSSlozenkaAdHoc(myuserSettings.csssslozenka, sablona.MESICROK, sablona.OSCIS, sablona.RODNE, sablona.CJEDNACI, sablona.OKRSEK, 0))  ' variabilní symbol

                ' Each text field is cut to its width with Strings.Left and padded with spaces to
                ' exactly that width. Longer values are truncated, and shorter ones still leave
                ' later fields at fixed positions; e.g. a 25-character name gets 15 trailing
                ' spaces.
                text = text & Strings.Left(nazevasidlobanky, 40) & Space(40 - Len(Strings.Left(nazevasidlobanky, 40)))  'jméno prjemce
                text = text & Strings.Left(adresamajitele1, 26) & Space(26 - Len(Strings.Left(adresamajitele1, 26)))  'adresa prjemce adresamajitele1
                text = text & Strings.Left(adresamajitele2, 26) & Space(26 - Len(Strings.Left(adresamajitele2, 26)))  'adresa prjemce 2  adresamajitele2
                text = text & Strings.Left(Replace(ulicemajitele, "/", "/"), 20) & Space(20 - Len(Strings.Left(Replace(ulicemajitele, "/", "/"), 20))) ' ulice majitele
                text = text & Strings.Left(ObecMajitele, 20) & Space(20 - Len(Strings.Left(ObecMajitele, 20))) ' obec majitele
                ' The owner's postcode is cut to 5 characters but not padded, so it must hold
                ' exactly 5 characters for the payer fields after it to keep their positions.
                text = text & Strings.Left(PscMajitele, 5)  ' PSC majitele

                ' Payer fields pass through NTS and are then cut and padded to 30 characters like
                ' the recipient fields.
                text = text & Strings.Left(NTS(sablona.PRAJM), 30) & Space(30 - Len(Strings.Left(NTS(sablona.PRAJM), 30))) 'jméno plátce 
                text = text & Strings.Left(Replace(NTS(sablona.ULICE), "/", "/"), 30) & Space(30 - Len(Strings.Left(Replace(NTS(sablona.ULICE), "/", "/"), 30))) ' ulice uživatele
                text = text & Space(30) ' popsis 
                text = text & Strings.Left(NTS(sablona.MESTO), 30) & Space(30 - Len(Strings.Left(NTS(sablona.MESTO), 30))) ' obec plátce
                text = text & Strings.Left(NTS(sablona.PSC), 5) & Space(5 - Len(Strings.Left(NTS(sablona.PSC), 5)))  ' PSC plátce

                ' The text takes the first two and last two characters of MESICROK, so "0324"
                ' yields "Úhrada PS 03/24" followed by five spaces.
                text = text & String.Format("Úhrada PS {0}/{1}     ", Strings.Left(sablona.MESICROK, 2), Strings.Right(sablona.MESICROK, 2)) ' textová informace pro příjemce
                text = text & "1" ' indikátor aktivace QR kódu
                text = text & Space(19)
                text = text & "01"
                ' Every record, the closing one included, ends with CR LF.
                text = text & vbCrLf
            End If


        Next



        ' The closing record starts with "2" and repeats the line count, right-aligned first in 5
        ' and then in 6 characters.
        text = text & "2" ' primá složenka
        text = text + Space(5 - Len(CStr(cislo))) & CStr(cislo) ' identifikátor plátce poškozeného podle VS
        text = text + Space(6 - Len(CStr(cislo))) & cislo ' sazba 
        ' The total is rounded to one decimal, then printed with two: 1234.56 becomes "1234.60".
        ' Math.Round sends halves to the even digit, so 10.25 gives "10.20". It is right-aligned
        ' in 14 characters here and in 15 on the next line.
        text = text + Space(14 - Len(Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", ".") ' cástka celkem
        text = text + Space(15 - Len(Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", ".") ' cástka celkem uent
        text = text & DistribuceOznaceni ' zpusob distribuce
        text = text & "110" ' druh platby
        text = text & "1" ' saborová složenka

        text = text & vbCrLf


        Dim nazevsouboru As String = myuserSettings.NazevSouboru
        ' "ddd" becomes the day of the year counted from 1, without zero padding: on 1 February
        ' DateDiff gives 31 days since 1 January, so the name gets "32".
        nazevsouboru = nazevsouboru.Replace("ddd", DateDiff(DateInterval.Day, DateSerial(Year(Now), 1, 1), Now) + 1)
        nazevsouboru = nazevsouboru.Replace("xxxxxx", myuserSettings.CisloSmlouvy)
        Try
            ' An existing file is removed first because binary mode does not truncate, so a longer
            ' old file would keep trailing bytes after the new data. A missing file's error is
            ' ignored.
            Kill(My.Application.Info.DirectoryPath + "\" + nazevsouboru)
        Catch ex As Exception

        End Try
        ' Uses file number 1, so that number must not already be open elsewhere while the export
        ' runs.
        FileOpen(1, My.Application.Info.DirectoryPath + "\" + nazevsouboru, OpenMode.Binary)

        Dim utf16 As Byte() = Encoding.Unicode.GetBytes(text)
        ' convert UTF-16 to code page 852
        Dim utf8 As Encoding = Encoding.GetEncoding(852)

        ' Converts the UTF-16 bytes of the string into code page 852; characters the code page
        ' lacks are replaced rather than raising an error.
        Dim szOutput As Byte() = Encoding.Convert(Encoding.Unicode, utf8, utf16)

        ' In binary mode FilePut writes the bytes as they are.
        FilePut(1, szOutput)


        ' Closing flushes the bytes and frees file number 1 for the next export.
        FileClose(1)

        InformacniHlaseni($"Seznam složenek pro českou poštu byl vyexportován do souboru {My.Application.Info.DirectoryPath + "\" + nazevsouboru}.")
    End Sub

    ''' <summary>
    ''' Produces the same file as the overload above, for rows of type
    ''' SpPS9BeginSpojenaPlatbaDopreduVratkaResult; any change to the layout or file handling has to
    ''' be made in both bodies to keep them matching.
    ''' </summary>
    Private Sub ExportSlozenekPosta(ByVal seznam As List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult))
        Dim text As String = ""
        Dim cislo As Integer = 0

        Dim ucet1, ucet2 As String

        ucet1 = myuserSettings.ucet1
        If ucet1 = "" Then
            ucet1 = 0
        End If
        ucet2 = myuserSettings.ucet2
        If ucet2 = "" Then
            ucet2 = 0
        End If

        Dim kodbanky As String = CStr(myuserSettings.kodbanky)
        Dim ksssuctovani As String = CStr(myuserSettings.ks)

        Dim nazevasidlobanky As String = CStr(myuserSettings.nazevasidlobanky)
        Dim adresamajitele1 As String = CStr(myuserSettings.adresamajitele1)
        Dim adresamajitele2 As String = CStr(myuserSettings.adresamajitele2)


        Dim ulicemajitele As String = CStr(myuserSettings.ulicemajitele)
        Dim ObecMajitele As String = CStr(myuserSettings.ObecMajitele)
        Dim PscMajitele As String = CStr(myuserSettings.PscMajitele)
        Dim DistribuceOznaceni As String = String.Format("{0:00}", Val(myuserSettings.ZpusobDistribuce))




        ' nyni projedem vsechny sablony a udelam seznam podle aktivniho stavu
        Dim celkempredpis As Decimal = 0
        For Each sablona In seznam
            ' Zero-amount rows are left out of both the line numbering and the total.
            If sablona.BUDEPLATIT = 0 Then
            Else


                cislo = cislo + 1
                text = text & "1" ' primá složenka
                text = text + Space(5 - Len(CStr(cislo))) & cislo ' identifikátor plátce poškozeného podle VS
                text = text + Space(11 - Len(Replace(String.Format("{0:0.00}", sablona.BUDEPLATIT), ",", "."))) & Replace(String.Format("{0:0.00}", sablona.BUDEPLATIT), ",", ".") ' cástka složenky
                ' The sum uses each row's exact amount, so the rounded total in the closing line
                ' can differ from the sum of the printed amounts.
                celkempredpis = celkempredpis + sablona.BUDEPLATIT
                text = text & "00" ' mena cesky
                text = text & "110" ' druh platby 
                text = text + String.Format("{0:000000}", CInt(ucet1)) + String.Format("{0:0000000000}", CLng(ucet2)) ' cislo oznaceni kontro skupina
                text = text & String.Format("{0:0000}", Val(kodbanky))

                text = text + String.Format("{0:000000}", sablona.OSCIS) + String.Format("{0:0000}", sablona.MESICROK)

                text = text & String.Format("{0:0000}", Val(ksssuctovani)) ' css ks  podle navodu keicova palatba

                ' As above, the variable symbol depends on the csssslozenka setting and on this
                ' row's period, number and district fields.
                text = text & String.Format("{0:0000000000}", modul.VSSSSlozenkaAdHoc(myuserSettings.csssslozenka, sablona.MESICROK, sablona.OSCIS, sablona.RODNE, sablona.CJEDNACI, sablona.OKRSEK, 0))  ' variabilní symbol

                text = text & Strings.Left(nazevasidlobanky, 40) & Space(40 - Len(Strings.Left(nazevasidlobanky, 40)))  'jméno prjemce
                text = text & Strings.Left(adresamajitele1, 26) & Space(26 - Len(Strings.Left(adresamajitele1, 26)))  'adresa prjemce adresamajitele1
                text = text & Strings.Left(adresamajitele2, 26) & Space(26 - Len(Strings.Left(adresamajitele2, 26)))  'adresa prjemce 2  adresamajitele2
                text = text & Strings.Left(Replace(ulicemajitele, "/", "/"), 20) & Space(20 - Len(Strings.Left(Replace(ulicemajitele, "/", "/"), 20))) ' ulice majitele
                text = text & Strings.Left(ObecMajitele, 20) & Space(20 - Len(Strings.Left(ObecMajitele, 20))) ' obec majitele
                text = text & Strings.Left(PscMajitele, 5)  ' PSC majitele

                text = text & Strings.Left(NTS(sablona.PRAJM), 30) & Space(30 - Len(Strings.Left(NTS(sablona.PRAJM), 30))) 'jméno plátce 
                text = text & Strings.Left(Replace(NTS(sablona.ULICE), "/", "/"), 30) & Space(30 - Len(Strings.Left(Replace(NTS(sablona.ULICE), "/", "/"), 30))) ' ulice uživatele
                text = text & Space(30) ' popsis 
                text = text & Strings.Left(NTS(sablona.MESTO), 30) & Space(30 - Len(Strings.Left(NTS(sablona.MESTO), 30))) ' obec plátce
                text = text & Strings.Left(NTS(sablona.PSC), 5) & Space(5 - Len(Strings.Left(NTS(sablona.PSC), 5)))  ' PSC plátce

                ' MESICROK is read as its first and last two characters, so it needs at least four
                ' characters to give a month and a year.
                text = text & String.Format("Úhrada PS {0}/{1}     ", Strings.Left(sablona.MESICROK, 2), Strings.Right(sablona.MESICROK, 2)) ' textová informace pro příjemce
                text = text & "1" ' indikátor aktivace QR kódu
                text = text & Space(19)
                text = text & "01"
                text = text & vbCrLf
            End If


        Next



        text = text & "2" ' primá složenka
        text = text + Space(5 - Len(CStr(cislo))) & CStr(cislo) ' identifikátor plátce poškozeného podle VS
        text = text + Space(6 - Len(CStr(cislo))) & cislo ' sazba 
        ' The same rounded total is written twice, in fields of 14 and 15 characters.
        text = text + Space(14 - Len(Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", ".") ' cástka celkem
        text = text + Space(15 - Len(Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", "."))) & Replace(String.Format("{0:0.00}", Math.Round(celkempredpis, 1)), ",", ".") ' cástka celkem uent
        text = text & DistribuceOznaceni ' zpusob distribuce
        text = text & "110" ' druh platby
        text = text & "1" ' saborová složenka

        text = text & vbCrLf


        Dim nazevsouboru As String = myuserSettings.NazevSouboru
        ' Each placeholder is replaced wherever it occurs, so a setting without "ddd" or "xxxxxx"
        ' is used unchanged.
        nazevsouboru = nazevsouboru.Replace("ddd", DateDiff(DateInterval.Day, DateSerial(Year(Now), 1, 1), Now) + 1)
        nazevsouboru = nazevsouboru.Replace("xxxxxx", myuserSettings.CisloSmlouvy)
        Try
            Kill(My.Application.Info.DirectoryPath + "\" + nazevsouboru)
        Catch ex As Exception

        End Try
        FileOpen(1, My.Application.Info.DirectoryPath + "\" + nazevsouboru, OpenMode.Binary)

        Dim utf16 As Byte() = Encoding.Unicode.GetBytes(text)
        ' convert UTF-16 to code page 852
        Dim utf8 As Encoding = Encoding.GetEncoding(852)

        Dim szOutput As Byte() = Encoding.Convert(Encoding.Unicode, utf8, utf16)

        ' FilePut in binary mode writes the converted bytes as they are, with no length prefix.
        FilePut(1, szOutput)


        FileClose(1)

        ' The message shows the full path so the user can find the written file.
        InformacniHlaseni($"Seznam složenek pro českou poštu byl vyexportován do souboru {My.Application.Info.DirectoryPath + "\" + nazevsouboru}.")
    End Sub

End Class
