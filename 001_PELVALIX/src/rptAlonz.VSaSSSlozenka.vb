' Fills the variable-symbol and specific-symbol boxes of a payment slip in the report's detail
' section, with one character per box plus a box for the whole value. VSaSSFormatSlozenka picks
' the source from cached user settings. It either builds a fixed layout from the record's OSCIS
' and MESICROK fields or expands user templates through ReplaceVSSS. ReplaceVSSS replaces tokens
' with record values or dates, chooses its token set by the report's Tag, and strips separators.
' Exceptions in either method are swallowed, which leaves the boxes unfilled.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptAlonz
    Inherits clsWelberioReport

    Public Enum PredpisyAUhradyAgendaEnum
        OBEDY
        Ukony
        UKONY_A_OBEDY
    End Enum

    Public Sub VSaSSFormatSlozenka()
        ' Static values persist between calls, so each setting is read only while it still holds
        ' its initial value.
        Static _typSlozenka As String = "   "
        Static _usesSS As String

        Dim retval As String
        Dim retvalss As String
        Dim x As Integer

        If _typSlozenka = "   " Then
            _typSlozenka = myUserSettings.cstypslozenka
        End If
        If _usesSS = "" Then
            _usesSS = myUserSettings.csusessslozenka
        End If
        With Me.DataSource
            If _typSlozenka <> "1" Then
                ' Takes the last six characters of OSCIS plus MESICROK and zero-pads them on the
                ' left to ten, e.g. OSCIS 12 and MESICROK 0324 give 120324, then 0000120324.
                retval = Right(NTS(Fields("OSCIS").Value), 6) + Fields("MESICROK").Value
                retval = retval.PadLeft(10, "0"c)
                Try
                    CType(Me.Sections("Detail").Controls("txtxVS"), TextBox).Text = retval
                    x = 1
                    ' Mid splits the value into txtVs1 to txtVs10. A missing control throws, and
                    ' the Catch then leaves the remaining boxes untouched.
                    Do While x <= 10
                        CType(Me.Sections("Detail").Controls("txtVs" & x), TextBox).Text = Mid(retval, x, 1)
                        x = x + 1
                    Loop
                Catch ex As Exception
                End Try
            Else
                retval = ReplaceVSSS(myUserSettings.csvsslozenka)
                ' Template results are right-aligned with spaces to ten characters. Math.Max keeps
                ' the Space count from going negative for longer results, and then only the first
                ' ten characters reach the digit boxes.
                retval = Space(Math.Max(0, 10 - Len(retval))) & retval
                Try
                    CType(Me.Sections("Detail").Controls("txtxVS"), TextBox).Text = retval
                    x = 1
                    Do While x <= 10
                        CType(Me.Sections("Detail").Controls("txtVs" & x), TextBox).Text = Mid(retval, x, 1)
                        x = x + 1
                    Loop
                Catch ex As Exception
                End Try
                ' The specific symbol is filled only in template mode and only when the setting is
                ' not "0".
                If _usesSS <> "0" Then
                    retvalss = ReplaceVSSS(myUserSettings.csssslozenka)
                    retvalss = Space(Math.Max(0, 10 - Len(retvalss))) & retvalss
                    Try
                        CType(Me.Sections("Detail").Controls("txtxSS"), TextBox).Text = retvalss
                        x = 1
                        Do While x <= 10
                            CType(Me.Sections("Detail").Controls("txtSs" & x), TextBox).Text = Mid(retvalss, x, 1)
                            x = x + 1
                        Loop
                    Catch ex As Exception
                    End Try
                End If
            End If
        End With

    End Sub

    Public Function ReplaceVSSS(Source As String) As String

        Dim _new As String

        _new = Source

        ' Receipt lists take their dates from DAtumOD, while other reports derive them from
        ' MESICROK.
        If Tag = "seznam stvrzenek" Then
            With Me.DataSource
                Try
                    ' yyyy must be replaced before yy, otherwise a four-letter year token would
                    ' become two two-digit years.
                    _new = Replace(_new, "yyyy", DAtumOD.ToString("yyyy"))
                    _new = Replace(_new, "yy", DAtumOD.ToString("yy"))
                    _new = Replace(_new, "mm", DAtumOD.ToString("MM"))

                    _new = Replace(_new, "OC", NTS(Fields("OSCIS").Value))
                    If InStr(_new, "RA") > 0 Then
                        ' The InStr guards skip the number lookup when the token is absent.
                        _new = Replace(_new, "RA", mod9.NajdiRACislo(Fields("ID").Value, 0, DAtumOD, myContext).Value)
                    End If
                    If InStr(_new, "RB") > 0 Then
                        _new = Replace(_new, "RB", String.Format("{0:0000}", mod9.NajdiRACislo(Fields("ID").Value, 0, DAtumOD, myContext)))
                    End If

                    ' Removes spaces, dashes, dots and slashes, so a template may be written with
                    ' separators.
                    _new = Replace(_new, " ", "")
                    _new = Replace(_new, "-", "")
                    _new = Replace(_new, ".", "")
                    _new = Replace(_new, "/", "")
                    ' A positive PrefixFaktury is prepended after the separators are removed, so
                    ' the prefix itself is never stripped.
                    If myConfig.PrefixFaktury > 0 Then
                        ReplaceVSSS = myConfig.PrefixFaktury.ToString & _new
                    Else
                        ReplaceVSSS = _new
                    End If
                Catch ex As Exception
                End Try
            End With
        Else
            With Me.DataSource
                Try
                    ' T is parked as ChrW(1), so the route abbreviation is inserted only after OC,
                    ' RC, CR, OK and AG, and its text is not scanned for those tokens.
                    _new = Replace(_new, "T", ChrW(1))
                    ' MESICROK is read as the month in its first two characters and the year in
                    ' its last two, e.g. 0324 gives yyyy 2024, yy 24 and mm 03.
                    _new = Replace(_new, "yyyy", Format(2000 + CInt(Right(Fields("MESICROK").Value, 2)), "0000"))
                    _new = Replace(_new, "yy", Format(CInt(Right(Fields("MESICROK").Value, 2)), "00"))
                    _new = Replace(_new, "mm", Format(CInt(Left(Fields("MESICROK").Value, 2)), "00"))
                    _new = Replace(_new, "OC", NTS(Fields("OSCIS").Value))
                    _new = Replace(_new, "RC", NTS(Fields("RODNE").Value))
                    _new = Replace(_new, "CR", NTS(Fields("CJEDNACI").Value))
                    If _new.Contains("OK") Then
                        _new = Replace(_new, "OK", NTS(Udaj(Fields("OKRSEK").Value, "CISLO", "OKRSEK")))
                    End If
                    ' AG becomes (Typ_SlozenkyA2 + 1) × 1111, e.g. 0 gives 1111 and 2 gives 3333.
                    _new = Replace(_new, "AG", ((CInt(Typ_SlozenkyA2) + 1) * 1111))
                    ' Every capital T in the template is taken as the route abbreviation.
                    If _new.Contains(ChrW(1)) Then
                        _new = Replace(_new, ChrW(1), NTS(Udaj(Fields("IDTRASY").Value, "ZKRATKA", "TRASY")))
                    End If
                    If InStr(_new, "RA") > 0 Then
                        Dim roktmp As Integer
                        Dim mesictmp As Integer
                        ' The number lookup uses the first day of the month encoded in MESICROK.
                        roktmp = 2000 + CInt(Right(Fields("MESICROK").Value, 2))
                        mesictmp = CInt(Left(Fields("MESICROK").Value, 2))
                        _new = Replace(_new, "RA", mod9.NajdiRACislo(Fields("ID").Value, 0, DateSerial(roktmp, mesictmp, 1), myContext).Value)
                    End If
                    If InStr(_new, "RB") > 0 Then
                        Dim roktmp As Integer
                        Dim mesictmp As Integer
                        roktmp = 2000 + CInt(Right(Fields("MESICROK").Value, 2))
                        mesictmp = CInt(Left(Fields("MESICROK").Value, 2))
                        ' RB differs from RA by passing the lookup result through the 0000 format
                        ' pattern instead of using its Value.
                        _new = Replace(_new, "RB", String.Format("{0:0000}", mod9.NajdiRACislo(Fields("ID").Value, 0, DateSerial(roktmp, mesictmp, 1), myContext)))
                    End If

                    _new = Replace(_new, " ", "")
                    _new = Replace(_new, "-", "")
                    _new = Replace(_new, ".", "")
                    _new = Replace(_new, "/", "")
                    ReplaceVSSS = _new
                Catch ex As Exception
                End Try
            End With
        End If
    End Function

End Class
