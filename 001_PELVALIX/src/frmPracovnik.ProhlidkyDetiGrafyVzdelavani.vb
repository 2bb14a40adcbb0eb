' Manages five tabs of the worker edit form: health checkups, children, non-worked records,
' education activities and a monthly chart. Each list tab reloads its grid from a stored procedure
' keyed by tatoEntita.ID, and opens a detail form only after SaveData(False) succeeds. Deletions
' are queued on the shared myContext with DeleteOnSubmit, committed through SaveToDB and followed
' by a grid reload. The chart combos drive NactiGrafy, and the three export menu items take their
' title from GetGrafExportText. Handlers that check IsInitializing do nothing while the form is
' loading its values.
Partial Friend Class frmPracovnik
    Inherits frmBasicEdit
    Implements IEditForm

    Private Sub NatahniZdravProhlidky()
        BeginInitDXGrid(grdZdravotniProhlidky)
        ' Rows come fresh from the stored procedure, so calling this after a delete shows the
        ' committed state rather than cached rows.
        NatahniDataDXGrid(grdZdravotniProhlidky, myContext.SpSeznamPracovnikZdravotniProhlidky(tatoEntita.ID), myuserSettings, Nothing, False, Nothing, False)
        EndInitDXGrid(grdZdravotniProhlidky)
    End Sub

    Private Sub btnZdravotniProhlidkyNova_Click(eventSender As Object, eventArgs As EventArgs) Handles btnZdravotniProhlidkyNova.Click
        ' Pending edits to the worker must be stored before another form works with data tied to
        ' this worker; if saving fails, nothing opens.
        If SaveData(False) = False Then Return

        Dim ff As New frmZdrProhlidka
        ' An ID of 0 plus the worker's ID is what this handler passes for a new checkup, so the
        ' new record is tied to this worker.
        ff.ID = 0
        ff.Pracovnik = tatoEntita.ID
        ff.Show()
    End Sub

    Private Sub btnZdravotniProhlidkyOtevrit_Click(eventSender As Object, eventArgs As EventArgs) Handles btnZdravotniProhlidkyOtevrit.Click, grdZdravotniProhlidkyView.DoubleClick
        If SaveData(False) = False Then Return
        Dim zID As Integer = GetFocusedRowID(grdZdravotniProhlidkyView, "ID")
        ' A value that is not positive means no usable row is focused, so nothing is opened.
        If zID <= 0 Then Return
        If SaveData(False) = False Then Return

        Dim ff As New frmZdrProhlidka
        ff.ID = zID
        ' The detail form is shown modelessly, so this handler does not wait for it and does not
        ' reload the grid afterwards.
        ff.Show()
    End Sub

    Private Sub btnZdravotniProhlidkyOdstranit_Click(eventSender As Object, eventArgs As EventArgs) Handles btnZdravotniProhlidkyOdstranit.Click
        ' Only the focused row is deleted here, after the user confirms.
        Dim zID As Integer = GetFocusedRowID(grdZdravotniProhlidkyView, "ID")
        If zID <= 0 Then Return

        If DotazovaciHlaseni("Opravdu chcete smazat prohlídku?") = MsgBoxResult.Yes Then
            Dim dd As ZDRAVOTNIPROHLIDKA
            dd = FindByID(Of ZDRAVOTNIPROHLIDKA)(zID, myContext)
            myContext.ZDRAVOTNIPROHLIDKAs.DeleteOnSubmit(dd)
            ' The queued delete is committed before the reload, otherwise the procedure would
            ' still return the removed checkup.
            SaveToDB(myContext, True, False)
            NatahniZdravProhlidky()
        End If
    End Sub

    Private Sub NatahniDeti()
        BeginInitDXGrid(grdDeti)
        NatahniDataDXGrid(grdDeti, myContext.SpSeznamPracovnikDeti(tatoEntita.ID), myuserSettings, Nothing, False, Nothing, False)
        EndInitDXGrid(grdDeti)
    End Sub

    Private Sub btnDiteNove_Click(eventSender As Object, eventArgs As EventArgs) Handles btnDiteNove.Click
        ' Same save-first rule as for checkups: a failed save keeps the child form from opening.
        If SaveData(False) = False Then Return

        Dim ff As New frmDite
        ff.ID = 0
        ff.Pracovnik = tatoEntita.ID
        ff.Show()
    End Sub

    Private Sub btnDiteOtevrit_Click(eventSender As Object, eventArgs As EventArgs) Handles grdDetiView.DoubleClick, btnDiteOtevrit.Click
        If SaveData(False) = False Then Return
        Dim zID As Integer = GetFocusedRowID(grdDetiView, "ID")
        If zID <= 0 Then Return
        If SaveData(False) = False Then Return

        Dim ff As New frmDite
        ff.ID = zID
        ff.Show()
    End Sub

    Private Sub btnDiteOdstranit_Click(eventSender As Object, eventArgs As EventArgs) Handles btnDiteOdstranit.Click
        Dim zID As Integer = GetFocusedRowID(grdDetiView, "ID")
        If zID <= 0 Then Return

        If DotazovaciHlaseni("Opravdu chcete smazat dítě?") = MsgBoxResult.Yes Then
            Dim dd As DETI
            dd = FindByID(Of DETI)(zID, myContext)
            myContext.DETIs.DeleteOnSubmit(dd)
            ' Commit first, then reload, so the grid matches the database.
            SaveToDB(myContext, True, False)
            NatahniDeti()
        End If
    End Sub

    Private Sub chkMaObedy_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles chkMaObedy.CheckStateChanged
        ' Skipped while the form loads its values, so setting the check box from data does not
        ' toggle panel visibility.
        If IsInitializing = True Then Return

        fraCeny.Visible = (chkMaObedy.CheckState = CheckState.Checked)
        ' The meal panel needs both a checked box and a nonzero typ in the user settings: checked
        ' with typ 0 hides it, and an unchecked box hides it whatever typ is.
        fraObed.Visible = IIf(chkMaObedy.CheckState = CheckState.Checked, myuserSettings.typ <> 0, False)
        ' Mono's binding sets the box while the Obědy page is still hidden, where fraCeny.Visible reads False.
        fraUpresnit.Visible = (chkMaObedy.CheckState = CheckState.Checked)
    End Sub

    Private Sub cmdPrihlasit_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdPrihlasit.Click
        Dim ff As New frmKalendarP() With {.MdiParent = frmStart}
        ff.TentoPracovnik = tatoEntita
        ' DateSerial builds day 1 of the year and month chosen in the two spinners; for example,
        ' month 3 gives the first day of month 3 of the chosen year.
        ff.Mesic = DateSerial(upDownRok.Value, upDownMesic.Value, 1)
        ff.Show()
    End Sub

    Private Sub cmbGraf_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbGrafMesice.SelectedValueChanged, cmbGraf.SelectedValueChanged
        ' Loading the combos during initialization must not trigger queries before the form is
        ' ready.
        If Me.IsInitializing = True Then Return

        NactiGrafy()
    End Sub

    ''' <summary>
    ''' Naplní graf pracovníka (hodnota péče nebo vydané obědy po měsících) za zvolený počet
    ''' posledních měsíců, jako graf na kartě klienta.
    ''' </summary>
    Private Sub NactiGrafy()
        ' Both a chart type and a month count must be selected; otherwise the chart keeps its
        ' current data.
        If cmbGraf.SelectedValue Is Nothing OrElse cmbGrafMesice.SelectedValue Is Nothing Then Return
        ' Combo items are KeyValuePair2 objects whose Key holds the chart type and the number of
        ' months.
        Dim zGraf As GRAFY_PRACOVNIK = CType(cmbGraf.SelectedValue, KeyValuePair2).Key
        Dim pocetMesicu As Integer = CType(cmbGrafMesice.SelectedValue, KeyValuePair2).Key

        Dim data As IList = Nothing
        ' A chart type not listed here leaves data as Nothing, which empties the chart.
        Select Case zGraf
            Case GRAFY_PRACOVNIK.HODNOTA_PECE
                data = myContext.SpGrafPecePracovnikKarta(tatoEntita.ID, pocetMesicu).ToList
            Case GRAFY_PRACOVNIK.OBEDY
                data = myContext.SpGrafObedyPracovnik(tatoEntita.ID, pocetMesicu).ToList
        End Select

        ' The old source is detached before the binding members change, and the new data is
        ' attached last; both procedures must return MESIC and CELKEM columns.
        chrMain.DataSource = Nothing
        chrMain.SeriesDataMember = ""
        chrMain.SeriesTemplate.ArgumentDataMember = "MESIC"
        chrMain.SeriesTemplate.ValueDataMembersSerializable = "CELKEM"
        chrMain.DataSource = data
    End Sub

    Private Function GetGrafExportText() As String
        Dim zGraf As GRAFY_PRACOVNIK = CType(cmbGraf.SelectedValue, KeyValuePair2).Key
        Dim pocetMesicu As Integer = CType(cmbGrafMesice.SelectedValue, KeyValuePair2).Key

        Select Case zGraf
            Case GRAFY_PRACOVNIK.HODNOTA_PECE
                ' The start month is Now moved back by pocetMesicu − 1 months, so the range
                ' includes the current month: with 6 it starts 5 months back and the title spans 6
                ' calendar months.
                Return String.Format("Hodnota péče pracovníka: {2} - {0:MMMM yyyy} až {1:MMMM yyyy}",
                                     DateAdd(DateInterval.Month, -1 * (pocetMesicu - 1), Now), Now, tatoEntita.PRAJM)
            Case GRAFY_PRACOVNIK.OBEDY
                Return String.Format("Vydané obědy pracovníka: {2} - {0:MMMM yyyy} do {1:MMMM yyyy}",
                                     DateAdd(DateInterval.Month, -1 * (pocetMesicu - 1), Now), Now, tatoEntita.PRAJM)
            Case Else
                ' An unknown chart type gives an empty export title.
                Return ""
        End Select
    End Function

    Private Sub chrMain_MouseClick(sender As Object, e As MouseEventArgs) Handles chrMain.MouseClick
        ' Only a right-click opens the export menu, shown at the clicked point of the chart.
        If e.Button <> Windows.Forms.MouseButtons.Right Then Return
        conGrafy.Show(chrMain, e.Location)
    End Sub

    Private Sub ExportovatDoPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoPDFToolStripMenuItem.Click
        GrafExportovatDoPDF(chrMain, GetGrafExportText())
    End Sub

    Private Sub ExportovatDoWorduToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoWorduToolStripMenuItem.Click
        GrafExportovatDoWordu(chrMain, GetGrafExportText())
    End Sub

    Private Sub ExportovatDoPNGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportovatDoPNGToolStripMenuItem.Click
        GrafExportovatDoPNG(chrMain, GetGrafExportText())
    End Sub

    Private Sub cmbNeodpracFiltr_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbNeodpracFiltr.SelectedValueChanged
        If Me.IsInitializing = True Then Return
        ' The filter is stored in VybranyFiltrNeodprac, so each later reload of this grid uses the
        ' same choice.
        VybranyFiltrNeodprac = CInt(cmbNeodpracFiltr.SelectedValue)
        NatahniNeodprac()
    End Sub

    Private Sub NatahniNeodprac()
        BeginInitDXGrid(grdNeodprac)
        NatahniDataDXGrid(grdNeodprac, myContext.SpSeznamPracovnikNeodprac(tatoEntita.ID, VybranyFiltrNeodprac), myuserSettings, Nothing, True, Nothing, False)
        EndInitDXGrid(grdNeodprac)
    End Sub

    Private Sub btnNeodpracNovy_Click(eventSender As Object, eventArgs As EventArgs) Handles btnNeodpracNovy.Click
        If SaveData(False) = False Then Return

        Dim ff As New frmNeodprac
        ff.ID = 0
        ff.Pracovnik = tatoEntita.ID
        ff.Show()
    End Sub

    Private Sub btnNeodpracOtevrit_Click(eventSender As Object, eventArgs As EventArgs) Handles btnNeodpracOtevrit.Click, grdNeodpracView.DoubleClick
        ' Unlike the other open handlers, this one saves only once before reading the focused row.
        If SaveData(False) = False Then Return
        Dim zID As Integer = GetFocusedRowID(grdNeodpracView, "ID")
        If zID <= 0 Then Return

        Dim ff As New frmNeodprac
        ff.ID = zID
        ff.Show()
    End Sub

    Private Sub btnNeodpracOdstranit_Click(eventSender As Object, eventArgs As EventArgs) Handles btnNeodpracOdstranit.Click
        If SaveData(False) = False Then Return

        ' Nothing happens when no row is focused.
        If (grdNeodpracView.GetRow(grdNeodpracView.FocusedRowHandle) Is Nothing) Then Return

        If DotazovaciHlaseni($"Opravdu chcete odstranit vybrané záznamy?") = MsgBoxResult.Yes Then
            ' Every selected data row is queued for deletion, so several records can go in one
            ' confirmation.
            For i As Integer = 0 To grdNeodpracView.DataRowCount - 1
                If grdNeodpracView.IsRowSelected(i) = True Then
                    Dim dd As NEODPRAC
                    ' Rows are plain objects from the procedure result, so the ID is read by
                    ' reflection from a property named ID.
                    Dim zID As Integer = CInt(grdNeodpracView.GetRow(i).GetType.GetProperty("ID").GetValue(grdNeodpracView.GetRow(i)))
                    dd = FindByID(Of NEODPRAC)(zID, myContext)
                    myContext.NEODPRACs.DeleteOnSubmit(dd)
                End If
            Next

            ' A single SaveToDB commits all the queued deletions together.
            SaveToDB(myContext, True, False)
            NatahniNeodprac()
        End If
    End Sub

    Private Sub NatahniVzdelani()
        BeginInitDXGrid(grdVzdelani)
        NatahniDataDXGrid(grdVzdelani, myContext.SpSeznamPracovnikVzdelavani(tatoEntita.ID), myuserSettings, {"VZDELAVANI", "STAV_ID"}, False, Nothing, False)
        EndInitDXGrid(grdVzdelani)
        ' Formatting is applied again after every reload of the education grid.
        NastavBarvicky()
    End Sub

    Private Sub NastavBarvicky()
        ' Rows whose status converts to 2 get a bold green Stav cell, and rows whose status
        ' converts to 3 get a bold red one.
        VytvorFormatCondition(grdVzdelaniView, "ToInt([STAV_ID]) == 2", "Stav", FontStyle.Bold, Nothing, Nothing, Color.Green, True)
        VytvorFormatCondition(grdVzdelaniView, "ToInt([STAV_ID]) == 3", "Stav", FontStyle.Bold, Nothing, Nothing, Color.Red, True)
    End Sub

    Private Sub btnVzdelaniPridat_Click(eventSender As Object, eventArgs As EventArgs) Handles btnVzdelaniPridat.Click
        ' The query below reads the database, so the worker's current state is saved first.
        If SaveData(False) = False Then Return

        'kontrola, zda existují plánované vzdělávací aktivity bez tohoto pracovníka
        Dim vr = (From v In myContext.VZDELAVANIs
                 Where v.STAV = 1 _
                 And Not myContext.VZDELAVANI_PRACOVNIKs.Where(Function(vp) vp.PRACOVNIK = tatoEntita.ID).Select(Function(vp) vp.VZDELAVANI).Distinct().ToArray().Contains(v.ID)
                 Order By v.DATUM
                 Select New With {.Vybrat = False, .ID = v.ID, .Datum = v.DATUM, .Název = v.NAZEV}).ToList()

        ' With no candidate activity, the user may create one; the new form gets no link to this
        ' worker, and the handler returns whatever the answer.
        If vr.Count = 0 Then
            If DotazovaciHlaseni("Neexistuje žádná plánovaná vzdělávací aktivita, která by nebyla přiřazená tomuto pracovníkovi. Je proto nutné vytvořit novou vzdělávací aktivitu. Chcete ji vytvořit?") = MsgBoxResult.Yes Then
                Dim ff As New frmVzdelavani
                ff.ID = 0
                ff.Show()
            End If
            Return
        End If

        'vytvoří se nové okno se seznamem všech vzdělávacích aktivit s vybíracím políčkem
        Dim aList As BindingSource = New BindingSource()
        aList.DataSource = vr
        ' The list dialog uses the Vybrat column as the check box and ID as the value it returns.
        Dim SeznamAktivit = New frmSeznam(aList, "Vybrat", "ID", "Neexistuje žádná naplánovaná aktivita, které by se pracovník neúčastnil.")
        SeznamAktivit.MdiParent = Nothing
        ' The dialog is modal, so the selected IDs are read only after it closes.
        SeznamAktivit.ShowDialog()
        Dim idVzdelavani = SeznamAktivit.GetVybraneHodnoty()

        'uloží se vybraná vzdělávací aktivita a pracovník
        Dim newX As New List(Of VZDELAVANI_PRACOVNIK)
        ' One link row is built per chosen activity; an empty selection inserts nothing but still
        ' saves and reloads.
        For Each vzdel In idVzdelavani
            Dim newVP As New VZDELAVANI_PRACOVNIK
            newVP.VZDELAVANI = vzdel
            newVP.PRACOVNIK = tatoEntita.ID
            newX.Add(newVP)
        Next
        myContext.VZDELAVANI_PRACOVNIKs.InsertAllOnSubmit(newX)

        SaveToDB(myContext, True, False)
        ' Forms shown with ShowDialog are not disposed when closed, so the dialog is released here
        ' after its values have been read.
        SeznamAktivit.Dispose()
        NatahniVzdelani()

    End Sub

    Private Sub btnVzdelaniOtevrit_Click(eventSender As Object, eventArgs As EventArgs) Handles grdVzdelaniView.DoubleClick, btnVzdelaniOtevrit.Click
        If SaveData(False) = False Then Return
        ' The grid's VZDELAVANI column, not the link row ID, identifies the activity opened here.
        Dim zID As Integer = GetFocusedRowID(grdVzdelaniView, "VZDELAVANI")
        If zID <= 0 Then Return
        If SaveData(False) = False Then Return

        Dim ff As New frmVzdelavani
        ff.ID = zID
        ff.Show()
    End Sub

    Private Sub btnVzdelaniOdebrat_Click(eventSender As Object, eventArgs As EventArgs) Handles btnVzdelaniOdebrat.Click
        If SaveData(False) = False Then Return

        If (grdVzdelaniView.GetRow(grdVzdelaniView.FocusedRowHandle) Is Nothing) Then Return

        If DotazovaciHlaseni($"Opravdu chcete odstranit vybrané vzdělávací aktivity pro pracovníka?") = MsgBoxResult.Yes Then
            For i As Integer = 0 To grdVzdelaniView.DataRowCount - 1
                If grdVzdelaniView.IsRowSelected(i) = True Then
                    Dim dd As VZDELAVANI_PRACOVNIK
                    ' Here ID is the link row's ID, looked up through FindVzdelavaniPracovnik;
                    ' deleting it removes only this worker's participation and keeps the activity
                    ' itself.
                    Dim zID As Integer = CInt(grdVzdelaniView.GetRow(i).GetType.GetProperty("ID").GetValue(grdVzdelaniView.GetRow(i)))
                    dd = FindVzdelavaniPracovnik(zID, myContext)
                    myContext.VZDELAVANI_PRACOVNIKs.DeleteOnSubmit(dd)
                End If
            Next
            ' All selected links are committed in one save, then the grid and its colouring are
            ' reloaded.
            SaveToDB(myContext, True, False)
            NatahniVzdelani()
        End If
    End Sub

End Class
