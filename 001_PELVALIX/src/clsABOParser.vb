' Turns the text of an ABO bank statement into payment transactions and tries to match each one to
' a client and to what that client owes. The constructor loads the client list once. Each Parse
' call loads, for the chosen agenda, six months of computed payments grouped by client ID, plus
' recent variable symbols from RADAs, and then runs ParseRadek on every line. ParseRadek reads
' fixed-width fields and finds the client either from the variable symbol's own layout or from the
' RADA symbols. It then looks up the amount owed for the period and marks the transaction for
' assignment when the paid amount matches. GetVS, GetSS and GetVSSS build symbol strings from
' configured templates.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Net.Mail
Imports System.Globalization

Public Class clsABOParser
    Dim sb As System.Text.StringBuilder
    ''' <summary>
    ''' Field initializers run in declaration order, so myContext exists before LoadDBConfig reads
    ''' from it; every query in this class shares this one context.
    ''' </summary>
    Dim myContext As DDataContext = GetContext(True)
    Dim myConfig As clsKonfigurace = LoadDBConfig(myContext)
    Dim myConfigUser As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()
    Dim filtr As ObecnyFiltr
    Dim agenda As TypAgendy
    ''' <summary>
    ''' Stays Nothing until Parse is first called; each Parse call replaces it with a new list
    ''' rather than appending.
    ''' </summary>
    Private _transakce As List(Of ABOPlatebniTransakce)
    Public ReadOnly Property Transakce As List(Of ABOPlatebniTransakce)
        Get
            Return _transakce
        End Get
    End Property
    ''' <summary>
    ''' Loaded once in the constructor and reused by every Parse call, so clients added later are
    ''' not seen by an existing instance.
    ''' </summary>
    Dim aktualniKlienti As List(Of SpSeznamKlientuABOResult)
    ''' <summary>
    ''' Keyed by client ID; each value is a List(Of T), where T is the result type of the agenda's
    ''' procedure. ParseRadek casts the value back to that same T, so the loader and the lookup must
    ''' use the same agenda.
    ''' </summary>
    Dim VsechnyPlatby As SortedList(Of Integer, IList)
    Dim radyVS As List(Of RADA_VS)

    Public Sub New(filtr As ObecnyFiltr, agenda As TypAgendy)
        Me.filtr = filtr
        Me.agenda = agenda
        Me.aktualniKlienti = myContext.SpSeznamKlientuABO.ToList
        For Each k In aktualniKlienti
            ' Stores the birth number as digits only, with leading zeros removed, as built by
            ' GetDigitalRC.
            k.RODNE_DIGITAL = GetDigitalRC(k.RODNE)
        Next
    End Sub

    Public Sub Parse(data As String)
        _transakce = New List(Of ABOPlatebniTransakce)
        Dim t As ABOPlatebniTransakce
        ' Only the five listed agendas load payments; for any other value VsechnyPlatby keeps
        ' whatever it held before.
        Select Case agenda
            Case TypAgendy.Platba_Klasicky
                VsechnyPlatby = NactiPlatbyKlasicky()
            Case TypAgendy.Platba_Spojeny
                VsechnyPlatby = NactiPlatbySpojeny()
            Case TypAgendy.Platba_Spojeny_Dopredu
                VsechnyPlatby = NactiPlatbySpojenyDopredu()
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                VsechnyPlatby = NactiPlatbySpojenyDopreduVratka()
            Case TypAgendy.Obedy
                VsechnyPlatby = NactiPlatbyObedy()
        End Select

        ' The two-argument If returns its first operand unless that is Nothing, so a row whose
        ' comparison yields no value counts as not selected. Only rows with CIVILISTA 0 and DATUM
        ' no earlier than three months before Prvniho(Today) are kept.
        radyVS = myContext.RADAs.Where(Function(r) If(r.CIVILISTA = 0 And r.DATUM >= DateAdd(DateInterval.Month, -3, Prvniho(Today)), False)).Select(Function(r) New RADA_VS() With {
            .KLIENT = r.KLIENT,
            .DATUM = r.DATUM,
            .VS = r.VS
        }).ToList
        ' Each CRLF-separated line is trimmed and parsed on its own. An exception drops only that
        ' line, and its message is shown only when IsIDE() is true.
        For Each s As String In Split(data, vbCrLf)
            Try
                t = ParseRadek(s.Trim)
                If (t IsNot Nothing) Then
                    _transakce.Add(t)
                End If
            Catch ex As Exception
                t = Nothing
                If IsIDE() Then
                    ChyboveHlaseni(ex.Message)
                End If
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Calls the procedure once per month from GetObdobi, concatenates the rows, and groups them by
    ''' ID; rows with IDs 5, 7, 5 give {5: [first, third], 7: [second]}. A row whose ID is Nothing
    ''' makes ID.Value throw, and this happens outside Parse's per-line Try.
    ''' </summary>
    Private Function NactiPlatbyKlasicky() As SortedList(Of Integer, IList)
        Dim f As PlatbaFiltr = CType(filtr, PlatbaFiltr)
        Dim obdobi As List(Of Date) = GetObdobi(f.Mesic)
        Dim tmpresult As New List(Of SpPS9BeginPlatbaResult)
        For Each o In obdobi
            tmpresult = tmpresult.Concat(myContext.SpPS9BeginPlatba(Prvniho(o), Posledniho(o), myConfig.ZpusobZaokrouhlovani, "", "", "", "", "", "")).ToList
        Next
        Dim result As New SortedList(Of Integer, IList)
        Dim klientid As Integer
        For Each x In tmpresult
            klientid = x.ID.Value
            If (result.ContainsKey(klientid)) Then
                result(klientid).Add(x)
            Else
                result.Add(klientid, {x}.ToList)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Same grouping as NactiPlatbyKlasicky, over the joined-payment procedure.
    ''' </summary>
    Private Function NactiPlatbySpojeny() As SortedList(Of Integer, IList)
        Dim f As PlatbaFiltr = CType(filtr, PlatbaFiltr)
        Dim obdobi As List(Of Date) = GetObdobi(f.Mesic)
        Dim tmpresult As New List(Of SpPS9BeginSpojenaPlatbaResult)
        For Each o In obdobi
            tmpresult = tmpresult.Concat(myContext.SpPS9BeginSpojenaPlatba(Prvniho(o), Posledniho(o), myConfig.ZpusobZaokrouhlovani, "", "", "", "", "", "")).ToList
        Next
        Dim result As New SortedList(Of Integer, IList)
        Dim klientid As Integer
        For Each x In tmpresult
            klientid = x.ID.Value
            If (result.ContainsKey(klientid)) Then
                result(klientid).Add(x)
            Else
                result.Add(klientid, {x}.ToList)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Same grouping as NactiPlatbyKlasicky, over the forward joined-payment procedure.
    ''' </summary>
    Private Function NactiPlatbySpojenyDopredu() As SortedList(Of Integer, IList)
        Dim f As PlatbaFiltr = CType(filtr, PlatbaFiltr)
        Dim obdobi As List(Of Date) = GetObdobi(f.Mesic)
        Dim tmpresult As New List(Of SpPS9BeginSpojenaPlatbaDopreduResult)
        For Each o In obdobi
            tmpresult = tmpresult.Concat(myContext.SpPS9BeginSpojenaPlatbaDopredu(Prvniho(o), Posledniho(o), myConfig.ZpusobZaokrouhlovani, "", "", "", "", "", "")).ToList
        Next
        Dim result As New SortedList(Of Integer, IList)
        Dim klientid As Integer
        For Each x In tmpresult
            klientid = x.ID.Value
            If (result.ContainsKey(klientid)) Then
                result(klientid).Add(x)
            Else
                result.Add(klientid, {x}.ToList)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Same grouping as NactiPlatbyKlasicky, over the forward joined-payment procedure with
    ''' refunds.
    ''' </summary>
    Private Function NactiPlatbySpojenyDopreduVratka() As SortedList(Of Integer, IList)
        Dim f As PlatbaFiltr = CType(filtr, PlatbaFiltr)
        Dim obdobi As List(Of Date) = GetObdobi(f.Mesic)
        Dim tmpresult As New List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)
        For Each o In obdobi
            tmpresult = tmpresult.Concat(myContext.SpPS9BeginSpojenaPlatbaDopreduVratka(Prvniho(o), Posledniho(o), myConfig.ZpusobZaokrouhlovani, "", "", "", "", "", "")).ToList
        Next
        Dim result As New SortedList(Of Integer, IList)
        Dim klientid As Integer
        For Each x In tmpresult
            klientid = x.ID.Value
            If (result.ContainsKey(klientid)) Then
                result(klientid).Add(x)
            Else
                result.Add(klientid, {x}.ToList)
            End If
        Next
        Return result
    End Function

    Private Function NactiPlatbyObedy() As SortedList(Of Integer, IList)
        ' The lunches agenda requires an ObedFiltr; the other agendas cast the filter to
        ' PlatbaFiltr, and a mismatched filter makes CType throw.
        Dim f As ObedFiltr = CType(filtr, ObedFiltr)
        Dim obdobi As List(Of Date) = GetObdobi(f.Mesic)
        Dim tmpresult As New List(Of SpPS9BeginObedNEWResult)
        For Each o In obdobi
            tmpresult = tmpresult.Concat(myContext.SpPS9BeginObedNEW(Prvniho(o), Posledniho(o), myConfig.ZpusobZaokrouhlovani, "", "", False, Enumerations.ZamestnanecKlient.Klient, "")).ToList
        Next
        Dim result As New SortedList(Of Integer, IList)
        Dim klientid As Integer
        For Each x In tmpresult
            klientid = x.ID.Value
            If (result.ContainsKey(klientid)) Then
                result(klientid).Add(x)
            Else
                result.Add(klientid, {x}.ToList)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Returns the first of the given month and of the five months before it, in ascending order;
    ''' for March that is October through March.
    ''' </summary>
    Private Function GetObdobi(mesic As Date) As List(Of Date)
        mesic = Prvniho(mesic)
        Dim result As New List(Of Date)
        For i = 0 To 5
            result.Add(DateAdd(DateInterval.Month, -i, mesic))
        Next
        result.Sort()
        Return result
    End Function

    Private Function ParseRadek(radek As String) As ABOPlatebniTransakce
        Dim result As New ABOPlatebniTransakce
        ' Records shorter than 128 characters, or not starting with "075", are skipped by
        ' returning Nothing, which Parse does not add.
        If radek.Length < 128 Then Return Nothing
        Dim s As String = radek.Substring(0, 3)
        If s <> "075" Then Return Nothing

        s = radek.Substring(19, 16)
        result.UcetProtistrany = s.Trim

        s = radek.Substring(48, 12)
        result.Castka = 0
        ' The last two of the 12 digits are hundredths, so "000000012345" becomes "0000000123.45",
        ' or 123.45. The period is read under the invariant culture. If parsing fails, Castka stays
        ' 0.
        Decimal.TryParse(String.Format("{0}.{1}", s.Substring(0, 10), s.Substring(10, 2)), NumberStyles.Number, CultureInfo.InvariantCulture, result.Castka)

        s = radek.Substring(61, 10)
        result.VS = s.TrimStart("0")
        ' A variable symbol longer than four digits is read as a personal number followed by MM
        ' and yy; "1230507" gives personal number 123, month 05 and year 07.
        If Not String.IsNullOrEmpty(result.VS) AndAlso result.VS.Length > 4 Then
            Dim obd_roku_VS As String = result.VS.Substring(0, result.VS.Length - 4)
            Dim obd_mesice_VS As String = result.VS.Substring(result.VS.Length - 4, 2)
            Dim obd_roku_SS As String = result.VS.Substring(result.VS.Length - 2, 2)
            Dim obd_roku As Integer
            Dim obd_mesice As Date
            obd_mesice = Date.MinValue
            If IsNumeric(obd_roku_VS) And IsNumeric(obd_mesice_VS) And IsNumeric(obd_roku_SS) Then
                If Integer.TryParse(obd_roku_VS, obd_roku) = False Then obd_roku = 0
                Try
                    ' A month outside 1 to 12, or a failing ParseExact, leaves obd_mesice at
                    ' Date.MinValue, which sends the code into the fallback below.
                    If CInt(obd_mesice_VS) > 0 AndAlso CInt(obd_mesice_VS) < 13 Then
                        obd_mesice = Date.ParseExact(obd_mesice_VS & obd_roku_SS, "MMyy", CultureInfo.InvariantCulture)
                    End If
                Catch e As Exception

                End Try
            End If
            ' Without a valid period, the filter's month becomes the period and obd_roku is reset
            ' to 0. The personal-number match is then skipped, and the client can only come from
            ' the RADA symbols.
            If obd_mesice = Date.MinValue Then
                obd_roku = 0
                Select Case agenda
                    Case TypAgendy.Obedy
                        obd_mesice = CType(filtr, ObedFiltr).Mesic
                    Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                        obd_mesice = CType(filtr, PlatbaFiltr).Mesic
                End Select
                result.Obdobi = obd_mesice
            End If


            If obd_mesice <> Date.MinValue And obd_roku <> 0 Then
                result.Obdobi = obd_mesice

                ' The first client whose OSCIS equals the leading number is taken; when none
                ' matches, KLIENT_ID is left as it was.
                Dim resultklient As SpSeznamKlientuABOResult = (From k In aktualniKlienti
                             Where k.OSCIS = obd_roku
                             Select k).FirstOrDefault
                If resultklient IsNot Nothing Then
                    result.KLIENT_ID = resultklient.ID.Value
                    result.KLIENT_PRAJM = resultklient.PRAJM
                End If
            End If

            If result.KLIENT_ID = 0 Then
                ' Fallback match: the whole variable symbol must equal a RADA symbol exactly, and
                ' that row's KLIENT must also be in aktualniKlienti.
                Dim resultrada As RADA_VS = (From r In radyVS Where r.VS = result.VS).FirstOrDefault
                If resultrada IsNot Nothing Then
                    Dim resultklient As SpSeznamKlientuABOResult = (From k In aktualniKlienti
                                Where k.ID = resultrada.KLIENT
                                Select k).FirstOrDefault
                    If resultklient IsNot Nothing Then
                        result.KLIENT_ID = resultklient.ID.Value
                        result.KLIENT_PRAJM = resultklient.PRAJM
                    End If
                End If
            End If

            ' The owed amount is the row for this client whose MESICROK equals the period
            ' formatted as MMyy; when no row matches, the MAPLATIT fields are left unset.
            If result.KLIENT_ID <> 0 Then
                Select Case agenda
                    Case TypAgendy.Platba_Klasicky
                        If VsechnyPlatby.ContainsKey(result.KLIENT_ID) Then
                            ' This cast works because each loader stores {x}.ToList, which is a
                            ' List of that loader's result type.
                            Dim platba As SpPS9BeginPlatbaResult = CType(VsechnyPlatby(result.KLIENT_ID), List(Of SpPS9BeginPlatbaResult)).Where(Function(kp) kp.MESICROK = obd_mesice.ToString("MMyy")).FirstOrDefault
                            If platba IsNot Nothing Then
                                result.MAPLATIT_UKONY = platba.BUDEPLATIT
                            End If
                        End If
                    Case TypAgendy.Platba_Spojeny
                        If VsechnyPlatby.ContainsKey(result.KLIENT_ID) Then
                            Dim platba As SpPS9BeginSpojenaPlatbaResult = CType(VsechnyPlatby(result.KLIENT_ID), List(Of SpPS9BeginSpojenaPlatbaResult)).Where(Function(kp) kp.MESICROK = obd_mesice.ToString("MMyy")).FirstOrDefault
                            If platba IsNot Nothing Then
                                ' Splits the total into services and meals, treating a missing
                                ' STRAVA as 0; BUDEPLATIT 1500 with STRAVA 400 gives services 1100
                                ' and meals 400.
                                result.MAPLATIT_UKONY = CDec(platba.BUDEPLATIT) - CDec(IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA))
                                result.MAPLATIT_STRAVA = IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA)
                            End If
                        End If
                    Case TypAgendy.Platba_Spojeny_Dopredu
                        If VsechnyPlatby.ContainsKey(result.KLIENT_ID) Then
                            Dim platba As SpPS9BeginSpojenaPlatbaDopreduResult = CType(VsechnyPlatby(result.KLIENT_ID), List(Of SpPS9BeginSpojenaPlatbaDopreduResult)).Where(Function(kp) kp.MESICROK = obd_mesice.ToString("MMyy")).FirstOrDefault
                            If platba IsNot Nothing Then
                                result.MAPLATIT_UKONY = CDec(platba.BUDEPLATIT) - CDec(IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA))
                                result.MAPLATIT_STRAVA = IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA)
                            End If
                        End If
                    Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                        If VsechnyPlatby.ContainsKey(result.KLIENT_ID) Then
                            Dim platba As SpPS9BeginSpojenaPlatbaDopreduVratkaResult = CType(VsechnyPlatby(result.KLIENT_ID), List(Of SpPS9BeginSpojenaPlatbaDopreduVratkaResult)).Where(Function(kp) kp.MESICROK = obd_mesice.ToString("MMyy")).FirstOrDefault
                            If platba IsNot Nothing Then
                                ' The refund is also taken out of the services part; BUDEPLATIT
                                ' 1500, STRAVA 400 and VRATKA 100 give services 1000, meals 400
                                ' and refund 100, which add back up to 1500.
                                result.MAPLATIT_UKONY = CDec(platba.BUDEPLATIT) - CDec(IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA)) - CDec(IIf(platba.VRATKA Is Nothing, 0, platba.VRATKA))
                                result.MAPLATIT_STRAVA = IIf(platba.STRAVA Is Nothing, 0, platba.STRAVA)
                                result.MAVRATKA = IIf(platba.VRATKA Is Nothing, 0, platba.VRATKA)
                            End If
                        End If
                    Case TypAgendy.Obedy
                        If VsechnyPlatby.ContainsKey(result.KLIENT_ID) Then
                            Dim platba As SpPS9BeginObedNEWResult = CType(VsechnyPlatby(result.KLIENT_ID), List(Of SpPS9BeginObedNEWResult)).Where(Function(kp) kp.MESICROK = obd_mesice.ToString("MMyy")).FirstOrDefault
                            If platba IsNot Nothing Then
                                result.MAPLATIT_STRAVA = platba.BUDEPLATIT
                            End If
                        End If
                End Select
                ' A client who owes nothing is never assigned. Otherwise the transaction is
                ' assigned only when Castka equals the sum of the parts exactly, so paying 1500
                ' against 1000 + 400 + 100 assigns it and paying 1499 does not. MAVRATKA is set
                ' only in the refund agenda.
                If result.MAPLATIT_UKONY = 0 And result.MAPLATIT_STRAVA = 0 Then
                    result.Priradit = False
                Else
                    result.Priradit = result.Castka = result.MAPLATIT_UKONY + result.MAPLATIT_STRAVA + result.MAVRATKA
                End If


            End If
        End If
        s = radek.Substring(71, 10)
        ' The constant symbol keeps only the first four of its ten characters, with no trimming.
        result.KS = s.Substring(0, 4)

        s = radek.Substring(81, 10)
        result.SS = s.TrimStart("0")

        ' The value date is ddMMyy in the 2000s, so "310107" gives day 31, month 1, year 2007. An
        ' invalid date falls back to Today.
        s = radek.Substring(91, 6)
        Try
            result.DatumValuty = New Date(2000 + CInt(s.Substring(4, 2)), s.Substring(2, 2), s.Substring(0, 2))
        Catch ex As Exception
            result.DatumValuty = Today
        End Try

        s = radek.Substring(97, 20)
        ' The 20-character additional field is kept as is, padding included.
        result.DoplnujiciUdaj = s


        s = radek.Substring(122, 6)
        ' The due date uses the same ddMMyy layout but has no Try, so an invalid value throws and
        ' Parse drops the whole line.
        result.DatumSplatnosti = New Date(2000 + CInt(s.Substring(4, 2)), s.Substring(2, 2), s.Substring(0, 2))

        Return result
    End Function

    ''' <summary>
    ''' Keeps only digit characters and strips leading zeros, so "045/1234" becomes "451234".
    ''' Comparing a String to Nothing is also true for "", so both give "".
    ''' </summary>
    Private Function GetDigitalRC(rc As String) As String
        If rc = Nothing Then Return ""
        Dim result As String = ""
        For i = 0 To rc.Length - 1
            Dim c = rc(i)
            If Char.IsDigit(c) Then
                result &= c
            End If
        Next
        Return result.TrimStart("0")
    End Function


    Private Function GetVS(datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        ' A variable symbol is produced only when cstyp is "1"; otherwise the result is an empty
        ' string.
        If Me.myConfigUser.cstyp = "1" Then
            Return GetVSSS(myConfigUser.csvs, datum, klient, oscis, okrsek)
        Else
            Return ""
        End If
    End Function

    Private Function GetSS(datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        ' A specific symbol is produced unless csusess is "0".
        If Me.myConfigUser.csusess <> "0" Then
            Return GetVSSS(myConfigUser.csss, datum, klient, oscis, okrsek)
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Expands the template tokens, then removes spaces, dashes, periods and slashes. If any step
    ''' throws, the exception is swallowed and the function returns Nothing, the default for String.
    ''' </summary>
    Private Function GetVSSS(source As String, datum As Date, klient As Integer, oscis As String, okrsek As Integer) As String
        Dim v As String = source
        Try
            ' "yyyy" has to be replaced before "yy"; in the other order, a four-digit token would
            ' become the two-digit year written twice. The lowercase "mm" stands for the month.
            v = Replace(v, "yyyy", datum.ToString("yyyy"))
            v = Replace(v, "yy", datum.ToString("yy"))
            v = Replace(v, "mm", datum.ToString("MM"))
            v = Replace(v, "OC", NTS(oscis))
            If v.Contains("OK") Then
                v = Replace(v, "OK", NTS(Udaj(okrsek, "CISLO", "OKRSEK")))
            End If
            ' RA inserts the number's value as is, while RB pads it to four digits, so 7 becomes
            ' "0007". If NajdiRACislo has no value, .Value throws and the whole result becomes
            ' Nothing.
            If InStr(v, "RA") > 0 Then
                v = Replace(v, "RA", NajdiRACislo(klient, Nothing, datum, myContext).Value)
            End If
            If InStr(v, "RB") > 0 Then
                v = Replace(v, "RB", String.Format("{0:0000}", NajdiRACislo(klient, Nothing, datum, myContext)))
            End If
            v = Replace(v, " ", "")
            v = Replace(v, "-", "")
            v = Replace(v, ".", "")
            v = Replace(v, "/", "")
            ' A positive invoice prefix is prepended as text, so prefix 9 and symbol "12345" give
            ' "912345".
            If myConfig.PrefixFaktury > 0 Then
                Return myConfig.PrefixFaktury.ToString & v
            Else
                Return v
            End If
        Catch ex As Exception
        End Try
    End Function


End Class
