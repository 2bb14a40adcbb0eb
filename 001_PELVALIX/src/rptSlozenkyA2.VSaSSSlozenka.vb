' Fills the variable-symbol and specific-symbol boxes on the report's Detail section, one
' character per box. When the cached slip type is "1", ReplaceVSSS expands the user-setting
' templates by replacing tokens with values from the current record. Otherwise the variable symbol
' is built directly from the OSCIS and MESICROK fields. The two settings are read once into Static
' locals and kept for later calls on the same report instance.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class rptSlozenkyA2
    Inherits clsWelberioReport

    ''' <summary>
    ''' Token order matters. If an exception occurs at any step, the result is left unassigned and
    ''' Nothing is returned.
    ''' </summary>
    Private Function ReplaceVSSS(ByVal Source As String) As String
        Dim vystup As String
        Dim vstup As String = Source
        Dim zdroj = DataSource

        Try
            ' Marks T with a placeholder so that any T inside values inserted by later steps is
            ' not taken for the route token.
            vstup = Replace(vstup, "T", ChrW(1))
            ' yyyy must be replaced before yy. For MESICROK "0524", yyyy gives "2024", yy gives
            ' "24" and mm gives "05".
            vstup = Replace(vstup, "yyyy", Format(2000 + CInt(Strings.Right(Fields("MESICROK").Value.ToString, 2)), "0000"))
            vstup = Replace(vstup, "yy", Format(CInt(Strings.Right(Fields("MESICROK").Value.ToString, 2)), "00"))
            vstup = Replace(vstup, "mm", Format(CInt(Strings.Left(Fields("MESICROK").Value.ToString, 2)), "00"))
            vstup = Replace(vstup, "OC", NTS(Fields("OSCIS").Value))
            vstup = Replace(vstup, "RC", NTS(Fields("RODNE").Value))
            vstup = Replace(vstup, "CR", NTS(Fields("CJEDNACI").Value))
            ' The district lookup runs only when the template contains OK.
            If vstup.Contains("OK") Then vstup = Replace(vstup, "OK", NTS(Udaj(CInt(Fields("OKRSEK").Value), "CISLO", "OKRSEK")))
            ' A slip type of 0 gives 1111 and a type of 1 gives 2222.
            vstup = Replace(vstup, "AG", ((Typ_SlozenkyA2 + 1) * 1111).ToString)
            If vstup.Contains(ChrW(1)) Then vstup = Replace(vstup, ChrW(1), NTS(Udaj(CInt(Fields("IDTRASY").Value), "ZKRATKA", "TRASY")))
            If InStr(vstup, "RA") > 0 Then
                Dim Rok = 2000 + CInt(Strings.Right(Fields("MESICROK").Value.ToString, 2))
                Dim mesic = CInt(Strings.Left(Fields("MESICROK").Value.ToString, 2))
                ' RA inserts the number as returned. RB below pads it to four digits.
                vstup = Replace(vstup, "RA", CStr(NajdiRACislo(CLng(Fields("ID").Value), 0, DateSerial(Rok, mesic, 1), myContext).Value))
            End If

            If InStr(vstup, "RB") > 0 Then
                Dim Rok = 2000 + CInt(Strings.Right(Fields("MESICROK").Value.ToString, 2))
                Dim mesic = CInt(Strings.Left(Fields("MESICROK").Value.ToString, 2))
                vstup = Replace(vstup, "RB", String.Format("{0:0000}", NajdiRACislo(CLng(Fields("ID").Value), 0, DateSerial(Rok, mesic, 1), myContext)))
            End If
            ' Separators are stripped after all substitutions, so they are also removed from
            ' inserted values.
            vstup = Replace(vstup, " ", "")
            vstup = Replace(vstup, "-", "")
            vstup = Replace(vstup, ".", "")
            vstup = Replace(vstup, "/", "")
            ' The prefix is added only when it is positive.
            If myConfig.PrefixFaktury > 0 Then
                vystup = myConfig.PrefixFaktury.ToString & vstup
            Else
                vystup = vstup
            End If
        Catch ex As Exception

        End Try
        Return vystup
    End Function

    Protected Sub VSaSSFormatSlozenka()
        ' Three spaces act as the "not yet loaded" marker.
        Static txt2 As String = "   "
        Static txt3 As String
        Dim I As Integer = 0
        Dim VS As String
        Dim SS As String
        If txt2 = "   " Then
            txt2 = myuserSettings.cstypslozenka
        End If
        If txt3 = "" Then
            txt3 = myuserSettings.csusessslozenka
        End If
        Dim myContext = DataSource

        ' For OSCIS "12345678" and MESICROK "0524", the result is "3456780524". Shorter results
        ' are left-padded with zeros to ten characters.
        If txt2 <> "1" Then
            VS = NTS(Fields("OSCIS").Value)
            VS = Strings.Right(VS, 6) & Fields("MESICROK").Value.ToString()
            VS = VS.PadLeft(10, "0"c)
            Try
                ' An exception, such as a missing control, stops the loop and leaves the remaining
                ' boxes unchanged. Mid past the end of the string yields an empty box.
                CType(Me.Sections("Detail").Controls.Item("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = VS
                For I = 1 To 10
                    CType(Me.Sections("Detail").Controls.Item("txtVs" & I), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(VS, I, 1)
                Next
            Catch ex As Exception

            End Try
        Else
            VS = ReplaceVSSS(myuserSettings.csvsslozenka)
            ' Right-aligns into the ten boxes. A result longer than ten characters gets no padding.
            VS = Space(Math.Max(0, 10 - Len(VS))) & VS
            Try
                CType(Me.Sections("Detail").Controls.Item("txtxVS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = VS
                For I = 1 To 10
                    CType(Me.Sections("Detail").Controls.Item("txtVs" & I), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(VS, I, 1)
                Next
            Catch ex As Exception

            End Try
            ' The specific symbol is filled only in template mode, and only when the setting is
            ' not "0".
            If txt3 <> "0" Then
                SS = ReplaceVSSS(myuserSettings.csssslozenka)
                SS = Space(Math.Max(0, 10 - Len(SS))) & SS
                Try
                    CType(Me.Sections("Detail").Controls.Item("txtxSS"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = SS
                    For I = 1 To 10
                        CType(Me.Sections("Detail").Controls.Item("txtSs" & I), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Mid(SS, I, 1)
                    Next
                Catch ex As Exception

                End Try
            End If 'txt3
        End If
    End Sub
End Class
