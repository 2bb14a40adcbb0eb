' Shows one worker's meal records (OBEDYP) for one month in a grid, where the user can sign days
' in or out, change route, meal number, count or price in bulk, add extra rows for listed days,
' remove duplicate rows, save and print. The caller must set TentoPracovnik and Mesic before the
' form is shown, because Shown reads both to run spVygenerujObedPracovnikoviMesic and then binds a
' query over that worker's records between _datumOd and _datumDo. Row colouring and read-only
' state follow one rule that is reapplied in several places, and AktualizujSoucty recomputes the
' totals after each change. Adding or deleting rows follows the same order: SaveToDB, raw SQL, a
' fresh context from GetAnotherContext, then NatahniRadky.
Imports System.Windows
Imports System.Text.RegularExpressions

Public Class frmKalendarP
    ''' <summary>
    ''' The context is replaced after raw inserts and deletes, so code must not hold entities from
    ''' an earlier context across those calls.
    ''' </summary>
    Dim myContext as DDataContext = Nothing
    Dim myuserSettings As clsKonfiguraceUser = Nothing
    ''' <summary>
    ''' The setter reads PRAJM from the value, so assigning Nothing throws before the caption is
    ''' set.
    ''' </summary>
    Private _tentoPracovnik As PRACOVNIK
    Private _datumOd As Date
    Private _datumDo As Date

    Public Property TentoPracovnik() As PRACOVNIK
        Get
            Return _tentoPracovnik
        End Get
        Set(ByVal value As PRACOVNIK)
            _tentoPracovnik = value
            Me.text = _tentoPracovnik.PRAJM
        End Set
    End Property

    ''' <summary>
    ''' Always stores the first day of the month. Setting 17 March gives _datumOd = 1 March, and the
    ''' getter returns that date rather than the value set. _datumDo is the day PocetDnu returns for
    ''' that month and year.
    ''' </summary>
    Public Property Mesic() As Date
        Get
            Return _datumOd
        End Get
        Set(ByVal value As Date)
            _datumOd = DateSerial(value.Year, Value.Month, 1)
            _datumDo = DateSerial(value.Year, Value.Month, PocetDnu(value.Month, value.Year))
        End Set
    End Property

    Dim cmbTrasy As New NullableCombo
    Dim cmbCisloObeda As New NullableCombo
    Dim txtPocet As New TextBox
    Dim txtCenaUkonu As New TextBox
    Dim txtCenaObeda As New TextBox
    ''' <summary>
    ''' Deferred query, so each For Each over it runs it again through myContext.
    ''' </summary>
    Dim myData As IQueryable(Of OBEDYP)
    ''' <summary>
    ''' Keeps the last context menu and its item so the next mouse-up can dispose them before
    ''' creating new ones.
    ''' </summary>
    Private _posledniMenu As System.Windows.Forms.ContextMenu = Nothing
    Private _posledniPolozka As System.Windows.Forms.MenuItem = Nothing


    Private Sub frmKalendarP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        myuserSettings = clsKonfiguraceUser.GetSingleton

        Me.MdiParent = My.Forms.frmStart
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub frmKalendarP_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        ' The two combo columns are added in code, so they come last in the Columns collection
        ' whatever their DisplayIndex is. The "ColumnIndex > 1" tests below therefore never skip
        ' them.
        dgwObedy.Columns.Add(VytvorSloupecComboTinyInt("CISOBEDA", "Oběd č.", "SELECT id, NAZEV FROM CISOBEDA ORDER BY NAZEV"))
        dgwObedy.Columns.Add(VytvorSloupecCombo("TRASA", "Trasa", "SELECT ID, NAZEV FROM TRASY ORDER BY NAZEV"))
        DirectCast(dgwObedy.Columns("CISOBEDA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True
        DirectCast(dgwObedy.Columns("TRASA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True

        ' The format shows the abbreviated weekday and the day number, and the header shows the
        ' month name and year in the current culture.
        dgwObedy.Columns("DATUM").DefaultCellStyle.Format = "ddd d"


        dgwObedy.Columns("DATUM").DisplayIndex = 0
        dgwObedy.Columns("PRIHLASIT").DisplayIndex = 1
        dgwObedy.Columns("POCET").DisplayIndex = 2
        dgwObedy.Columns("TRASA").DisplayIndex = 3
        dgwObedy.Columns("CISOBEDA").DisplayIndex = 4
        dgwObedy.Columns("CENAOBEDA").DisplayIndex = 5

        dgwObedy.Columns("DATUM").HeaderText = Me.Mesic.ToString("MMMM yyyy")

        ' The procedure runs before the query is built, so its rows for the range appear in the
        ' grid. It receives both prices from the user settings.
        ExecuteActionCommand(myContext,
                             "spVygenerujObedPracovnikoviMesic " & SQLDate(_datumOd) & ", " & SQLDate(_datumDo) & ", " &
                             Me.TentoPracovnik.ID.ToString & ", " & NaAmeriku(MyUserSettings.prvs) & ", " & NaAmeriku(MyUserSettings.prne),
                             False)
        myData = myContext.OBEDYPs.Where(Function(obe) obe.PRACOVNIK = Me.TentoPracovnik.ID And
                                          obe.DATUM >= _datumOd And obe.DATUM <= _datumDo).
            OrderBy(Function(obe) obe.DATUM)
        bsData.DataSource = myData

        'pokud neni obed prihlasen, zakazu cely radek
        For Each row As DataGridViewRow In dgwObedy.Rows
            If JeSoNeSv(CType(row.DataBoundItem, OBEDYP).DATUM) Then
                row.DefaultCellStyle.BackColor = Drawing.Color.FromArgb(255, 192, 192)
            End If
            If Not CType(row.DataBoundItem, OBEDYP).ObedPrihlasen Then
                For Each cell As DataGridViewCell In row.Cells
                    If JeSoNeSv(CType(row.DataBoundItem, OBEDYP).DATUM) Then
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.FromArgb(255, 192, 192)
                            cell.ReadOnly = True
                        End If
                    Else
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.White
                            cell.ReadOnly = True
                        End If
                    End If
                Next
            End If
        Next

        ' The grid must be bound before this call, because AktualizujSoucty enumerates myData.
        AktualizujSoucty()

        ' Fits the form to the grid plus 110 px, capped at the MDI client size. For example, 31
        ' rows of 22 px give 792 px if the client is at least that tall.
        If Not (My.Forms.frmStart.GetMdiClient.ClientSize.Height < GridHeight() + 110) Then
            Me.Height = GridHeight() + 110
        Else
            Me.Height = My.Forms.frmStart.GetMdiClient.ClientSize.Height
        End If

        If Not (My.Forms.frmStart.GetMdiClient.ClientSize.Width < GridWidth() + 230) Then
            Me.Width = GridWidth() + 230
        Else
            Me.Width = My.Forms.frmStart.GetMdiClient.ClientSize.Width
        End If


        ' The right is checked only after the procedure and the binding above have already run,
        ' and a failed check closes the form.
        Dim pravo As PravaEnum = PravaEnum.Uctovani
        If Not JePravo(pravo, "") Then
            JePravoChyboveHlaseni(pravo)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the procedure, binding, colouring and totals from Shown without adding columns or
    ''' resizing. It is called after raw inserts or deletes once myContext has been replaced.
    ''' </summary>
    Public Sub NatahniRadky()
        ExecuteActionCommand(myContext,
             "spVygenerujObedPracovnikoviMesic " & SQLDate(_datumOd) & ", " & SQLDate(_datumDo) & ", " &
             Me.TentoPracovnik.ID.ToString & ", " & NaAmeriku(MyUserSettings.prvs) & ", " & NaAmeriku(MyUserSettings.prne),
             False)
        myData = myContext.OBEDYPs.Where(Function(obe) obe.PRACOVNIK = Me.TentoPracovnik.ID And
                                                   obe.DATUM >= _datumOd And obe.DATUM <= _datumDo).
                                            OrderBy(Function(obe) obe.DATUM)
        bsData.DataSource = myData

        For Each row As DataGridViewRow In dgwObedy.Rows
            If JeSoNeSv(CType(row.DataBoundItem, OBEDYP).DATUM) Then
                row.DefaultCellStyle.BackColor = Drawing.Color.FromArgb(255, 192, 192)
            End If
            If Not CType(row.DataBoundItem, OBEDYP).ObedPrihlasen Then
                For Each cell As DataGridViewCell In row.Cells
                    If JeSoNeSv(CType(row.DataBoundItem, OBEDYP).DATUM) Then
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.FromArgb(255, 192, 192)
                            cell.ReadOnly = True
                        End If
                    Else
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.White
                            cell.ReadOnly = True
                        End If
                    End If
                Next
            End If
        Next

        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Unlike the pass in NatahniRadky, this one also makes signed-in rows black and editable
    ''' again. It is needed after btnDoIt changes ObedPrihlasen on records directly.
    ''' </summary>
    Sub NapravBarvy()
        For Each row As DataGridViewRow In dgwObedy.Rows
            If CType(row.DataBoundItem, OBEDYP).ObedPrihlasen Then
                For Each cell As DataGridViewCell In row.Cells
                    If cell.ColumnIndex > 1 Then
                        cell.Style.ForeColor = Drawing.Color.Black
                        cell.ReadOnly = False
                    End If
                Next
            Else
                For Each cell As DataGridViewCell In row.Cells
                    If JeSoNeSv(CType(row.DataBoundItem, OBEDYP).DATUM) Then
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.FromArgb(255, 192, 192)
                            cell.ReadOnly = True
                        End If
                    Else
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Drawing.Color.White
                            cell.ReadOnly = True
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub dgwObedy_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgwObedy.CellEndEdit
        AktualizujSoucty()
    End Sub

    Private Sub dgwObedy_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgwObedy.CellValueChanged
        ' Header changes arrive with RowIndex -1 and have no row to recolour.
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        Dim cell As DataGridViewCell = DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' Only the checkbox column drives the row state. Other value changes are ignored here.
        If TypeOf (cell) Is DataGridViewCheckBoxCell Then
            If CType(cell, DataGridViewCheckBoxCell).Value = True Then
                For Each cell1 As DataGridViewCell In DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells
                    If cell1.ColumnIndex > 1 Then
                        cell1.Style.ForeColor = Drawing.Color.Black
                        cell1.ReadOnly = False
                    End If
                Next
            Else
                For Each cell1 As DataGridViewCell In DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells
                    If JeSoNeSv(CType(DirectCast(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, OBEDYP).DATUM) Then
                        If cell1.ColumnIndex > 1 Then
                            cell1.Style.ForeColor = Drawing.Color.FromArgb(255, 192, 192)
                            cell1.ReadOnly = True
                        End If
                    Else
                        If cell1.ColumnIndex > 1 Then
                            cell1.Style.ForeColor = Drawing.Color.White
                            cell1.ReadOnly = True
                        End If
                    End If
                Next
            End If
        End If

    End Sub

    Private Sub dgwObedy_ColumnAdded(sender As Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles dgwObedy.ColumnAdded
        ' Every column, including those added in Shown, ignores header clicks, so the rows keep
        ' the date order from the query.
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    Private Sub dgwObedy_CurrentCellDirtyStateChanged(sender As Object, e As System.EventArgs) Handles dgwObedy.CurrentCellDirtyStateChanged
        ' A checkbox edit stays pending until the cell loses focus. Committing it at once raises
        ' CellValueChanged, so the colours and totals update on the click itself.
        If TypeOf (CType(sender, DataGridView).CurrentCell) Is DataGridViewCheckBoxCell Then
            dgwObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AktualizujSoucty()
        End If

    End Sub

    ''' <summary>
    ''' Having a handler at all stops DataGridView from showing its default error dialog. Bad values
    ''' are silently dropped.
    ''' </summary>
    Private Sub dgwObedy_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgwObedy.DataError

    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    Private Sub cmbAkce_SelectedValueChanged(sender As Object, e As System.EventArgs) Handles cmbAkce.SelectedValueChanged
        Dim labelZmenit As New Label
        labelZmenit.AutoSize = True
        labelZmenit.Top = 4

        ' The same cmbTrasy, cmbCisloObeda, txtPocet and txtCenaObeda instances are reused, so
        ' their values survive switching actions. Only the label is created anew.
        panCoZmenit.Controls.Clear()

        Select Case cmbAkce.Text
            ' The sign-in and sign-out actions need no extra input, so the panel stays empty for
            ' them.
            Case "Přihlásit všední dny", _
                 "Přihlásit so+ne+svátky", _
                 "Přihlásit všechno", _
                 "Odhlásit všední dny", _
                 "Odhlásit so+ne+svátky", _
                 "Odhlásit všechno"
                'vse se bude resit pri kliknuti na Zmenit

            Case "Trasy"
                Dim bsTrasy As New BindingSource
                bsTrasy.DataSource = CreateTrasyDictionary(myContext, False)

                With cmbTrasy
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = bsTrasy
                End With
                panCoZmenit.Controls.Add(cmbTrasy)
                cmbTrasy.Width = panCoZmenit.Width

            Case "Čísla oběda"
                Dim bs As New BindingSource
                ' The combo binds to a dictionary as Key/Value pairs, so SelectedValue is the ID
                ' that btnDoIt writes to CISOBEDA.
                bs.DataSource = VsechnaCislaObedu.ToDictionary(Function(p) p.ID, Function(p) p.NAZEV)

                With cmbCisloObeda
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = bs
                End With
                panCoZmenit.Controls.Add(cmbCisloObeda)
                cmbCisloObeda.Width = panCoZmenit.Width

            Case "Počtu"
                With labelZmenit
                    .Text = "Nový počet:"
                    panCoZmenit.Controls.Add(labelZmenit)
                    txtPocet.Width = 30
                    txtPocet.TextAlign = HorizontalAlignment.Right
                    panCoZmenit.Controls.Add(txtPocet)
                    txtPocet.Left = labelZmenit.Width
                End With
                txtPocet.Focus()

            Case "Stravného"
                With labelZmenit
                    .Text = "Nová cena oběda:"
                    panCoZmenit.Controls.Add(labelZmenit)
                    txtCenaObeda.Width = 30
                    txtCenaObeda.TextAlign = HorizontalAlignment.Right
                    panCoZmenit.Controls.Add(txtCenaObeda)
                    txtCenaObeda.Left = labelZmenit.Width
                End With
                txtCenaObeda.Focus()
        End Select
    End Sub

    Private Sub btnDoIt_Click(sender As Object, e As System.EventArgs) Handles btnDoIt.Click
        ' Changes go only to the entity objects. Nothing reaches the database until SaveToDB runs
        ' from OK, print, add or remove.
        For Each zaznam As OBEDYP In myData
            Select Case cmbAkce.Text
                Case "Přihlásit všední dny"
                    If Not JeSoNeSv(zaznam.DATUM) Then
                        zaznam.ObedPrihlasen = True
                    End If
                Case "Přihlásit so+ne+svátky"
                    If JeSoNeSv(zaznam.DATUM) Then
                        zaznam.ObedPrihlasen = True
                    End If
                Case "Přihlásit všechno"
                    zaznam.ObedPrihlasen = True
                Case "Odhlásit všední dny"
                    If Not JeSoNeSv(zaznam.DATUM) Then
                        zaznam.ObedPrihlasen = False
                    End If
                Case "Odhlásit so+ne+svátky"
                    If JeSoNeSv(zaznam.DATUM) Then
                        zaznam.ObedPrihlasen = False
                    End If
                Case "Odhlásit všechno"
                    zaznam.ObedPrihlasen = False
                Case "Trasy"
                    ' Route, meal number, count and price change only on records whose POCET is
                    ' above zero. With "Počtu" and text "2", records at 1 become 2 and records at
                    ' 0 stay 0.
                    If zaznam.POCET > 0 Then
                        zaznam.TRASA = cmbTrasy.SelectedValue
                    End If
                Case "Čísla oběda"
                    If zaznam.POCET > 0 Then
                        zaznam.CISOBEDA = cmbCisloObeda.SelectedValue
                    End If
                Case "Počtu"
                    ' Non-numeric text leaves every record unchanged.
                    If IsNumeric(txtPocet.Text) AndAlso (zaznam.POCET > 0) Then
                        zaznam.POCET = CType(Me.txtPocet.Text, Decimal)
                    End If
                Case "Stravného"
                    If IsNumeric(txtCenaObeda.Text) AndAlso (zaznam.POCET > 0) Then
                        zaznam.CENAOBEDA = CType(Me.txtCenaObeda.Text, Decimal)
                    End If
            End Select
        Next
        NapravBarvy()

        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Sums POCET and POCET × CENAOBEDA over the current query. For example, 20 days at 1 × 80 plus
    ''' 2 days at 2 × 90 give "Celkem: 24" and a price total of 1960 in the current culture's
    ''' currency format.
    ''' </summary>
    Sub AktualizujSoucty()
        Dim pocet As Decimal = 0
        Dim stravne As Decimal = 0

        For Each zaznam As OBEDYP In myData
            pocet += zaznam.POCET
            stravne += (zaznam.POCET * zaznam.CENAOBEDA)
        Next

        lblSouctyPocet.Text = "Celkem: " & pocet.ToString("0.##")
        lblSouctyStravne.Text = "Stravné: " & stravne.ToString("C2")
    End Sub

    ''' <summary>
    ''' Adds up the widths of all columns, hidden ones included. It is used only to size the form.
    ''' </summary>
    Function GridWidth() As Integer
        Dim sloupec As DataGridViewColumn
        Dim count As Integer = 0

        For Each sloupec In dgwObedy.Columns
            count += sloupec.Width
        Next

        Return count
    End Function

    ''' <summary>
    ''' Adds up only the row heights, without the header. The constant 110 in Shown covers the rest.
    ''' </summary>
    Function GridHeight() As Integer
        Dim count As Integer = 0

        For Each radek As DataGridViewRow In dgwObedy.Rows
            count += radek.Height
        Next

        Return count
    End Function

    Private Sub btnTisk_Click(sender As Object, e As System.EventArgs) Handles btnTisk.Click
        ' Validate commits a pending cell edit, so the save and the report include it.
        Me.Validate()
        SaveToDB(myContext, True, False)

        ' Left joins keep days with no route or meal number, and only rows with POCET above 0 are
        ' printed.
        Dim query As String = "select obedyp.datum, obedyp.pocet, obedyp.cenaobeda , pracovnik.prajm, trasy.nazev, cisobeda.nazev as cisobeda " & _
                              "from obedyp join pracovnik on obedyp.pracovnik = pracovnik.id left join trasy on obedyp.trasa = trasy.id left join cisobeda on obedyp.cisobeda = cisobeda.id " & _
                              "where obedyp.pracovnik = " & CType(TentoPracovnik.ID, String) & " and " & _
                              "obedyp.datum between " & SQLDate(Mesic) & " and " & SQLDate(Posledniho(Mesic)) & " and obedyp.pocet > 0"

        ZobrazReport(New rptKalendar("Opis kalendáře od " & Me.Mesic.ToShortDateString & " do " & Posledniho(Mesic).ToShortDateString, TentoPracovnik.PRAJM), query)
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Napoveda("kalendar")
    End Sub

    Private Sub btnVicenasobne_Click_1(sender As Object, e As EventArgs) Handles btnVicenasobne.Click
        ' Splitting on non-digits turns "3, 5,7" into "3", "", "5", "7". Empty pieces and days
        ' outside 1.._datumDo.Day fail the test below and are skipped.
        Dim dny As List(Of String) = Regex.Split(txtViceRadku.Text, "[^\d]").ToList

        If dny Is Nothing OrElse dny.Count = 0 Then
            Exit Sub
        Else
            ' Pending grid edits are saved first, because the context is replaced after the
            ' inserts and unsaved changes in the old one would be lost.
            SaveToDB(myContext, True, False)
            For Each den As String In dny
                ' A day listed twice gets two inserted rows, because no check for duplicates is
                ' made.
                If IsNumeric(den) AndAlso CInt(den) >= 1 AndAlso CInt(den) <= _datumDo.Day Then
                    Dim stravne As Decimal
                    ' Each new row has POCET 1 and takes prne or prvs from the user settings
                    ' depending on JeSoNeSv for that date.
                    If JeSoNeSv(DateSerial(Me.Mesic.Year, Me.Mesic.Month, CInt(den))) Then
                        stravne = myuserSettings.prne
                    Else
                        stravne = myuserSettings.prvs
                    End If

                    ExecuteActionCommand(myContext, _
                                         String.Format("INSERT INTO OBEDYP (PRACOVNIK, DATUM, POCET, CENAOBEDA) VALUES ({0}, {1}, 1, {2:0})",
                                                       Me.TentoPracovnik.ID,
                                                       SQLDate(DateSerial(Me.Mesic.Year, Me.Mesic.Month, CInt(den))),
                                                       NaAmeriku(stravne)
                                                       ),
                                         False)
                End If
            Next
            myContext = GetAnotherContext()
            NatahniRadky()
        End If

    End Sub

    Private Sub dgwObedy_MouseUp(sender As Object, e As MouseEventArgs) Handles dgwObedy.MouseUp
        ' A new menu is built on every mouse-up, for any button. The previous one is disposed
        ' here.
        Dim contextMenu As System.Windows.Forms.ContextMenu = New System.Windows.Forms.ContextMenu()
        Dim menuItem As System.Windows.Forms.MenuItem = New System.Windows.Forms.MenuItem()
        If _posledniPolozka IsNot Nothing Then _posledniPolozka.Dispose()
        If _posledniMenu IsNot Nothing Then _posledniMenu.Dispose()
        _posledniMenu = contextMenu
        _posledniPolozka = menuItem

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            SaveToDB(myContext, True, False)
            ' It acts on the grid's current row, not necessarily the row under the pointer.
            Dim zaznam As OBEDYP = CType(dgwObedy.CurrentRow.DataBoundItem, OBEDYP)

            ' Removal is offered only when the worker has two or more records on that date, so
            ' this menu cannot remove the last row of a day.
            If (From p In myContext.OBEDYPs
                Where p.PRACOVNIK = zaznam.PRACOVNIK And p.DATUM = zaznam.DATUM
                Select p).Count >= 2 Then
                menuItem.Text = "&Odebrat řádek"
                ' The record ID travels in Tag to OdebratRadek.
                menuItem.Tag = zaznam.ID
                contextMenu.MenuItems.Add(menuItem)
                AddHandler menuItem.Click, AddressOf OdebratRadek

                contextMenu.Show(DirectCast(sender, Control), New Drawing.Point(e.X, e.Y))
            End If
        End If
    End Sub

    Private Sub OdebratRadek(ByVal sender As Object, ByVal e As EventArgs)
        ' The late-bound read of Tag relies on the sender being the menu item set up in
        ' dgwObedy_MouseUp.
        Dim id As Integer = sender.tag

        ' Saves before the raw delete, then switches to a fresh context and reloads. This is the
        ' same order btnVicenasobne uses.
        SaveToDB(myContext, True, False)
        ExecuteActionCommand(myContext, _
                             String.Format("DELETE FROM OBEDYP WHERE ID = {0}", id),
                             False)
        myContext = GetAnotherContext()
        NatahniRadky()
    End Sub
End Class
