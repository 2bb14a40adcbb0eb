' Creates or reuses POKLADNA records for the focused or selected grid rows, choosing the period,
' column (SLOUPEC) and amount by the current Agenda and Filtr, and saves them through SaveToDB
' before opening frmPokladna on the saved ID. Other handlers open related forms, rebuild a
' client's PECE records, reset the grid layout, and select grid rows by dragging with the mouse.
' Drag selection is shared across three mouse handlers through StartRowHandle and
' CurrentRowHandle. For new records the order is fixed: queue the insert, then SaveToDB, then read
' the ID, so each form opens on a record that is already stored.
Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form


    '-------------------------------------------------------------------------------------------------

    Private Sub mnuSouvisejiciUhradaStravne_Click(sender As Object, e As EventArgs)
        ' Created up front but only shown at the end, with the ID of ThePokladna taken after the
        ' final save.
        Dim NovaPokladna As New frmPokladna
        Dim ThePokladna As POKLADNA = Nothing
        Dim NewContext As DDataContext = GetAnotherContext() '' tohle potřebuju v případě, že formulář vznikl v nové záložce zleva menu

        ' With no accessible cash register nothing is created. With exactly one, the branches
        ' below fill in DRUHPOKLADNY. With several, DRUHPOKLADNY is left unset.
        If VsechnyPokladny.Count = 0 Then
            InformacniHlaseni("Na tuto akci nemáte potřebné oprávnění, protože nemáte přístup ani k jedné pokladně.") ' protože nezadáme pokladniDruhID
            Return
        End If

        ' Each case casts the focused row to its own result type and takes the period from Filtr.
        ' FindPokladna reuses an existing record for that STRAVNIK, period and SLOUPEC; otherwise
        ' a new record dated today is built with the row's amount.
        Select Case Me.Agenda
            Case TypAgendy.Platba_Spojeny
                Dim TestObdobi As Date
                Dim Spojena As SpPS9BeginSpojenaPlatbaResult

                TestObdobi = CType(Me.Filtr, PlatbaFiltr).prvniho
                ' DirectCast needs the focused row to match this agenda's result type; any other
                ' row type throws InvalidCastException.
                Spojena = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaResult)

                ThePokladna = FindPokladna(Spojena.ID, TestObdobi, 1, NewContext)
                If ThePokladna Is Nothing Then
                    ThePokladna = New POKLADNA With {
                        .STRAVNIK = Spojena.ID,
                        .OBDOBI = TestObdobi,
                        .DATUM = Today,
                        .SLOUPEC = 1,
                        .CASTKA = Spojena.STRAVA
                    }

                    If VsechnyPokladny.Count = 1 Then ThePokladna.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    ThePokladna.POZNAMKA = "Zadáno ze stvrzenek."
                End If

            Case TypAgendy.Obedy
                Dim TestObdobi As Date
                Dim Spojena As SpPS9BeginObedNEWResult

                TestObdobi = CType(Me.Filtr, ObedFiltr).prvniho
                Spojena = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginObedNEWResult)

                ' ENTITA picks the column: "K" uses SLOUPEC 1 and "C" uses SLOUPEC 10. Both take
                ' their amount from BUDEPLATIT rather than STRAVA.
                If Spojena.ENTITA = "K" Then
                    ThePokladna = FindPokladna(Spojena.ID, TestObdobi, 1, NewContext)
                    If ThePokladna Is Nothing Then
                        ThePokladna = New POKLADNA With {
                            .STRAVNIK = Spojena.ID,
                            .OBDOBI = TestObdobi,
                            .DATUM = Today,
                            .SLOUPEC = 1,
                            .CASTKA = Spojena.BUDEPLATIT
                        }
                        If VsechnyPokladny.Count = 1 Then ThePokladna.DRUHPOKLADNY = VsechnyPokladny.First.ID
                        ThePokladna.POZNAMKA = "Zadáno ze stvrzenek."
                    End If
                ElseIf Spojena.ENTITA = "C" Then
                    ThePokladna = FindPokladna(Spojena.ID, TestObdobi, 10, NewContext)
                    If ThePokladna Is Nothing Then
                        ThePokladna = New POKLADNA With {
                            .STRAVNIK = Spojena.ID,
                            .OBDOBI = TestObdobi,
                            .DATUM = Today,
                            .SLOUPEC = 10,
                            .CASTKA = Spojena.BUDEPLATIT
                        }
                        If VsechnyPokladny.Count = 1 Then ThePokladna.DRUHPOKLADNY = VsechnyPokladny.First.ID
                        ThePokladna.POZNAMKA = "Zadáno ze stvrzenek."
                    End If
                End If

            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim TestObdobi As Date
                Dim Spojena As SpPS9BeginSpojenaPlatbaDopreduResult

                TestObdobi = CType(Me.Filtr, PlatbaFiltr).prvniho
                Spojena = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduResult)

                ' The forward-payment agendas book into the following month. For example, prvniho
                ' of 1 March gives OBDOBI 1 April for both the lookup and the new record.
                ThePokladna = FindPokladna(Spojena.ID, DateAdd(DateInterval.Month, 1, TestObdobi), 1, NewContext)
                If ThePokladna Is Nothing Then
                    ThePokladna = New POKLADNA With {
                        .STRAVNIK = Spojena.ID,
                        .OBDOBI = DateAdd(DateInterval.Month, 1, TestObdobi),
                        .DATUM = Today,
                        .SLOUPEC = 1,
                        .CASTKA = Spojena.STRAVA
                    }
                    If VsechnyPokladny.Count = 1 Then ThePokladna.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    ThePokladna.POZNAMKA = "Zadáno ze stvrzenek."
                End If

            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim TestObdobi As Date
                Dim Spojena As SpPS9BeginSpojenaPlatbaDopreduVratkaResult

                TestObdobi = CType(Me.Filtr, PlatbaFiltr).prvniho
                Spojena = DirectCast(grdTabulkaView.GetFocusedRow, SpPS9BeginSpojenaPlatbaDopreduVratkaResult)

                ThePokladna = FindPokladna(Spojena.ID, DateAdd(DateInterval.Month, 1, TestObdobi), 1, NewContext)
                If ThePokladna Is Nothing Then
                    ThePokladna = New POKLADNA With {
                        .STRAVNIK = Spojena.ID,
                        .OBDOBI = DateAdd(DateInterval.Month, 1, TestObdobi),
                        .DATUM = Today,
                        .SLOUPEC = 1,
                        .CASTKA = Spojena.STRAVA
                    }

                    If VsechnyPokladny.Count = 1 Then ThePokladna.DRUHPOKLADNY = VsechnyPokladny.First.ID
                    ThePokladna.POZNAMKA = "Zadáno ze stvrzenek."
                End If

                ' A negative VRATKA adds a second record in SLOUPEC 4 for the current period, not
                ' the next one. It stores the negative amount as is, and is saved and shown in its
                ' own frmPokladna before the main record's window.
                If Spojena.VRATKA < 0 Then
                    Dim ThePokladnaVratka As POKLADNA

                    ThePokladnaVratka = FindPokladna(Spojena.ID, TestObdobi, 4, NewContext)
                    Dim Prazdna As New frmPokladna


                    If ThePokladnaVratka Is Nothing Then
                        ThePokladnaVratka = New POKLADNA With {
                            .STRAVNIK = Spojena.ID,
                            .OBDOBI = TestObdobi,
                            .DATUM = Today,
                            .SLOUPEC = 4,
                            .CASTKA = Spojena.VRATKA
                        }

                        If VsechnyPokladny.Count = 1 Then ThePokladnaVratka.DRUHPOKLADNY = VsechnyPokladny.First.ID
                        ThePokladnaVratka.POZNAMKA = "Vratka zadána ze stvrzenek"
                    End If

                    ' ID 0 marks a record built above and not yet stored, so only such records are
                    ' queued for insert; a record found by FindPokladna is not inserted again.
                    If ThePokladnaVratka.ID = 0 Then
                        NewContext.POKLADNAs.InsertOnSubmit(ThePokladnaVratka)
                    End If

                    ' Saving here gives ThePokladnaVratka its ID before Prazdna needs it. The
                    ' later SaveToDB then commits ThePokladna.
                    SaveToDB(NewContext, True, False)
                    Prazdna.ID = ThePokladnaVratka.ID

                    Prazdna.Show()
                    ' Moved down by 20 after Show, so the refund window does not sit exactly where
                    ' the main record's window opens next.
                    Prazdna.Top = Prazdna.Top + 20

                End If

        End Select


        ' Same insert rule as for the refund: only an unsaved record is queued, and the ID passed
        ' to NovaPokladna is read after SaveToDB.
        If ThePokladna.ID = 0 Then
            NewContext.POKLADNAs.InsertOnSubmit(ThePokladna)

        End If
        SaveToDB(NewContext, True, False)

        NovaPokladna.ID = ThePokladna.ID
        NovaPokladna.Show()


    End Sub

    Private Sub mnuZobrazKartuKlienta_Click(sender As Object, e As EventArgs)
        ' The menu item's Tag is read late bound and passed on unchanged.
        ZobrazKartuKlienta(sender.tag)
    End Sub

    Private Sub mnuZobrazKalendar_Click(sender As Object, e As EventArgs)
        Dim KLIENT As KLIENT = sender.tag
        Dim UEMesic As Date
        Dim sql As String

        UEMesic = CType(Me.Filtr, PlatbaFiltr).Mesic
        ' Collects distinct UKONY that have PECE dated from Mesic to Posledniho(Mesic) and a
        ' ROZHODNUTI of this client whose TYP is not 4. The dates and ID are formatted into the
        ' SQL text with SQLDate.
        sql = "select distinct ukony.* from UKONY join PECE on ukony.ID = pece.UKONY join ROZHODNUTI on ukony.ROZHODNUTI = rozhodnuti.id where pece.DATUM between {0} and {1} and rozhodnuti.TYP <> 4 and rozhodnuti.KLIENT = {2}"
        sql = String.Format(sql, SQLDate(UEMesic), SQLDate(Posledniho(UEMesic)), KLIENT.ID)
        Dim lst As List(Of UKONY) = (From c In myContext.ExecuteQuery(Of UKONY)(sql) Order By c.NazevUkonu).ToList

        If lst Is Nothing OrElse lst.Count = 0 Then
            Return
        Else
            Dim Klendar As New frmKalendar2 With {.MdiParent = frmStart}

            ' Only the first UKONY in NazevUkonu order goes to the calendar; when the list is
            ' empty no window opens.
            Klendar.TytoUkony = lst.First
            Klendar.Mesic = UEMesic

            Klendar.Show()
        End If

    End Sub

    Private Sub mnuUhradaOznacenym_Click(sender As Object, e As EventArgs)
        Dim Obdobi As Date
        Obdobi = CType(Me.Filtr, ObedFiltr).prvniho

        Dim znovu As New frmSearchKlient
        ' frmSearchKlient serves as a picker over DRUHPOKLADNY. Cancel leaves the handler before
        ' any record is touched.
        znovu.SQL = "SELECT ID, NAZEV AS NAZEV FROM DRUHPOKLADNY"
        znovu.ShowDialog("Zvolte pokladnu, do níž bude platba připsána")
        If znovu.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' Only selected rows with PRACOVNIK = 0 get a column-1 record. An existing record for the
        ' period is left as it is, with no amount update. New records are queued in myContext,
        ' saved once after the loop, and Natazeni then reloads the grid.
        For Each i As Integer In grdTabulkaView.GetSelectedRows
            Dim Celek As SpPS9BeginObedNEWResult = DirectCast(grdTabulkaView.GetRow(i), SpPS9BeginObedNEWResult)

            If Celek.PRACOVNIK = 0 Then

                Dim pokladna As POKLADNA
                pokladna = FindPokladna(Celek.ID, Obdobi, 1, myContext)
                If pokladna Is Nothing Then
                    pokladna = New POKLADNA
                    myContext.POKLADNAs.InsertOnSubmit(pokladna)
                    pokladna.STRAVNIK = Celek.ID
                    pokladna.OBDOBI = Obdobi
                    pokladna.DATUM = Today
                    pokladna.SLOUPEC = 1
                    pokladna.CASTKA = Celek.BUDEPLATIT
                    pokladna.POZNAMKA = "Zadáno ze stvrzenek."
                    If znovu.Vysledek <> 0 Then
                        '' tohle tu je v případě, kdy existuje více než jedna pokladna a funguje to i pro ty oprávněné uživaelm na prodtaem místě, na kterém není nejvyšsí právo co se týká pokladen. Tady je to řešeno tak, že obecní úředník tu má možnost si asi jako první zvolit do jaké pokladny úhradu uloží.
                        pokladna.DRUHPOKLADNY = znovu.Vysledek
                    End If

                End If
            End If
        Next

        SaveToDB(myContext, True, False)
        Natazeni()

    End Sub

    Private Sub mnuPregenerovatVsechyZaznamy_Click(sender As Object, e As EventArgs)
        Dim KLIENT As KLIENT
        Dim FiltrPece As PeceFiltr

        ' The focused row must be a SpPS9BeginPece2014Result, and ID.Value throws when its
        ' nullable ID has no value.
        KLIENT = FindKlient(CType(grdTabulkaView.GetFocusedRow, SpPS9BeginPece2014Result).ID.Value, myContext)

        If KLIENT Is Nothing Then Exit Sub
        FiltrPece = CType(Me.Filtr, PeceFiltr)

        ' Deletes every PECE of the client dated prvniho to posledniho inclusive and commits the
        ' deletion. Only then does PrihlasPeciKlientovi rebuild records, and only for the month
        ' and year of prvniho.
        Dim VsePece = From p In myContext.PECEs Where p.DATUM >= FiltrPece.prvniho And p.DATUM <= FiltrPece.posledniho And p.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.ID = KLIENT.ID Select p
        myContext.PECEs.DeleteAllOnSubmit(VsePece)
        SaveToDB(myContext, True, False)
        PrihlasPeciKlientovi(Month(FiltrPece.prvniho), Year(FiltrPece.prvniho), KLIENT.ID, myuserSettings)
        Natazeni()

    End Sub

    Private Sub mnuZavazkyAPohledavky_Click(sender As Object, e As EventArgs)
        ZobrazZavazkyAPohledavky(sender.tag)
    End Sub

    Private Sub RestoreTabulkaLayout(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clearing the stored grid configuration and filter before Natazeni makes the grid load
        ' its defaults, which SaveLayout then stores.
        myKonfiguraceGridu = Nothing
        myFiltr = ""
        Natazeni()
        SaveLayout()
    End Sub

    Private Sub ZobrazitNastaveni(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim wndList As New frmMoznosti()

        wndList.MdiParent = Nothing
        wndList.ignoreMostRecentTab = True
        wndList.tabMoznosti.SelectedTab = wndList.tabProgram
        wndList.ShowDialog()
        ' The settings singleton is reread after the modal dialog closes. Assigning Filtr to
        ' itself runs its property setter again with the same value.
        myuserSettings = clsKonfiguraceUser.GetSingleton
        Filtr = Filtr
    End Sub


    Private Sub SelectRows(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal startRow As Integer, ByVal endRow As Integer)
        ' A handle of -1 on either end, set by MouseUp, leaves the selection untouched.
        ' BeginSelection/EndSelection wrap the clear and select as one change.
        If startRow > -1 AndAlso endRow > -1 Then
            view.BeginSelection()
            view.ClearSelection()
            view.SelectRange(startRow, endRow)
            view.EndSelection()
        End If

    End Sub

    Private Function GetRowAt(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal x As Integer, ByVal y As Integer) As Integer
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(New Point(x, y))
        GetRowAt = hi.RowHandle
    End Function

    Private Sub gridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseDown
        ' The pressed row becomes the anchor. For example, pressing on row 2 and moving over rows
        ' 3 to 5 selects rows 2 to 5.
        StartRowHandle = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
    End Sub

    Private Sub gridView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseMove
        Dim handle As Integer = GetRowAt(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), e.X, e.Y)
        ' Reselects only when the pointer enters a different row. Without a pressed button
        ' StartRowHandle is -1, so SelectRows does nothing.
        If CurrentRowHandle <> handle Then
            CurrentRowHandle = handle
            SelectRows(TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView), StartRowHandle, CurrentRowHandle)
        End If
    End Sub

    Private Sub gridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTabulkaView.MouseUp
        ' Resetting both handles ends the drag, so later mouse moves no longer change the
        ' selection.
        StartRowHandle = -1
        CurrentRowHandle = -1
    End Sub

    Private Sub mnuZamkyIPP_Click(sender As Object, e As EventArgs)

        ' Opens the ZamkyIPP agenda only for a user holding that right; otherwise only an error
        ' message is shown.
        If modul.JePravo(modul.PravaEnum.ZamkyIPP, "") Then
            modul.NahrajAgendu(TypAgendy.ZamkyIPP, Nothing)
        Else
            modul.ChyboveHlaseni("Nemáte právo nastavovat zámky.")
        End If

    End Sub

    Private Sub mnuIPPKopie_Click(sender As Object, e As EventArgs)
        Dim ID As Integer
        Dim newcontext As DDataContext
        Dim IDnewIPP As Integer

        ' The menu item's Tag holds the Revize ID. VytvorKopii runs on a fresh context from
        ' GetContext(True), and a negative result opens no form.
        ID = CType(sender, System.Windows.Forms.ToolStripMenuItem).Tag
        newcontext = GetContext(True)
        IDnewIPP = FindByID(Of Revize)(ID, newcontext).VytvorKopii(newcontext)

        If IDnewIPP >= 0 Then
            Dim IPP As New frmIPP2
            IPP.ID = IDnewIPP
            IPP.Show()
        End If

    End Sub

    Public Sub mnuVratit_Click(sender As Object, e As EventArgs)
        Dim Prazdny As New frmPrevodka
        ' Opens frmPrevodka non-modally, preset to the SMER_VRATIT direction.
        Prazdny.Smer = frmPrevodka.SmerEnum.SMER_VRATIT
        Prazdny.Show()
    End Sub

    Private Sub cmbRaditPokladnu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRaditPokladnu.SelectedIndexChanged
        ' Skips reloading while IsInitializing is set, so setting up the combo does not trigger
        ' Natazeni.
        If Not IsInitializing Then Natazeni()
    End Sub

    ''' <summary>
    ''' Writes one record per row with BUDEPLATIT of at least 0, for the period prvniho and dated
    ''' posledniho; negative rows are skipped. An existing record has its amount, date and register
    ''' overwritten, so running it again updates the records rather than duplicating them. All
    ''' changes are saved once at the end.
    ''' </summary>
    Private Sub DoPokladnyJakoPredpisObedu(ByVal Sada As System.Data.Linq.ISingleResult(Of SpPS9BeginObedNEWResult), ByVal PokladnaID As Integer)
        Dim pokladna As POKLADNA
        Dim Obdobi As Date
        Dim PosledniObdobi As Date

        Obdobi = CType(Me.Filtr, ObedFiltr).prvniho
        PosledniObdobi = CType(Me.Filtr, ObedFiltr).posledniho

        For Each ucitel In Sada.Where(Function(p) p.BUDEPLATIT >= 0)
            ' IIf returns Object, hence CInt. A row with PRACOVNIK 7 is looked up and created in
            ' column -3, and a row with PRACOVNIK 0 in column -1.
            pokladna = FindPokladna(ucitel.ID, Obdobi, CInt(IIf(ucitel.PRACOVNIK <> 0, -3, -1)), myContext)
            If pokladna Is Nothing Then
                pokladna = New POKLADNA
                myContext.POKLADNAs.InsertOnSubmit(pokladna)
                pokladna.STRAVNIK = ucitel.ID
                pokladna.OBDOBI = Obdobi
                pokladna.DATUM = PosledniObdobi
                If ucitel.PRACOVNIK <> 0 Then
                    pokladna.SLOUPEC = -3
                Else
                    pokladna.SLOUPEC = -1
                End If
                pokladna.CASTKA = ucitel.BUDEPLATIT
                pokladna.POZNAMKA = "Zadáno ze stvrzenek."
                pokladna.DRUHPOKLADNY = PokladnaID
            Else
                pokladna.CASTKA = ucitel.BUDEPLATIT
                pokladna.DATUM = PosledniObdobi
                pokladna.DRUHPOKLADNY = PokladnaID
            End If
        Next

        SaveToDB(myContext, True, False)

    End Sub

    ''' <summary>
    ''' Same as DoPokladnyJakoPredpisObedu, but for payment rows, always in column -2, with the
    ''' period taken from PlatbaFiltr.
    ''' </summary>
    Private Sub DoPokladnyJakoPredpisUhrad(ByVal Sada As System.Data.Linq.ISingleResult(Of SpPS9BeginPlatbaResult), ByVal PokladnaID As Integer)
        Dim pokladna As POKLADNA
        Dim Obdobi As Date
        Dim PosledniObdobi As Date

        Obdobi = CType(Me.Filtr, PlatbaFiltr).prvniho
        PosledniObdobi = CType(Me.Filtr, PlatbaFiltr).posledniho

        For Each ucitel In Sada.Where(Function(p) p.BUDEPLATIT >= 0)
            pokladna = FindPokladna(ucitel.ID, Obdobi, -2, myContext)
            If pokladna Is Nothing Then
                pokladna = New POKLADNA
                myContext.POKLADNAs.InsertOnSubmit(pokladna)
                pokladna.STRAVNIK = ucitel.ID
                pokladna.OBDOBI = Obdobi
                pokladna.DATUM = PosledniObdobi
                pokladna.SLOUPEC = -2
                pokladna.CASTKA = ucitel.BUDEPLATIT
                pokladna.POZNAMKA = "Zadáno ze stvrzenek."
                pokladna.DRUHPOKLADNY = PokladnaID
            Else
                pokladna.CASTKA = ucitel.BUDEPLATIT
                pokladna.DATUM = PosledniObdobi
                pokladna.DRUHPOKLADNY = PokladnaID
            End If
        Next

        SaveToDB(myContext, True, False)

    End Sub

End Class
