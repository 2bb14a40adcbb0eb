''' <summary>
''' Shows one CIVILISTA's meal records (OBEDYC) for one month in a grid, where they can be edited,
''' changed in bulk, saved and printed. The caller must set TentoCivilista and Mesic before the form
''' is shown, because Shown uses the month bounds and the ID. Shown runs a stored procedure for that
''' month, then binds a query over the shared context to the grid. The checkbox and JeSoNeSv decide
''' each row's colours and read-only cells, and the totals labels are recomputed after every change.
''' OK and print pass the same context to SaveToDB.
''' </summary>
Public Class frmKalendarC
    ''' <summary>
    ''' Created in Load and used for the generating procedure, the myData query and every SaveToDB
    ''' call, so the entities edited in the grid belong to the context that gets saved.
    ''' </summary>
    Private myContext As DDataContext = Nothing

    Private _tentoCivilista As CIVILISTA
    Private _datumOd As Date
    Private _datumDo As Date

    ''' <summary>
    ''' These input controls are created once and reused. cmbAkce_SelectedValueChanged places them
    ''' in panCoZmenit, and btnDoIt_Click reads their values, so a text box keeps its earlier text
    ''' between actions.
    ''' </summary>
    Private cmbTrasy As New NullableCombo
    Private cmbCisloObeda As New NullableCombo
    Private txtPocet As New TextBox
    Private txtCenaUkonu As New TextBox
    Private txtCenaObeda As New TextBox
    Private myuserSettings As clsKonfiguraceUser = Nothing

    Public Property TentoCivilista() As CIVILISTA
        Get
            Return Me._tentoCivilista
        End Get
        Set(ByVal value As CIVILISTA)
            Me._tentoCivilista = value
            ' Reads PRAJM from the new value, so assigning Nothing throws here.
            Me.Text = _tentoCivilista.PRAJM
        End Set
    End Property

    Public Property Mesic() As Date
        Get
            Return _datumOd
        End Get
        Set(ByVal value As Date)
            ' Any day of a month gives the 1st of that month, so the getter returns that first
            ' day, not the value assigned.
            _datumOd = DateSerial(Year(value), Month(value), 1)
            ' The upper bound is that month's day given by PocetDnu for the month and year. Shown
            ' and the myData filter use the range _datumOd to _datumDo, both ends included.
            _datumDo = DateSerial(Year(value), Month(value), PocetDnu(Month(value), Year(value)))
        End Set
    End Property


    ''' <summary>
    ''' A deferred query, so every For Each over it (bulk actions, totals) runs it again against
    ''' myContext instead of reading the grid's rows.
    ''' </summary>
    Private myData As IQueryable(Of OBEDYC)

    Private Sub frmKalendarC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        myuserSettings = clsKonfiguraceUser.GetSingleton()
        Me.MdiParent = frmStart
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub frmKalendarC_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' These combo columns are added in code. The other columns named below must already exist
        ' in the grid, or the Columns(...) lookups fail.
        dgwObedy.Columns.Add(VytvorSloupecComboTinyInt("CISOBEDA", "Oběd č.", "SELECT id, NAZEV FROM CISOBEDA ORDER BY NAZEV"))
        dgwObedy.Columns.Add(VytvorSloupecCombo("TRASA", "Trasa", "SELECT ID, NAZEV FROM TRASY ORDER BY NAZEV"))
        CType(dgwObedy.Columns("CISOBEDA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True
        CType(dgwObedy.Columns("TRASA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True

        dgwObedy.Columns("DATUM").DefaultCellStyle.Format = "ddd d"
        dgwObedy.Columns("DATUM").DisplayIndex = 0
        dgwObedy.Columns("PRIHLASIT").DisplayIndex = 1
        dgwObedy.Columns("POCET").DisplayIndex = 2
        dgwObedy.Columns("TRASA").DisplayIndex = 3
        dgwObedy.Columns("CISOBEDA").DisplayIndex = 4
        dgwObedy.Columns("CENAOBEDA").DisplayIndex = 5

        dgwObedy.Columns("DATUM").HeaderText = Mesic.ToString("MMMM yyyy")

        ' Runs before the query is bound, so records the procedure creates for this month appear
        ' in the grid. The arguments are joined into the SQL text through SQLDate and NaAmeriku.
        ExecuteActionCommand(myContext, "spVygenerujObedCivilistoviMesic " & SQLDate(Me._datumOd) & ", " & SQLDate(Me._datumDo) & ", " & Me.TentoCivilista.ID & ", " & NaAmeriku(myuserSettings.prvs) & ", " & NaAmeriku(myuserSettings.prne), False)

        myData = From obe In myContext.OBEDYCs Where obe.CIVILISTA = TentoCivilista.ID And obe.DATUM >= _datumOd And obe.DATUM <= _datumDo Order By obe.DATUM
        bsData.DataSource = myData


        ' Sets the initial styling. Rows where JeSoNeSv is True get a pink back colour. In
        ' unregistered rows, every cell from column index 2 on is locked, with its fore colour set
        ' to the row's colour (pink or white). The test uses ColumnIndex, the position in Columns,
        ' not DisplayIndex.
        For Each danObec As DataGridViewRow In dgwObedy.Rows
            If JeSoNeSv(CType(danObec.DataBoundItem, OBEDYC).DATUM.Value) Then
                danObec.DefaultCellStyle.BackColor = Color.FromArgb(255, 192, 192)
            End If

            If Not CType(danObec.DataBoundItem, OBEDYC).ObedPrihlasen Then
                For Each bunk As DataGridViewCell In danObec.Cells
                    If JeSoNeSv(CType(danObec.DataBoundItem, OBEDYC).DATUM.Value) Then
                        If bunk.ColumnIndex > 1 Then
                            bunk.Style.ForeColor = Color.FromArgb(255, 192, 192)
                            bunk.ReadOnly = True
                        End If
                    Else
                        If bunk.ColumnIndex > 1 Then
                            bunk.Style.ForeColor = Color.White
                            bunk.ReadOnly = True
                        End If
                    End If
                Next
            End If

        Next

        AktualizujSoucty()

        ' Fits the form to the grid plus fixed margins of 110 px high and 230 px wide, capped at
        ' the MDI client size.
        If frmStart.GetMdiClient.ClientSize.Height < GridHeight() + 110 Then
            Me.Height = frmStart.GetMdiClient.ClientSize.Height
        Else
            Me.Height = GridHeight() + 110
        End If
        If frmStart.GetMdiClient.ClientSize.Width < GridWidth() + 230 Then
            Me.Width = frmStart.GetMdiClient.ClientSize.Width
        Else
            Me.Width = GridWidth() + 230
        End If

        Me.MdiParent = frmStart

        ' The permission is checked only after loading and the procedure call. Without
        ' PravaEnum.Uctovani the form shows the error and closes.
        If Not JePravo(PravaEnum.Uctovani, "") Then
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Restyles every row from its current ObedPrihlasen after bulk actions. Unlike the loop in
    ''' Shown, it also makes registered rows black and editable again, so rows that a bulk action
    ''' registers become usable.
    ''' </summary>
    Sub NapravBarvy()
        For Each danObec As DataGridViewRow In dgwObedy.Rows
            If CType(danObec.DataBoundItem, OBEDYC).ObedPrihlasen Then
                For Each bunk As DataGridViewCell In danObec.Cells
                    If bunk.ColumnIndex > 1 Then
                        bunk.Style.ForeColor = Color.Black
                        bunk.ReadOnly = False
                    End If
                Next
            Else
                For Each bunk As DataGridViewCell In danObec.Cells
                    If JeSoNeSv(CType(danObec.DataBoundItem, OBEDYC).DATUM.Value) Then
                        If bunk.ColumnIndex > 1 Then
                            bunk.Style.ForeColor = Color.FromArgb(255, 192, 192)
                            bunk.ReadOnly = True
                        End If
                    Else
                        If bunk.ColumnIndex > 1 Then
                            bunk.Style.ForeColor = Color.White
                            bunk.ReadOnly = True
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub dgwObedy_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgwObedy.CellEndEdit
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Does the same as NapravBarvy, for the one row whose checkbox changed. A header row (RowIndex
    ''' -1) is skipped.
    ''' </summary>
    Private Sub dgwObedy_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgwObedy.CellValueChanged

        If e.RowIndex >= 0 Then
            Dim bunk As DataGridViewCell = CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex)
            If TypeOf bunk Is DataGridViewCheckBoxCell Then
                If CType(bunk, DataGridViewCheckBoxCell).Value = True Then
                    For Each bunkOstatni As DataGridViewCell In CType(sender, DataGridView).Rows(e.RowIndex).Cells
                        If bunkOstatni.ColumnIndex > 1 Then
                            bunkOstatni.Style.ForeColor = Color.Black
                            bunkOstatni.ReadOnly = False
                        End If
                    Next
                Else
                    For Each bunkOstatni As DataGridViewCell In CType(sender, DataGridView).Rows(e.RowIndex).Cells
                        If JeSoNeSv(CType(CType(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, OBEDYC).DATUM.Value) Then
                            If bunkOstatni.ColumnIndex > 1 Then
                                bunkOstatni.Style.ForeColor = Color.FromArgb(255, 192, 192)
                                bunkOstatni.ReadOnly = True
                            End If
                        Else
                            If bunkOstatni.ColumnIndex > 1 Then
                                bunkOstatni.Style.ForeColor = Color.White
                                bunkOstatni.ReadOnly = True
                            End If
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub dgwObedy_ColumnAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles dgwObedy.ColumnAdded
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    ''' <summary>
    ''' Commits a checkbox edit at once, so CellValueChanged restyles the row on the click itself,
    ''' not when the user leaves the cell, and the totals update immediately.
    ''' </summary>
    Private Sub dgwObedy_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgwObedy.CurrentCellDirtyStateChanged
        If TypeOf CType(sender, DataGridView).CurrentCell Is DataGridViewCheckBoxCell Then
            dgwObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AktualizujSoucty()
        End If
    End Sub

    ''' <summary>
    ''' An empty handler stops DataGridView from showing its default error dialog when a value can't
    ''' be converted.
    ''' </summary>
    Private Sub dgwObedy_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgwObedy.DataError

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds panCoZmenit for the chosen action. The six register/unregister actions need no
    ''' input, so the panel stays empty. Each input control's Left is set after it is added, so it
    ''' sits to the right of the label's auto-sized width.
    ''' </summary>
    Private Sub cmbAkce_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAkce.SelectedValueChanged
        Dim lblPopisek As New Label
        lblPopisek.AutoSize = True
        lblPopisek.Top = 4
        panCoZmenit.Controls.Clear()
        Select Case cmbAkce.Text
            Case "Přihlásit všední dny"
            Case "Přihlásit so+ne+svátky"
            Case "Přihlásit všechno"
            Case "Odhlásit všední dny"
            Case "Odhlásit so+ne+svátky"
            Case "Odhlásit všechno"
            Case "Trasy"
                Dim mybs As New BindingSource
                mybs.DataSource = CreateTrasyDictionary(myContext, False)
                With cmbTrasy
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = mybs
                End With
                panCoZmenit.Controls.Add(cmbTrasy)
                cmbTrasy.Width = panCoZmenit.Width
            Case "Čísla oběda"
                Dim mybs As New BindingSource
                ' The keys are Byte, matching the tinyint CISOBEDA column, so SelectedValue can be
                ' assigned straight to obe.CISOBEDA.
                mybs.DataSource = VsechnaCislaObedu.ToDictionary(Of Byte, String)(Function(p) p.ID, Function(p) p.NAZEV)
                With cmbCisloObeda
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = mybs
                End With
                panCoZmenit.Controls.Add(cmbCisloObeda)
                cmbCisloObeda.Width = panCoZmenit.Width
            Case "Počtu"
                lblPopisek.Text = "Nový počet:"
                panCoZmenit.Controls.Add(lblPopisek)
                txtPocet.Width = 30
                txtPocet.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtPocet)
                txtPocet.Left = lblPopisek.Width
                txtPocet.Focus()
            Case "Stravného"
                lblPopisek.Text = "Nová cena oběda:"
                panCoZmenit.Controls.Add(lblPopisek)
                txtCenaObeda.Width = 30
                txtCenaObeda.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtCenaObeda)
                txtCenaObeda.Left = lblPopisek.Width
                txtCenaObeda.Focus()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Applies the action to every record in the month through myData, not just to selected rows.
    ''' Route, meal number, count and price change only rows with POCET &gt; 0. The count and price
    ''' actions do nothing if the text fails IsNumeric.
    ''' </summary>
    Private Sub btnDoIt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoIt.Click
        For Each obe In myData
            Select Case cmbAkce.Text
                Case "Přihlásit všední dny"
                    If Not JeSoNeSv(obe.DATUM.Value) Then
                        obe.ObedPrihlasen = True
                    End If
                Case "Přihlásit so+ne+svátky"
                    If JeSoNeSv(obe.DATUM.Value) Then
                        obe.ObedPrihlasen = True
                    End If
                Case "Přihlásit všechno"
                    obe.ObedPrihlasen = True
                Case "Odhlásit všední dny"
                    If Not JeSoNeSv(obe.DATUM.Value) Then
                        obe.ObedPrihlasen = False
                    End If
                Case "Odhlásit so+ne+svátky"
                    If JeSoNeSv(obe.DATUM.Value) Then
                        obe.ObedPrihlasen = False
                    End If
                Case "Odhlásit všechno"
                    obe.ObedPrihlasen = False
                Case "Trasy"
                    If obe.POCET > 0 Then obe.TRASA = cmbTrasy.SelectedValue
                Case "Čísla oběda"
                    If obe.POCET > 0 Then obe.CISOBEDA = cmbCisloObeda.SelectedValue
                Case "Počtu"
                    If IsNumeric(txtPocet.Text) Then
                        If obe.POCET > 0 Then obe.POCET = CDec(txtPocet.Text)
                    End If
                Case "Stravného"
                    If IsNumeric(txtCenaObeda.Text) Then
                        If obe.POCET > 0 Then obe.CENAOBEDA = CDec(txtCenaObeda.Text)
                    End If
            End Select
        Next

        ' Colours are redone after the loop because the entity changes don't go through
        ' CellValueChanged.
        NapravBarvy()
        AktualizujSoucty()
    End Sub


    ''' <summary>
    ''' Sums straight from the entities. For example, a record with POCET 2 and CENAOBEDA 50 adds 2
    ''' to the count and 100 to the meal cost. Unregistered rows still count if POCET isn't zero.
    ''' </summary>
    Sub AktualizujSoucty()
        Dim cenaStravne As Decimal = 0
        Dim pocetObedu As Decimal = 0
        For Each obe In myData
            pocetObedu += obe.POCET
            cenaStravne += (obe.POCET * obe.CENAOBEDA)
        Next
        ' "0.##" drops trailing zeros, so 3.50 shows as 3.5. "C2" uses the current culture's
        ' currency format.
        lblSouctyPocet.Text = "Celkem: " & pocetObedu.ToString("0.##")
        lblSouctyStravne.Text = "Stravné: " & cenaStravne.ToString("C2")
    End Sub

    ''' <summary>
    ''' Sums only the column widths, without row headers or scroll bars. The margin in Shown covers
    ''' that space.
    ''' </summary>
    Function GridWidth() As Integer
        GridWidth = 0
        For Each col As DataGridViewColumn In dgwObedy.Columns
            GridWidth += col.Width
        Next
    End Function

    ''' <summary>
    ''' Sums the row heights without the column header, which the 110 px margin in Shown absorbs.
    ''' </summary>
    Function GridHeight() As Integer
        GridHeight = 0
        For Each row As DataGridViewRow In dgwObedy.Rows
            GridHeight += row.Height
        Next
    End Function

    Private Sub btnTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTisk.Click
        ' Validate commits a cell still being edited, so the save and the report include it.
        Me.Validate()
        SaveToDB(myContext, True, False)
        ' The range runs from the first day from Mesic to Posledniho(Mesic). Rows with POCET 0 are
        ' left out of the printout, and left joins keep records that have no route or meal number.
        Dim strSQL As String = "select obedyc.datum, obedyc.pocet, obedyc.cenaobeda , civilista.prajm, trasy.nazev, cisobeda.nazev as cisobeda " & _
            "from obedyc " & _
                           "join civilista on obedyc.civilista = civilista.id " & _
                           "left join trasy on obedyc.trasa = trasy.id " & _
                           "left join cisobeda on obedyc.cisobeda = cisobeda.id " & _
                           "where obedyc.civilista = " & Me.TentoCivilista.ID & " and obedyc.datum between " & SQLDate(Me.Mesic) & " and " & SQLDate(Posledniho(Me.Mesic)) & " and obedyc.pocet > 0"
        ZobrazReport(New rptKalendar("Opis kalendáře od " & Mesic.ToShortDateString & " do " & Posledniho(Mesic).ToShortDateString, TentoCivilista.PRAJM), strSQL)
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Napoveda("kalendar")
    End Sub
End Class
