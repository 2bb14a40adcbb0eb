' Customises the main grid and handles the toolbar buttons of frmBeginKlient2. Each handler
' branches on the form's Agenda and casts Filtr to the filter type that agenda uses: ObedFiltr for
' Obedy, PeceFiltr for Pece2023 and PlatbaFiltr for the payment agendas. In Kontroly the grid
' shows shorter dates. In Smeny the GPS columns are built from the latitude and longitude columns
' of the same row, and a click on them opens the shared mapa. The buttons switch between the care
' and payment agendas, write prescriptions to a chosen cash register, sign up lunches or care in
' bulk, and select rows by payment method.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraScheduler
Imports PELVALIX.PrintTools

Partial Public Class frmBeginKlient2
    Inherits Form

    ''' <summary>
    ''' Only DisplayText is changed, so the cell values stay as they are for sorting and editing.
    ''' Any exception is swallowed, and its message is shown only when IsIDE() is true.
    ''' </summary>
    Private Sub grdTabulkaView_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles grdTabulkaView.CustomColumnDisplayText

        Try

            Select Case Agenda

                Case TypAgendy.Kontroly

                    If e.Column.FieldName = "Datum" Then

                        If e.Value IsNot Nothing Then
                            ' A boxed Nullable(Of DateTime) that has a value boxes as a plain
                            ' DateTime, so this test matches every non-null date value.
                            If TypeOf e.Value Is DateTime? Then
                                Dim MyVal As DateTime? = CType(e.Value, DateTime?)
                                If MyVal.HasValue Then

                                    Dim D As DateTime = CDate(MyVal)
                                    ' Only hours and minutes are checked. A value of 00:00 shows
                                    ' the short date only, 14:30 shows the short date plus the
                                    ' short time, and 00:00:45 still counts as a whole day. Both
                                    ' formats follow the current culture.
                                    If D.Minute = 0 And D.Hour = 0 Then
                                        e.DisplayText = D.ToString("d")
                                    Else
                                        e.DisplayText = D.ToString("g")
                                    End If

                                End If
                            End If
                        End If
                    End If

                Case TypAgendy.Smeny

                    ' The GPS_OD and GPS_DO cells are not used for their own value. Their text
                    ' comes from the LAT_OD/LNG_OD or LAT_DO/LNG_DO cells of the same row handle.
                    If e.Column.FieldName = "GPS_OD" Then
                        Dim LAT = grdTabulkaView.GetRowCellValue(e.RowHandle, "LAT_OD")
                        Dim LNG = grdTabulkaView.GetRowCellValue(e.RowHandle, "LNG_OD")
                        ' If either coordinate is Nothing, the grid's default text is kept.
                        If LAT IsNot Nothing And LNG IsNot Nothing Then
                            Dim zz As New GPS With {.LAT = LAT, .LNG = LNG}
                            e.DisplayText = zz.ToString
                        End If
                    ElseIf e.Column.FieldName = "GPS_DO" Then
                        Dim LAT = grdTabulkaView.GetRowCellValue(e.RowHandle, "LAT_DO")
                        Dim LNG = grdTabulkaView.GetRowCellValue(e.RowHandle, "LNG_DO")
                        If LAT IsNot Nothing And LNG IsNot Nothing Then
                            Dim zz As New GPS With {.LAT = LAT, .LNG = LNG}
                            e.DisplayText = zz.ToString
                        End If
                    End If
            End Select


        Catch ex As Exception

            If IsIDE() Then ChyboveHlaseni(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Reacts only in the Smeny agenda. CalcHitInfo turns the mouse position into a cell, and only
    ''' a data cell in one of the two GPS columns goes on to the map.
    ''' </summary>
    Private Sub grdTabulkaView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseDown

        Select Case Agenda

            Case TypAgendy.Smeny

                Dim hitInfo As GridHitInfo = grdTabulkaView.CalcHitInfo(e.Location)
                If hitInfo.InRowCell AndAlso ({"GPS_OD", "GPS_DO"}.Contains(hitInfo.Column.FieldName)) Then

                    Dim LAT As Object
                    Dim LNG As Object

                    If hitInfo.Column.FieldName = "GPS_OD" Then
                        LAT = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "LAT_OD")
                        LNG = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "LNG_OD")
                    ElseIf hitInfo.Column.FieldName = "GPS_DO" Then
                        LAT = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "LAT_DO")
                        LNG = grdTabulkaView.GetRowCellValue(hitInfo.RowHandle, "LNG_DO")
                    End If

                    ' A row with a missing coordinate does nothing when clicked.
                    If LAT IsNot Nothing And LNG IsNot Nothing Then
                        Dim zz As New GPS With
                        {
                            .LAT = LAT,
                            .LNG = LNG
                        }
                        ' The map object is created on the first click and then reused by later
                        ' clicks on this form.
                        If mapa Is Nothing Then mapa = New clsMapa
                        mapa.ZobrazAdresu(zz)
                    End If

                End If

        End Select

    End Sub
    Private Function PocetRadku() As Integer
        Return grdTabulkaView.RowCount
    End Function

    ''' <summary>
    ''' The loop count comes from the DataRowCount of the passed view, while the values are read
    ''' from grdTabulkaView by position. The values are added late-bound into a Decimal, so an empty
    ''' view returns 0.
    ''' </summary>
    Private Function SectiSloupec(ByVal grdView As GridView, ByVal NazevSloupce As String) As Decimal

        SectiSloupec = 0

        For x = 0 To grdView.DataRowCount - 1

            SectiSloupec += grdTabulkaView.GetRowCellValue(x, NazevSloupce)

        Next

    End Function

    ''' <summary>
    ''' A row counts only when its filter cell Equals the given value. Equals compares type as well,
    ''' so a boxed Integer 1 does not match a boxed Long 1. A filter cell that is Nothing throws
    ''' here, because Equals is called on it.
    ''' </summary>
    Private Function SectiSloupecPodle(ByVal grdView As GridView, ByVal NazevSloupce As String, ByVal PouzePokudSloupec As String, ByVal PouzePokudRovnaSe As Object) As Decimal

        SectiSloupecPodle = 0

        For x = 0 To grdView.DataRowCount - 1

            If grdTabulkaView.GetRowCellValue(x, PouzePokudSloupec).Equals(PouzePokudRovnaSe) Then
                SectiSloupecPodle += grdTabulkaView.GetRowCellValue(x, NazevSloupce)
            End If

        Next

    End Function

    ''' <summary>
    ''' Toggles between the Pece2023 agenda and the payment agendas for the same Okrsek. An open
    ''' form that matches is activated instead of opening a second one. Otherwise the Uctovani right
    ''' is required before a new form opens.
    ''' </summary>
    Private Sub btnUhrady_Click(sender As Object, e As EventArgs) Handles btnPeceCiUhrady.Click

        If Agenda = TypAgendy.Pece2023 Then
            For Each f As Form In My.Application.OpenForms
                If TypeOf f Is frmBeginKlient2 Then
                    If CType(f, frmBeginKlient2).Agenda = TypAgendy.Platba_Klasicky _
                        Or CType(f, frmBeginKlient2).Agenda = TypAgendy.Platba_Spojeny _
                        Or CType(f, frmBeginKlient2).Agenda = TypAgendy.Platba_Spojeny_Dopredu _
                        Or CType(f, frmBeginKlient2).Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka _
                    Then
                        ' Only Okrsek is compared, so an open payment form for a different Mesic
                        ' is still reused. The cast assumes every payment agenda carries a
                        ' PlatbaFiltr.
                        If CType(CType(f, frmBeginKlient2).Filtr, PlatbaFiltr).Okrsek = CType(Filtr, PeceFiltr).Okrsek Then
                            f.Activate() : Exit Sub
                        End If
                    End If
                End If
            Next

            Const pravo = PravaEnum.Uctovani
            If JePravo(pravo) Then

                ' The new form always opens as Platba_Klasicky, whatever payment variant was last
                ' used. Mesic and Okrsek are copied from the care filter.
                Dim AgPlac As New frmBeginKlient2 With {.Agenda = TypAgendy.Platba_Klasicky}
                Dim F1 As New PlatbaFiltr With {.Mesic = CType(Filtr, PeceFiltr).Mesic, .Okrsek = CType(Filtr, PeceFiltr).Okrsek}
                AgPlac.Filtr = F1
                AgPlac.Show()
            Else
                JePravoChyboveHlaseni(pravo)
            End If

        ElseIf (Agenda = TypAgendy.Platba_Klasicky Or Agenda = TypAgendy.Platba_Spojeny Or Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka) Then
            For Each f As Form In My.Application.OpenForms
                If TypeOf f Is frmBeginKlient2 Then
                    If CType(f, frmBeginKlient2).Agenda = TypAgendy.Pece2023 Then
                        If CType(CType(f, frmBeginKlient2).Filtr, PeceFiltr).Okrsek = CType(Filtr, PlatbaFiltr).Okrsek Then
                            f.Activate() : Exit Sub
                        End If
                    End If
                End If
            Next

            Const pravo = PravaEnum.Uctovani
            If JePravo(pravo) Then

                ' The care form gets a fresh PeceFiltr holding only the payment filter's Mesic and
                ' Okrsek.
                Dim AgPece As New frmBeginKlient2 With {.Agenda = TypAgendy.Pece2023}
                Dim F1 As New PeceFiltr With {.Mesic = CType(Filtr, PlatbaFiltr).Mesic, .Okrsek = CType(Filtr, PlatbaFiltr).Okrsek}
                AgPece.Filtr = F1
                AgPece.Show()
            Else
                JePravoChyboveHlaseni(pravo)
            End If

        End If

    End Sub

    Private Sub btnOrganizatorTras_Click(sender As Object, e As EventArgs) Handles btnOrganizatorTras.Click

        frmOrgTras.Show()

    End Sub

    ''' <summary>
    ''' Chooses a cash register first. With exactly one register it is used directly. With several,
    ''' a dialog lists the registers whose NAZEV matches the Like pattern built from
    ''' PravaNaPokladnu. With none, an error is shown and nothing is written.
    ''' </summary>
    Private Sub btnPredepsat_Click(sender As Object, e As EventArgs) Handles btnPredepsat.Click

        Dim idPokladny As Integer

        If mod9.VsechnyPokladny.Count = 1 Then
            idPokladny = mod9.VsechnyPokladny.First.ID
        ElseIf mod9.VsechnyPokladny.Count > 1 Then
            Dim ss = PravaNaPokladnu(myContext)
            Dim frmSearch As New frmSearchKlient2 With {.VlastniDataSource = (From x As DRUHpokladny In myContext.DRUHpokladnies Where x.NAZEV Like ss & "*" Order By x.NAZEV Select New With {.ID = x.ID, .NAZEV = x.NAZEV}).ToList}

            frmSearch.ShowDialog("Zvolte pokladnu pro zapsání závazků.")

            ' Cancelling here returns before any stored procedure runs.
            If frmSearch.DialogResult = DialogResult.Cancel Then Exit Sub
            idPokladny = frmSearch.Vysledek
        Else
            ChyboveHlaseni("Vypadá To, že nemáte oprávnění na žádnou pokladnu, nebo v programu není žádná pokladna založena.")
            Exit Sub
        End If


        ' Each agenda calls its own stored procedure with the filter's date range, the configured
        ' rounding mode and the filter's other fields. The returned ID goes with the chosen
        ' register to the matching DoPokladny routine. Agendas not listed do nothing after the
        ' register is chosen.
        If Agenda = TypAgendy.Obedy Then

            With CType(Filtr, ObedFiltr)

                Dim ID = myContext.SpPS9BeginObedNEW(.prvniho, .posledniho, myConfig.ZpusobZaokrouhlovani, .Trasa, .Okrsek, False, .Stravnici, "")

                DoPokladnyJakoPredpisObedu(ID, idPokladny)
            End With

        ElseIf Agenda = TypAgendy.Platba_Klasicky Then

            With CType(Filtr, PlatbaFiltr)
                Dim ID = myContext.SpPS9BeginPlatba(.prvniho, .posledniho, myConfig.ZpusobZaokrouhlovani, .Okrsek, .Pecovatelka, "", .Trasa, "", .Donator)
                DoPokladnyJakoPredpisUhrad(ID, idPokladny)
            End With

        ElseIf Agenda = TypAgendy.Platba_Spojeny Then
            With CType(Filtr, PlatbaFiltr)
                Dim ID = myContext.SpPS9BeginSpojenaPlatba(.prvniho, .posledniho, myConfig.ZpusobZaokrouhlovani, .Okrsek, .Pecovatelka, "", .Trasa, "", .Donator)
                DoPokladnyJakoPredpisSpojenychUhrad(ID, idPokladny)
            End With

        ElseIf Agenda = TypAgendy.Platba_Spojeny_Dopredu Or Agenda = TypAgendy.Platba_Spojeny_Dopredu_Vratka Then
            With CType(Filtr, PlatbaFiltr)
                Dim ID = myContext.SpPS9BeginSpojenaPlatbaDopredu(.prvniho, .posledniho, myConfig.ZpusobZaokrouhlovani, .Okrsek, .Pecovatelka, "", .Trasa, "", .Donator)
                DoPokladnyJakoPredpisSpojenychUhradDopredu(ID, idPokladny)
            End With
        End If

    End Sub

#Region "Hromadné přihlášení jídel nebo pečí podle vysvícených dní ve Filtru"
    ''' <summary>
    ''' Month and year are taken from prvniho alone, so posledniho plays no part. Natazeni reloads
    ''' the grid afterwards so the new sign-ups appear.
    ''' </summary>
    Private Sub btnPredpokladatVseObedy_Click(sender As Object, e As EventArgs) Handles btnPredpokladatVseObedy.Click

        Dim F = CType(Filtr, ObedFiltr)

        Dim Mesic As Int16 = Month(F.prvniho)
        Dim rok As Int16 = Year(F.prvniho)

        PrihlasObedTrasam(Mesic, rok, myuserSettings)

        Natazeni()

    End Sub

    ''' <summary>
    ''' Runs in two steps and the order matters. First it deletes zero-count care rows in the
    ''' filter's date range that fall outside the interval of their decision (vwInterval). Then it
    ''' signs up care for the month of prvniho, for one KLIENT if the filter has one, otherwise for
    ''' everyone.
    ''' </summary>
    Private Sub btnPredpokladatVsePece_Click(sender As Object, e As EventArgs) Handles btnPredpokladatVsePece.Click

        Dim F = CType(Filtr, PeceFiltr)

        ' ****************************
        ' nejdřív vymáznem nulové PÉČE
        ' ****************************

        If F.KLIENT IsNot Nothing Then

            ' The dates are formatted by SQLDate, and KLIENT is inserted into the statement text
            ' as it stands.
            Dim JenProVybranehoKlienta As String = "delete pece from pece join ukony On pece.ukony = UKONY.ID join vwInterval On ukony.rozhodnuti = vwInterval.id where pece.pocet = 0 And pece.datum between {0} And {1} And pece.datum Not between vwInterval.dzahajeni And vwInterval.dukonceni And klient= {2}"
            Dim SQL = String.Format(JenProVybranehoKlienta, SQLDate(F.prvniho), SQLDate(F.posledniho), F.KLIENT)
            ExecuteActionCommand(GetContext, SQL)

            ' *************************************
            ' PŘIHLASÍM PÉČE
            ' *************************************

            Dim Mesic As Int16 = Month(F.prvniho)
            Dim rok As Int16 = Year(F.prvniho)

            PrihlasPeciKlientovi(Mesic, rok, F.KLIENT, myuserSettings)

        Else

            ' The same delete as above, without the client condition.
            Dim PromazeVsechnyPrazdnePece As String = "delete pece from pece join ukony On pece.ukony = ukony.id join vwInterval On ukony.rozhodnuti = vwInterval.id where pece.pocet = 0 And pece.datum between {0} And {1} And pece.datum Not between vwInterval.dzahajeni And vwInterval.dukonceni"
            Dim SQL = String.Format(PromazeVsechnyPrazdnePece, SQLDate(F.prvniho), SQLDate(F.posledniho))
            ExecuteActionCommand(GetContext, SQL)

            ' ******************************
            ' PŘIHLÁSIT TO CO BUDE ZAKOKNUTO
            ' ******************************

            Dim Mesic As Int16 = Month(F.prvniho)
            Dim rok As Int16 = Year(F.prvniho)

            PrihlasPeciVsem(Mesic, rok, myuserSettings)

        End If

        Natazeni()

    End Sub

    ''' <summary>
    ''' A new context menu is built on each click, with one item per payment method and all items
    ''' sharing one handler. It opens at the right edge of the button.
    ''' </summary>
    Private Sub btnOznacitZpusobUhrady_Click(sender As Object, e As EventArgs) Handles btnOznacitZpusobUhrady.Click

        Dim cms As New ContextMenuStrip
        Dim but As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)

        For Each p In mod9.VsechnyZpusobyPlaceni
            Dim itm As New ToolStripMenuItem
            itm.Text = p.PLACENI1
            cms.Items.Add(itm)
            AddHandler itm.Click, AddressOf mnuZpusobPlaceni_Click
        Next

        ' Dispose is posted with BeginInvoke so that it runs after the Closed event has finished
        ' and not while the menu is still inside its own event.
        AddHandler cms.Closed, Sub(s2, a2) Me.BeginInvoke(New MethodInvoker(AddressOf cms.Dispose))
        cms.Show(CType(sender, Control), but.Width, 0)

    End Sub

    ''' <summary>
    ''' Replaces the grid selection. Every row whose ZPUSOBUHRADY equals the clicked item's text is
    ''' selected, and every other row is unselected. Row handles 0 to RowCount-1 are visited, and
    ''' GetRow is late-bound.
    ''' </summary>
    Public Sub mnuZpusobPlaceni_Click(sender As Object, e As EventArgs)

        Dim itm As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        For i = 0 To grdTabulkaView.RowCount - 1
            If grdTabulkaView.GetRow(i).ZPUSOBUHRADY = itm.Text Then
                grdTabulkaView.SelectRow(i)
            Else
                grdTabulkaView.UnselectRow(i)
            End If
        Next

    End Sub

#End Region

End Class
