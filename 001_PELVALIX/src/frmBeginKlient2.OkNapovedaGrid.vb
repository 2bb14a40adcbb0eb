' Lets the user close the form, open a help topic chosen by the current Agenda, and work with the
' grid view through double-clicks and typing. Double-clicking the POZNAMKA cell in the payment or
' lunch agendas adds or edits a short note on a DOKLAD record tied to one client, one month and
' the agenda. A double-click on any other row cell goes to cmdOtevrit_Click. Typing a letter or
' digit starts a find-panel search and moves focus into the find box. The handlers share Agenda,
' Filtr and myContext, and every note change is saved with SaveToDB and then reloaded with
' Natazeni.
Imports DevExpress.Utils

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form


    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs for both the form's HelpRequested event (F1) and the help button. Several agendas share
    ''' one topic; for example, Klienti, Kontakty and CiloveSkupiny all open "klienti". Any agenda
    ''' not listed falls to Case Else and opens "hlavniokno".
    ''' </summary>
    Private Sub cmdNapoveda_Click(sender As Object, e As EventArgs) Handles Me.HelpRequested, cmdNapoveda.Click
        Select Case Agenda
            Case TypAgendy.IPP : Napoveda("IPP")
            Case TypAgendy.Dokumenty : Napoveda("DokumentyAgenda")
            Case TypAgendy.Sklady : Napoveda("Sklady")
            Case TypAgendy.PolozkySkladu : Napoveda("Vytvoreni_polozek")
            Case TypAgendy.Prijemky : Napoveda("Prijeti_zbozi_na_sklad")
            Case TypAgendy.Zapujcky : Napoveda("Sklady")
            Case TypAgendy.Vydejky : Napoveda("Vydej_zbozi_ze_skladu")
            Case TypAgendy.ZpusobyPlaceni : Napoveda("hlavniokno")
            Case TypAgendy.ObecniUrady : Napoveda("hlavniokno")
            Case TypAgendy.OsobniCile : Napoveda("prvnikroky")
            Case TypAgendy.SkupinyUkonu : Napoveda("Skupiny_ukonu")
            Case TypAgendy.Okrsky : Napoveda("Nastaveni_okrsku")
            Case TypAgendy.Pracoviste : Napoveda("Nastaveni_pracovist")

            Case TypAgendy.Klienti : Napoveda("klienti")
            Case TypAgendy.Kontakty : Napoveda("klienti")

            Case TypAgendy.Pracovnici : Napoveda("pracovnici")
            Case TypAgendy.Smeny : Napoveda("Smeny")
            Case TypAgendy.Civilisti : Napoveda("Cizi_stravnici")
            Case TypAgendy.Smlouvy : Napoveda("smlouvy")
            Case TypAgendy.UkonySmlouvy : Napoveda("smlouvy")
            Case TypAgendy.Kontroly : Napoveda("kontroly")
            Case TypAgendy.TestySobestacnosti : Napoveda("Hodnoceni_sobestacnosti")
            Case TypAgendy.Stiznosti : Napoveda("Stinosti")
            Case TypAgendy.Setreni : Napoveda("setreni")
            Case TypAgendy.KnihaDPS : Napoveda("knihadps")
            Case TypAgendy.KSS, TypAgendy.KSS_ZpusobyPodpory, TypAgendy.KSS_Rizika, TypAgendy.KSS_Pomucky : Napoveda("kss")
            Case TypAgendy.Pece2023 : Napoveda("evidencepece")
            Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka : Napoveda("vyuctovani")
            Case TypAgendy.Pokladna_JedenKlient, TypAgendy.Pokladna_VsichniKlienti : Napoveda("Pokladna")
            Case TypAgendy.Obedy : Napoveda("Mesicni_uctovani")
            Case TypAgendy.VzdelavaciAktivita : Napoveda("Vzdelavaci_aktivity")
            Case TypAgendy.HistoriePrihlaseni : Napoveda("Prava")
            Case TypAgendy.Trasy : Napoveda("trasy")
            Case TypAgendy.Ukony : Napoveda("Nastaveni_ukonu")
            Case TypAgendy.Cisobeda : Napoveda("obedy")
            Case TypAgendy.CiloveSkupiny : Napoveda("klienti")
            Case TypAgendy.Zamky : Napoveda("zamky")
            Case TypAgendy.ZamkyKlienti : Napoveda("Zamky_klienta")
            Case TypAgendy.Uzivatele : Napoveda("Prava")
            Case Else : Napoveda("hlavniokno")
        End Select
    End Sub

    Private Sub grdTabulkaView_DoubleClick(sender As Object, e As EventArgs) Handles grdTabulkaView.DoubleClick
        Dim ea As DXMouseEventArgs = e
        ' The mouse location is passed to CalcHitInfo to find out what part of the grid was
        ' double-clicked.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = grdTabulkaView.CalcHitInfo(ea.Location)
        ' Double-clicks on headers, empty space or other non-cell areas do nothing.
        If info.InRowCell Then
            ' Note editing applies only to the four payment agendas and Obedy, and only in the
            ' POZNAMKA column.
            If ((Agenda = TypAgendy.Platba_Klasicky) Or (Agenda = TypAgendy.Platba_Spojeny) Or (Agenda = TypAgendy.Platba_Spojeny_Dopredu) Or (Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka) Or (Agenda = TypAgendy.Obedy)) AndAlso info.Column.FieldName = "POZNAMKA" Then
                Dim id As Integer = GetFocusedRowID(grdTabulkaView, "ID")
                Dim mesic As Date
                ' If the focused row's ID is 0, nothing happens.
                If id <> 0 Then
                    ' The month comes from the filter: PlatbaFiltr.Mesic or ObedFiltr.prvniho. If
                    ' Filtr is neither type, mesic keeps the default Date value.
                    If TypeOf Filtr Is PlatbaFiltr Then
                        mesic = DirectCast(Filtr, PlatbaFiltr).Mesic
                    ElseIf TypeOf Filtr Is ObedFiltr Then
                        Dim stravnik As Object = GetFocusedRowValue(grdTabulkaView, "STRAVNIK")
                        ' In the lunch agenda, a row whose STRAVNIK is anything other than
                        ' "Klient" gets a message and no note.
                        If stravnik.ToString <> "Klient" Then
                            InformacniHlaseni("Přidat poznámku lze pouze ke klientovi.")
                            Exit Sub
                        End If
                        mesic = DirectCast(Filtr, ObedFiltr).prvniho
                    End If

                    ' Finds the DOKLAD by client, month and agenda byte. FirstOrDefault returns 0
                    ' when there is no match, and that 0 sends the code to the insert branch.
                    Dim docID As Integer = (From d In myContext.DOKLADs
                                            Where (d.KLIENT = id And d.DATUM = mesic And d.AGENDA = CByte(AgendaToInteger(Agenda)))
                                            Select dokladID = d.ID).FirstOrDefault()
                    If docID = 0 Then
                        Dim myAgenda As Byte = AgendaToInteger(Agenda)
                        Dim newDOKLAD As New DOKLAD With {.KLIENT = id, .DATUM = mesic, .AGENDA = myAgenda}
                        Dim poznamka As String
                        Dim vychozi As String = "(zadejte poznámku)"
                        poznamka = InputBox("Poznámka", "Přidat poznámku", vychozi)
                        ' Leaving the placeholder text unchanged or Cancel (InputBox gives "") creates
                        ' no record.
                        If poznamka <> vychozi AndAlso poznamka <> "" Then
                            ' Only the first 10 characters are stored. For example, "zaplaceno
                            ' hotove" is saved as "zaplaceno ".
                            newDOKLAD.POZNAMKA = Strings.Left(poznamka, 10)
                            myContext.DOKLADs.InsertOnSubmit(newDOKLAD)
                            SaveToDB(myContext, True, False)
                            ' Natazeni reloads the grid after the save, and focus is then put back
                            ' on the POZNAMKA column.
                            Call Natazeni()
                            grdTabulkaView.FocusedColumn = grdTabulkaView.Columns("POZNAMKA")
                        End If
                    Else
                        ' The existing record is loaded by its ID, and its current note is shown
                        ' as the default input.
                        Dim upraveny As DOKLAD = FindByID(Of DOKLAD)(docID, myContext)
                        Dim poznamka As String = InputBox("Poznámka", "Upravit poznámku", upraveny.POZNAMKA)
                        ' An unchanged note or Cancel (InputBox gives "") skips the save and the reload.
                        If poznamka <> upraveny.POZNAMKA AndAlso poznamka <> "" Then
                            upraveny.POZNAMKA = Strings.Left(poznamka, 10)
                            SaveToDB(myContext, True, False)
                            Call Natazeni()
                            grdTabulkaView.FocusedColumn = grdTabulkaView.Columns("POZNAMKA")
                        End If
                    End If
                End If
            Else
                Call cmdOtevrit_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub grdTabulkaView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles grdTabulkaView.KeyPress
        Dim nextChar As String = e.KeyChar.ToString
        ' The pattern matches one ASCII letter or digit, or one of the listed lowercase Czech
        ' letters. Uppercase accented letters do not match, so the grid handles those keys itself.
        Dim regex As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If regex.IsMatch(nextChar) Then
            ' Marking the key as handled stops the grid from also processing it as cell input.
            e.Handled = True
            ' The typed character becomes the starting find text, and then the find panel is
            ' shown.
            grdTabulkaView.ApplyFindFilter(nextChar)
            grdTabulkaView.ShowFindPanel()
            ' Uses reflection to read the view's non-public FindPanel property and then that
            ' panel's non-public teFind field. This gives the panel's text editor.
            Dim stravnik As DevExpress.XtraEditors.TextEdit = GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdTabulkaView, New Object() {}), New Object() {})
            ' BeginInvoke delays the focus change until the current key event has finished. The
            ' caret is then placed after the one typed character (position 1), so the next keys
            ' add to the search text.
            Me.BeginInvoke(New Action(Sub()
                                          stravnik.Focus()
                                          stravnik.SelectionStart = Len(nextChar)
                                      End Sub))
        End If
    End Sub

End Class
