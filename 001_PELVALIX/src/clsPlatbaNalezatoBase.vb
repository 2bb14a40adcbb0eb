' Builds the VS and SS payment identifiers for each report row and writes them into detail-section
' text boxes. It also has a group-footer handler that shows a rounded total and the rounding
' difference. The constructor loads the data context, the database configuration and the
' user-settings singleton, and every later method reads these. VSaSSFormat and VSaSSFormatSlozenka
' either build VS directly from the OSCIS and MESICROK fields or expand a template from user
' settings through ReplaceVSSS. Missing controls and conversion errors are swallowed, so the
' report still renders with those boxes left unchanged.
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class clsPlatbaNalezatoBase
    Inherits clsWelberioReport

    Protected myConfig As clsKonfigurace
    Dim myuserSettings As clsKonfiguraceUser = Nothing
    Protected myContext As DDataContext = Nothing
    ''' <summary>
    ''' ReplaceVSSS turns this into the AG token as (value + 1) * 1111, so 0 gives "1111" and 2
    ''' gives "3333".
    ''' </summary>
    Protected Typ_SlozenkyA2 As PredpisyAUhradyAgendaEnum

    Sub New()
        ' The context must come first because LoadDBConfig reads from it, and myConfig is needed
        ' later for rounding and the invoice prefix.
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)
        myuserSettings = clsKonfiguraceUser.GetSingleton()

    End Sub

    ''' <summary>
    ''' Must be wired to a GroupFooter holding txtCelkemSum, txtPoZaokrouhleni and txtZaokrouhleni.
    ''' The difference is rounded minus raw, so a sum of 123.40 that Zaokrouhlit turns into 123
    ''' shows -0.40.
    ''' </summary>
    Protected Sub Stvrzenky_Zaokrouhleni(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim soucet As Decimal = CDec(CType(CType(sender, GroupFooter).Controls("txtCelkemSum"), TextBox).Value)
            Dim soucetzaokr As Decimal = Zaokrouhlit(soucet, myConfig.ZpusobZaokrouhlovani)
            CType(CType(sender, GroupFooter).Controls("txtPoZaokrouhleni"), TextBox).Text = soucetzaokr.ToString("C")
            CType(CType(sender, GroupFooter).Controls("txtZaokrouhleni"), TextBox).Text = (soucetzaokr - soucet).ToString("C")
        Catch ex As Exception
        End Try
    End Sub
    Protected Sub VSaSSFormat()

        ' Static locals in an instance method keep their value per report instance, so the
        ' settings are read only once. Three spaces marks a value not yet loaded.
        Static cstyp As String = "   "
        Static csusess As String = "   "
        Dim VS As String
        Dim SS As String

        If cstyp = "   " Then cstyp = myuserSettings.cstyp
        If csusess = "   " Then csusess = myuserSettings.csusess

        With DataSource
            If cstyp <> "1" Then
                ' Right returns the whole string when OSCIS is shorter than six characters. For
                ' example, OSCIS "12345678" with MESICROK "0523" gives "3456780523".
                VS = Right(NTS(Fields("OSCIS").Value), 6) & CType(Fields("MESICROK").Value, String)
            Else
                VS = ReplaceVSSS(myuserSettings.csvs)
                Try
                    CType(Me.Sections("Detail").Controls("lblCislo"), TextBox).Text = "VS:"
                Catch ex As Exception
                End Try
                ' When csusess is "0", SS gets no value here.
                If csusess <> "0" Then
                    SS = ReplaceVSSS(myuserSettings.csss)
                    Try
                        CType(Me.Sections("Detail").Controls("lblSS"), TextBox).Text = "SS:"
                        CType(Me.Sections("Detail").Controls("txtSS"), TextBox).Text = SS
                    Catch ex As Exception
                    End Try
                End If
            End If
            ' Both boxes share one Try, so if txtCislo is missing, txtSS is not written either.
            Try
                CType(Me.Sections("Detail").Controls("txtCislo"), TextBox).Text = VS
                CType(Me.Sections("Detail").Controls("txtSS"), TextBox).Text = SS
            Catch ex As Exception
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Expands tokens in a template with values from the current data row. Order matters: "yyyy" is
    ''' replaced before "yy" so the four-digit year is not cut apart. With MESICROK "0523", yyyy
    ''' gives 2023, yy gives 23 and mm gives 05. Replace is case-sensitive here, so only upper-case
    ''' OC, RC, CR, OK, AG, RA and RB match. If any step throws, VS is never assigned and Nothing is
    ''' returned.
    ''' </summary>
    Private Function ReplaceVSSS(Source As String) As String
        Dim VS As String
        Dim SourceString = Source
        With Me.DataSource
            Try
                SourceString = Replace(SourceString, "T", ChrW(1))
                ' The year is 2000 plus the last two digits of MESICROK, and the month comes from
                ' its first two digits.
                SourceString = Replace(SourceString, "yyyy", Format(2000 + CType(Strings.Right(CType(Fields("MESICROK").Value, String), 2), Integer), "0000"))
                SourceString = Replace(SourceString, "yy", Format(CType(Strings.Right(CType(Fields("MESICROK").Value, String), 2), Integer), "00"))
                SourceString = Replace(SourceString, "mm", Format(CType(Strings.Left(CType(Fields("MESICROK").Value, String), 2), Integer), "00"))
                SourceString = Replace(SourceString, "OC", NTS(Fields("OSCIS").Value))
                SourceString = Replace(SourceString, "RC", NTS(Fields("RODNE").Value))
                SourceString = Replace(SourceString, "CR", NTS(Fields("CJEDNACI").Value))


                ' Udaj is called only when the token is present, which avoids a lookup for
                ' templates that do not use OK.
                If SourceString.Contains("OK") Then
                    SourceString = Replace(SourceString, "OK", NTS(Udaj(CType(Fields("OKRSEK").Value, Integer), "CISLO", "OKRSEK")))
                End If

                SourceString = Replace(SourceString, "AG", CStr((Typ_SlozenkyA2 + 1) * 1111))

                ' A capital T of the template is replaced; a T inside values inserted earlier stays.
                If SourceString.Contains(ChrW(1)) Then
                    SourceString = Replace(SourceString, ChrW(1), NTS(Udaj(CType(Fields("IDTRASY").Value, Integer), "ZKRATKA", "TRASY")))
                End If

                If InStr(SourceString, "RA") > 0 Then

                    ' Builds the first day of the row's month as the date passed to NajdiRACislo.
                    Dim rok As Integer = 2000 + CType(Strings.Right(CType(Fields("MESICROK").Value, String), 2), Integer)
                    Dim mesic As Integer = CType(Strings.Left(CType(Fields("MESICROK").Value, String), 2), Integer)

                    SourceString = Replace(SourceString, "RA", NajdiRACislo(Fields("ID").Value, 0, DateSerial(rok, mesic, 1), myContext).Value)
                End If

                If InStr(SourceString, "RB") > 0 Then

                    Dim rok As Integer = 2000 + CType(Strings.Right(CType(Fields("MESICROK").Value, String), 2), Integer)
                    Dim mesic As Integer = CType(Strings.Left(CType(Fields("MESICROK").Value, String), 2), Integer)

                    SourceString = Replace(SourceString, "RB", String.Format("{0:0000}", NajdiRACislo(Fields("ID").Value, 0, DateSerial(rok, mesic, 1), myContext)))
                End If

                ' Separators are removed after substitution, so they are stripped from both the
                ' template and the inserted values.
                SourceString = Replace(SourceString, " ", "")
                SourceString = Replace(SourceString, "-", "")
                SourceString = Replace(SourceString, ".", "")
                SourceString = Replace(SourceString, "/", "")

                ' For example, PrefixFaktury 7 with "20230542" gives "720230542".
                If myConfig.PrefixFaktury > 0 Then
                    VS = myConfig.PrefixFaktury.ToString() + SourceString
                Else
                    VS = SourceString
                End If

            Catch ex As Exception

            End Try
            Return VS
        End With
    End Function
    ''' <summary>
    ''' Writes the identifiers one character per box into txtVs1 to txtVs10 (and txtSs1 to txtSs10),
    ''' with the whole value in txtxVS or txtxSS. Mid shows only the first ten characters of a
    ''' longer value.
    ''' </summary>
    Protected Sub VSaSSFormatSlozenka()

        Static cstyp As String = "   "
        ' With no initializer this starts as Nothing, which VB treats as equal to "", so the first
        ' call loads it.
        Static csusess As String
        Dim VS As String
        Dim SS As String
        Dim i As Integer = 0

        If cstyp = "   " Then cstyp = myuserSettings.cstypslozenka
        If csusess = "" Then csusess = myuserSettings.csusessslozenka

        With DataSource
            If cstyp <> "1" Then
                VS = Right(NTS(Fields("OSCIS").Value), 6) & CType(Fields("MESICROK").Value, String)
                ' The direct form is left-padded with zeros, while the template forms below are
                ' left-padded with spaces, so their leading boxes show blanks.
                VS = VS.PadLeft(10, "0"c)
                Try
                    CType(Me.Sections("Detail").Controls("txtxVS"), TextBox).Text = VS
                    For i = 1 To 10
                        CType(Me.Sections("Detail").Controls("txtVs" & i), TextBox).Text = Mid(VS, i, 1)
                    Next

                Catch ex As Exception
                End Try
            Else
                VS = ReplaceVSSS(myuserSettings.csvsslozenka)
                VS = Space(Math.Max(0, 10 - Len(VS))) & VS
                Try
                    CType(Me.Sections("Detail").Controls("txtxVS"), TextBox).Text = VS
                    For i = 1 To 10
                        CType(Me.Sections("Detail").Controls("txtVs" & i), TextBox).Text = Mid(VS, i, 1)
                    Next
                Catch ex As Exception
                End Try

                If csusess <> "0" Then
                    SS = ReplaceVSSS(myuserSettings.csssslozenka)
                    SS = Space(Math.Max(0, 10 - Len(SS))) & SS
                    Try
                        CType(Me.Sections("Detail").Controls("txtxSS"), TextBox).Text = SS
                        For i = 1 To 10
                            CType(Me.Sections("Detail").Controls("txtSs" & i), TextBox).Text = Mid(SS, i, 1)
                        Next

                    Catch ex As Exception
                    End Try
                End If
            End If

        End With

    End Sub
End Class
