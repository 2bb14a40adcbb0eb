' Fills one postal payment slip for each data record, and sets page breaks from the tag given to
' the constructor. The Detail Format handler counts slips to decide where pages break, then writes
' configuration values and record fields into boxes, one character per box: the transaction code,
' the variable symbol from OSCIS and MESICROK, the amount BUDEPLATIT, the addresses, the account
' number, and the payer's name and address. The constructor loads the context, the database config
' and the user settings, which the other methods read. A rounding routine takes a group footer and
' shows the rounded total and the difference. A separate routine fills the variable and specific
' symbol boxes in one of two formats, chosen by a setting cached in static variables.
Imports DevExpress
Partial Public Class rptSlozenkyA2
    Inherits clsWelberioReport

    Private WithEvents txtZpravaProPrijemce As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    ''' <summary>
    ''' Declared WithEvents so that Detail_Format can attach to its Format event with a Handles
    ''' clause.
    ''' </summary>
    Public WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' The tag picks the paging rule in Detail_Format; the settings singleton supplies the
    ''' transaction code, addresses, account and symbol formats read for every record.
    ''' </summary>
    Sub New(ByVal tag As String)
        ' Toto volání požaduje Návrhář.
        InitializeComponent()
        ' VB names are case-insensitive, so the parameter hides the field; without Me. the
        ' assignment would copy the parameter onto itself.
        Me.tag = tag
        muzuBarvitRadkyZprincipu = False

        ' The context must be created first because LoadDBConfig reads from it; myConfig is used
        ' later to pick the rounding method.
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)

        myuserSettings = clsKonfiguraceUser.GetSingleton
    End Sub


    ''' <summary>
    ''' Runs once for each record, just before its Detail section is laid out, so every property and
    ''' text set here applies only to that record's slip.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' A Static local in an instance method keeps its value for the life of this report object.
        ' It counts the slips printed since the last forced page break and is never reset at the
        ' start of a run.
        Static tisknuto As Long

        ' Only an exact match of the whole tag takes this branch, which gives three slips per
        ' page. The counter goes 1 (None), 2 (None), 3 (After, then reset to 0).
        If tag = "slozenky A" Then
            tisknuto += 1L
            If tisknuto = 3 Then                                  'kazdou 3. slozenku prejdi na novou stranku
                ' NewPage is a property of the section, so it stays set until it is changed; every
                ' branch sets it explicitly so that a value left over from the previous record
                ' does not carry into this one.
                CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                tisknuto = 0
            Else
                CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            End If
        Else
            ' Tags containing A1 break after every slip and tags containing A3 never break;
            ' neither branch touches the counter. The A1 test comes first, so a tag containing
            ' both takes the A1 rule.
            If tag.Contains("A1") Then                              'slozenky A jsou na 2 listech (samostatne davky a vubec co se tyka slozenek do schranky A jsou jen tonery bez tisku
                CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
            ElseIf tag.Contains("A3") Then
                CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
            Else
                ' All other tags give two slips per page: 1 (None), 2 (After, reset to 0).
                tisknuto += 1L
                If tisknuto = 2 Then                                  'kazdou 2. slozenku prejdi na novou stranku
                    CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
                    tisknuto = 0
                Else
                    CType(Me.Sections("Detail"), GrapeCity.ActiveReports.SectionReportModel.Detail).NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.None
                End If
            End If

        End If


        ' hodnota prvního kralíčku kódu transakce z konfigurace
        CType(Me.Sections("Detail").Controls("txtTRKOD1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(myuserSettings.atrkod, 1, 1)
        ' hodnota druhého kralíčku kódu transakce z konfigurace
        CType(Me.Sections("Detail").Controls("txtTRKOD2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(myuserSettings.atrkod, 2, 1)
        ' hodnota třetího kralíčku kódu transakce z konfigurace
        CType(Me.Sections("Detail").Controls("txtTRKOD3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(myuserSettings.atrkod, 3, 1)
        ' The whole code plus a trailing "<" goes in one box. Mid returns an empty string for
        ' positions past the end, so a code shorter than three characters leaves its later single
        ' boxes blank.
        CType(Me.Sections("Detail").Controls("txtTRKOD"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.atrkod + "<"
        'kralicky "1. kralicek (pole) prvni znak OSCIS (variabilni symbol bez mesicniku)
        CType(Me.Sections("Detail").Controls("txtVs1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("OSCIS").Value, String), 1, 1)
        'kralicky "2." kralicek (pole) druhy znak OSCIS (variabilni symbol bez mesicniku)
        CType(Me.Sections("Detail").Controls("txtVs2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("OSCIS").Value, String), 2, 1)
        'kralicky "3." kralicek (pole) treti znak OSCIS (variabilni symbol bez mesicniku) 
        CType(Me.Sections("Detail").Controls("txtVs3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("OSCIS").Value, String), 3, 1)
        'kralicky "4." kralicek (pole) ctvrty znak OSCIS (variabilni symbol bez mesicniku) 
        CType(Me.Sections("Detail").Controls("txtVs4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("OSCIS").Value, String), 4, 1)
        'kralicky "5." kralicek (pole) paty znak OSCIS (variabilni symbol bez mesicniku) 
        CType(Me.Sections("Detail").Controls("txtVs5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("OSCIS").Value, String), 5, 1)
        'kralicky "6." kralicek (pole) sesty znak OSCIS (variabilni symbol bez mesicniku) 
        CType(Me.Sections("Detail").Controls("txtVs6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("OSCIS").Value, String), 6, 1)
        'kralicky "7." kralicek (pole) prvni znak MESICROK (variabilni symbol bez cisla objektu)
        CType(Me.Sections("Detail").Controls("txtVs7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("MESICROK").Value, String), 1, 1)
        'kralicky "8." kralicek (pole) druhy znak MESICROK (variabilni symbol bez cisla objektu)
        CType(Me.Sections("Detail").Controls("txtVs8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("MESICROK").Value, String), 2, 1)
        'kralicky "9." kralicek (pole) treti znak MESICROK (variabilni symbol bez cisla objektu)
        CType(Me.Sections("Detail").Controls("txtVs9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("MESICROK").Value, String), 3, 1)
        'kralicky "10." kralicek (pole) ctvrty znak MESICROK (variabilni symbol bez cisla objektu)
        CType(Me.Sections("Detail").Controls("txtVs10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Me.Fields("MESICROK").Value, String), 4, 1)
        'kralicky "14." kralicek (pole) prazdny nebo znak cisly 10 tisic (kc)
        CType(Me.Sections("Detail").Controls("txtKc4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(IIf(CType(Me.Fields("BUDEPLATIT").Value, Decimal) < 10000D, "=", Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 1, 1)), String)
        'kralicky "15." kralicek (pole) prazdny nebo znak tisic kc
        CType(Me.Sections("Detail").Controls("txtKc5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(IIf(CType(Me.Fields("BUDEPLATIT").Value, Decimal) < 1000D, "=", Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 2, 1)), String)
        'kralicky "16." kralicek (pole) prazdny nebo znak stovek kc
        CType(Me.Sections("Detail").Controls("txtKc6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(IIf(CType(Me.Fields("BUDEPLATIT").Value, Decimal) < 100D, "=", Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 3, 1)), String)
        'kralicky "17." kralicek (pole) prazdny nebo znak desitek kc
        CType(Me.Sections("Detail").Controls("txtKc7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(IIf(CType(Me.Fields("BUDEPLATIT").Value, Decimal) < 10D, "=", Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 4, 1)), String)
        'kralicky "18." kralicek (pole) prazdny nebo znak jednotek kc
        CType(Me.Sections("Detail").Controls("txtKc8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(IIf(CType(Me.Fields("BUDEPLATIT").Value, Decimal) < 1D, "=", Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 5, 1)), String)
        'kralicky "19." kralicek (pole) znak DESETINNE MISTA HAL
        CType(Me.Sections("Detail").Controls("txtKc9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 7, 1)
        'kralicky "20." kralicek (pole) znak JEDNOTKY HAL
        CType(Me.Sections("Detail").Controls("txtKc10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 8, 1)
        'cislovky ve slovnich polich
        CType(Me.Sections("Detail").Controls("txtCastkaKc"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "=" & (Format(Fix(CType(Me.Fields("BUDEPLATIT").Value, Decimal)), "0"))
        ' The amount is formatted as "00000.00", which gives exactly eight characters for amounts
        ' under 100000. For 1234.5 this is "01234.50", so the crown boxes above get "=", "1", "2",
        ' "3", "4", where "=" fills leading places below the value. Characters 7–8 give the halers
        ' "50". Position 6 is the decimal separator of the current culture.
        CType(Me.Sections("Detail").Controls("txtCastkaHal1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 7, 2)
        ' Both haler boxes get the same two digits.
        CType(Me.Sections("Detail").Controls("txtCastkaHal2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(Format(Me.Fields("BUDEPLATIT").Value, "00000.00"), 7, 2)
        'variabilni symbol v ramecku
        CType(Me.Sections("Detail").Controls("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = CType(Me.Fields("OSCIS").Value, String) + CType(Me.Fields("MESICROK").Value, String)
        'castka slovy
        If CType(Me.Fields("BUDEPLATIT").Value, Decimal) > 0 Then
            ' Only positive amounts are written out in words; zero or a negative amount leaves the
            ' box empty.
            CType(Me.Sections("Detail").Controls("txtSlovy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Slovy(CType(Me.Fields("BUDEPLATIT").Value, Decimal))
        Else
            CType(Me.Sections("Detail").Controls("txtSlovy"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
        End If
        'adresa vpravo dole
        CType(Me.Sections("Detail").Controls("txtAdresaL1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa1slozenka
        ' The same three address settings fill both the left and the right address blocks.
        CType(Me.Sections("Detail").Controls("txtAdresaL2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa2slozenka
        CType(Me.Sections("Detail").Controls("txtAdresaL3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa3slozenka
        'adresa vlevo
        CType(Me.Sections("Detail").Controls("txtAdresaP1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa1slozenka
        CType(Me.Sections("Detail").Controls("txtAdresaP2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa2slozenka
        CType(Me.Sections("Detail").Controls("txtAdresaP3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myuserSettings.adresa3slozenka
        'cislo uctu
        Dim myString As String = myuserSettings.ucetslozenka
        ' The full account string is shown as it is in one box; the branch below spreads it over
        ' character boxes.
        CType(Me.Sections("Detail").Controls("txtxUcet"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = myString

        ' With an empty account setting, or one without "/", the per-character account and bank
        ' code boxes are not written, so they keep whatever text they already held.
        If myString <> "" Then

            Dim cUcet As String = ""
            Dim cTypUctu As String = ""

            ' InStr returns the position of the slash, and any nonzero position counts as True.
            If InStr(myString, "/") Then

                Dim ic As Integer
                ' For "19-123456789/0100" the account part is "19-123456789" and the bank code is
                ' "0100". With more than one slash, only the text between the first and second
                ' slash is used as the bank code.
                cUcet = Split(myString, "/")(0)
                cTypUctu = Split(myString, "/")(1)

                ' The bank code fills four boxes; a shorter code leaves the trailing boxes empty
                ' and a longer one is cut off.
                For ic = 1 To 4
                    CType(Me.Sections("Detail").Controls("txtKod" & ic), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(cTypUctu, ic, 1)
                Next ic
                ' Hyphens are removed and the account is padded on the left to 16 characters so
                ' that it is right-aligned. "19123456789" (11 characters) gets five leading
                ' spaces. More than 16 characters gives Space a negative count, which raises an
                ' ArgumentException.
                cUcet = Replace(cUcet, "-", "")
                cUcet = Space(16 - Len(cUcet)) + cUcet
                For ic = 1 To 16
                    CType(Me.Sections("Detail").Controls("txtUcet" & ic), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(cUcet, ic, 1)
                Next ic
            End If
        End If


        VSaSSFormatSlozenka()


        'cislovky 1 az 17 jmenovka  (pole)
        Dim ic1 As Integer
        ' Each of these loops writes one character per box. Values shorter than the box count
        ' leave the trailing boxes empty, and longer values are cut: 17 characters for the name,
        ' surname, street and town, and 5 for the postal code.
        For ic1 = 1 To 17
            CType(Me.Sections("Detail").Controls("txtJm" & ic1), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("jmeno").Value, String), ic1, 1)
        Next ic1

        'cislovky 1 az 17 prijmeni (pole)
        Dim ic2 As Integer
        For ic2 = 1 To 17
            CType(Me.Sections("Detail").Controls("txtPr" & ic2), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("prijmeni").Value, String), ic2, 1)
        Next ic2

        'cislovky 1 az 17 ulice (pole)
        Dim ic3 As Integer
        For ic3 = 1 To 17
            CType(Me.Sections("Detail").Controls("txtUl" & ic3), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("ulice").Value, String), ic3, 1)
        Next ic3

        'cislovky 1 az 5 psc
        Dim ic4 As Integer
        For ic4 = 1 To 5
            CType(Me.Sections("Detail").Controls("txtPs" & ic4), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("psc").Value, String), ic4, 1)
        Next ic4

        'cislovky 1 az 17 mesto (pole)
        Dim ic5 As Integer
        For ic5 = 1 To 17
            CType(Me.Sections("Detail").Controls("txtMe" & ic5), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(CType(Fields("mesto").Value, String), ic5, 1)
        Next ic5

    End Sub

#Region "zaokrouhlovaci pravidla"
    ''' <summary>
    ''' Expects a GroupFooter as sender, containing txtCelkemSum, txtPoZaokrouhleni and
    ''' txtZaokrouhleni. It reads the summed total, rounds it with the configured method, and shows
    ''' the rounded total and the difference (rounded minus sum). For example, a sum of 123.40
    ''' rounded to 123.00 shows a difference of -0.40.
    ''' </summary>
    Protected Sub Stvrzenky_Zaokrouhleni(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Any failure, such as a missing control, a different sender type or a value that is not
        ' numeric, is swallowed, and both texts stay as they were.
        Try
            Dim souhrn As Decimal = CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtCelkemSum"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            Dim zaokrouhleno As Decimal = Zaokrouhlit(souhrn, myConfig.ZpusobZaokrouhlovani)
            ' "C" formats the value using the currency of the current culture.
            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtPoZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = zaokrouhleno.ToString("C")
            CType(CType(sender, GrapeCity.ActiveReports.SectionReportModel.GroupFooter).Controls("txtZaokrouhleni"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = (zaokrouhleno - souhrn).ToString("C")
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "vs a ss format"
    ''' <summary>
    ''' If the type setting is "1", the variable symbol is built from OSCIS and MESICROK and a
    ''' specific symbol can be added. Any other type fills the variable symbol from the csvs
    ''' template and clears the specific symbol box.
    ''' </summary>
    Protected Sub VSaSSFormat()                                                 ' vyplni kod z konfigurace do listu
        ' Three spaces mark "not loaded yet". The settings are read on the first call and kept for
        ' the life of this object, so later changes to the settings are not picked up. A setting
        ' that is itself three spaces is read again on every call.
        Static cstyp As String = "   "
        Static csusess As String = "   "
        Dim cvs As String
        Dim css As String = ""

        If cstyp = "   " Then cstyp = myuserSettings.cstyp
        If csusess = "   " Then csusess = myuserSettings.csusess

        ' Only the exact string "1" selects the classic format.
        Select Case cstyp
            Case "1"                                                                                            'klasicky format vs/ss
                ' The same concatenation as the framed variable symbol in Detail_Format, with
                ' OSCIS passed through NTS first.
                cvs = NTS(Me.Fields("OSCIS").Value) & Me.Fields("MESICROK").Value.ToString                         'vs
                ' If csusess is "0", this csvs-based value stays in css and is written into txtSS
                ' at the end; otherwise it is replaced by the csss template.
                css = ReplaceVSSS(myuserSettings.csvs)
                Try
                    ' Each control write has its own Try, so a label that is missing from the
                    ' layout does not stop the writes that follow.
                    CType(Me.Sections("Detail").Controls("lblCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "VS:"         'nastav vs a ss do pravych ramecku
                Catch ex As Exception

                End Try
                If csusess <> "0" Then
                    css = ReplaceVSSS(myuserSettings.csss)
                    Try
                        CType(Me.Sections("Detail").Controls("lblSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = "SS:"
                        CType(Me.Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = css
                    Catch ex As Exception

                    End Try
                End If
            Case Else                                                                     'univerzalni format
                ' In this branch css is still "", so the final write clears txtSS.
                cvs = ReplaceVSSS(myuserSettings.csvs)
        End Select
        ' Both writes share one Try; if txtCislo is missing, the exception skips the txtSS write
        ' as well.
        Try
            CType(Me.Sections("Detail").Controls("txtCislo"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = cvs
            CType(Me.Sections("Detail").Controls("txtSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = css
        Catch ex As Exception

        End Try

    End Sub

#End Region
End Class
