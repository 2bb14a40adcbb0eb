' A Windows form for viewing and editing one week's meal plan for a person picked from a list
' filtered by route. Each of the seven days holds one meal number. The nested Jidelnicek class
' reads the week's rows into seven weekday properties, and Save writes those properties back. A
' client's week comes from PECE rows and a worker's week from OBEDYP rows. The form first fills
' the week and route combos in its Load handler. cmdFind then builds and loads a Jidelnicek, binds
' the day combos to it and switches to editing, and cmdSave writes the week back and returns to
' searching.
Imports DevExpress.XtraEditors
Partial Friend Class frmJidelnicek
    Inherits System.Windows.Forms.Form
    Private IsInitializing As Boolean

    ''' <summary>
    ''' Holds one week of meal numbers, Monday to Sunday, for one record. Save must be called on the
    ''' same instance after a successful Load, because it reuses the queries and the data context
    ''' that Load stored.
    ''' </summary>
    Public Class Jidelnicek
        Inherits PELVALIX.BaseBusiness
        ''' <summary>
        ''' Set by Load and used again by Save for inserts and the final submit.
        ''' </summary>
        Private myContext As DDataContext = Nothing
        ''' <summary>
        ''' Both stored values are queries, not lists, so each enumeration in Load and Save asks the
        ''' database again.
        ''' </summary>
        Private myPece As IQueryable(Of PECE)
        Private myObed As IQueryable(Of OBEDYP)

        ''' <summary>
        ''' Chooses the source table: True reads OBEDYP filtered by PRACOVNIK, False reads PECE
        ''' filtered by UKONY. In both cases the filter value is taken from UkonyID.
        ''' </summary>
        Public Property JePracovnik As Boolean
        Public Property UkonyID As Integer
        ''' <summary>
        ''' The first day of the week. Load takes rows from this date up to, but not including,
        ''' seven days later, and Save matches rows to TydenOd plus 0 to 6 days.
        ''' </summary>
        Public Property TydenOd As Date

        ''' <summary>
        ''' Null means no meal number was set for that day, either because no row was found or
        ''' because Load stored Nothing.
        ''' </summary>
        Private _pondeli As Byte?
        Private _utery As Byte?
        Private _streda As Byte?
        Private _ctvrtek As Byte?
        Private _patek As Byte?
        Private _sobota As Byte?
        Private _nedele As Byte?

        ''' <summary>
        ''' All seven day properties follow one pattern: a null backing value is read as 0. This
        ''' lets a day with no meal bind to the 0 key ("--- nemá oběd ---") in the form's
        ''' dictionary, and it lets Save test days with &gt; 0 and = 0.
        ''' </summary>
        Public Property Pondeli As Byte?
            Set(ByVal value As Byte?)
                _pondeli = value
            End Set
            Get
                If _pondeli IsNot Nothing Then
                    Return _pondeli
                End If
                Return 0
            End Get
        End Property

        Public Property Utery As Byte?
            Set(ByVal value As Byte?)
                _utery = value
            End Set
            Get
                If _utery IsNot Nothing Then
                    Return _utery
                End If

                Return 0
            End Get
        End Property

        Public Property Streda As Byte?
            Set(ByVal value As Byte?)
                _streda = value
            End Set
            Get
                If _streda IsNot Nothing Then
                    Return _streda
                End If

                Return 0
            End Get
        End Property

        Public Property Ctvrtek As Byte?
            Set(ByVal value As Byte?)
                _ctvrtek = value
            End Set
            Get
                If _ctvrtek IsNot Nothing Then
                    Return _ctvrtek
                End If

                Return 0
            End Get
        End Property

        Public Property Patek As Byte?
            Set(ByVal value As Byte?)
                _patek = value
            End Set
            Get
                If _patek IsNot Nothing Then
                    Return _patek
                End If

                Return 0
            End Get
        End Property

        Public Property Sobota As Byte?
            Set(ByVal value As Byte?)
                _sobota = value
            End Set
            Get
                If _sobota IsNot Nothing Then
                    Return _sobota
                End If

                Return 0
            End Get
        End Property

        Public Property Nedele As Byte?
            Set(ByVal value As Byte?)
                _nedele = value
            End Set
            Get
                If _nedele IsNot Nothing Then
                    Return _nedele
                End If

                Return 0
            End Get
        End Property

        Private _loadStatus As Boolean
        ''' <summary>
        ''' Set by Load to show whether any row was found for the week. The form itself uses Load's
        ''' return value instead.
        ''' </summary>
        Public Property LoadStatus() As Boolean
            Set(ByVal value As Boolean)
                _loadStatus = value
            End Set
            Get
                Return _loadStatus
            End Get
        End Property

        ''' <summary>
        ''' Maps each row to its weekday with Weekday(date, vbMonday), which gives 1 for Monday
        ''' through 7 for Sunday. For example, a row dated two days after a Monday gives 3 and fills
        ''' Streda. If two rows fall on the same weekday, the later row in date order wins.
        ''' </summary>
        Public Function Load() As Boolean
            myContext = GetContext(False)
            ' The ID of the first entry in VsechnaCislaObedu, used below as the meal for a counted
            ' day that has no meal number.
            Dim defaultNumberOfObed As Byte? = VsechnaCislaObedu.FirstOrDefault.ID
            LoadStatus = False
            ' Client branch: it returns True even when no PECE row exists, so the form still opens
            ' the week, with every day showing 0.
            If JePracovnik = False Then
                myPece = (From pec In myContext.PECEs
                        Where pec.UKONY = UkonyID _
                                And pec.DATUM >= TydenOd _
                                And pec.DATUM < DateAdd(DateInterval.Day, 7, TydenOd)
                        Order By pec.DATUM
                        Select pec)

                For Each pec As PECE In myPece
                    LoadStatus = True

                    If Weekday(pec.DATUM, vbMonday) = 1 Then
                        ' IIf evaluates all of its arguments and picks a value. A stored meal with
                        ' a positive count is kept. A zero count gives Nothing, which is read back
                        ' as 0. A positive count with no meal gives the default. For example,
                        ' CISOBEDA null with PocetNotNull 2 gives defaultNumberOfObed.
                        Pondeli = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 2 Then
                        Utery = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 3 Then
                        Streda = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 4 Then
                        Ctvrtek = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 5 Then
                        Patek = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 6 Then
                        Sobota = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                    If Weekday(pec.DATUM, vbMonday) = 7 Then
                        Nedele = IIf(pec.CISOBEDA IsNot Nothing And pec.PocetNotNull > 0, pec.CISOBEDA, IIf(pec.PocetNotNull = 0, Nothing, defaultNumberOfObed))
                    End If
                Next

            ElseIf JePracovnik = True Then
                ' Worker branch: it reads the same seven-day window from OBEDYP by worker.
                myObed = (From ob In myContext.OBEDYPs
                        Where ob.PRACOVNIK = UkonyID _
                                And ob.DATUM >= TydenOd _
                                And ob.DATUM < DateAdd(DateInterval.Day, 7, TydenOd)
                        Order By ob.DATUM
                        Select ob)

                ' Exit Function here makes Load return False, the Boolean default. This is the
                ' only case in which the form does not switch to editing.
                If (myObed.Count = 0) Then
                    LoadStatus = False
                    Exit Function
                End If

                For Each ob As OBEDYP In myObed
                    LoadStatus = True

                    ' The worker's meal number is copied as it is; a null becomes 0 when read.
                    If Weekday(ob.DATUM, vbMonday) = 1 Then Pondeli = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 2 Then Utery = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 3 Then Streda = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 4 Then Ctvrtek = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 5 Then Patek = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 6 Then Sobota = ob.CISOBEDA
                    If Weekday(ob.DATUM, vbMonday) = 7 Then Nedele = ob.CISOBEDA
                Next
            End If

            ' Reached in both branches whenever the worker check above did not exit.
            Return True
        End Function


        ''' <summary>
        ''' Workers: only OBEDYP rows that already exist get the new meal numbers, and no rows are
        ''' inserted. Clients: each of the seven days is matched to a PECE row, which is updated,
        ''' created or given a count of 0. The changes are then sent through SaveToDB on the context
        ''' from Load.
        ''' </summary>
        Public Sub Save()
            Dim hledanedatum As Byte?
            If JePracovnik = True Then
                ' Enumerating myObed runs its query again. The rows it returns are then changed in
                ' place and sent by the submit below.
                For Each ob As OBEDYP In myObed
                    If Weekday(ob.DATUM, vbMonday) = 1 Then ob.CISOBEDA = Pondeli
                    If Weekday(ob.DATUM, vbMonday) = 2 Then ob.CISOBEDA = Utery
                    If Weekday(ob.DATUM, vbMonday) = 3 Then ob.CISOBEDA = Streda
                    If Weekday(ob.DATUM, vbMonday) = 4 Then ob.CISOBEDA = Ctvrtek
                    If Weekday(ob.DATUM, vbMonday) = 5 Then ob.CISOBEDA = Patek
                    If Weekday(ob.DATUM, vbMonday) = 6 Then ob.CISOBEDA = Sobota
                    If Weekday(ob.DATUM, vbMonday) = 7 Then ob.CISOBEDA = Nedele
                Next

            Else
                ' den 0 is TydenOd and den 6 is six days later. The Select Case picks the matching
                ' property in the same Monday-first order.
                For den As Integer = 0 To 6
                    ' Matches on an exact DATUM equal to TydenOd plus den. SingleOrDefault gives
                    ' Nothing when there is no row and throws when more than one row has that
                    ' date.
                    Dim pecUpdate As PECE = (From c In myPece
                                        Where c.DATUM = TydenOd.AddDays(den)
                                        ).SingleOrDefault
                    Select Case den
                        Case 0
                            hledanedatum = Pondeli
                        Case 1
                            hledanedatum = Utery
                        Case 2
                            hledanedatum = Streda
                        Case 3
                            hledanedatum = Ctvrtek
                        Case 4
                            hledanedatum = Patek
                        Case 5
                            hledanedatum = Sobota
                        Case 6
                            hledanedatum = Nedele
                    End Select
                    ' A meal above 0 on an existing row sets CISOBEDA, and a row whose count is 0
                    ' also gets POCET 1 so the day counts again. A day with a meal but no row gets
                    ' a new row. A day with 0 and no row is left alone.
                    If pecUpdate IsNot Nothing AndAlso hledanedatum > 0 Then
                        If pecUpdate.PocetNotNull > 0 Then
                            pecUpdate.CISOBEDA = hledanedatum
                        ElseIf pecUpdate.PocetNotNull = 0 Then
                            pecUpdate.CISOBEDA = hledanedatum
                            pecUpdate.POCET = 1
                        End If
                    ElseIf pecUpdate Is Nothing AndAlso hledanedatum > 0 Then
                        ' The new row gets only its date, UKONY and meal number; POCET is not set
                        ' here.
                        Dim newPEC As New PECE
                        newPEC.DATUM = TydenOd.AddDays(den)
                        newPEC.UKONY = UkonyID
                        newPEC.CISOBEDA = hledanedatum
                        myContext.PECEs.InsertOnSubmit(newPEC)
                    ElseIf pecUpdate IsNot Nothing AndAlso hledanedatum = 0 Then
                        ' Choosing "no meal" keeps the row and its old CISOBEDA but sets the count
                        ' to 0. The next Load then reads this day as Nothing, which shows as 0.
                        pecUpdate.POCET = 0
                    End If
                Next
            End If
            ' The week is written to the database only here, after all seven days or all worker
            ' rows have been handled.
            SaveToDB(myContext, True, False)
        End Sub

        Public Overrides Function ToString() As String
            Return String.Format("Jídelníček")
        End Function

    End Class

    ''' <summary>
    ''' The user's settings singleton. It supplies the last chosen week when the form opens and
    ''' stores it again when the form closes.
    ''' </summary>
    Private myuserSettings As clsKonfiguraceUser = Nothing
    Private _tentoJidelnicek As Jidelnicek
    Public Property TentoJidelnicek() As Jidelnicek
        Get
            Return _tentoJidelnicek
        End Get
        Set(ByVal value As Jidelnicek)
            _tentoJidelnicek = value
        End Set
    End Property

    Private UkonyID As Integer
    Private TypKlienta As Integer 'na základě této proměnné bude vyparivano to, zda se pracuje s klientem, pracantem ci přímo zaměstnancem

    ''' <summary>
    ''' Maps each meal ID to its name, plus the key 0 for "no meal". It is the item source of all
    ''' seven day combos.
    ''' </summary>
    Private myVsechnaCislaObedu As Dictionary(Of Byte?, String)
    Private privDatum As Date
    Public Property Datum() As Date
        Set(ByVal value As Date)
            ' Setting the same date again is ignored.
            If value = privDatum Then Exit Property
            privDatum = value
        End Set
        Get
            Datum = privDatum
        End Get
    End Property

    Private myContext As DDataContext = Nothing

    Private Const staHledani As Short = 1
    Private Const staEditace As Short = 2

    Private Const typKlient As Short = 0
    Private Const typPracovnik As Short = 1

    ''' <summary>
    ''' Status 1 is searching: the day frames are hidden and the selection controls are enabled.
    ''' Status 2 is editing: the day frames are shown and the selection controls are locked so the
    ''' loaded week cannot change under the edit.
    ''' </summary>
    Public Sub ChangeStatus(ByRef Status As Byte)
        'Všechna nastavení se dějí zde ale pouze podle STAVU
        'Nastavení v jednotlivých DatovýchFormulářích definují pouze do jakého stavu aktulální formulář přejde dá se tedy říci, že se ovládací prvky chovají jako tlačítka.
        Select Case Status
            Case staHledani 'stav vyhledávní, kdy je můžé zadávat parametry, podle kterých chceme vyhledat
                Me.Text = "Jídelníček"
                ' The day frames are found by the "_fraDen_" part of their control names, so a new
                ' day frame must keep that part to be shown and hidden with the rest.
                For Each ovladaciprvek As Control In Me.Controls
                    If ovladaciprvek.Name.Contains("_fraDen_") Then
                        ovladaciprvek.Visible = False
                    End If
                Next
                fraInfo.Visible = False
                cmbKlient.Enabled = True
                cmbTrasa2.Enabled = True
                cmbDatum.Enabled = True
                cmdFind.Enabled = True
                cmdSave.Enabled = False
                cmdOk.Enabled = True
                cmbKlient.Focus()
            Case staEditace 'stav úpravy záznamu
                Me.Text = cmbKlient.Text & " - úprava jídelníčku"
                For Each ovladaciprvek As Control In Me.Controls
                    If ovladaciprvek.Name.Contains("_fraDen_") Then
                        ovladaciprvek.Visible = True
                    End If
                Next
                cmbKlient.Enabled = False
                cmbTrasa2.Enabled = False
                cmbDatum.Enabled = False
                cmdFind.Enabled = False
                cmdSave.Enabled = True
                cmdOk.Enabled = False
        End Select
    End Sub

    Public Sub NaplnCmbDatum()
        'Natáhneme posledních 28 dnů a dalších 12 týdnů od aktuálního pondělí.
        'Pondělí je myšleno proto (kdybychom dopředu plánovali jídelníky), aby bylo možno naplánovat jídelníček na několik týdnů dopředu
        Dim aktualniPondeli As Date = Date.FromOADate(Now.ToOADate - Weekday(Now, vbMonday) + 1)
        Dim icm As Date = DateAdd(DateInterval.Day, -28, aktualniPondeli)
        ' Lists Mondays from 28 days back to 84 days ahead in steps of 7, which gives 17 entries.
        ' Index 4 is the current Monday, so index 5 is the next Monday.
        Do While icm <= DateAdd(DateInterval.Day, 84, aktualniPondeli)
            cmbDatum.Items.Add(icm.ToShortDateString)
            icm = DateAdd(DateInterval.Day, 7, icm)
        Loop

        ' The combo is editable, so the saved week is shown even when it is not among the listed
        ' Mondays. With no week saved yet the next week is chosen.
        cmbDatum.Text = myuserSettings.jideldatum.ToShortDateString
        If myuserSettings.jideldatum = Date.MinValue Then cmbDatum.SelectedIndex = 5

        Try
            ' Datum becomes the fifth day after the chosen date, the Saturday of a Monday-based
            ' week. If the text is not a date, CDate throws, the exception is swallowed, Datum
            ' keeps its old value and the call below still runs.
            Datum = Date.FromOADate(CDate(cmbDatum.Text).ToOADate + 5)
            If Err.Number Then Exit Sub
        Catch ex As Exception
        End Try
        NastavPlatnaRozhodnuti(Month(Datum), Year(Datum))
    End Sub

    ''' <summary>
    ''' Fills the route combo and selects the first route. The handler is attached only after that
    ''' selection, so filling the combo does not reload the client list.
    ''' </summary>
    Private Sub NaplnCmbTrasy()
        PripojComboImage(cmbTrasa2, CreateTrasyDictionary(myContext, True), Nothing, "", CreateTrasyImageList(myContext, True), True)
        If cmbTrasa2.Properties.Items.Count > 0 Then
            cmbTrasa2.SelectedIndex = 0
        End If
        AddHandler cmbTrasa2.SelectedIndexChanged, AddressOf cmbTrasa2_SelectedIndexChanged
    End Sub

    Private Sub cmbTrasa2_SelectedIndexChanged(sender As Object, e As EventArgs)
        If cmbTrasa2.EditValue IsNot Nothing Then
            Dim mydLong As Integer = CInt(cmbTrasa2.EditValue)
            ' Reloads the person list for the chosen route through the stored procedure, limited
            ' by the rights filter from PravaNaOkrsek.
            bsKlient.DataSource = myContext.SpVyberjidelnicku2(PravaNaOkrsek("", False), mydLong)
            cmbKlient.DataSource = bsKlient
        End If
    End Sub

    Private Sub cmdAha_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAha.Click
        ChangeStatus(staHledani)
    End Sub

    Private Sub frmJidelnicek_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        myuserSettings = clsKonfiguraceUser.GetSingleton()
        ' Built before the first search because cmdFind binds every day combo to this dictionary.
        ' Key 0 is added so that days read as 0 have an item to show.
        myVsechnaCislaObedu = VsechnaCislaObedu.ToDictionary(Function(p) CType(p.ID, Byte?), Function(p) p.NAZEV)
        myVsechnaCislaObedu.Add(0, "--- nemá oběd ---")
        NaplnCmbDatum()
        NaplnCmbTrasy()
        ' The first person list is loaded for route 0, because the route combo's first selection
        ' happened before its handler was attached.
        bsKlient.DataSource = myContext.SpVyberjidelnicku2(PravaNaOkrsek("", False), 0)
        ChangeStatus(staHledani)
    End Sub

    Private Sub frmJidelnicek_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only a parsable date is remembered; the settings are saved in any case.
        If IsDate(cmbDatum.Text) Then myuserSettings.jideldatum = CDate(cmbDatum.Text)
        myuserSettings.Save()
    End Sub

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Dim d_od As Date = CDate(cmbDatum.Text)
        ' The printed period runs from the chosen date to six days later, which is Monday to
        ' Sunday when a listed Monday is chosen.
        Dim d_do As Date = Date.FromOADate(CDate(cmbDatum.Text).ToOADate + 6)

        Dim skupinySeznam As New Dictionary(Of Integer, String)
        ' The group list keeps key −1 for "všechny", followed by each distinct route group
        ' numbered from 1 in query order. A route with no group appears under the coalesced label.
        Dim skupinyTras As IEnumerable(Of String) = myContext.ExecuteQuery(Of String)("select distinct coalesce(skupina, ' nezadaná skupina tras') as skupina from trasy")
        skupinySeznam.Add(-1, "všechny")

        Dim i As Integer = 0
        For Each skupina As String In skupinyTras
            i += 1
            skupinySeznam.Add(i, skupina)
        Next

        Dim myDialog As New frmReportDialog2
        myDialog.AddReport("Týdenní objednávka", TypKategorie.Zakladni, PozadujeKalendar.Zadny, skupinySeznam, Nothing, Nothing, False)
        myDialog.AddReport("Jídla (tabulka)", TypKategorie.Zakladni, PozadujeKalendar.Zadny, Nothing, Nothing, Nothing, False)
        myDialog.AddReport("Jídla podle tras (tabulka)", KategorieTiskuEnum.Zakladni, PozadujeKalendar.Zadny, CreateTrasyDictionary(myContext, False), CreateTrasyImageList(myContext, False), Nothing)
        myDialog.ShowDialog()
        If myDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            Select Case myDialog.SelectedReport
                Case "Týdenní objednávka"
                    ' The weekly order passes the chosen group name into the SQL text with single
                    ' quotes doubled. The route report further down passes the chosen route key
                    ' instead.
                    ZobrazReport(New rptPredbeznaObjednavka("Platí pro období od " & d_od.ToShortDateString & " do " & d_do.ToShortDateString) With {.ReportName = myDialog.SelectedReport}, "spPredbeznaObjednavka " & SQLDate(d_od) & ", " & SQLDate(d_do) & ", '" & Replace(myDialog.ComboBoxData.Value, "'", "''") & "';")
                Case "Jídla (tabulka)"
                    ZobrazReport(New rptPredbeznaObjednavkaTabulka("Platí pro období od " & d_od.ToShortDateString & " do " & d_do.ToShortDateString) With {.ReportName = myDialog.SelectedReport}, "spJidla " & SQLDate(d_od) & ", " & SQLDate(d_do) & ";")
                Case "Jídla podle tras (tabulka)"
                    ZobrazReport(New rptPredbeznaObjednavkaTabulka("Platí pro období od " & d_od.ToShortDateString & " do " & d_do.ToShortDateString & "; trasa " & myDialog.ComboBoxData.Value) With {.ReportName = myDialog.SelectedReport}, "spJidla " & SQLDate(d_od) & ", " & SQLDate(d_do) & ", " & CStr(myDialog.ComboBoxData.Key))
            End Select
        End If
    End Sub

    Private Sub cmdFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFind.Click
        If bsKlient.Current Is Nothing Then Exit Sub
        TentoJidelnicek = New Jidelnicek
        ' The selected row decides both the ID and the table. PRACOVNIK converted to a Boolean
        ' sends Load to the OBEDYP branch when it is nonzero.
        TentoJidelnicek.UkonyID = CType(bsKlient.Current, SpVyberjidelnicku2Result).UKONYID.Value
        TentoJidelnicek.JePracovnik = CBool(CType(bsKlient.Current, SpVyberjidelnicku2Result).PRACOVNIK.Value)
        ' The week starts at whatever date the combo text holds. A typed date that is not a Monday
        ' makes the seven-day window start on that day.
        TentoJidelnicek.TydenOd = CDate(cmbDatum.Text)
        ' When Load returns False, the form stays in the search state and the day combos are not
        ' rebound.
        If TentoJidelnicek.Load Then
            PripojCombo(cmbPondeli, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "PONDELI")
            PripojCombo(cmbUtery, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "UTERY")
            PripojCombo(cmbStreda, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "STREDA")
            PripojCombo(cmbCtvrtek, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "CTVRTEK")
            PripojCombo(cmbPatek, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "PATEK")
            PripojCombo(cmbSobota, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "SOBOTA")
            PripojCombo(cmbNedele, myVsechnaCislaObedu, "key", "value", bsJidelnicek, "NEDELE")

            ' The day combos are bound by property name first; setting the data source then loads
            ' the week's values into them.
            bsJidelnicek.DataSource = TentoJidelnicek
            ChangeStatus(staEditace)
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        ' Save writes the week, and the switch back to searching hides the day frames until the
        ' next search.
        TentoJidelnicek.Save()
        ChangeStatus(staHledani)
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

    Private Sub lnkHistorieZaznamy_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkHistorieZaznamy.LinkClicked
        ' History is shown only after a week has been loaded at least once in this form.
        If TentoJidelnicek Is Nothing = False Then
            TentoJidelnicek.ZobrazHistoriiZaznamu()
        End If
    End Sub
End Class
