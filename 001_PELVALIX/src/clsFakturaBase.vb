' Provides shared behaviour for ActiveReports section reports that print totals, payment symbols
' and QR payment data from the current record. The parameterised constructor loads a data context,
' the database configuration and per-user settings, which the other methods read. FetchData copies
' each record's FAKDETAIL items into Polozky, and QR_Castka later sums them. VSaSSFormat and
' VSaSSFormatSlozenka fill symbol text boxes in the Detail section, either from fixed fields or
' from user templates that ReplaceVSSS expands against the current record. VytvorCustomizedConfig
' copies configured name, address, tax and bank values into customisable labels.
Imports GrapeCity.ActiveReports
Public Class clsFakturaBase
    Inherits clsWelberioReport
    Protected DatumOd As Date
    Protected DatumDo As Date
    Protected SkupinaUkonu As Integer
    Protected FakultativniZvlast As Boolean
    ''' <summary>
    ''' Replaced on every fetched record, so it always holds the items of the record currently being
    ''' printed.
    ''' </summary>
    Protected Polozky As List(Of FAKDETAIL)
    Protected myConfig As clsKonfigurace
    Protected myContext As DDataContext = Nothing
    Dim myuserSettings As clsKonfiguraceUser = Nothing


    ''' <summary>
    ''' Read only by the "AG" token in ReplaceVSSS, which prints (value + 1) * 1111, so the enum
    ''' value selects a four-digit repeated block.
    ''' </summary>
    Protected Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum
    ''' <summary>
    ''' Leaves myContext, myConfig and myuserSettings unset, so rounding, symbol formatting and
    ''' label customisation need the other constructor.
    ''' </summary>
    Public Sub New()
        muzuBarvitRadkyZprincipu = False
    End Sub

    Public Sub New(ByVal datumOd As Date, ByVal datumDo As Date, ByVal skupinaUkonu As Integer, FakultativniZvlast As Boolean)
        Me.DatumOd = datumOd
        Me.DatumDo = datumDo
        Me.SkupinaUkonu = skupinaUkonu
        Me.FakultativniZvlast = FakultativniZvlast
        muzuBarvitRadkyZprincipu = False

        ' The context must exist before LoadDBConfig reads through it; ReplaceVSSS also reuses it
        ' for the "RA" and "RB" lookups.
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)
        myuserSettings = clsKonfiguraceUser.GetSingleton()
    End Sub

    Private Sub clsFakturaBase_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Skips records with no bound fields; otherwise the item collection is copied into a list
        ' so QR_Castka can sum it.
        If Me.Fields.Count <> 0 Then
            Polozky = CType(Me.Fields("FAKDETAILs").Value, IEnumerable(Of FAKDETAIL)).ToList()
        End If
    End Sub

    ''' <summary>
    ''' Intended as a group-footer format handler, because sender is cast to GroupFooter and must
    ''' contain txtCelkemSum, txtPoZaokrouhleni and txtZaokrouhleni.
    ''' </summary>
    Protected Sub Stvrzenky_Zaokrouhleni(sender As Object, e As EventArgs)
        Try
            Dim TotalOriginal As Decimal
            Dim TotalZaokrouhleny As Decimal
            TotalOriginal = CDec(CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls.Item("txtCelkemSum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value)
            TotalZaokrouhleny = Zaokrouhlit(TotalOriginal, myConfig.ZpusobZaokrouhlovani)

            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls.Item("txtPoZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = TotalZaokrouhleny.ToString("C")
            ' The difference is rounded minus original, e.g. if Zaokrouhlit turns 123.40 into
            ' 123.00 this shows -0.40; any failure above leaves all three boxes unchanged.
            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls.Item("txtZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (TotalZaokrouhleny - TotalOriginal).ToString("C")
        Catch ex As Exception

        End Try
    End Sub

    Protected Sub VSaSSFormat()
        ' Static locals keep their value between calls on the same report, so each setting is read
        ' once; the three-space value marks "not loaded yet".
        Static odsadit As String = "   "
        Static odsaditss As String = "   "
        If odsadit = "   " Then
            odsadit = myuserSettings.cstyp
        End If
        If odsaditss = "   " Then
            odsaditss = myuserSettings.csusess
        End If

        Dim VS As String
        Dim SS As String
        If DataSource Is Nothing Then
            'Pro DataDynamics Reports
        End If

        ' Without the template mode, VS is the last six characters of OSCIS followed by MESICROK,
        ' e.g. "12345678" and "0324" give "3456780324".
        If odsadit <> "1" Then
            VS = Right(NTS(Me.Fields("OSCIS").Value), 6) & CStr(Me.Fields("MESICROK").Value)
        Else
            VS = ReplaceVSSS(myuserSettings.csvs)
            Try
                CType(Sections("Detail").Controls("lblCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "VS:"
            Catch ex As Exception
            End Try
            ' SS is assigned only here, so in the other branch or when csusess is "0" it stays
            ' Nothing and txtSS is written as Nothing below.
            If odsaditss <> "0" Then
                SS = ReplaceVSSS(myuserSettings.csss)

                Try
                    CType(Sections("Detail").Controls("lblSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "SS:"
                    CType(Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = SS
                Catch ex As Exception
                End Try
            End If
        End If

        Dim vys As String
        vys = ReplaceVSSS(myuserSettings.csys)
        ' Each control block has its own Try, so a layout lacking one of these boxes skips only
        ' that block.
        Try
            CType(Sections("Detail").Controls("lblVar"), GrapeCity.ActiveReports.SectionReportModel.TextBox).ZOrder = 10
            CType(Sections("Detail").Controls("lblVar"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "TYP:"
            CType(Sections("Detail").Controls("txtVar"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = vys
        Catch ex As Exception
        End Try

        Try
            CType(Sections("Detail").Controls("txtCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = VS
            CType(Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = SS
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Expands a template of letter tokens with values from the current record; if anything fails,
    ''' the function returns Nothing because its result is never assigned.
    ''' </summary>
    Private Function ReplaceVSSS(Source As String) As String
        Dim Cislo As String = Source
        If DataSource Is Nothing Then
            'Pro DataDynamics Reports
        End If

        Try
            ' "T" is swapped for the ChrW(1) placeholder first, so a T inside values substituted
            ' later is not taken for the route token; the placeholder is filled near the end.
            Cislo = Replace(Cislo, "T", ChrW(1))
            ' MESICROK is read as MMYY and "yyyy" is replaced before "yy"; with "0324", yyyy gives
            ' "2024", yy gives "24" and mm gives "03".
            Cislo = Replace(Cislo, "yyyy", Format(CInt("20" & Right(CStr(Me.Fields("MESICROK").Value), 2)), "0000"))
            Cislo = Replace(Cislo, "yy", Format(CInt(Right(CStr(Me.Fields("MESICROK").Value), 2)), "00"))
            Cislo = Replace(Cislo, "mm", Format(CInt(Left(CStr(Me.Fields("MESICROK").Value), 2)), "00"))
            Cislo = Replace(Cislo, "OC", NTS(Me.Fields("OSCIS").Value))
            Cislo = Replace(Cislo, "RC", NTS(Me.Fields("RODNE").Value))
            Cislo = Replace(Cislo, "CR", NTS(Me.Fields("CJEDNACI").Value))
            ' The district lookup runs only when the token is present, avoiding a database read
            ' per record otherwise.
            If Cislo.Contains("OK") Then
                Cislo = Replace(Cislo, "OK", NTS(Udaj(CInt(Me.Fields("OKRSEK").Value), "CISLO", "OKRSEK")))
            End If
            Cislo = Replace(Cislo, "AG", CStr((Typ_SlozenkyA2 + 1) * 1111))
            If Cislo.Contains(ChrW(1)) Then
                Cislo = Replace(Cislo, ChrW(1), NTS(Udaj(CInt(Me.Fields("IDTRASY").Value), "ZKRATKA", "TRASY")))
            End If
            If InStr(Cislo, "RA") > 0 Then
                Dim Rok = 2000 + CInt(Val(Right(CStr(Me.Fields("MESICROK").Value), 2)))
                Dim Mesic = CInt(Left(CStr(Me.Fields("MESICROK").Value), 2))
                ' The month start built from MESICROK, e.g. "0324" gives 1 March 2024, is passed
                ' with the record ID to NajdiRACislo.
                Cislo = Replace(Cislo, "RA", CStr(NajdiRACislo(CLng(Me.Fields("ID").Value), 0, DateSerial(Rok, Mesic, 1), myContext).Value))
            End If
            If InStr(Cislo, "RB") > 0 Then
                Dim Rok = 2000 + CInt(Val(Right(CStr(Me.Fields("MESICROK").Value), 2)))
                Dim Mesic = CInt(Left(CStr(Me.Fields("MESICROK").Value), 2))
                ' Unlike "RA", the lookup result is formatted with at least four digits, so 7
                ' becomes "0007".
                Cislo = Replace(Cislo, "RB", String.Format("{0:0000}", NajdiRACislo(CLng(Me.Fields("ID").Value), 0, DateSerial(Rok, Mesic, 1), myContext)))
            End If
            ' Separators are stripped from the expanded text, so "12/34-5" ends as "12345" before
            ' any prefix.
            Cislo = Replace(Cislo, " ", "")
            Cislo = Replace(Cislo, "-", "")
            Cislo = Replace(Cislo, ".", "")
            Cislo = Replace(Cislo, "/", "")
            ' A positive PrefixFaktury is prepended as its decimal digits; zero or negative adds
            ' nothing.
            If myConfig.PrefixFaktury > 0 Then
                ReplaceVSSS = myConfig.PrefixFaktury.ToString & Cislo
            Else
                ReplaceVSSS = Cislo
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Fills a ten-character symbol as one whole text plus ten single-character boxes txtVs1 to
    ''' txtVs10 (and txtSs1 to txtSs10 for SS).
    ''' </summary>
    Protected Sub VSaSSFormatSlozenka()
        Dim VS As String
        Dim SS As String
        Dim index As Integer = 0
        Static odsadit As String = "   "
        Static odsaditss As String

        If odsadit = "   " Then
            odsadit = myuserSettings.cstypslozenka
        End If
        ' odsaditss starts as Nothing, and VB compares Nothing equal to "", so the setting is
        ' loaded on the first call.
        If odsaditss = "" Then
            odsaditss = myuserSettings.csusessslozenka
        End If

        If DataSource Is Nothing Then
            'Pro DataDynamics Reports
        End If

        If odsadit <> "1" Then
            VS = Right(NTS(Me.Fields("OSCIS").Value), 6) & CStr(Me.Fields("MESICROK").Value)
            ' The fixed form is left-padded with zeros to ten characters; longer values keep only
            ' their first ten characters in the boxes.
            VS = VS.PadLeft(10, "0"c)

            Try
                CType(Sections("Detail").Controls("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = VS
                For index = 1 To 10
                    CType(Sections("Detail").Controls("txtVs" & CStr(index)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(VS, index, 1)
                Next
            Catch ex As Exception
            End Try
        Else
            VS = ReplaceVSSS(myuserSettings.csvsslozenka)
            ' Template results are left-padded with spaces instead, e.g. "123456" becomes four
            ' blanks then the digits, leaving boxes 1 to 4 empty.
            VS = (Space(Math.Max(0, 10 - Len(VS))) & VS)
            Try
                CType(Sections("Detail").Controls("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = VS
                For index = 1 To 10
                    CType(Sections("Detail").Controls("txtVs" & CStr(index)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(VS, index, 1)
                Next
            Catch ex As Exception
            End Try
            If odsaditss <> "0" Then
                SS = ReplaceVSSS(myuserSettings.csssslozenka)
                SS = (Space(Math.Max(0, 10 - Len(SS))) & SS)
                Try
                    CType(Sections("Detail").Controls("txtxSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = SS
                    For index = 1 To 10
                        CType(Sections("Detail").Controls("txtSs" & CStr(index)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(SS, index, 1)
                    Next
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Protected Function QR_Castka() As Decimal
        ' Depends on FetchData having filled Polozky for the current record; the sum of SDPH is
        ' rounded with the configured mode.
        Return Zaokrouhlit(Polozky.Sum(Function(f) f.SDPH), myConfig.ZpusobZaokrouhlovani)
    End Function

    Protected Function QR_Splatnost() As Date
        ' https://www.qr-platba.cz/pro-vyvojare/specifikace-formatu/
        ' SSOT nebo date today

        Dim SSOT As Date = Today
        ' Falls back to today when the due-date field is absent or holds something other than a
        ' Date, such as DBNull.
        If Fields("DSPLATNOSTI") IsNot Nothing Then
            If TypeOf Fields("DSPLATNOSTI").Value Is Date = True Then
                SSOT = CDate(Fields("DSPLATNOSTI").Value)
            End If
        End If

        Return SSOT
    End Function

    Protected Function QR_Text() As String
        ' https://www.qr-platba.cz/pro-vyvojare/specifikace-formatu/

        ' ✗ X-ZPRÁVA, ONAZEV, MesicRok
        ' ✗ Pro příjem poplatků zpracovávaných kreditním instituty (Česká poštabanka)
        ' ✗ Omezení +  max 60 znaků včetně mezer, pokud nemáme žádné č/účtů (např.(1/0), pak max.20 znaků včetně mezer

        Dim tx As String
        Dim rpDate As Date = Nothing

        If Fields("MesicRok") IsNot Nothing Then
            Dim MesicRok = CStr(Fields("MesicRok").Value)
            Dim provider As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
            Try
                ' MesicRok is parsed as MMyy in the invariant culture, e.g. "0324" gives March
                ' 2024; a parse failure leaves the default date.
                rpDate = Date.ParseExact(MesicRok, "MMyy", provider)
            Catch ex As Exception
                rpDate = Nothing
            End Try
        End If

        If Fields("ONAZEV") IsNot Nothing Then
            ' Comparing with Nothing tests for the default date, so an unparsed month prints only
            ' the name, otherwise "name PS 03/2024".
            If rpDate = Nothing Then
                tx = CStr(Fields("ONAZEV").Value)
            Else
                tx = String.Format("{0} PS {1:MM}/{1:yyyy}", Fields("ONAZEV").Value, rpDate)
            End If

        Else
            tx = ""
        End If

        Return tx
    End Function

    Protected Function QR_VS() As String
        Dim VS = ""
        ' Returns an empty string when the field is missing or its value is not a String, e.g. a
        ' number or DBNull; QR_SS and QR_KS follow the same rule.
        If Fields("VS") IsNot Nothing AndAlso TypeOf Fields("VS").Value Is String Then
            VS = CStr(Fields("VS").Value)
        End If
        Return VS
    End Function

    Protected Function QR_SS() As String
        Dim SS = ""
        If Fields("SS") IsNot Nothing AndAlso TypeOf Fields("SS").Value Is String Then
            SS = CStr(Fields("SS").Value)
        End If
        Return SS
    End Function

    Protected Function QR_KS() As String
        Dim KS = ""
        If Fields("KS") IsNot Nothing AndAlso TypeOf Fields("KS").Value Is String Then
            KS = CStr(Fields("KS").Value)
        End If
        Return KS
    End Function

    Public Sub VytvorCustomizedConfig()


        ' Labels are loaded before reading them, so the array contains every customisable label of
        ' this report.
        ForceLoadLabels()
        Dim labels As CustomizedLabel() = GetCustomizedLabels()

        Try

            ' First throws when a label name is absent, which ends the remaining assignments; the
            ' message is shown only under the IDE, yet the labels already set are still saved
            ' below.
            labels.First(Function(f) f.LabelName = "lblDNAZEV").CustomizedText = myConfig.fnazev
            labels.First(Function(f) f.LabelName = "lblDPRAJM").CustomizedText = myConfig.fprijmeni & " " & myConfig.fjmeno
            labels.First(Function(f) f.LabelName = "lblDULICE").CustomizedText = myConfig.fulice
            labels.First(Function(f) f.LabelName = "lblDMESTO").CustomizedText = myConfig.fmesto
            labels.First(Function(f) f.LabelName = "lblDPSC2").CustomizedText = myConfig.fpsc
            labels.First(Function(f) f.LabelName = "lblDICO").CustomizedText = myConfig.fico
            labels.First(Function(f) f.LabelName = "lblDDIC").CustomizedText = myConfig.fdic
            labels.First(Function(f) f.LabelName = "lblDBANKA").CustomizedText = myConfig.fbanka
            labels.First(Function(f) f.LabelName = "lblDUCET").CustomizedText = myConfig.fucet

            'pokud to je report 2, tak jede tento label navic
            If TypeOf Me Is rptFaktura2 Then
                labels.First(Function(f) f.LabelName = "lblVlevo").CustomizedText = myConfig.FakturaTextVlevo
                labels.First(Function(f) f.LabelName = "lblVpravo").CustomizedText = myConfig.FakturaTextVpravo
            End If

        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
        End Try

        AktualizujLabely(labels, "sa")
    End Sub

End Class
