' Shows one client's care service (a UKONY row) for one month as a grid of PECE rows, one or more
' per day, and lets the user edit them. Callers set Mesic and TytoUkony; once both are known, the
' buttons for the client's other services in that month are built. On Shown, the grid columns are
' set up and NatahniRadky has a stored procedure generate the month's rows, then binds them and
' applies colours, read-only states and lock checks. Grid edits and bulk actions change tracked
' PECE objects in myContext, which SaveToDB writes before closing, printing or any direct SQL
' insert or delete. After such an insert or delete a new context is taken and the rows are
' reloaded.
Imports DevExpress.XtraEditors
Imports System.Text.RegularExpressions
Imports System.Web

Public Class frmKalendar2
    ''' <summary>
    ''' Assigned once by NaplnSeznamUkonu. While it is not Nothing that method returns at once, so
    ''' the side buttons are built only for the first month and service set.
    ''' </summary>
    Dim SeznamUkonu As List(Of UKONY) = Nothing 'seznam ukonu, na ktere ma tato pecovatelka v tomto mesici narok
    ' zde ukladame ukony, aby bylo mozne s nimi narychlo manipulovat
    Dim myContext As DDataContext = Nothing
    Dim _tytoUkony As UKONY = Nothing
    Dim myWeekendColor As Color 'barva vikendovych dnu
    Dim myuserSettings As clsKonfiguraceUser = clsKonfiguraceUser.GetSingleton()
    ''' <summary>
    ''' 1/1/1980 marks a month not yet set. NaplnSeznamUkonu compares Mesic with it and does nothing
    ''' until the month is set.
    ''' </summary>
    Dim _datumOd As Date = #1/1/1980#
    Dim _datumDo As Date = #1/1/1980#
    ''' <summary>
    ''' These editors are created once and reused by cmbAkce_SelectedValueChanged, so a value typed
    ''' or picked earlier survives switching to another action and back.
    ''' </summary>
    Dim cmbPecovatelky As New DevExpress.XtraEditors.SearchLookUpEdit
    Dim cmbTrasy As New NullableCombo
    Dim cmbCisloObeda As New NullableCombo
    Dim txtPocet As New TextBox
    Dim txtCenaUkonu As New TextBox
    Dim txtCenaObeda As New TextBox
    ''' <summary>
    ''' The PECE query for the current service and month. Each For Each over it re-runs it against
    ''' myContext, so btnDoIt_Click and AktualizujSoucty work on what the context currently returns,
    ''' not on the grid's rows.
    ''' </summary>
    Dim myData As IQueryable(Of PECE)
    ''' <summary>
    ''' Created on the first GPS link click and then reused.
    ''' </summary>
    Dim mapa As clsMapa
    ''' <summary>
    ''' The current client's locks that overlap the month. IsLocked loads them once, while this is
    ''' Nothing, and never reloads them.
    ''' </summary>
    Dim klientLock As List(Of LOCK_KLIENT)

    ''' <summary>
    ''' The setter also fills the window title and the weekend colour and calls NaplnSeznamUkonu.
    ''' Set Mesic first: with the month unset the range is 1/1/1980 to 1/1/1980, so no contract date
    ''' can fall into it and no date is added to the title.
    ''' </summary>
    Public Overloads Property TytoUkony() As UKONY
        Get
            Return _tytoUkony
        End Get
        Set(value As UKONY)
            _tytoUkony = value
            Me.Text = _tytoUkony.NazevKlienta & " / " & _tytoUkony.NazevUkonu
            If myContext Is Nothing Then
                myContext = GetAnotherContext()
            End If

            ' Looks up the view row whose Id is this service's ROZHODNUTI, to learn the contract's
            ' start and end dates.
            Dim dc = myContext.VwIntervals.Where(Function(i) i.Id.Equals(_tytoUkony.ROZHODNUTI)).Select(Function(i) i).FirstOrDefault
            If dc IsNot Nothing Then
                ' The start date is tested first, so if both start and end fall in the month only
                ' the start is shown. Example: a month from the 1st to the 31st with Dzahajeni on
                ' the 15th appends " (na smlouvě od 15.…)".
                If ((dc.Dzahajeni >= _datumOd) AndAlso (dc.Dzahajeni <= _datumDo)) Then
                    Me.Text = Me.Text & String.Format(" (na smlouvě od {0:dd.MM.yyyy})", dc.Dzahajeni)
                ElseIf ((dc.Dukonceni >= _datumOd) AndAlso (dc.Dukonceni <= _datumDo)) Then
                    Me.Text = Me.Text & String.Format(" (na smlouvě do {0:dd.MM.yyyy})", dc.Dukonceni)
                End If
            End If

            ' With no colour on the service a fixed light colour is used. Otherwise the OR with
            ' &HFF000000 sets the alpha byte, so a stored RGB value such as &H00FF00 becomes the
            ' fully opaque &HFF00FF00.
            If _tytoUkony.UKONUKON.BARVA Is Nothing Then
                myWeekendColor = Color.FromArgb(255, 192, 192)
            Else
                myWeekendColor = Color.FromArgb(_tytoUkony.UKONUKON.BARVA Or &HFF000000)
            End If
            NaplnSeznamUkonu()
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the first day of the month, not the date that was assigned.
    ''' </summary>
    Public Overloads Property Mesic() As Date
        Get
            Return _datumOd
        End Get
        Set(value As Date)
            If myContext Is Nothing Then
                myContext = GetAnotherContext()
            End If
            ' Any day is normalised to the 1st, and the last day is the day count that PocetDnu
            ' gives for that month and year. Both bounds are inclusive in every query below.
            _datumOd = DateSerial(Year(value), Month(value), 1)
            _datumDo = DateSerial(Year(value), Month(value), PocetDnu(Month(value), Year(value)))
            NaplnSeznamUkonu()
        End Set
    End Property

    Private Sub frmKalendar2_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' uz jsou nacteny pecovatelky a ukony z minule - jak to ma byt ?
        ' nacteme nejdrive ukony, na ktere je tato os pripsana
        If myContext Is Nothing Then
            myContext = GetAnotherContext()
        End If
        ' Its openers join it to the main window before Show: on Mono a form that first does so here gets a new handle and leaves
        ' the first one behind, which fails to paint once the calendar is closed (the program ended)
        Me.MdiParent = frmStart
        ' Puts the form in the top-left corner of the MDI client area.
        Me.Left = 0
        Me.Top = 0
        ' Without the Uctovani right an error is shown and the form closes while still loading.
        If Not JePravo(PravaEnum.Uctovani, "") Then
            JePravoChyboveHlaseni(PravaEnum.Uctovani)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' ZmenUkon also calls this with Nothing arguments each time the service changes, so it has to
    ''' be safe to repeat. Each column is added only if missing, and meal columns are hidden rather
    ''' than removed.
    ''' </summary>
    Private Sub frmKalendar2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The carer list joins active workers (AKTUALNI = 1) with every worker already set on a
        ' care row in this month. A row that names a worker who is no longer active can then still
        ' show the name in the combo.
        Dim sql As String = String.Format("SELECT ID, PRAJM AS NAZEV FROM PRACOVNIK WHERE AKTUALNI = 1 UNION SELECT PRACOVNIK.ID, PRACOVNIK.PRAJM FROM PRACOVNIK JOIN PECE ON PRACOVNIK.ID = PECE.PECOVATELKA WHERE PECE.DATUM BETWEEN {0} AND {1} AND PECE.PECOVATELKA IS NOT NULL ORDER BY PRAJM", modul.SQLDate(_datumOd), modul.SQLDate(_datumDo))

        If dgwObedy.Columns("PECOVATELKA") Is Nothing Then dgwObedy.Columns.Add(mod9.VytvorSloupecCombo("PECOVATELKA", "Pečovatelka", sql))
        DirectCast(dgwObedy.Columns("PECOVATELKA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True
        ' Meal services add and show the meal-number and route combo columns. Other services only
        ' hide them if they already exist.
        If TytoUkony.UKONUKON.OBEDOVY Then
            If dgwObedy.Columns("CISOBEDA") Is Nothing Then dgwObedy.Columns.Add(mod9.VytvorSloupecComboTinyInt("CISOBEDA", "Oběd č.", "SELECT id, NAZEV FROM CISOBEDA ORDER BY NAZEV"))
            If dgwObedy.Columns("TRASA") Is Nothing Then dgwObedy.Columns.Add(mod9.VytvorSloupecCombo("TRASA", "Trasa", "SELECT ID, NAZEV FROM TRASY ORDER BY NAZEV"))
            DirectCast(dgwObedy.Columns("CISOBEDA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True
            DirectCast(dgwObedy.Columns("TRASA"), DataGridViewComboBoxColumn).DisplayStyleForCurrentCellOnly = True

            dgwObedy.Columns("CISOBEDA").Visible = True
            dgwObedy.Columns("TRASA").Visible = True
        Else
            If dgwObedy.Columns("CISOBEDA") IsNot Nothing Then dgwObedy.Columns("CISOBEDA").Visible = False
            If dgwObedy.Columns("TRASA") IsNot Nothing Then dgwObedy.Columns("TRASA").Visible = False
        End If
        ' "ddd d" shows the short day name and the day number, e.g. "po 3". The header carries the
        ' month and year instead (set below).
        dgwObedy.Columns("DATUM").DefaultCellStyle.Format = "ddd d"
        ' DisplayIndex sets only the order on screen. Code that tests ColumnIndex (NatahniRadky,
        ' NapravBarvy, CellValueChanged) still sees the order of the column collection.
        dgwObedy.Columns("DATUM").DisplayIndex = 0
        dgwObedy.Columns("PRIHLASIT").DisplayIndex = 1
        dgwObedy.Columns("PECOVATELKA").DisplayIndex = 2
        dgwObedy.Columns("POCET").DisplayIndex = 3
        dgwObedy.Columns("MINUT").DisplayIndex = 4
        dgwObedy.Columns("CENAUKONU").DisplayIndex = 5
        dgwObedy.Columns("CELKEM").DisplayIndex = 6
        If TytoUkony.UKONUKON.OBEDOVY Then
            dgwObedy.Columns("TRASA").DisplayIndex = 7
        End If
        If TytoUkony.UKONUKON.OBEDOVY Then
            dgwObedy.Columns("CISOBEDA").DisplayIndex = 8
        End If
        If TytoUkony.UKONUKON.OBEDOVY Then
            dgwObedy.Columns("CENAOBEDA").Visible = True
            dgwObedy.Columns("CENAOBEDA").DisplayIndex = 9
        Else
            dgwObedy.Columns("CENAOBEDA").Visible = False
        End If
        dgwObedy.Columns("DATUM").HeaderText = Me.Mesic.ToString("MMMM yyyy")

        ' For a service measured in hours, POCET is headed "Hodin", the MINUT column is shown and
        ' the "Minut" bulk action is offered. Otherwise those are hidden and removed again, in
        ' case a previous service on this form had added them.
        If TytoUkony.UKONUKON.JEDNOTKA IsNot Nothing Then
            If TytoUkony.UKONUKON.Hodinovy Then
                dgwObedy.Columns("POCET").HeaderText = "Hodin"
                If Not cmbAkce.Items.Contains("Minut") Then cmbAkce.Items.Add("Minut")
                dgwObedy.Columns("MINUT").Visible = True
            Else
                dgwObedy.Columns("POCET").HeaderText = "Počet"
                dgwObedy.Columns("MINUT").Visible = False
                If cmbAkce.Items.Contains("Minut") Then cmbAkce.Items.Remove("Minut")
            End If
        End If

        ' Two unbound link columns. NatahniRadky writes "Čtečka" and "GPS" into them for rows tied
        ' to a reader record, and CellContentClick acts on those texts.
        If dgwObedy.Columns("Zdroj") Is Nothing Then
            Dim dgwLinkColumn As New DataGridViewLinkColumn()
            dgwLinkColumn.Name = "Zdroj"
            dgwLinkColumn.HeaderText = "Zdroj"
            dgwLinkColumn.Width = 50
            dgwObedy.Columns.Add(dgwLinkColumn)
        End If

        If dgwObedy.Columns("Poloha") Is Nothing Then
            Dim dgwLinkColumn As New DataGridViewLinkColumn()
            dgwLinkColumn.Name = "Poloha"
            dgwLinkColumn.HeaderText = "Poloha"
            dgwLinkColumn.Width = 50
            dgwObedy.Columns.Add(dgwLinkColumn)
        End If


        NatahniRadky()

        ' NatahniRadky makes a row read-only when its date is locked. A single locked row is
        ' enough to disable the bulk button, which is narrowed by 22 px to make room for the lock
        ' icon and its tooltip.
        Dim IsReadOnly As Boolean = False
        For Each r As DataGridViewRow In dgwObedy.Rows
            If r IsNot Nothing Then
                If r.ReadOnly = True Then IsReadOnly = True : Exit For
            End If
        Next
        ' Pokud existuje aspoň jeden radek s readonly tak se tlacitko hromodne zmeny vypne.
        btnDoIt.Enabled = True
        btnDoIt.Width = 131
        If IsReadOnly = True Then
            btnDoIt.Enabled = False
            btnDoIt.Width = 131 - 22
            picTooltip.Image = My.Resources.lock_red16x16
            PridejSuperToolTipUserControl(picTooltip, My.Resources.lock_red32x32, "Zámek péče", "Některé řádky péče jsou uzamčeny, a proto nejde použít tlačítko hromadné akce.", "Odemknout péči můžete v agendě Péče nebo v agendě Zámků.", 10000)
        End If

        ' Sizes the form to the grid plus fixed margins, capped by the MDI client. Example: rows
        ' totalling 620 px need 730 px, so a 700 px client area gives a height of 700.
        If frmStart.GetMdiClient.ClientSize.Height < Me.GridHeight + 110 Then
            Me.Height = frmStart.GetMdiClient.ClientSize.Height
        Else
            Me.Height = Me.GridHeight() + 110
        End If
        If frmStart.GetMdiClient.ClientSize.Width < Me.GridWidth + 235 + Me.gpbUkony.Width Then
            Me.Width = frmStart.GetMdiClient.ClientSize.Width
        Else
            Me.Width = Me.GridWidth() + 235 + Me.gpbUkony.Width
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for the current service and month: a stored procedure makes the month's
    ''' rows, the query is bound, and each row's colours, link texts and lock state are set. Callers
    ''' that inserted or deleted rows with raw SQL replace myContext first.
    ''' </summary>
    Public Sub NatahniRadky()
        ' Passes the month bounds, the service ID and two user settings. NaAmeriku formats those
        ' settings for the SQL text.
        ExecuteActionCommand(myContext, "spVygenerujPeciMesici0 " & SQLDate(_datumOd) & ", " & SQLDate(_datumDo) & ", " & TytoUkony.ID.ToString & ", " & NaAmeriku(myuserSettings.vs) & ", " & NaAmeriku(myuserSettings.ne), True)
        myData = From pec In myContext.PECEs Where (pec.UKONY = _tytoUkony.ID) AndAlso (pec.DATUM >= _datumOd) AndAlso (pec.DATUM <= _datumDo) Order By pec.DATUM

        ' Collects the IDs of care rows tied to a reader record within the month. DATEADD/DATEDIFF
        ' cuts datumdo to midnight, so a record that ends at 14:30 on the last day still counts
        ' against _datumDo.
        Dim rozbale As List(Of Integer) = myContext.ExecuteQuery(Of Integer)(String.Format("select pece from cteckazpracovani where ukony = {0} and datumod >= {1} and DATEADD(dd, DATEDIFF(dd, 0, datumdo), 0) <= {2} and pece is not null", TytoUkony.ID, SQLDate(_datumOd), SQLDate(_datumDo))).ToList
        ' Binding creates the grid rows. The loop below therefore runs only after this line.
        bsData.DataSource = myData

        For Each row As DataGridViewRow In dgwObedy.Rows
            Dim p As PECE = DirectCast(row.DataBoundItem, PECE)
            ' Rows whose date JeSoNeSv accepts get the weekend colour as their background.
            If JeSoNeSv(p.DATUM) Then
                row.DefaultCellStyle.BackColor = myWeekendColor
            End If
            ' For a row that is not signed in, every cell with collection index above 1 becomes
            ' read-only and gets text in the same colour as its background: weekend colour on
            ' weekend rows, white on others. The values are then hidden, and only the first two
            ' columns of the collection stay usable.
            If CType(row.DataBoundItem, PECE).ObedPrihlasen = False Then
                'jen pokud neni obed prihlaseny, budu nastavovat barvy
                For Each cell As DataGridViewCell In row.Cells
                    If JeSoNeSv(p.DATUM) Then
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = myWeekendColor
                            cell.ReadOnly = True
                        End If
                    Else
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Color.White
                            cell.ReadOnly = True
                        End If

                    End If
                Next
            End If
            ' Rows tied to a reader record get both link texts. Other rows leave the link cells
            ' empty.
            If rozbale.Contains(CType(row.DataBoundItem, PECE).ID) Then
                row.Cells("Zdroj").Value = "Čtečka"
                row.Cells("Poloha").Value = "GPS"
            End If

            ' Meal services are checked against lock kind OBEDY and other services against
            ' NEOBEDY. Any exception skips the row and leaves its ReadOnly as it was.
            Try
                If CType(row.DataBoundItem, PECE).UKONYUKONY.UKONUKON.OBEDOVY Then
                    If IsLocked(CType(row.DataBoundItem, PECE).DATUM, LockKind.OBEDY) Then
                        row.ReadOnly = True
                    Else
                        row.ReadOnly = False
                    End If
                Else
                    If IsLocked(CType(row.DataBoundItem, PECE).DATUM, LockKind.NEOBEDY) Then
                        row.ReadOnly = True
                    Else
                        row.ReadOnly = False
                    End If
                End If
            Catch ex As Exception
            End Try
        Next
        ' The totals are refreshed and the columns resized to the new content after every reload.
        Me.AktualizujSoucty()
        dgwObedy.AutoResizeColumns()
    End Sub

    ''' <summary>
    ''' Applies the colour and read-only rule of NatahniRadky again after bulk changes. Signed-in
    ''' rows are made black and editable, and the rest are hidden as in NatahniRadky. Row
    ''' backgrounds and lock-based row ReadOnly are left as they are.
    ''' </summary>
    Public Sub NapravBarvy()
        For Each row As DataGridViewRow In dgwObedy.Rows
            If CType(row.DataBoundItem, PECE).ObedPrihlasen Then
                For Each cell As DataGridViewCell In row.Cells
                    If cell.ColumnIndex > 1 Then
                        cell.Style.ForeColor = Color.Black
                        cell.ReadOnly = False
                    End If
                Next
            Else
                For Each cell As DataGridViewCell In row.Cells

                    If JeSoNeSv(CType(row.DataBoundItem, PECE).DATUM) Then
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = myWeekendColor
                            cell.ReadOnly = True
                        End If
                    Else
                        If cell.ColumnIndex > 1 Then
                            cell.Style.ForeColor = Color.White
                            cell.ReadOnly = True
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub dgwObedy_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgwObedy.CellEndEdit
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Applies the same rule to one row as soon as its checkbox changes. Ticking makes the cells
    ''' with collection index above 1 black and editable, and unticking hides them again. A RowIndex
    ''' below 0 is a header and is skipped.
    ''' </summary>
    Private Sub dgwObedy_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgwObedy.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        Dim cell As DataGridViewCell = DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex)
        If TypeOf (cell) Is DataGridViewCheckBoxCell Then
            If CType(cell, DataGridViewCheckBoxCell).Value = True Then
                For Each ceel As DataGridViewCell In DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells
                    If ceel.ColumnIndex > 1 Then
                        ceel.Style.ForeColor = Color.Black
                        ceel.ReadOnly = False
                    End If
                Next
            Else
                For Each ceel As DataGridViewCell In DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells
                    If JeSoNeSv(CType(DirectCast(sender, DataGridView).Rows(e.RowIndex).DataBoundItem, PECE).DATUM) Then
                        If ceel.ColumnIndex > 1 Then
                            ceel.Style.ForeColor = myWeekendColor
                            ceel.ReadOnly = True
                        End If
                    Else
                        If ceel.ColumnIndex > 1 Then
                            ceel.Style.ForeColor = Color.White
                            ceel.ReadOnly = True
                        End If

                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every column, including those added in code, is made unsortable, so the rows stay in the
    ''' order of the query.
    ''' </summary>
    Private Sub dgwObedy_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles dgwObedy.ColumnAdded
        e.Column.SortMode = DataGridViewColumnSortMode.NotSortable
    End Sub

    ''' <summary>
    ''' A checkbox edit is committed at once, so CellValueChanged and the totals react to the click
    ''' itself rather than waiting for the cell to lose focus.
    ''' </summary>
    Private Sub dgwObedy_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgwObedy.CurrentCellDirtyStateChanged
        If TypeOf (DirectCast(sender, DataGridView).CurrentCell) Is DataGridViewCheckBoxCell Then
            Me.dgwObedy.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AktualizujSoucty()
        End If
    End Sub

    ''' <summary>
    ''' Swallows grid data errors, such as a combo value not in its list, so the grid shows no error
    ''' dialog.
    ''' </summary>
    Private Sub dgwObedy_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgwObedy.DataError
        ' ignoruj chyby
    End Sub

    ''' <summary>
    ''' Saves the tracked changes to the database, then closes.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        mod9.SaveToDB(myContext, True, False)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the input panel for the chosen bulk action. The sign-in and sign-out actions need
    ''' no input, so for them the panel stays empty.
    ''' </summary>
    Private Sub cmbAkce_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbAkce.SelectedValueChanged
        Dim l As New Label
        l.AutoSize = True
        l.Top = 4
        Me.panCoZmenit.Controls.Clear()
        Select Case cmbAkce.Text
            Case "Přihlásit všední dny"
            Case "Přihlásit so+ne+svátky"
            Case "Přihlásit všechno"
            Case "Odhlásit všední dny"
            Case "Odhlásit so+ne+svátky"
            Case "Odhlásit všechno"
            Case "Pečovatelky"
                Dim BS As New BindingSource()
                Dim sql As String = String.Format("SELECT ID, PRAJM AS NAZEV, BARVA FROM PRACOVNIK WHERE AKTUALNI = 1 UNION SELECT PRACOVNIK.ID, PRACOVNIK.PRAJM, BARVA FROM PRACOVNIK JOIN PECE ON PRACOVNIK.ID = PECE.PECOVATELKA WHERE PECE.DATUM BETWEEN {0} AND {1} AND PECE.PECOVATELKA IS NOT NULL ORDER BY PRAJM", modul.SQLDate(_datumOd), modul.SQLDate(_datumDo))
                BS.DataSource = myContext.ExecuteQuery(Of SpSeznamPracovnikuComboCheckSumResult1)(sql)

                ' The carers offered: active workers plus those already assigned to care in this
                ' month, the same set the grid column uses. The first one is preselected when the
                ' list is not empty.
                Dim lp As List(Of SpSeznamPracovnikuComboCheckSumResult1) = mod9.VsechnyPecovatelkyList.Where(Function(p) myContext.PRACOVNIKs.Where(Function(u) u.AKTUALNI = True).Select(Function(u) u.ID).Union(From pece In myContext.PECEs Join u In myContext.PRACOVNIKs On u.ID Equals pece.PECOVATELKA Where pece.DATUM >= _datumOd AndAlso pece.DATUM <= _datumDo AndAlso pece.PECOVATELKA IsNot Nothing Select u.ID).ToArray.Contains(p.ID)).ToList()
                PripojSearchLookUpEditImageRIP(cmbPecovatelky, lp, Nothing, "", False, False, False, False)
                If lp.Count > 0 Then cmbPecovatelky.EditValue = lp.First.ID

                panCoZmenit.Controls.Add(cmbPecovatelky)
                cmbPecovatelky.Width = panCoZmenit.Width
            Case "Trasy"
                Dim BS As New BindingSource()
                ' The routes come as a dictionary: Key holds the ID used as value, and Value holds
                ' the name shown.
                BS.DataSource = CreateTrasyDictionary(myContext, False)
                With cmbTrasy
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = BS
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End With
                panCoZmenit.Controls.Add(cmbTrasy)
                cmbTrasy.Width = panCoZmenit.Width
            Case "Čísla oběda"
                Dim BS As New BindingSource()
                ' Meal numbers are shown by NAZEV and stored by ID.
                BS.DataSource = VsechnaCislaObedu.ToDictionary(Function(p) p.ID, Function(p) (p.NAZEV))

                With cmbCisloObeda
                    .DropDownStyle = ComboBoxStyle.DropDownList
                    .DisplayMember = "Value"
                    .ValueMember = "Key"
                    .DataSource = BS
                    .AutoCompleteSource = AutoCompleteSource.ListItems
                    .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End With
                panCoZmenit.Controls.Add(cmbCisloObeda)
                cmbCisloObeda.Width = panCoZmenit.Width
            ' "Počtu" and "Minut" share txtPocet. btnDoIt_Click decides which field the number
            ' goes to.
            Case "Počtu"
                l.Text = "Nový počet:"
                panCoZmenit.Controls.Add(l)
                txtPocet.Width = 30
                txtPocet.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtPocet)
                ' The text box sits just right of the auto-sized label.
                txtPocet.Left = l.Width
                txtPocet.Focus()
            Case "Minut"
                l.Text = "Nový počet:"
                panCoZmenit.Controls.Add(l)
                txtPocet.Width = 30
                txtPocet.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtPocet)
                txtPocet.Left = l.Width
                txtPocet.Focus()
            Case "Ceny úkonu"
                l.Text = "Nová cena úkonu:"
                panCoZmenit.Controls.Add(l)
                txtCenaUkonu.Width = 30
                txtCenaUkonu.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtCenaUkonu)
                txtCenaUkonu.Left = l.Width
                txtCenaUkonu.Focus()
            Case "Stravného"
                l.Text = "Nová cena oběda:"
                panCoZmenit.Controls.Add(l)
                txtCenaObeda.Width = 30
                txtCenaObeda.TextAlign = HorizontalAlignment.Right
                panCoZmenit.Controls.Add(txtCenaObeda)
                txtCenaObeda.Left = l.Width
                txtCenaObeda.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Applies the chosen action to the month's rows. With more than one grid row selected, only
    ''' those rows change. With one row selected or none, every matching row in the month changes:
    ''' for example, 3 selected rows change 3 days, while a single selected row changes all of them.
    ''' </summary>
    Private Sub btnDoIt_Click(sender As Object, e As EventArgs) Handles btnDoIt.Click
        Dim lAkceNaSelectovaneRadky = False
        Dim lSeznamSelectovanych As New List(Of PECE)
        If dgwObedy.SelectedRows.Count > 1 Then
            lAkceNaSelectovaneRadky = True
        End If

        If lAkceNaSelectovaneRadky Then
            For Each r As DataGridViewRow In dgwObedy.SelectedRows
                lSeznamSelectovanych.Add(CType(r.DataBoundItem, PECE))
            Next
        End If

        For Each p As PECE In myData
            Select Case cmbAkce.Text
                ' The sign-in and sign-out actions set ObedPrihlasen. The date filter splits them
                ' into days JeSoNeSv rejects, days it accepts, and all days.
                Case "Přihlásit všední dny"
                    If JeSoNeSv(p.DATUM) = False Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.ObedPrihlasen = True
                            End If
                        Else
                            p.ObedPrihlasen = True
                        End If
                    End If
                Case "Přihlásit so+ne+svátky"
                    If JeSoNeSv(p.DATUM) = True Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.ObedPrihlasen = True
                            End If
                        Else
                            p.ObedPrihlasen = True
                        End If
                    End If
                Case "Přihlásit všechno"
                    If lAkceNaSelectovaneRadky Then
                        If lSeznamSelectovanych.Contains(p) Then
                            p.ObedPrihlasen = True
                        End If
                    Else
                        p.ObedPrihlasen = True
                    End If

                Case "Odhlásit všední dny"
                    If JeSoNeSv(p.DATUM) = False Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.ObedPrihlasen = False
                            End If
                        Else
                            p.ObedPrihlasen = False
                        End If
                    End If
                Case "Odhlásit so+ne+svátky"
                    If JeSoNeSv(p.DATUM) = True Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.ObedPrihlasen = False
                            End If
                        Else
                            p.ObedPrihlasen = False
                        End If
                    End If
                Case "Odhlásit všechno"
                    If lAkceNaSelectovaneRadky Then
                        If lSeznamSelectovanych.Contains(p) Then
                            p.ObedPrihlasen = False
                        End If
                    Else
                        p.ObedPrihlasen = False
                    End If

                Case "Pečovatelky"
                    ' The carer, route and meal-number actions touch only rows with PocetNotNull
                    ' above 0, so days with no count keep their fields empty.
                    If p.PocetNotNull > 0 Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.PECOVATELKA = CType(cmbPecovatelky.EditValue, Integer?)
                            End If
                        Else
                            p.PECOVATELKA = CType(cmbPecovatelky.EditValue, Integer?)
                        End If
                    End If

                Case "Trasy"
                    If p.PocetNotNull > 0 Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.TRASA = CType(Me.cmbTrasy.SelectedValue, Integer?)
                            End If
                        Else
                            p.TRASA = CType(Me.cmbTrasy.SelectedValue, Integer?)
                        End If
                    End If

                Case "Čísla oběda"
                    If p.PocetNotNull > 0 Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                p.CISOBEDA = CType(cmbCisloObeda.SelectedValue, Byte?)
                            End If
                        Else
                            p.CISOBEDA = CType(cmbCisloObeda.SelectedValue, Byte?)
                        End If
                    End If
                Case "Počtu"
                    ' Numeric actions do nothing unless the text is numeric. IsNumeric and CDec
                    ' follow the current culture, so under a Czech culture "1,5" becomes 1.5.
                    If IsNumeric(txtPocet.Text) Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                If p.PocetNotNull > 0 Then
                                    p.POCET = CDec(txtPocet.Text)
                                End If
                            End If
                        Else
                            If p.PocetNotNull > 0 Then
                                p.POCET = CDec(txtPocet.Text)
                            End If
                        End If
                    End If
                Case "Minut"
                    If IsNumeric(txtPocet.Text) Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                ' Minutes are overwritten only on rows that already have Minut
                                ' above 0.
                                If p.Minut > 0 Then
                                    p.Minut = CDec(txtPocet.Text)
                                End If
                            End If
                        Else
                            If p.Minut > 0 Then
                                p.Minut = CDec(txtPocet.Text)
                            End If
                        End If

                    End If
                Case "Ceny úkonu"
                    If IsNumeric(txtCenaUkonu.Text) Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                If p.PocetNotNull > 0 Then
                                    p.CENAUKONU = CDec(txtCenaUkonu.Text)
                                End If
                            End If
                        Else
                            If p.PocetNotNull > 0 Then
                                p.CENAUKONU = CDec(txtCenaUkonu.Text)
                            End If
                        End If

                    End If
                Case "Stravného"
                    If IsNumeric(txtCenaObeda.Text) Then
                        If lAkceNaSelectovaneRadky Then
                            If lSeznamSelectovanych.Contains(p) Then
                                If p.PocetNotNull > 0 Then
                                    p.CENAOBEDA = CDec(txtCenaObeda.Text)
                                End If
                            End If
                        Else
                            If p.PocetNotNull > 0 Then
                                p.CENAOBEDA = CDec(txtCenaObeda.Text)
                            End If
                        End If
                    End If
            End Select
        Next
        ' The entities changed but the grid's styles did not, so colours, read-only states and
        ' totals are refreshed here.
        NapravBarvy()
        AktualizujSoucty()
    End Sub

    ''' <summary>
    ''' Validate commits any pending cell edit and SaveToDB writes it, so that the reports, which
    ''' query the database directly, include it.
    ''' </summary>
    Private Sub btnTisk_Click(sender As Object, e As EventArgs) Handles btnTisk.Click
        Me.Validate()
        SaveToDB(myContext, True, False)
        Dim frm = New frmReportDialog2()
        frm.AddReport("Přehled úkonu", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        frm.AddReport("Soupis všech úkonů v období", TypKategorie.Zakladni, PozadujeKalendar.LibovolneObdobi, Nothing, _datumOd, _datumDo, False)
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            Dim s As String
            Select Case frm.SelectedReport
                Case "Přehled úkonu"
                    ' Lists only this service's rows in the displayed month with pocet > 0.
                    s = "select pece.datum, pece.pocet, pece.cenaukonu, pece.cenaobeda , pracovnik.prajm, trasy.nazev, cisobeda.nazev as cisobeda from pece left join pracovnik on pece.pecovatelka = pracovnik.id left join trasy on pece.trasa = trasy.id left join cisobeda on pece.cisobeda = cisobeda.id where pece.ukony = " & TytoUkony.ID & " and pece.datum between " & modul.SQLDate(Mesic) & " and " & modul.SQLDate(mod9.Posledniho(Mesic)) & " and pece.pocet > 0"
                    ZobrazReport(New rptKalendar("Opis kalendáře od " & Mesic.ToShortDateString & " do " & mod9.Posledniho(Mesic).ToShortDateString, TytoUkony.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM & ", " & TytoUkony.UKONUKON.NAZEV) With {.ReportName = frm.SelectedReport}, s)
                Case "Soupis všech úkonů v období"
                    ' Covers every service of the client in the period chosen in the dialog, with
                    ' any non-zero count, ordered by day, reader start time and service name.
                    s = String.Format("select pece.datum, ukon.nazev, ukon.jednotka, CTECKAZPRACOVANI.DATUMOD, PECE.POCET, PECE.CENAUKONU, PECE.POCET * PECE.CENAUKONU AS CELKEM, PRACOVNIK.PRAJM from pece join ukony on pece.ukony = ukony.id join ukon on ukony.ukon = ukon.id left join cteckazpracovani on pece.id = cteckazpracovani.pece left join pracovnik on pece.pecovatelka = pracovnik.id join rozhodnuti on ukony.rozhodnuti = rozhodnuti.id join klient on rozhodnuti.klient = klient.id where pece.datum between {0} and {1} and pece.pocet <> 0 and klient.id = {2} order by pece.datum, cteckazpracovani.datumod, ukon.nazev", frm.SQLDatumOd, frm.SQLDatumDo, TytoUkony.ROZHODNUTIROZHODNUTI.KLIENT)
                    ZobrazReport(New rptOpisProKlienta(String.Format("Opis péče od {0} do {1}", frm.DatumOdJakoRetezec, frm.DatumDoJakoRetezec), TytoUkony.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM) With {.ReportName = frm.SelectedReport}, s)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Sums over myData, not the grid. Example: POCET values 1.5 and 2 give "Celkem: 3.5", and an
    ''' hourly service adds "(210 min)". ToEven rounding turns 0.175 h, which is 10.5 min, into 10.
    ''' Stravné adds POCET × CENAOBEDA, so 2 meals at 85 give 170, formatted as currency in the
    ''' current culture.
    ''' </summary>
    Public Sub AktualizujSoucty()
        Dim PocetSoucet As Decimal = 0
        Dim CenaSoucet As Decimal = 0
        Dim StravneSoucet As Decimal = 0
        For Each p As PECE In myData
            If p.POCET IsNot Nothing Then PocetSoucet += p.POCET
            If p.Celkem IsNot Nothing Then CenaSoucet += p.Celkem
            If (p.CENAOBEDA IsNot Nothing) And (p.POCET IsNot Nothing) Then StravneSoucet += p.POCET * p.CENAOBEDA
        Next

        Me.lblSouctyPocet.Text = "Celkem: " & PocetSoucet.ToString("0.##")
        If Me.TytoUkony.UKONUKON.Hodinovy Then lblSouctyPocet.Text = lblSouctyPocet.Text & String.Format(" ({0} min)", Math.Round(PocetSoucet * 60, 0, MidpointRounding.ToEven))
        Me.lblSouctyCena.Text = "Cena: " & CenaSoucet.ToString("C2")
        If TytoUkony.UKONUKON.OBEDOVY Then
            Me.lblSouctyStravne.Text = "Stravné: " & StravneSoucet.ToString("C2")
        Else
            Me.lblSouctyStravne.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The sum of the widths of the visible columns. Shown uses it to size the form.
    ''' </summary>
    Public Function GridWidth() As Integer
        GridWidth = 0
        For Each c As DataGridViewColumn In dgwObedy.Columns
            If c.Visible Then GridWidth += c.Width
        Next
    End Function

    ''' <summary>
    ''' The sum of all row heights, header excluded. Shown adds a fixed 110 px for the header and
    ''' the controls.
    ''' </summary>
    Public Function GridHeight() As Integer
        GridHeight = 0
        For Each r As DataGridViewRow In dgwObedy.Rows
            GridHeight += r.Height
        Next
    End Function

    ''' <summary>
    ''' "GPS" opens the map at the coordinates stored on the first reader record of the row. Any
    ''' other link text opens that reader record in a dialog.
    ''' </summary>
    Private Sub dgwObedy_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgwObedy.CellContentClick
        If TypeOf (dgwObedy.Columns(e.ColumnIndex)) Is DataGridViewLinkColumn Then
            Dim ss As String = dgwObedy.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString
            If ss = "GPS" Then
                Dim ctecka As CTECKAZPRACOVANI = CType(dgwObedy.Rows(e.RowIndex).DataBoundItem, PECE).CTECKAZPRACOVANIs(0)
                If ctecka IsNot Nothing Then
                    If ctecka.CTECKADATAODCTECKADATA IsNot Nothing Then
                        Dim ctecka_data As CTECKADATA = ctecka.CTECKADATAODCTECKADATA
                        If (ctecka_data.LAT.HasValue And ctecka_data.LNG.HasValue) Then
                            ' A latitude or longitude of 0 is treated as not recorded, the same as
                            ' a missing value.
                            If (ctecka_data.LAT.Value <> 0) And (ctecka_data.LNG.Value <> 0) Then
                                If mapa Is Nothing Then mapa = New clsMapa

                                mapa.ZobrazAdresu(New GPS With {.LAT = ctecka_data.LAT.Value, .LNG = ctecka_data.LNG.Value})
                            Else
                                InformacniHlaseni("Nebyla uložena GPS pozice čtečkou.")
                            End If
                        Else
                            InformacniHlaseni("Nebyla uložena GPS pozice čtečkou.")
                        End If
                    End If
                End If
            Else
                Dim ctecka As CTECKAZPRACOVANI = CType(dgwObedy.Rows(e.RowIndex).DataBoundItem, PECE).CTECKAZPRACOVANIs(0)
                If ctecka IsNot Nothing Then
                    Dim fctecka As frmCteckaZpracovani = New frmCteckaZpracovani With {
                        .TotoZpracovani = ctecka
                    }
                    fctecka.ShowDialog()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds one toggle button for each of the client's services that has care rows in the month,
    ''' skipping decisions with TYP 4, and checks the button of the current service. SeznamUkonu is
    ''' assigned before the buttons exist, so the nested call that checking a button causes returns
    ''' at once.
    ''' </summary>
    Public Sub NaplnSeznamUkonu()
        'vyplni seznam ukonu pro tento mesic
        If Mesic = #1/1/1980# Then Exit Sub
        If TytoUkony Is Nothing Then Exit Sub
        If SeznamUkonu IsNot Nothing Then Exit Sub
        Dim strSQL As String = String.Format("select distinct ukony.* from UKONY join PECE on ukony.ID = pece.UKONY join ROZHODNUTI on ukony.ROZHODNUTI = rozhodnuti.id where pece.DATUM between {0} and {1} and rozhodnuti.TYP <> 4 and rozhodnuti.KLIENT = {2}", SQLDate(_datumOd), SQLDate(_datumDo), TytoUkony.ROZHODNUTIROZHODNUTI.KLIENT)
        SeznamUkonu = myContext.ExecuteQuery(Of UKONY)(strSQL).OrderBy(Function(t) t.NazevUkonu).ToList
        Dim i As Integer = 0
        For Each u As UKONY In SeznamUkonu
            Dim b As CheckButton
            b = New CheckButton
            ' The buttons share GroupIndex 1, so checking one unchecks the others in the group.
            b.GroupIndex = 1
            ' Names of 25 characters or more are cut to their first 25 characters plus "...". A
            ' 30-character name shows 25 characters and the dots.
            If u.NazevUkonu.Length < 25 Then
                b.Text = u.NazevUkonu
            Else
                b.Text = Strings.Left(u.NazevUkonu, 25) & "..."
            End If
            b.Width = gpbUkony.Width - 30
            b.Left = 10
            b.Height = 35
            ' Buttons are stacked 40 px apart and are 35 px high, which leaves a 5 px gap.
            b.Top = i
            b.Tag = u
            ' Meal services get the food icon. Other services get a circle drawn in their opaque
            ' BARVA colour, or no image when no colour is set.
            If u.UKONUKON.OBEDOVY Then
                b.Image = My.Resources.jidlo16x16
            Else
                If u.UKONUKON IsNot Nothing Then
                    If u.UKONUKON.BARVA IsNot Nothing Then
                        Try
                            Dim bitmapa As Bitmap = VytvorBarevnyKolecko(Color.FromArgb(u.UKONUKON.BARVA Or &HFF000000))
                            b.Image = bitmapa
                        Catch ex As Exception
                            If IsIDE() Then ChyboveHlaseni(ex.Message)
                        End Try
                    End If
                End If
            End If
            b.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
            b.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            AddHandler b.CheckedChanged, AddressOf ZmenUkon
            gpbUkony.Controls.Add(b)
            i = i + 40
        Next
        ' Setting Checked raises CheckedChanged, so ZmenUkon runs for the current service here and
        ' repeats the Shown setup.
        For Each t As Control In gpbUkony.Controls
            ' pokud je to ukon a ma stejne ID jako tento kalendar - zaskrtnem
            If (TypeOf (t) Is CheckButton) AndAlso (CType(t.Tag, UKONY).ID = TytoUkony.ID) Then
                CType(t, CheckButton).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unchecking is ignored, so only the newly checked button acts. Assigning TytoUkony updates
    ''' the title and colour, and calling the Shown handler rebuilds the columns and the rows for
    ''' the new service.
    ''' </summary>
    Private Sub ZmenUkon(sender As Object, e As EventArgs)
        If Not CType(sender, CheckButton).Checked Then Exit Sub
        TytoUkony = CType(sender.tag, UKONY)
        Call Me.frmKalendar2_Shown(Nothing, Nothing)
    End Sub

    Private Sub btnVicenasobne_Click_1(sender As Object, e As EventArgs) Handles btnVicenasobne.Click
        ' Splits on every single non-digit. Example: "3, 5 12" gives "3", "", "5" and "12"; the
        ' empty piece fails IsNumeric.
        Dim dny As List(Of String) = Regex.Split(txtViceRadku.Text, "[^\d]").ToList
        If (dny Is Nothing) OrElse (dny.Count = 0) Then
        Else
            mod9.SaveToDB(myContext, True, False)
            For Each s As String In dny
                ' Days outside 1 to the month's last day are skipped, so "31" in a 30-day month
                ' adds nothing. A day listed twice is inserted twice.
                If IsNumeric(s) AndAlso (CInt(s) >= 1 AndAlso CInt(s) <= _datumDo.Day) Then
                    ' Each new row gets count 1 and the service's CENA as its price, and has no
                    ' carer.
                    ExecuteActionCommand(myContext, String.Format("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU) VALUES ({0}, {1}, 1, {2:0})", TytoUkony.ID, SQLDate(DateSerial(Year(Mesic), Month(Mesic), CInt(s))), NaAmeriku(TytoUkony.CENA)), False)
                End If
            Next
            ' After the raw inserts a new context is taken and the grid is reloaded to show the
            ' new rows.
            myContext = GetAnotherContext()
            NatahniRadky()
        End If
    End Sub

    ''' <summary>
    ''' Adds one more row for day Dne of the displayed month with count 1. Pending edits are saved
    ''' first, and the form reloads from a new context afterwards.
    ''' </summary>
    Public Sub PridejRadek(Dne As Integer)
        mod9.SaveToDB(myContext, True, False)
        ExecuteActionCommand(myContext, String.Format("INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU) VALUES ({0}, {1}, 1, {2:0})", TytoUkony.ID, SQLDate(DateSerial(Year(Mesic), Month(Mesic), Dne)), NaAmeriku(TytoUkony.CENA)), False)
        myContext = GetAnotherContext()
        NatahniRadky()
    End Sub

    ''' <summary>
    ''' A right click offers "Odebrat řádek" only when the current row's service already has at
    ''' least two rows on that date, so the last row of a day cannot be removed from here.
    ''' </summary>
    Private Sub dgwObedy_MouseUp(sender As Object, e As MouseEventArgs) Handles dgwObedy.MouseUp
        Dim cm As ContextMenu = New ContextMenu()
        Dim picks As MenuItem = New MenuItem()
        If e.Button = MouseButtons.Right Then
            ' Pending grid edits are saved first so that the count from a fresh context includes
            ' them.
            mod9.SaveToDB(myContext, True, False)
            Dim kontext As DDataContext = mod9.GetAnotherContext()
            ' The row acted on is the current row, not the row under the mouse pointer.
            Dim p As PECE = CType(dgwObedy.CurrentRow.DataBoundItem, PECE)
            If (From p2 In kontext.PECEs Where p2.UKONY = p.UKONY And p2.DATUM = p.DATUM Select p2).Count >= 2 Then
                picks.Text = "&Odebrat řádek"
                picks.Tag = p.ID
                cm.MenuItems.Add(picks)
                AddHandler picks.Click, AddressOf OdebratRadek
                cm.Show(DirectCast(sender, Control), New Point(e.X, e.Y))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves, deletes the row whose ID was stored in the menu item's Tag, then reloads from a new
    ''' context.
    ''' </summary>
    Private Sub OdebratRadek(sender As Object, e As EventArgs)
        Dim jaka_pece As Integer = DirectCast(sender.tag, Integer)
        mod9.SaveToDB(myContext, True, False)
        ExecuteActionCommand(myContext, $"DELETE FROM PECE WHERE ID = {jaka_pece}", False)
        myContext = mod9.GetAnotherContext()
        NatahniRadky()
    End Sub

    ''' <summary>
    ''' The lock kinds a care row can be tested for. A lock with TYPZAMKU 0 applies to every kind, 1
    ''' applies only to meal services and 2 only to the other services.
    ''' </summary>
    Enum LockKind
        VSE = 0
        OBEDY = 1
        NEOBEDY = 2
    End Enum

    ''' <summary>
    ''' Checks global locks first, then the client's locks. Ranges include both ends, and the time
    ''' part of Datum is dropped. Example: a lock from the 1st to the 10th blocks a row dated the
    ''' 10th at 15:00 if DATUMDO is stored at midnight.
    ''' </summary>
    Private Function IsLocked(Datum As Date, Kind As LockKind)
        ' A Static local keeps its value between calls, so the global locks are read once for this
        ' form and not again, even after myContext is replaced.
        Static zamky As List(Of LOCK) = myContext.LOCKs.ToList

        If Kind = LockKind.VSE Then
            For Each l In zamky.Where(Function(F) F.TYPZAMKU = 0)
                If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                    Return True
                End If
            Next
        ElseIf Kind = LockKind.OBEDY Then
            For Each l In zamky.Where(Function(F) (F.TYPZAMKU = 0) Or (F.TYPZAMKU = 1))
                If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                    Return True
                End If
            Next
        ElseIf Kind = LockKind.NEOBEDY Then
            For Each l In zamky.Where(Function(F) (F.TYPZAMKU = 0) Or (F.TYPZAMKU = 2))
                If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                    Return True
                End If
            Next
        End If

        If klientLock Is Nothing Then
            ' Only locks of TytoUkony's client that overlap Mesic are loaded, once per form.
            klientLock = myContext.LOCK_KLIENTs.Where(Function(l) l.KLIENT = Me.TytoUkony.ROZHODNUTIROZHODNUTI.KLIENT And l.DATUMOD <= Posledniho(Me.Mesic) And l.DATUMDO >= Prvniho(Me.Mesic)).ToList
        End If

        Select Case Kind
            Case LockKind.VSE
                For Each l In klientLock.Where(Function(F) F.TYPZAMKU = 0)
                    If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                        Return True
                    End If
                Next
            Case LockKind.OBEDY
                For Each l In klientLock.Where(Function(F) (F.TYPZAMKU = 0) Or (F.TYPZAMKU = 1))
                    If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                        Return True
                    End If
                Next
            Case LockKind.NEOBEDY
                For Each l In klientLock.Where(Function(F) (F.TYPZAMKU = 0) Or (F.TYPZAMKU = 2))
                    If (Datum.Date >= l.DATUMOD) And (Datum.Date <= l.DATUMDO) Then
                        Return True
                    End If
                Next
        End Select
        ' No matching global or client lock covers the date.
        Return False
    End Function

    ''' <summary>
    ''' Ctrl+D adds another row on the current row's day through PridejRadek.
    ''' </summary>
    Private Sub dgwObedy_KeyUp(sender As Object, e As KeyEventArgs) Handles dgwObedy.KeyUp
        If e.KeyCode = Keys.D AndAlso e.Control Then
            'pridavam radek tam, kde je aktualni radek!
            Dim p As PECE = CType(Me.dgwObedy.CurrentRow.DataBoundItem, PECE)
            If Not p Is Nothing Then
                Dim dn As Integer = p.DATUM.ToDate.Day
                Me.PridejRadek(dn)
            End If
        End If
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Napoveda("kalendar")
    End Sub

    ''' <summary>
    ''' For signed-in rows, draws the carer cell as a coloured marker followed by the name. Rows
    ''' that are not signed in keep default painting, so their hidden text stays hidden. Errors are
    ''' shown only when IsIDE is true.
    ''' </summary>
    Private Sub dgwObedy_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dgwObedy.CellPainting
        Try
            If e.ColumnIndex < 0 Then Exit Sub
            If e.RowIndex < 0 Then Exit Sub
            If dgwObedy.Columns(e.ColumnIndex).Name <> "PECOVATELKA" Then Exit Sub
            If e.Value Is Nothing Then Exit Sub
            If dgwObedy.Rows(e.RowIndex).Cells("PRIHLASIT").Value = False Then Exit Sub

            Dim g As Graphics = e.Graphics

            Dim r As Rectangle = dgwObedy.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            ' Paints everything except the content foreground. The marker and text drawn below
            ' replace it.
            e.Paint(e.CellBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)

            Dim x As Integer = r.X + 2
            ' Centres the 16 px marker vertically: a 22 px high cell puts it 3 px below the top.
            Dim y As Double = r.Y + (r.Height - 16) / 2


            Dim kolecko As Bitmap = GetKoleckoHrob(e.Value)
            If kolecko IsNot Nothing Then g.DrawImage(kolecko, New Rectangle(x, y, 16, 16))
            ' The name starts 18 px after x: 16 px of marker plus a 2 px gap.
            g.DrawString(e.FormattedValue, dgwObedy.Font, Brushes.Black, New Rectangle(x + 18, y, r.Width, r.Height))
            e.Handled = True

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the marker by the sign of the carer's BARVA. A positive value draws VytvorBarevnyHrob
    ''' from its negation, and zero or a negative value draws VytvorBarevnyKolecko. Both are made
    ''' opaque with the alpha OR. An unknown worker or an empty colour returns Nothing, and the
    ''' painter then draws no marker.
    ''' </summary>
    Private Function GetKoleckoHrob(pracovnikID As Integer) As Bitmap
        Dim jaka As SpSeznamPracovnikuComboCheckSumResult1 = (From ss In mod9.VsechnyPecovatelkyList Where ss.ID = pracovnikID).FirstOrDefault
        If jaka Is Nothing Then
            Return Nothing
        ElseIf jaka.BARVA IsNot Nothing Then
            If jaka.BARVA > 0 Then
                Return VytvorBarevnyHrob(Color.FromArgb(-jaka.BARVA Or &HFF000000))
            Else
                Return VytvorBarevnyKolecko(Color.FromArgb(jaka.BARVA Or &HFF000000))
            End If
        Else
            Return Nothing
        End If
    End Function

End Class
