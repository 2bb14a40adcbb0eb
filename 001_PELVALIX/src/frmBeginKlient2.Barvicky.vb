' Colours and custom-paints grdTabulkaView according to the form's current agenda. NastavBarvicky
' clears and rebuilds the view's format conditions for that agenda, so it must run again whenever
' the agenda changes. The three grid handlers run each time the grid styles or paints a row or
' cell, and they only act for a few agendas (Pece2023, Uzivatele, Obedy, PlanKlienti).
' CustomDrawCell fills each cell it paints with the appearance's BackColor, so the colours picked
' by the style handlers and format conditions also reach the hand-painted cells. myTucnyFont is
' created once and shared by every bold cell that RowCellStyle formats.
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

#Region "Instanční proměnné"

    '' Barvy pro plán péče
    Private myTucnyFont As Font
#End Region

#Region "Soukromé metody a funkce"
    ''' <summary>
    ''' Clearing first keeps conditions from an earlier agenda from stacking up with the new ones.
    ''' Agendas without a Case, and KnihaDPS, which has an empty one, end up with no format
    ''' conditions at all. The criteria strings use conversion functions such as ToInt, ToDecimal
    ''' and ToStr, so the rules still match when a column's data type differs.
    ''' </summary>
    Private Sub NastavBarvicky()

        ' Vyčistíme všechny předešlé nastavení
        grdTabulkaView.FormatConditions.Clear()

        Select Case agenda

            Case TypAgendy.Klienti

                ' The two ANONYM rules differ only in PSEUDO, so an anonymous row gets
                ' AnonymBackcolor or PseudoAnonymBackcolor, never both.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == False", "", FontStyle.Regular, modul.AnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=False)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == True", "", FontStyle.Regular, modul.PseudoAnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=False)

            Case TypAgendy.Kontakty

                ' INFORMOVAT True and False each get a background, so every contact whose
                ' INFORMOVAT is a boolean is tinted before the anonymity rules are added.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[INFORMOVAT] == True", "", FontStyle.Regular, modul.KontaktInformovatBackcolor)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[INFORMOVAT] == False", "", FontStyle.Regular, modul.KontaktInformovatOmezeneBackcolor)

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == False", "", FontStyle.Regular, modul.AnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=True)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == True", "", FontStyle.Regular, modul.PseudoAnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=True)

            Case TypAgendy.Pracovnici

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == False", "", FontStyle.Regular, modul.AnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=False)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ANONYM] == True And [PSEUDO] == True", "", FontStyle.Regular, modul.PseudoAnonymBackcolor, Nothing, modul.AnonymForecolor, GridActiveCell:=False)

            Case TypAgendy.VzdelavaciAktivita

                ' These rules apply only to the Stav column, in bold: STAV_ID 2 gives green text
                ' and 3 gives red; any other state keeps the default.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([STAV_ID]) == 2", "Stav", FontStyle.Bold, foreColor:=Color.Green, GridActiveCell:=True)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([STAV_ID]) == 3", "Stav", FontStyle.Bold, foreColor:=Color.Red, GridActiveCell:=True)

            Case TypAgendy.Kontroly

                ' Each importance value from 5 down to 2 has its own background colour; rows with
                ' any other importance get none of these.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([DULEZITOST]) == 5", "", FontStyle.Regular, modul.ZaznamDulezitost5Color, GridActiveCell:=False)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([DULEZITOST]) == 4", "", FontStyle.Regular, modul.ZaznamDulezitost4Color, GridActiveCell:=False)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([DULEZITOST]) == 3", "", FontStyle.Regular, modul.ZaznamDulezitost3Color, GridActiveCell:=False)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToInt([DULEZITOST]) == 2", "", FontStyle.Regular, modul.ZaznamDulezitost2Color, GridActiveCell:=False)

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ZAMEK] == True", "", FontStyle.Regular, Color.Silver, GridActiveCell:=True)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[PRECTENO] == False", "", FontStyle.Bold)


            Case TypAgendy.UkonySmlouvy

                ' Zero difference shows green and any non-zero difference shows red, so every
                ' numeric RozdíL gets one of the two.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToDecimal([RozdíL]) == 0", "RozdíL", FontStyle.Bold, foreColor:=Color.Green, GridActiveCell:=True)
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToDecimal([RozdíL]) <> 0", "RozdíL", FontStyle.Bold, foreColor:=Color.Red, GridActiveCell:=True)

            Case TypAgendy.Uzivatele

                ' Disabled users get AnonymBackcolor with white text. CustomDrawCell also checks
                ' this same 'ZAKÁZÁN' value and leaves such rows to default painting.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToStr([Stav]) == 'ZAKÁZÁN'", "", FontStyle.Regular, modul.AnonymBackcolor, modul.AnonymBackcolor, Drawing.Color.White, GridActiveCell:=True)

            Case TypAgendy.Smeny

                ' Shifts are split by TYP ('O' or 'N') and by whether SONESV is zero or above
                ' zero, giving four background colours.
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToStr([TYP]) == 'O' And ToInt([SONESV]) == 0", "", FontStyle.Regular, System.Drawing.Color.FromArgb(&HC8, &HFF, &HC8), GridActiveCell:=True) ' #c8ffc8
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToStr([TYP]) == 'O' And ToInt([SONESV]) > 0", "", FontStyle.Regular, System.Drawing.Color.FromArgb(&H82, &HE6, &HA0), GridActiveCell:=True) ' #82e6a0

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToStr([TYP]) == 'N' And ToInt([SONESV]) == 0", "", FontStyle.Regular, System.Drawing.Color.FromArgb(&HFF, &HB8, &HC8), GridActiveCell:=False) ' #ffb8c8
                modDevExpress.VytvorFormatCondition(grdTabulkaView, "ToStr([TYP]) == 'N' And ToInt([SONESV]) > 0", "", FontStyle.Regular, System.Drawing.Color.FromArgb(&HE6, &H82, &HA0), GridActiveCell:=False) ' #e682a0

            Case TypAgendy.ZamkyKontroly

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[JE_POSLEDNI] == True", "", FontStyle.Regular, System.Drawing.Color.LightGreen)

            Case TypAgendy.IPP

                modDevExpress.VytvorFormatCondition(grdTabulkaView, "[ZAMEK] == True", "", FontStyle.Regular, Color.Silver, GridActiveCell:=True)

            Case TypAgendy.KnihaDPS

        End Select

    End Sub
#End Region

#Region "Eventy volané z gridu"

    ''' <summary>
    ''' Only Pece2023 rows with a valid handle (0 or more) are tinted, and only when gridIDs holds
    ''' at least one ID.
    ''' </summary>
    Private Sub grdTabulkaView_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles grdTabulkaView.RowStyle

        ' Vyplněni barvy na každý druhý řádek v plánu péče
        If e.RowHandle >= 0 Then
            Select Case Me.agenda
                Case TypAgendy.Pece2023
                    If gridIDs.Count > 0 Then
                        Dim rowHandleID As Integer
                        Try
                            ' The row's ID is read by reflection from the bound row object. If
                            ' anything fails here, for example the object has no ID property, the
                            ' error is reported and -2 is used so the colouring below can still
                            ' run.
                            rowHandleID = grdTabulkaView.GetRow(e.RowHandle).GetType.GetProperty("ID").GetValue(grdTabulkaView.GetRow(e.RowHandle), Nothing)
                        Catch ex As Exception
                            Call ChyboveHlaseni("Chyba při získání dat z tabulky.")
                            rowHandleID = -2
                        End Try
                        Try
                            ' Alternation follows each row's position in gridIDs, not its visual
                            ' row handle. Index 0 gives barvaRadekLicha and index 1 gives
                            ' barvaRadekSuda. An ID not found gives -1, and -1 Mod 2 is -1 in VB,
                            ' so that row gets barvaRadekSuda.
                            Dim index = gridIDs.FindIndex(Function(id) id = rowHandleID)
                            If index Mod 2 = 0 Then
                                e.Appearance.BackColor = barvaRadekLicha
                            Else
                                e.Appearance.BackColor = barvaRadekSuda
                            End If
                            ' HighPriority lets this background win over the view's other row
                            ' appearances.
                            e.HighPriority = True
                        Catch ex As Exception
                            Call ChyboveHlaseni(ex.Message)
                        End Try
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' For Pece2023 this bolds and colours the PRUMCENA and HODIN cells. Outside the IDE, any
    ''' exception is dropped silently, so the cell keeps whatever appearance was set before the
    ''' failure.
    ''' </summary>
    Private Sub grdTabulkaView_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grdTabulkaView.RowCellStyle
        Try
            Select Case Me.agenda
                Case TypAgendy.Pece2023
                    Select Case e.Column.FieldName
                        Case "PRUMCENA"
                            ' Obarvit dobře, pokud je v rozsahu - neuvažovat přenesené hodiny, protože ty nejsou ovlivněny maximální hodinovou sazbou
                            If grdTabulkaView.GetRowCellValue(e.RowHandle, "FAKULTATIVNI") Then Exit Sub
                            If Not CStr(grdTabulkaView.GetRowCellValue(e.RowHandle, "JEDNOTKA")) Like "*hod*" Then Exit Sub

                            If Not e.CellValue Is Nothing AndAlso TypeOf e.CellValue Is Decimal Then
                                Dim cena As Decimal = e.CellValue
                                Dim objHodin = grdTabulkaView.GetRowCellValue(e.RowHandle, "HODIN")
                                If Not objHodin Is Nothing AndAlso TypeOf objHodin Is Decimal Then
                                    ' The bold font is built once from the first formatted cell's
                                    ' font and then reused for every later bold cell, including
                                    ' HODIN cells.
                                    If myTucnyFont Is Nothing Then myTucnyFont = New Font(e.Appearance.Font, FontStyle.Bold)
                                    e.Appearance.Font = myTucnyFont
                                    Dim obarvit As KeyValuePair(Of DateTime, Integer)
                                    ' The price limit depends on hours: HODIN of 80 uses the
                                    ' under-80 limit and 80.5 uses the over-80 limit. The price
                                    ' counts as green when it is less than or equal to the pair's
                                    ' Value, and red when it is above it.
                                    If CDec(objHodin) > 80 Then
                                        obarvit = GetMaxCenaNad80Hodin()
                                        If cena <= obarvit.Value Then
                                            e.Appearance.ForeColor = Me.barvaZelena
                                        Else
                                            e.Appearance.ForeColor = Me.barvaCervena
                                        End If
                                    Else
                                        obarvit = GetMaxCenaPod80Hodin()
                                        If cena <= obarvit.Value Then
                                            e.Appearance.ForeColor = Me.barvaZelena
                                        Else
                                            e.Appearance.ForeColor = Me.barvaCervena
                                        End If
                                    End If
                                End If
                            End If
                        Case "HODIN"
                            If Not e.CellValue Is Nothing AndAlso TypeOf e.CellValue Is Decimal Then
                                If myTucnyFont Is Nothing Then myTucnyFont = New Font(e.Appearance.Font, FontStyle.Bold)
                                e.Appearance.Font = myTucnyFont
                                Dim hod As Decimal = e.CellValue
                                ' There are three bands: 81 shows red, 70 through 80 show orange,
                                ' and 69.9 shows green.
                                If hod > 80 Then
                                    e.Appearance.ForeColor = Me.barvaCervena
                                ElseIf hod >= 70 Then
                                    e.Appearance.ForeColor = Me.barvaOranzova
                                Else
                                    e.Appearance.ForeColor = Me.barvaZelena
                                End If

                            End If
                    End Select
            End Select
        Catch ex As Exception
            If IsIDE() Then Call ChyboveHlaseni(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Cells that set e.Handled = True are fully painted here, so the grid skips its own drawing
    ''' for them. Any exception is swallowed; if it happens before Handled is set, the grid draws
    ''' the cell normally.
    ''' </summary>
    Private Sub grdTabulkaView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grdTabulkaView.CustomDrawCell
        Dim view = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Try
            Select Case Me.agenda

                Case TypAgendy.Pece2023
                    Select Case e.Column.FieldName
                        Case "NAZEV"
                            Dim objNazev = view.GetRowCellValue(e.RowHandle, e.Column.FieldName)
                            ' ZAMEK picks the lock icon: 0 green, 1 yellow, 2 red. Any other value
                            ' draws no icon, but the text is still shifted right.
                            Dim zamek As Integer = view.GetRowCellValue(e.RowHandle, "ZAMEK")
                            ' Vybarvíme bg
                            Dim r As Rectangle = e.Bounds
                            Dim C_ROZD = e.Appearance.BackColor
                            Using b As New System.Drawing.SolidBrush(C_ROZD)
                                ' The fill reaches one pixel past each edge to cover the grid
                                ' lines, using the BackColor already settled by RowStyle.
                                e.Graphics.FillRectangle(b, r.Left - 1, r.Top - 1, r.Width + 2, r.Height + 2)
                            End Using

                            Dim mezera% = 5
                            ' The text area starts after an icon-sized gap. For bounds X=100,
                            ' height 20, width 200, the text rectangle starts at X=125 with width
                            ' 165, and the icon sits at X=105, Y+3.
                            r.X = r.X + (e.Bounds.Height + mezera)
                            r.Width = r.Width - (e.Bounds.Height + mezera * 3)
                            Select Case zamek
                                Case 0
                                    e.Graphics.DrawImageUnscaledAndClipped(My.Resources.lock_green16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                                Case 1
                                    e.Graphics.DrawImageUnscaledAndClipped(My.Resources.lock_yellow16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                                Case 2
                                    e.Graphics.DrawImageUnscaledAndClipped(My.Resources.lock_red16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                            End Select
                            e.Appearance.DrawString(e.Cache, objNazev.ToString, r)
                            e.Handled = True

                    End Select

                ' Access levels are shown as coloured cells: "Nemá" or "Zakázán" pink, "Čtení"
                ' gold, "Zápis" or "Povolen" light green.
                Case TypAgendy.Uzivatele

                    ' Bez toho to pak kolduje a je prázdné
                    If view.GetRowCellValue(e.RowHandle, e.Column.FieldName) Is Nothing Then Exit Sub

                    ' Vybarvíme bg
                    Dim r As Rectangle = e.Bounds
                    Dim C_ROZD = e.Appearance.BackColor
                    Using b As New System.Drawing.SolidBrush(C_ROZD)
                        ' The background is filled before the disabled-user check, so disabled
                        ' rows get this fill and then default text drawing, because Handled stays
                        ' False.
                        e.Graphics.FillRectangle(b, r.Left - 1, r.Top - 1, r.Width + 2, r.Height + 2)
                    End Using

                    If view.GetRowCellValue(e.RowHandle, "Stav") = "ZAKÁZÁN" Then
                        Exit Sub
                    End If


                    Dim objhodnota = view.GetRowCellValue(e.RowHandle, e.Column.FieldName)

                    ' Přidáno kvůli panelu Doporučení a Hodnocení. Pro objhodnota <> string se sloupec nebude pokládat vůbec za vybarvený.
                    If TypeOf objhodnota Is String Then
                        ' Hodnoty v buňkách, které reprezentují BitNotKnown, Nemáme tak chytré masky, které by pohlídali, abychom uživatele nenechali zůstat dál ve stavu, kdy mu někdo přiřkl nějaké vlastnosti.
                        ' a tedy: Nemá - Červená, Čtení - Žlutá, Zápis - Zelená ...
                        r.X = r.X - 1
                        ' The enlarged rectangle makes the coloured background cover the grid
                        ' lines around the cell, matching the fill above.
                        r.Y = r.Y - 1
                        r.Width = r.Width + 2
                        r.Height = r.Height + 2

                        If objhodnota.ToString() = "Nemá" Or objhodnota.ToString() = "Zakázán" Then
                            e.Appearance.BackColor = System.Drawing.Color.Pink
                            e.Appearance.DrawBackground(e.Cache, r)
                        End If

                        If objhodnota.ToString() = "Čtení" Then
                            e.Appearance.BackColor = System.Drawing.Color.Gold
                            e.Appearance.DrawBackground(e.Cache, r)
                        End If

                        If objhodnota.ToString() = "Zápis" Or objhodnota.ToString() = "Povolen" Then
                            e.Appearance.BackColor = System.Drawing.Color.LightGreen
                            e.Appearance.DrawBackground(e.Cache, r)
                        End If

                        ' The text is drawn in the original bounds, not the enlarged rectangle.
                        ' String values outside the five known words keep the plain fill but are
                        ' still painted here with Handled set.
                        e.Appearance.DrawString(e.Cache, objhodnota.ToString, e.Bounds)
                        e.Handled = True
                    Else
                        ' A nebudeme nastavovat ani Handled true, abychom ponechali vykreslování na DevEx.
                        Exit Sub
                    End If

                Case TypAgendy.Obedy

                    Select Case e.Column.FieldName
                        Case "POZNAMKA"
                            ' For every eater other than "Klient", the note cell is replaced by a
                            ' centred 16x16 cancel icon (offset by 8 pixels, half the icon), and
                            ' its text is not drawn.
                            Dim typ = view.GetRowCellValue(e.RowHandle, "STRAVNIK")
                            If typ.ToString() <> "Klient" Then
                                ' Vybarvíme bg
                                Dim r As Rectangle = e.Bounds
                                Dim C_ROZD = e.Appearance.BackColor
                                Using b As New System.Drawing.SolidBrush(C_ROZD)
                                    e.Graphics.FillRectangle(b, r.Left - 1, r.Top - 1, r.Width + 2, r.Height + 2)
                                End Using

                                Dim mezera% = 5
                                r.X = r.X + (e.Bounds.Height + mezera * 2)
                                r.Width = r.Width - (e.Bounds.Height + mezera * 3)
                                e.Graphics.DrawImageUnscaledAndClipped(My.Resources.cancel16x16, New Rectangle(e.Bounds.X + e.Bounds.Width / 2 - 8, e.Bounds.Y + e.Bounds.Height / 2 - 8, 16, 16))

                                e.Handled = True
                            End If
                    End Select

                Case TypAgendy.PlanKlienti

                    ' The pattern only checks the start of the name and allows a single digit
                    ' after DEN. For a column named "DEN3_X_TEXT" it matches, and the two regexes
                    ' below give day 3 and column part "X".
                    Dim regex_Den As New System.Text.RegularExpressions.Regex("^DEN\d_\w+_TEXT")
                    If regex_Den.IsMatch(e.Column.FieldName) Then

                        ' Získáme číslo dne
                        Dim regexNumber As New Text.RegularExpressions.Regex("\d+")
                        Dim cisloDne = CInt(regexNumber.Match(e.Column.FieldName).Value)

                        ' Získáme název sloupce bez čísla dne
                        Dim regexColumnName As New System.Text.RegularExpressions.Regex("_\w+_")
                        ' The greedy \w+ runs to the last underscore before TEXT, so "_X_" is
                        ' captured. The underscores are then removed.
                        Dim columnName = regexColumnName.Match(e.Column.FieldName).Value
                        columnName = Replace(columnName, "_", "")


                        ' The marker is read from the sibling column DEN{day}_{part}, not from the
                        ' _TEXT column being drawn. PRACOVNIK and POCET are read the same way.
                        Dim objNazev As String = view.GetRowCellValue(e.RowHandle, String.Format("DEN{0}_{1}", cisloDne, columnName))

                        ' Pokud je obj Nothing, pak jde většinou o jeden z konců již ukončených, kdy text byl nastaven ve View a tady se už nepoužívá, není to text v buňce, ale barva buňky
                        If objNazev Is Nothing Then Exit Sub

                        Dim jmenoPracovnik As String = view.GetRowCellValue(e.RowHandle, String.Format("PRACOVNIK{0}_{1}", cisloDne, columnName))
                        ' POCET is reduced by one because the named worker is shown separately.
                        ' POCET 3 gives the text "Name +2", and POCET 1 or a missing value adds no
                        ' suffix.
                        Dim pocetUkonu As Integer = CInt(view.GetRowCellValue(e.RowHandle, String.Format("POCET{0}_{1}", cisloDne, columnName))) - 1

                        '' Vybarvíme bg
                        Dim r As Rectangle = e.Bounds
                        Dim C_ROZD = e.Appearance.BackColor
                        Using b As New System.Drawing.SolidBrush(C_ROZD)
                            e.Graphics.FillRectangle(b, r.Left - 1, r.Top - 1, r.Width + 2, r.Height + 2)
                        End Using

                        Dim mezera% = 5
                        r.X = r.X + (e.Bounds.Height + mezera)
                        r.Width = r.Width - (e.Bounds.Height + mezera * 3)

                        '' Do buňky s IDVykresleni dáme i příslušný obrázek, co je na kartě uvedeno
                        Dim znacka As String = objNazev.ToString
                        ' Markers "G", "Y" and "R" choose tick, custom tick or stop icons; any
                        ' other marker draws no icon.
                        Select Case znacka
                            Case "G"
                                e.Graphics.DrawImageUnscaledAndClipped(My.Resources.tick16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                            Case "Y"
                                e.Graphics.DrawImageUnscaledAndClipped(My.Resources.tick_custom16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                            Case "R"
                                e.Graphics.DrawImageUnscaledAndClipped(My.Resources.stop16x16, New Rectangle(e.Bounds.X + mezera, e.Bounds.Y + 3, 16, 16))
                        End Select

                        ' Pak nejspíš počet pracovníků
                        Dim textKDobrazeni As String = ""
                        ' Without a worker name, the text stays empty even if POCET is above 1, so
                        ' only the icon shows.
                        If Not String.IsNullOrWhiteSpace(jmenoPracovnik) Then
                            ' Jméno přiřazeného pracovníka
                            textKDobrazeni = jmenoPracovnik
                            If pocetUkonu > 0 Then
                                textKDobrazeni = String.Format("{0} +{1}", textKDobrazeni, pocetUkonu)
                            End If
                        End If
                        e.Appearance.DrawString(e.Cache, textKDobrazeni, r)

                        e.Handled = True

                    End If
            End Select

        Catch ex As Exception
        End Try

    End Sub

#End Region

End Class
