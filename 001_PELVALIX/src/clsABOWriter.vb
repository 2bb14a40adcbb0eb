' Builds an ABO direct-debit payment file and saves it in code page 1250. The object is created
' for one agenda type, and then the calls must come in this order: SetPolozkyPlatby (or
' SetPolozkyTest) fills polozky, Create validates the configuration and assembles the text into
' sb, and Write saves sb to a user-chosen file. Each item is validated by the ABOPolozka
' constructor. A row that fails validation is reported and skipped, and the remaining rows are
' still processed. The variable and specific symbols come from user-configured templates expanded
' in GetVSSS.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO

Public Class clsABOWriter
    Private sb As Text.StringBuilder
    ''' <summary>
    ''' The context is shared by the stored-procedure calls and by the NajdiRACislo lookups in
    ''' GetVSSS.
    ''' </summary>
    Private myContext As DDataContext = GetContext(True)
    Private myConfig As clsKonfigurace = LoadDBConfig(myContext)
    Private myConfigUser As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton
    Private agenda As TypAgendy
    ''' <summary>
    ''' Set from datumOd and used only for the default file name in Write.
    ''' </summary>
    Private mesic As DateTime
    ''' <summary>
    ''' Fixed once at construction as today plus fsplatnost days. Create rejects it unless it is at
    ''' least tomorrow, so an fsplatnost of 0 or less always fails.
    ''' </summary>
    Private datumSplatnosti As Date = DateAdd(DateInterval.Day, myConfigUser.fsplatnost, Today)
    ''' <summary>
    ''' Stays Nothing until a SetPolozky call; Create treats Nothing and an empty list the same way.
    ''' </summary>
    Private polozky As List(Of ABOPolozka)

    Public Sub New(agenda As TypAgendy)
        Me.agenda = agenda
    End Sub

    ''' <summary>
    ''' Replaces the item list using the stored procedure chosen by agenda. Any other agenda value
    ''' leaves the list empty, so Create reports that there are no items.
    ''' </summary>
    Public Sub SetPolozkyPlatby(datumOd As Date, datumDo As Date, zaokrouhleni As Byte, skupinaUkonu As Integer, SeznamID As String)
        mesic = datumOd
        polozky = New List(Of ABOPolozka)
        Dim VS As String
        Dim KS As String = myConfig.fks
        Dim SS As String
        If agenda = TypAgendy.Platba_Klasicky Then
            ' A null nullable column makes .Value throw, and the general catch then skips that row
            ' as an error. Exceptions rethrown from GetVSSS end there too.
            Dim cis = myContext.SpPS9SeznamStvrzenek2(datumOd, datumDo, zaokrouhleni, skupinaUkonu, SeznamID).ToList
            For Each c In cis
                Try
                    VS = GetVS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)
                    SS = GetSS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)

                    ' The ABOPolozka constructor throws AboWriterException for bad account, amount
                    ' or symbols. That is reported as information and only this row is dropped.
                    polozky.Add(New ABOPolozka(c.Prajm, c.Cislouctu, c.Pozaokr.Value, VS, KS, SS, "Inkaso péče - " & c.Prajm))
                Catch ex As AboWriterException
                    InformacniHlaseni(ex.Message)
                Catch ex As Exception
                    ' Any other failure drops the item and is reported as an error.
                    ChyboveHlaseni(ex.Message)    '251002-1
                End Try
            Next
        ElseIf agenda = TypAgendy.Platba_Spojeny Then
            Dim cis = myContext.SpPS9SeznamSpojenychStvrzenek2(datumOd, datumDo, zaokrouhleni, skupinaUkonu, SeznamID).ToList
            For Each c In cis
                Try
                    VS = GetVS(datumOd, c.Id.Value, c.Oscis.Value, c.OKRSEK.Value)
                    SS = GetSS(datumOd, c.Id.Value, c.Oscis.Value, c.OKRSEK.Value)

                    polozky.Add(New ABOPolozka(c.Prajm, c.Cislouctu, c.Pozaokr.Value, VS, KS, SS, "Inkaso péče - " & c.Prajm))
                Catch ex As AboWriterException
                    InformacniHlaseni(ex.Message)
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)    '251002-1
                End Try
            Next
        ElseIf agenda = TypAgendy.Platba_Spojeny_Dopredu Then
            Dim cis = myContext.SpPS9SeznamSpojenychStvrzenekDopredu2(datumOd, datumDo, zaokrouhleni, skupinaUkonu, SeznamID).ToList
            For Each c In cis
                Try
                    VS = GetVS(datumOd, c.Id.Value, c.Oscis.Value, c.OKRSEK.Value)
                    SS = GetSS(datumOd, c.Id.Value, c.Oscis.Value, c.OKRSEK.Value)

                    polozky.Add(New ABOPolozka(c.Prajm, c.Cislouctu, c.Pozaokr.Value, VS, KS, SS, "Inkaso péče - " & c.Prajm))
                Catch ex As AboWriterException
                    InformacniHlaseni(ex.Message)
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)    '251002-1
                End Try
            Next
        ElseIf agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then
            Dim cis = myContext.SpPS9SeznamSpojenychStvrzenekDopreduVratka2(datumOd, datumDo, zaokrouhleni, skupinaUkonu, SeznamID).ToList
            For Each c In cis
                Try
                    VS = GetVS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)
                    SS = GetSS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)
                    polozky.Add(New ABOPolozka(c.Prajm, c.Cislouctu, c.Pozaokr.Value, VS, KS, SS, "Inkaso péče - " & c.Prajm))
                Catch ex As AboWriterException
                    InformacniHlaseni(ex.Message)
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)    '251002-1
                End Try
            Next
        ElseIf agenda = TypAgendy.Obedy Then
            ' The meals agenda calls a procedure without skupinaUkonu and uses its own message
            ' prefix.
            Dim cis = myContext.SpPS9SeznamStvrzenek2Obedy(datumOd, datumDo, zaokrouhleni, SeznamID).ToList
            For Each c In cis
                Try
                    VS = GetVS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)
                    SS = GetSS(datumOd, c.Id.Value, c.Oscis.Value, c.Okrsek.Value)
                    polozky.Add(New ABOPolozka(c.Prajm, c.Cislouctu, c.Pozaokr.Value, VS, KS, SS, "Inkaso stravy - " & c.Prajm))
                Catch ex As AboWriterException
                    InformacniHlaseni(ex.Message)
                Catch ex As Exception
                    ChyboveHlaseni(ex.Message)    '251002-1
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills fixed sample items without touching the database, so Create and Write can be exercised
    ''' alone.
    ''' </summary>
    Public Sub SetPolozkyTest()
        polozky = New List(Of ABOPolozka)
        polozky.Add(New ABOPolozka("VZP", "1112003411/0710", 2000, "111", "", "", "VZPčko"))
        polozky.Add(New ABOPolozka("ZPMV", "2110102031/0710", 1250.5D, "211", "", "", "Vnitřo"))
        polozky.Add(New ABOPolozka("Kowalski", "226282805/0300", 48000, "", "", "", "Tučňák Kmeť"))
    End Sub

    ''' <summary>
    ''' The checks run in order: items present, due date in the future, payer account set and
    ''' parseable, and constant symbol of at most 4 characters that parses as an integer. Each
    ''' failure shows a message and leaves sb untouched. The records are then written as the UHL1
    ''' header, HSO, HSK with the total, one line per item, then KSK and KSO.
    ''' </summary>
    Public Sub Create()
        If polozky Is Nothing OrElse polozky.Count = 0 Then
            InformacniHlaseni("ABO soubor nemá žádné položky, a proto nebude vytvořen žádný ABO soubor.")
            Exit Sub
        ElseIf datumSplatnosti < DateAdd(DateInterval.Day, 1, Today) Then
            ChyboveHlaseni("Datum splatnosti příkazu k inkasu musí být v budoucnosti. Změnit nastavení můžete v Možnostech programu na záložce 'Fakturace'.")
            Exit Sub
        ElseIf String.IsNullOrEmpty(myConfig.fucet) Then
            ChyboveHlaseni("Není nastaven bankovní účet zařízení. Nastavte bankovní účet v Možnostech programu na záložce 'Fakturace'.")
            Exit Sub
        End If
        Dim ucet As clsBankovniUcet
        Try
            ucet = New clsBankovniUcet(myConfig.fucet)
        Catch ex As UcetException
            ChyboveHlaseni("{0} Nastavte správně bankovní účet v Možnostech programu na záložce 'Fakturace'.", ex.Message)
            Exit Sub
        End Try
        ' konSymb is parsed only as a check; Polozka converts fks again with CInt, which this
        ' validation makes succeed.
        Dim konSymb As Int32
        If Not String.IsNullOrEmpty(myConfig.fks) Then
            If myConfig.fks.Length > 4 Then
                ChyboveHlaseni("Konstantní symbol má více jak 4 znaky. Nastavte konstantní symbol v Možnostech programu na záložce 'Fakturace'.")
                Exit Sub
            ElseIf Not Int32.TryParse(myConfig.fks, konSymb) Then
                ChyboveHlaseni("Konstantní symbol není celé číslo. Nastavte konstantní symbol v Možnostech programu na záložce 'Fakturace'.")
                Exit Sub
            End If
        End If
        Dim castkaCelkem As Decimal
        Try
            ' The total of all items goes into the HSK record in hundredths.
            castkaCelkem = polozky.Sum(Function(f) f.castka)
            sb = New System.Text.StringBuilder
            sb.Append(ZaznamUHL1())
            sb.Append(ZaznamHSO(ucet))
            sb.Append(ZaznamHSK(ucet, castkaCelkem))
            For Each pol In polozky
                sb.Append(Polozka(pol, ucet))
            Next
            sb.Append(KonecKSK())
            sb.Append(KonecKSO())
        Catch ex As AboWriterException
            InformacniHlaseni(ex.Message)
            sb.Length = 0
            sb.Capacity = 0
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
            sb.Length = 0
            sb.Capacity = 0
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless Create produced text. The default name is Inkaso_ followed by the month
    ''' and four-digit year of mesic; a March mesic gives Inkaso_03 plus the year and .abo.
    ''' </summary>
    Public Sub Write()
        If sb IsNot Nothing AndAlso Not (sb.Length = 0 Or sb.Capacity = 0) Then
            Dim sfd As New SaveFileDialog
            sfd.FileName = String.Format("Inkaso_{0:MMyyyy}.abo", mesic)
            sfd.Filter = "ABO soubor (*.abo)|*.abo|Všechny soubory (*.*)|*.*"
            sfd.FilterIndex = 1
            sfd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            sfd.RestoreDirectory = True
            If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim writer As StreamWriter
                Dim fs As FileStream
                Try
                    fs = New FileStream(sfd.FileName, FileMode.Create, FileAccess.Write)
                    ' Code page 1250 is the Windows Central European encoding, which keeps Czech
                    ' characters in the output.
                    writer = New StreamWriter(fs, Text.Encoding.GetEncoding(1250))
                    writer.Write(sb.ToString)
                Catch ex As Exception
                    ChyboveHlaseni(ex.ToString)
                    Return
                Finally
                    ' Finally also runs after the Return in the catch. Closing the writer first
                    ' flushes its buffered text before the stream is closed.
                    If writer IsNot Nothing Then writer.Close()
                    If fs IsNot Nothing Then fs.Close()
                End Try
                ' Reached only when the write succeeded, because the catch returns.
                InformacniHlaseni(String.Format("Soubor byl uložen do: '{0}'.", sfd.FileName))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Header line: UHL1, today as ddMMyy, then the facility name. The name has "@" removed, is cut
    ''' to 20 characters, has its diacritics stripped and is upper-cased. {0,20} right-aligns it, so
    ''' "Péče o seniory" becomes six spaces then "PECE O SENIORY". Fixed digit fields follow.
    ''' </summary>
    Private Function ZaznamUHL1() As String
        Dim hlavicka As String = "UHL1" & String.Format("{0:ddMMyy}", Today)
        Dim nazev As String = myConfig.fnazev
        nazev = Replace(nazev, "@", "")
        nazev = Left(nazev, 20)
        nazev = RemoveDiacritism(nazev)
        nazev = nazev.ToUpper
        Return hlavicka + String.Format("{0,20}", nazev) + "0000000000" + "001" + "001" & "" & vbCrLf
    End Function

    ''' <summary>
    ''' The line is "1 1502 001000 " followed by the payer bank code right-aligned in four
    ''' characters.
    ''' </summary>
    Private Function ZaznamHSO(ucetPrikazce As clsBankovniUcet) As String
        Dim sPrefix As String = "1"
        sPrefix += " "
        sPrefix += "1502"
        sPrefix += " "
        sPrefix += "001000"
        sPrefix += " "
        sPrefix += String.Format("{0,4}", ucetPrikazce.kodBanky)
        Return sPrefix + vbCrLf
    End Function

    ''' <summary>
    ''' Written last, after KonecKSK.
    ''' </summary>
    Private Function KonecKSO() As String
        Return "5" + " " + "+" + vbCrLf
    End Function

    ''' <summary>
    ''' The line holds the payer account, the total in hundredths and the due date as ddMMyy. A
    ''' total of 1250.50 becomes 125050. Decimal.ToInt32 throws OverflowException above
    ''' Int32.MaxValue hundredths, and Create reports that as an error.
    ''' </summary>
    Private Function ZaznamHSK(ucetPrikazce As clsBankovniUcet, castkaCelkem As Decimal) As String
        Dim sPrefix As String = "2"
        sPrefix += " "
        sPrefix += ucetPrikazce.CisloUctu
        sPrefix += " "
        sPrefix += Decimal.ToInt32(castkaCelkem * 100).ToString
        sPrefix += " "
        sPrefix += String.Format("{0:ddMMyy}", datumSplatnosti)
        Return sPrefix + vbCrLf
    End Function

    ''' <summary>
    ''' Written after the last item line and before KonecKSO.
    ''' </summary>
    Private Function KonecKSK() As String
        Return "3" + " " + "+" + vbCrLf
    End Function

    ''' <summary>
    ''' One item line holds the client account and the amount in hundredths, so 48000 becomes
    ''' 4800000. The VS follows, cut to 10 characters, or ten zeros if empty. The client bank code
    ''' is joined directly to the constant symbol padded to four digits, so KS "308" gives "0308".
    ''' The SS comes next in the same way as the VS, then the message.
    ''' </summary>
    Private Function Polozka(polozkaABO As ABOPolozka, ucetPrikazce As clsBankovniUcet) As String
        Dim zaznam As String = ""
        zaznam += polozkaABO.ucet.CisloUctu
        zaznam += " "
        zaznam += Decimal.ToInt32(polozkaABO.castka * 100).ToString
        zaznam += " "
        If String.IsNullOrEmpty(polozkaABO.VS) Then
            zaznam += "0000000000"
        Else
            zaznam += Left(polozkaABO.VS, 10)
        End If
        zaznam += " "
        zaznam += String.Format("{0,0000}", polozkaABO.ucet.kodBanky)
        If String.IsNullOrEmpty(myConfig.fks) Then
            zaznam += "0000"
        Else
            zaznam += String.Format("{0:0000}", CInt(myConfig.fks))
        End If
        zaznam += " "
        If String.IsNullOrEmpty(polozkaABO.SS) Then
            zaznam += "0000000000"
        Else
            zaznam += Left(polozkaABO.SS, 10)
        End If
        zaznam += " "
        ' An empty message writes a single space. Otherwise the text is prefixed with "AV:" and
        ' cut to 140 characters, except for payer bank code 0800, where there is no prefix and the
        ' limit is 35.
        If String.IsNullOrEmpty(polozkaABO.zprava) Then
            zaznam += " "
        Else
            If ucetPrikazce.kodBanky = "0800" Then
                zaznam += ""
            Else
                zaznam += "AV:"
            End If
            ' The converted text is written back into the item itself, not only into the line.
            polozkaABO.zprava = RemoveDiacritism(polozkaABO.zprava)
            polozkaABO.zprava = polozkaABO.zprava.ToUpper
            If ucetPrikazce.kodBanky = "0800" Then
                zaznam += Left(polozkaABO.zprava, 35)
            Else
                zaznam += Left(polozkaABO.zprava, 140)
            End If

        End If
        zaznam += vbCrLf
        Return zaznam
    End Function

    ''' <summary>
    ''' FormD splits each accented letter into a base letter plus combining marks. The marks
    ''' (NonSpacingMark) are dropped and the rest is recomposed with FormC, so "Péče" becomes
    ''' "Pece". Letters with no decomposition stay unchanged.
    ''' </summary>
    Private Function RemoveDiacritism(ByVal Text As String) As String
        Dim lSt As String = Text.Normalize(System.Text.NormalizationForm.FormD)
        Dim lStrStringBuilder As Text.StringBuilder = New Text.StringBuilder
        For lNum As Integer = 0 To lSt.Length - 1
            If Not Globalization.CharUnicodeInfo.GetUnicodeCategory(lSt(lNum)) = Globalization.UnicodeCategory.NonSpacingMark Then
                lStrStringBuilder.Append(lSt(lNum))
            End If
        Next
        RemoveDiacritism = lStrStringBuilder.ToString.Normalize(System.Text.NormalizationForm.FormC)
    End Function

    ''' <summary>
    ''' A VS is produced only when cstyp is "1". Otherwise it is empty and Polozka writes ten zeros.
    ''' </summary>
    Private Function GetVS(datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        GetVS = ""
        If myConfigUser.cstyp = "1" Then
            GetVS = GetVSSS(myConfigUser.csvs, datum, klient, oscis, okrsek)
        End If
    End Function

    ''' <summary>
    ''' The SS is filled from the csss template unless csusess is "0".
    ''' </summary>
    Private Function GetSS(datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        GetSS = ""
        If myConfigUser.csusess <> "0" Then GetSS = GetVSSS(myConfigUser.csss, datum, klient, oscis, okrsek)
    End Function

    ''' <summary>
    ''' Expands a template by case-sensitive replacement. yyyy must be replaced before yy, or yy
    ''' would consume half of it. OK and RA/RB trigger lookups only when present. Separators are
    ''' then removed and PrefixFaktury is prepended when positive. For example, "mm-12" with a March
    ''' date gives "03-12", then "0312", and "50312" with prefix 5. ABOPolozka later rejects a
    ''' result longer than 10 or non-numeric.
    ''' </summary>
    Private Function GetVSSS(source As String, datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        Dim cs As String = source
        Dim VS As String
        ' An empty template gives an empty symbol.
        If String.IsNullOrEmpty(cs) Then Return ""
        Try
            cs = Replace(cs, "yyyy", datum.ToString("yyyy"))
            cs = Replace(cs, "yy", datum.ToString("yy"))
            cs = Replace(cs, "mm", datum.ToString("MM"))
            cs = Replace(cs, "OC", NTS(oscis))
            If cs.Contains("OK") Then
                cs = Replace(cs, "OK", NTS(Udaj(okrsek, "CISLO", "OKRSEK")))
            End If
            If InStr(cs, "RA") > 0 Then
                cs = Replace(cs, "RA", NajdiRACislo(klient, 0, datum, myContext))
            End If
            If InStr(cs, "RB") > 0 Then
                cs = Replace(cs, "RB", String.Format("{0:0000}", NajdiRACislo(klient, 0, datum, myContext)))
            End If
            'Mazes vsecky pomlcky a odstranis tecky
            cs = Replace(cs, " ", "")
            cs = Replace(cs, "-", "")
            cs = Replace(cs, ".", "")
            cs = Replace(cs, "/", "") '210712-1
            If myConfig.PrefixFaktury > 0 Then
                VS = myConfig.PrefixFaktury.ToString & cs
            Else
                VS = cs
            End If
        Catch ex As Exception
            ' Rethrown unchanged, so the caller's general catch skips the row as an error.
            Throw
        End Try
        Return VS
    End Function

End Class

''' <summary>
''' Carries validation messages that callers report as information rather than as errors. The second
''' constructor formats the message with String.Format.
''' </summary>
Public Class AboWriterException
    Inherits Exception
    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
    Public Sub New(message As String, ParamArray params As Object())
        MyBase.New(String.Format(message, params))
    End Sub
End Class

''' <summary>
''' Validates in its constructor and throws AboWriterException for an empty or unparseable account,
''' an amount of zero or less, or a VS or SS longer than 10 characters or not parseable as Int64. An
''' empty VS or SS is stored as "". KS is stored unchecked, since Create validates the configured
''' value centrally.
''' </summary>
Public Class ABOPolozka
    Public ucet As clsBankovniUcet
    Public castka As Decimal
    Public VS As String
    Public KS As String
    Public SS As String
    Public zprava As String
    ''' <summary>
    ''' klient is used only in the error messages.
    ''' </summary>
    Public Sub New(klient As String, ucet As String, castka As Decimal, VS As String, KS As String, SS As String, zprava As String)
        If String.IsNullOrEmpty(ucet) Then
            Throw New AboWriterException("Bankovní účet klienta '{0}' není vyplněn.", klient)
        Else
            Try
                Me.ucet = New clsBankovniUcet(ucet)
            Catch ex As UcetException
                Throw New AboWriterException("Chyba v bankovním účtu klienta '{0}': {1}", klient, ex.Message)
            End Try
        End If
        If castka <= 0 Then
            Throw New AboWriterException("Částka k inkasu klienta '{0}' je menší nebo rovna 0.", klient)
        Else
            Me.castka = castka
        End If
        If Not String.IsNullOrEmpty(VS) Then
            If VS.Length > 10 Then
                Throw New AboWriterException("Variabilní symbol klienta '{0}' má více jak 10 číslic.", klient)
            Else
                Dim ivs As Int64
                If Not Int64.TryParse(VS, ivs) Then
                    Throw New AboWriterException("Variabilní symbol klienta '{0}' není celé číslo.", klient)
                Else
                    Me.VS = VS
                End If
            End If
        Else
            Me.VS = ""
        End If
        Me.KS = KS
        If Not String.IsNullOrEmpty(SS) Then
            If SS.Length > 10 Then
                Throw New AboWriterException("Specifický symbol klienta '{0}' má více jak 10 číslic.", klient)
            Else
                Dim iss As Int64
                If Not Int64.TryParse(SS, iss) Then
                    Throw New AboWriterException("Specifický symbol klienta '{0}' není celé číslo.", klient)
                Else
                    Me.SS = SS
                End If
            End If
        Else
            Me.SS = ""
        End If
        Me.zprava = zprava
    End Sub
End Class
