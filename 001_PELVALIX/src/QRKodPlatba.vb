Imports System.Text
Imports System.Globalization
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class QRKodPlatba
    Private Const tagValue As String = "QR platba"

    Public Shared Sub SetPlatbaBarCode(
        ByVal detail As Detail,
        ByVal bar As Barcode,
        ByVal ucet As String,
        ByVal castka As Decimal,
        ByVal splatnost As DateTime,
        ByVal text As String,
        ByVal vs As String,
        ByVal ss As String,
        ByVal ks As String
    )

        bar.Style = BarCodeStyle.QRCode
        ' Selects error correction level M.
        bar.QRCodeOptions = "Err=M"
        bar.QRCode.Model = GrapeCity.ActiveReports.BarCodes.QRCodeModel.Model2
        bar.QuietZoneBottom = 0.05
        bar.QuietZoneLeft = 0.05
        bar.QuietZoneRight = 0.05
        bar.QuietZoneTop = 0.05

        Dim sb As New StringBuilder()

        ' SPD header with format version 1.0. Each following key ends in "*".
        sb.Append("SPD*1.0*")

        Try
            'Pokud neexistuje, bude vyvolána výjimka
            sb.Append(CreateKlicHodnota(QRKlicEnum.ACC, ucet))
            'Pokud neexistuje, bude vyvolána výjimka
            sb.Append(CreateKlicHodnota(QRKlicEnum.AM, castka))
            'Způsob shody ověření jména plátce. Pevně dané = nevyužito
            sb.Append(CreateKlicHodnota(QRKlicEnum.CC))
            'Pokud neexistuje, bude vyvolána výjimka
            sb.Append(CreateKlicHodnota(QRKlicEnum.DT, splatnost))
            'Pokud existuje, bude přidána
            If (Not String.IsNullOrWhiteSpace(text)) Then
                sb.Append(CreateKlicHodnota(QRKlicEnum.MSG, text))
            End If
            'Pokud existuje, bude přidán. Pozor, může způsobit chybu v čtečce!
            If (Not String.IsNullOrWhiteSpace(vs)) Then
                sb.Append(CreateKlicHodnota(QRKlicEnum.XVS, vs))
            End If
            'Pokud existuje, bude přidán. Pozor, může způsobit chybu v čtečce!
            If (Not String.IsNullOrWhiteSpace(ss)) Then
                sb.Append(CreateKlicHodnota(QRKlicEnum.XSS, ss))
            End If
            'Pokud existuje, bude přidán. Pozor, může způsobit chybu v čtečce!
            If (Not String.IsNullOrWhiteSpace(ks)) Then
                sb.Append(CreateKlicHodnota(QRKlicEnum.XKS, ks))
            End If

            'Vymaž poslední * ze stringbuilder.
            With sb
                ' Every appended key ends with "*", so this removes the separator after the last
                ' key. Reaching this line means ACC, AM, CC and DT were all appended, so the
                ' length is never zero here.
                .Length -= 1
            End With
        Catch ex As QRKodPlatbaException
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
            ' A failing key can leave earlier keys in the builder. Clearing it makes the length
            ' check below the only signal that the payload is invalid.
            sb.Clear() ' V případě, že nějakou vyjímku sb obsahuje nějaká data. Zmažeme je!
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
            sb.Clear()
        End Try

        ' The builder is non-empty only when every mandatory key passed validation.
        If sb.Length > 0 Then 'Pokud uz máme korektě QR kód, tak ho setujeme
            bar.Text = sb.ToString()
        Else 'Pokud ne, skrýváme čtverec okolo, pridaný v designeru
            ' Hides the frame lines and label found by their tag. The barcode text is also
            ' emptied, so no partial payload is printed.
            HideRamecekOkolo(bar, detail)
            bar.Text = ""
        End If

    End Sub

    '''<summary>
    '''Vrací zadaný klíč a hodnotu v podobě řetězce
    '''včetně ošetření hodnoty a separátoru.
    '''Pokud je klíč povinný a není zadán vyhazuje se výjimka.
    '''Pokud je nechání hodnotu v poli to znamená, že je nepovinná.
    ''' </summary>
    Private Shared Function CreateKlicHodnota(ByVal klic As QRKlicEnum,
    Optional ByVal hodnota As Object = Nothing) As String

        Dim vystup As String

        Select Case klic
            Case QRKlicEnum.ACC
                If Not TypeOf hodnota Is String Then
                    Throw New QRKodPlatbaException("IBAN musí být textový řetězec.")
                End If

                Dim IBAN = CType(hodnota, String)

                If String.IsNullOrWhiteSpace(IBAN) Then
                    Throw New QRKodPlatbaException("Číslo účtu není vyplněno.")
                End If

                Dim bankovniUcet As clsBankovniUcet

                Try
                    bankovniUcet = New clsBankovniUcet(IBAN)
                Catch ex As UcetException
                    ' Converted so the parser's error surfaces with the same exception type as the
                    ' other validation errors.
                    Throw New QRKodPlatbaException(ex.Message)
                End Try

                Dim iban4net As SinKien.IBAN4Net.Iban

                Try
                    iban4net = (New SinKien.IBAN4Net.IbanBuilder()).
                        CountryCode(SinKien.IBAN4Net.CountryCode.GetCountryCode("CZ")).
                        BankCode(bankovniUcet.kodBanky).
                        AccountNumberPrefix(bankovniUcet.predcisli).
                        AccountNumber(bankovniUcet.zakladniCast).
                        Build()
                Catch ex As Exception
                    ' Any builder failure, such as an invalid part or check digits, is reported as
                    ' a validation error.
                    Throw New QRKodPlatbaException(ex.Message)
                End Try

                IBAN = iban4net.ToString()

                ' A Czech IBAN is CZ, two check digits, a four-digit bank code and a sixteen-digit
                ' account made of prefix plus base part: 24 characters in total.
                If IBAN.Length <> 24 Then
                    Throw New QRKodPlatbaException("IBAN musí být tvořen 24 znaky.")
                End If

                If (Not IBAN.StartsWith("CZ")) Then
                    Throw New QRKodPlatbaException("IBAN musí začínat písmeny CZ.")
                End If

                vystup = String.Format("ACC:{0}*", IBAN)

            Case QRKlicEnum.AM

                If Not TypeOf hodnota Is Decimal Then
                    Throw New QRKodPlatbaException("Částka musí být číslo.")
                End If

                ' Zero passes; only negative amounts are rejected.
                If CDec(hodnota) < 0 Then
                    Throw New QRKodPlatbaException("Částka musí kladné číslo.")
                End If

                If CDec(hodnota) > 9999999.99D Then
                    Throw New QRKodPlatbaException("Částka nemůže být vyšší než 9999999,99.")
                End If

                ' The en-US culture forces a dot as the decimal separator and exactly two
                ' decimals. For example, 1234.5 becomes "AM:1234.50*".
                vystup = String.Format(New System.Globalization.CultureInfo("en-US"), "AM:{0:0.00}*", hodnota)

            Case QRKlicEnum.CC
                ' Currency is fixed; the amount is always read as CZK.
                vystup = "CC:CZK*" ' CZK. pokud bude třeba EUR, je třeba to změnit i na jiných místech!!!!

            Case QRKlicEnum.DT
                If Not TypeOf hodnota Is Date Then
                    Throw New QRKodPlatbaException("Datum splatnosti musí být datum.")
                End If

                ' Eight digits for year, month and day, with no separators.
                vystup = String.Format("DT:{0:yyyyMMdd}*", hodnota)

            Case QRKlicEnum.MSG

                If Not TypeOf hodnota Is String Then
                    Throw New QRKodPlatbaException("Zpráva musí být textový řetězec.")
                End If

                Dim e = CStr(hodnota)
                ' Diacritics are stripped before escaping, so an accented letter becomes a plain
                ' ASCII letter rather than a percent-escape.
                e = e.Trim() ' odstranit mezery z obou stran
                e = e.ToUpper() ' převod na velká písmena
                e = RemoveDiacritism(e) ' odstranit diakritiku
                e = EscapeDisallowedCharacters(e) ' odstranit zakázané znaky
                ' The limit applies after escaping, so each escape sequence counts as three
                ' characters toward the 60.
                e = Left(e, 60) ' omezit řetězec na 60 znaků
                If e.Length >= 1 AndAlso e(e.Length - 1) = "%"c Then
                    e = e.Substring(0, e.Length - 1)
                ElseIf e.Length >= 2 AndAlso e(e.Length - 2) = "%"c Then
                    e = e.Substring(0, e.Length - 2)
                End If
                vystup = String.Format("MSG:{0}*", e)

            Case QRKlicEnum.XVS

                If Not TypeOf hodnota Is String Then
                    Throw New QRKodPlatbaException("VS musí být textový řetězec.")
                End If

                ' The report pads VS with spaces to ten boxes, so surrounding whitespace is
                ' trimmed first.
                Dim vs As String = CType(hodnota, String).Trim()

                ' The length is checked on the trimmed text. TryParse accepts digits only, with no
                ' sign. The trimmed text is written
                ' rather than the parsed number, so leading zeros are kept.
                If vs.Length > 10 Then
                    Throw New QRKodPlatbaException("VS může mít max. 10 znaků.")
                End If

                Dim vsNum As Long = 0
                Dim jeVs = Long.TryParse(vs, NumberStyles.None, CultureInfo.InvariantCulture, vsNum)

                If Not jeVs Then
                    Throw New QRKodPlatbaException("VS musí být celé číslo.")
                End If

                vystup = String.Format("X-VS:{0}*", vs)

            Case QRKlicEnum.XSS

                If Not TypeOf hodnota Is String Then
                    Throw New QRKodPlatbaException("SS musí být textový řetězec.")
                End If

                Dim ss As String = CType(hodnota, String)

                ' Same rules as the variable symbol: at most 10 characters, and the raw text is
                ' written.
                If ss.Length > 10 Then
                    Throw New QRKodPlatbaException("SS může mít max. 10 znaků.")
                End If

                Dim ssNum As Long = 0
                Dim jeSs = Long.TryParse(ss, ssNum)

                If Not jeSs Then
                    Throw New QRKodPlatbaException("SS musí být celé číslo.")
                End If

                vystup = String.Format("X-SS:{0}*", hodnota)

            Case QRKlicEnum.XKS

                If Not TypeOf hodnota Is String Then
                    Throw New QRKodPlatbaException("KS musí být textový řetězec.")
                End If

                Dim ks As String = CType(hodnota, String)

                ' Same rules as the variable symbol: at most 10 characters, and the raw text is
                ' written.
                If ks.Length > 10 Then
                    Throw New QRKodPlatbaException("KS může mít max. 10 znaků.")
                End If

                Dim ksNum As Long = 0
                Dim jeKs = Long.TryParse(ks, ksNum)

                If Not jeKs Then
                    Throw New QRKodPlatbaException("KS musí být celé číslo.")
                End If

                vystup = String.Format("X-KS:{0}*", hodnota)

        End Select

        Return vystup

    End Function

    '''<summary>
    '''Some utf8 character encodings are unusable in QR codes.
    '''SPD format specifically restricts the characters that are allowed in QR code.
    '''This methods helps removing disallowed characters from a string.
    '''</summary>
    '''<param name="originalString">String where disallowed characters should be encoded to allowed characters.</param>
    '''<returns>A string with the disallowed characters removed.</returns>
    Private Shared Function EscapeDisallowedCharacters(ByVal originalString As String) As String
        '* and % have special meaning in SPD and thus must be escaped.
        'Because of this, special characters like š, á, ý are also disallowed for SPD and need to be escaped.
        'Only ASCII characters can be processed by QR code.
        Dim result = ""

        For i As Integer = 0 To originalString.Length - 1
            ' Non-ASCII characters left after diacritic removal are percent-encoded by
            ' Uri.EscapeDataString as their UTF-8 bytes.
            If AscW(originalString(i)) > &H7F Then
                result = result & Uri.EscapeDataString(originalString(i))
            Else
                Select Case originalString(i)
                    ' "*" separates keys in SPD and "%" starts an escape, so both must be encoded
                    ' to keep the payload parseable.
                    Case "*"
                        result = result & "%2A"
                    Case "+"
                        result = result & "%2B"
                    Case "%"
                        result = result & "%25"
                    Case Else
                        result = result & originalString(i)
                End Select
            End If
        Next

        Return result
    End Function

    '''<summary>
    '''For QR code to work, we need to remove diacritism from the string.
    '''Letters with diacritism are defined using two characters, the letter,
    '''and separate character defining the diacritism. We separate these two characters.
    '''Then we reject all characters labeled as Mark.
    '''See https://msdn.microsoft.com/en-us/library/vstudio/dn537509(v=vs.100).aspx for more details.
    '''</summary>
    Private Shared Function RemoveDiacritism(Text As String) As String
        'For some reason words with diacritism are defined by two characters, the letter and separate character defining the diacritism. We need to separate these
        Dim formD As String = Text.Normalize(NormalizationForm.FormD) 'Tohle označí letter od diacritism. Bez toho by nešlo je rozlišit
        Dim RetVal = New StringBuilder()
        For i As Integer = 0 To formD.Length - 1
            Dim uc As UnicodeCategory = CharUnicodeInfo.GetUnicodeCategory(formD(i))
            ' Only NonSpacingMark characters are dropped; other mark categories stay.
            If uc <> UnicodeCategory.NonSpacingMark Then 'Tohle odstraní všechny znaky typu Mark (diacritism)
                RetVal.Append(formD(i))
            End If
        Next
        ' Recomposing turns any remaining base-plus-mark pairs back into single characters.
        Return RetVal.ToString().Normalize(NormalizationForm.FormC)
    End Function

    Public Shared Sub VytvorRamecekOkolo(ByVal bar As Barcode, ByVal detail As Detail)

        ' Sets the bottom stub length and label margin. For a code 1 unit wide, each bottom stub
        ' is 0.1 and the label spans the middle 0.8.
        Dim odlRadky As Single = bar.Width / 10

        Dim line As New Line()
        line.LineWeight = 1
        line.X1 = bar.Location.X
        line.Y1 = bar.Location.Y
        line.X2 = bar.Location.X
        ' The sides run 0.05 below the code so they meet the bottom stubs at the label's level.
        line.Y2 = bar.Location.Y + bar.Height + 0.05
        ' HideRamecekOkolo finds frame parts only by this tag; an untagged part would stay visible
        ' on invalid data.
        line.Tag = tagValue
        detail.Controls.Add(line)

        line = New Line()
        line.LineWeight = 1
        line.X1 = bar.Location.X
        line.Y1 = bar.Location.Y
        line.X2 = bar.Location.X + bar.Width
        line.Y2 = bar.Location.Y
        line.Tag = tagValue
        detail.Controls.Add(line)

        line = New Line()
        line.LineWeight = 1
        line.X1 = bar.Location.X + bar.Width
        line.Y1 = bar.Location.Y
        line.X2 = bar.Location.X + bar.Width
        line.Y2 = bar.Location.Y + bar.Height + 0.05
        line.Tag = tagValue
        detail.Controls.Add(line)

        line = New Line()
        line.LineWeight = 1
        line.X1 = bar.Location.X + bar.Width
        line.Y1 = bar.Location.Y + bar.Height + 0.05
        line.X2 = bar.Location.X + bar.Width - odlRadky
        line.Y2 = bar.Location.Y + bar.Height + 0.05
        line.Tag = tagValue
        detail.Controls.Add(line)

        line = New Line()
        line.LineWeight = 1
        line.X1 = bar.Location.X
        line.Y1 = bar.Location.Y + bar.Height + 0.05
        line.X2 = bar.Location.X + odlRadky
        line.Y2 = bar.Location.Y + bar.Height + 0.05
        line.Tag = tagValue
        detail.Controls.Add(line)

        Dim labQR As New GrapeCity.ActiveReports.SectionReportModel.Label()

        labQR.Text = tagValue
        labQR.Style = "font-family: Segoe UI; font-size: 6.75pt; font-weight: bold; text-align: center"
        labQR.Left = bar.Left + odlRadky
        ' The label sits directly under the code, in the gap between the two bottom stubs.
        labQR.Top = bar.Top + bar.Height
        labQR.Height = 0.1
        labQR.Width = bar.Width - 2 * odlRadky
        labQR.Tag = tagValue
        detail.Controls.Add(labQR)

    End Sub

    Private Shared Sub HideRamecekOkolo(ByVal bar As Barcode, ByVal detail As Detail)

        For Each obj As Object In detail.Controls
            ' Controls are only hidden, not removed. Every control in the section tagged "QR
            ' platba" is affected, including ones placed in the designer.
            If TypeOf obj Is ARControl AndAlso CType(obj, ARControl).Tag IsNot Nothing AndAlso CType(obj, ARControl).Tag.Equals(tagValue) Then
                CType(obj, ARControl).Visible = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each member selects one SPD key. The X members are written with a hyphen, for example X-VS.
    ''' </summary>
    Private Enum QRKlicEnum
        ACC
        AM
        CC
        DT
        MSG
        XVS
        XSS
        XKS
    End Enum

    Public Class QRKodPlatbaException
        Inherits Exception
        Public Sub New(ByVal zprava As String)
            MyBase.New(zprava)
        End Sub
    End Class

End Class
