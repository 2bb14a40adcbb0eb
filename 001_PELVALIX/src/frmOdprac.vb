' Edits one ODPRAC record, meaning its worker, from/to dates, note and GPS positions, together
' with three client plans for the parts of the day coded R, P and V, each on its own tab and grid.
' A plan's list is built the first time its tab is selected. The build merges the cached client
' list with the record's stored assignments, and a planXNacten flag is set. In the grid the user
' ticks clients and orders them: each ticked row carries a visiting number in PORADI, and 99999
' marks an unticked row. On save the record is written first, and then each loaded plan is sent to
' SpOdpracKlientSet as comma-joined client IDs in visiting order. The ID property must be set
' before the form loads, because Load binds the record it creates or finds.
Imports System.Data.Linq
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The base form supplies myContext, the SaveData/prepareToSave pipeline and the OK/cancel panel;
''' this class overrides ID, prepareToSave and SaveData to plug into it.
''' </summary>
Public Class frmOdprac
    Implements IEditForm


#Region " Deklarace "
    ''' <summary>
    ''' The record being edited; created or fetched by the ID setter, bound to bsData in Load, and
    ''' its ID is the key under which all three plans are read and written.
    ''' </summary>
    Private tatoEntita As ODPRAC
    Private myConfig As clsKonfiguraceUser
    Private isLoading As Boolean

    '--- Promenne pro predvyplneni z combosipek
    Public Pracovnik As Integer
    ''' <summary>
    ''' Prefill values set by the caller before showing; Shown copies Pracovnik only when the record
    ''' has no worker and the value is positive, and the dates only into a new record (ID 0) when
    ''' both differ from the DateTime default.
    ''' </summary>
    Public DatumOd, DatumDo As DateTime

    ''' <summary>
    ''' Part-of-day codes; each is passed to the load function, stamped into CAST_DNE of every row
    ''' and passed to the save procedure, so one code ties a tab to its stored plan.
    ''' </summary>
    Private Const castDneRano As String = "R"
    Private Const castDnePoledne As String = "P"
    Private Const castDneVecer As String = "V"


    ''' <summary>
    ''' Set after a tab's first load and never reset; SaveData writes only parts whose flag is set,
    ''' so the stored plan of a tab the user never opened is left untouched.
    ''' </summary>
    Private planRanoNacten As Boolean = False
    Private planPoledneNacten As Boolean = False
    Private planVecerNacten As Boolean = False

    ''' <summary>
    ''' Created on the first GPS icon click and reused for later clicks from either icon.
    ''' </summary>
    Private mapa As clsMapa

    ''' <summary>
    ''' Field of PlanovanaSmena that holds the tick; used for the tick column, the header-click test
    ''' and the sort order.
    ''' </summary>
    Private Const vyberFieldName As String = "OZNACEN"

    ''' <summary>
    ''' Display name of the worker linked to the current user, used to narrow the grid filter; the
    ''' flag makes the lookup run at most once per form, even when it yields nothing or fails.
    ''' </summary>
    Private pracovnikPrajm As String
    Private pracovnikPrajmFlag As Boolean

#Region " --- Tabulka Plan rano "
    ''' <summary>
    ''' Check editors are created in Load, added to the grid's repository and set as the tick
    ''' column's editor in the tab's load method; WithEvents lets EditValueChanged commit each click
    ''' at once.
    ''' </summary>
    Private WithEvents rItemCheckEditRano As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' Rows of the R tab; Nothing until the tab is first opened, after which the grid, the ordering
    ''' handlers and the save path all work on this same list.
    ''' </summary>
    Private planRano As List(Of PlanovanaSmena)
#End Region

#Region " --- Tabulka Plan poledne "
    Private WithEvents rItemCheckEditPoledne As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private planPoledne As List(Of PlanovanaSmena)
#End Region

#Region " --- Tabulka Plan vecer "
    Private WithEvents rItemCheckEditVecer As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private planVecer As List(Of PlanovanaSmena)
#End Region


    ''' <summary>
    ''' One toggle shared by all three grids: a header click on the tick column of any grid ticks
    ''' all rows and flips it, so the next header click, in whichever grid, unticks.
    ''' </summary>
    Private oznacit As Boolean = True

#Region " Vlastnosti objektu "
    ''' <summary>
    ''' Returns 0 while no record is set; otherwise the record's ID, which stays 0 for a new record
    ''' until the base save assigns one.
    ''' </summary>
    Public Overrides Property ID() As Integer Implements IEditForm.ID
        Get
            If (tatoEntita Is Nothing) Then
                Return 0
            Else
                Return tatoEntita.ID
            End If
        End Get
        Set(ByVal value As Integer)
            ' A fresh context for each assignment, so the record is tracked by the same myContext
            ' that later loads the plans and runs the save procedure.
            myContext = GetAnotherContext()
            If value = 0 Then
                tatoEntita = New ODPRAC
            Else
                tatoEntita = FindByID(Of ODPRAC)(value, myContext)
            End If
        End Set
    End Property

#End Region

#End Region

#Region " Standardni eventy "
    ''' <summary>
    ''' Binds the worker combo and the record, and disables OK for a locked record. It also creates
    ''' the three check editors, which must exist before any LoadPlan method assigns them to a tick
    ''' column.
    ''' </summary>
    Private Sub frmOdprac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myConfig = clsKonfiguraceUser.GetSingleton

        PripojSearchLookUpEditImageRIP(cmbPracovnik, CreatePracovniciCombo(), bsData, "PRACOVNIK", False, False, False, False)
        bsData.DataSource = tatoEntita
        NastavMaxLength(Me)
        panCudliky.cmdOK.Enabled = Not tatoEntita.ZAMEK

        rItemCheckEditRano = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        ' Registering the editor in the grid's repository is what allows it to be used as a column
        ' editor of that grid.
        grdPlanRano.RepositoryItems.Add(rItemCheckEditRano)
        rItemCheckEditPoledne = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        grdPlanPoledne.RepositoryItems.Add(rItemCheckEditPoledne)
        rItemCheckEditVecer = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        grdPlanVecer.RepositoryItems.Add(rItemCheckEditVecer)

    End Sub
    ''' <summary>
    ''' Runs after Load, so the record is already bound; prefill values are written into the record
    ''' rather than into controls, and the binding shows them.
    ''' </summary>
    Private Sub frmOdprac_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Not tatoEntita.PRACOVNIK.HasValue And Pracovnik > 0 Then
            tatoEntita.PRACOVNIK = Pracovnik
        End If
        ' For DateTime, Nothing means the default value, so both dates are copied only when the
        ' caller set both; an existing record keeps its stored dates.
        If tatoEntita.ID = 0 And DatumOd <> Nothing And DatumDo <> Nothing Then
            tatoEntita.DATUMOD = DatumOd
            tatoEntita.DATUMDO = DatumDo
        End If
        ' The icons that open the map are shown only for positions that exist, so the click
        ' handlers never pass a missing position.
        picOdGPS.Visible = Not tatoEntita.POZICE_OD Is Nothing
        picDoGPS.Visible = Not tatoEntita.POZICE_DO Is Nothing
    End Sub

    ''' <summary>
    ''' Handling Activated as well as page changes loads the tab that is already selected when the
    ''' form first activates; the flags keep each plan from being rebuilt on later activations,
    ''' which would drop unsaved ticks.
    ''' </summary>
    Private Sub tabOdprac_SelectedPageChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated, tabOdprac.SelectedPageChanged
        If tabOdprac.SelectedTabPage Is tabPlanRano Then
            If Not planRanoNacten Then
                LoadPlanRano()
                planRanoNacten = True
            End If
        ElseIf tabOdprac.SelectedTabPage Is tabPlanPoledne Then
            If Not planPoledneNacten Then
                LoadPlanPoledne()
                planPoledneNacten = True
            End If
        ElseIf tabOdprac.SelectedTabPage Is tabPlanVecer Then
            If Not planVecerNacten Then
                LoadPlanVecer()
                planVecerNacten = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validate commits the focused control and EndEdit pushes pending binding edits into
    ''' tatoEntita, so the base save writes what is on screen.
    ''' </summary>
    Protected Overrides Function prepareToSave() As Boolean
        Me.Validate()
        bsData.EndEdit()

        Return True

    End Function
    ''' <summary>
    ''' The shift is stored first (a new one gets its ID), then the plan of each part of the day whose tab was opened.
    ''' </summary>
    Protected Overrides Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' The base save runs with AndClose False so the form stays open while the plans are
        ' written; a new record gets its ID here, and a failed save returns before any plan is
        ' sent.
        If Not MyBase.SaveData(False) Then Return False
        If planRanoNacten Then SavePlanRano()
        If planPoledneNacten Then SavePlanPoledne()
        If planVecerNacten Then SavePlanVecer()
        If AndClose Then Me.Close()
        Return True
    End Function
    ''' <summary>
    ''' Sends the R plan. For example, ticked clients 12 (PORADI 2) and 7 (PORADI 1) produce "7,12".
    ''' When nothing is ticked an empty string is sent for the record and part of day.
    ''' </summary>
    Private Sub SavePlanRano()

        Dim oznaceneRano = GetOznaceneRano()
        Dim kliEntIDs = From f In oznaceneRano Select f.KLIENT_ID
        ' The ID order in the string is the visiting order, because GetOznaceneRano returns rows
        ' sorted by PORADI.
        myContext.SpOdpracKlientSet(tatoEntita.ID, String.Join(",", kliEntIDs.ToArray), castDneRano)

    End Sub
    ''' <summary>
    ''' Same as the R plan, for code P and the noon list.
    ''' </summary>
    Private Sub SavePlanPoledne()

        Dim oznacenePoledne = GetOznacenePoledne()
        Dim kliEntIDs = From f In oznacenePoledne Select f.KLIENT_ID
        myContext.SpOdpracKlientSet(tatoEntita.ID, String.Join(",", kliEntIDs.ToArray), castDnePoledne)

    End Sub
    ''' <summary>
    ''' Same as the R plan, for code V and its list.
    ''' </summary>
    Private Sub SavePlanVecer()

        Dim oznaceneVecer = GetOznaceneVecer()
        Dim kliEntIDs = From f In oznaceneVecer Select f.KLIENT_ID
        myContext.SpOdpracKlientSet(tatoEntita.ID, String.Join(",", kliEntIDs.ToArray), castDneVecer)

    End Sub

    ''' <summary>
    ''' Replaces the edited record with a new one, ID 0, carrying only worker, dates and note (no
    ''' GPS positions or lock), and rebinds it; the load flags stay set, so a following save writes
    ''' the loaded plans under the new record's ID.
    ''' </summary>
    Private Sub ClonujEntitu()
        Dim novaEntita As New ODPRAC
        novaEntita.ID = 0
        novaEntita.PRACOVNIK = tatoEntita.PRACOVNIK
        novaEntita.DATUMOD = tatoEntita.DATUMOD
        novaEntita.DATUMDO = tatoEntita.DATUMDO
        novaEntita.POZNAMKA = tatoEntita.POZNAMKA
        tatoEntita = novaEntita
        bsData.DataSource = tatoEntita
    End Sub

    ''' <summary>
    ''' F1 opens the help topic for this form.
    ''' </summary>
    Private Sub frmHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Napoveda("Smeny")
    End Sub
    

#End Region

#Region " Specificke eventy "

    ''' <summary>
    ''' Opens the start position on the map; the icon is visible only when POZICE_OD exists.
    ''' </summary>
    Private Sub picOdGPS_Click(sender As Object, e As EventArgs) Handles picOdGPS.Click
        If mapa Is Nothing Then
            mapa = New clsMapa()
        End If
        mapa.ZobrazAdresu(tatoEntita.POZICE_OD)
    End Sub

    ''' <summary>
    ''' Same for the end position POZICE_DO.
    ''' </summary>
    Private Sub picDoGPS_Click(sender As Object, e As EventArgs) Handles picDoGPS.Click
        If mapa Is Nothing Then
            mapa = New clsMapa()
        End If
        mapa.ZobrazAdresu(tatoEntita.POZICE_DO)
    End Sub

#End Region

#Region "Rano"

    ''' <summary>
    ''' Builds the R list: reads the record's stored assignments for R, then makes one row per
    ''' cached client, ticked with its stored PORADI when an assignment exists.
    ''' </summary>
    Private Sub LoadPlanRano()
        Dim cds = myContext.FnOdpracKlientiCastDne(tatoEntita.ID, castDneRano).ToList()
        planRano = New List(Of PlanovanaSmena)()

        ' Only ContainsKey is used on this dictionary, so it decides which unticked clients are
        ' offered at all.
        Dim klienti = KlientiCache.GetList()
        Dim extraKlienti = KlientiExtra.GetDictionaryJenPlanovani()

        For Each k In klienti
            Dim s = New PlanovanaSmena With {.KLIENT_ID = k.ID, .PRAJM = k.Klient, .OSCIS = k.Os_číSlo, .STATUS = k.Status, .ULICE = k.Adresa, .PECOVATELKA = k.PečOvatelka, .CAST_DNE = castDneRano}
            ' The assignment list is searched once per cached client; a client with several
            ' assignments takes the PORADI of the first.
            If cds.Select(Function(f) f.KLIENT).Contains(k.ID) Then
                s.OZNACEN = True
                s.PORADI = cds.Where(Function(z) z.KLIENT = k.ID).Select(Function(z) z.PORADI).FirstOrDefault()
            End If
            ' A ticked client is kept even when missing from the dictionary, so a stored
            ' assignment never disappears from the grid and is written back on save.
            If s.OZNACEN Or extraKlienti.ContainsKey(s.KLIENT_ID) Then
                planRano.Add(s)
            End If
        Next
        bsPlanRano.DataSource = planRano

        isLoading = True
        ' Binds the list to the grid with KLIENT_ID, OSCIS and CAST_DNE passed as a separate field
        ' list. The captioned column list that follows is then applied to the grid.
        modDevExpress.NatahniDataDXGrid(grdPlanRano, bsPlanRano, myConfig, {"KLIENT_ID", "OSCIS", "CAST_DNE"}, False, Nothing, False)
        Dim seznamSloupcu As List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu = New List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec(vyberFieldName, " "))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PRAJM", "Klient"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PECOVATELKA", "Pečovatelka"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("STATUS", "Status"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("ULICE", "Ulice"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PORADI", "Pořadí"))
        UpravSloupceDXGrid(grdPlanRano, seznamSloupcu)

        ' Pinning PORADI to the right keeps the visiting number in view when the grid scrolls
        ' horizontally.
        grdPlanRanoView.Columns("PORADI").Fixed = FixedStyle.Right
        grdPlanRanoView.BestFitColumns()

        isLoading = False
        ' Zakazat moznost editace pro ostatni sloupce krome zaskrtavaciho
        For Each col As GridColumn In grdPlanRanoView.Columns
            ' Only the tick column accepts edits. Sorting and grouping are switched off on it, so
            ' a header click on it does not sort and is left to the Click handler, which ticks or
            ' unticks all rows.
            If col.FieldName <> vyberFieldName Then
                col.OptionsColumn.AllowEdit = False
            Else
                col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsFilter.AllowFilter = True
            End If
        Next

        'Serazeni grid podle zvolenych vyberu
        Try
            ' Sort keys in order: PORADI ascending puts ticked rows first in visiting order;
            ' OZNACEN descending and then the client name order rows with equal PORADI, such as
            ' all unticked rows at 99999. BeginSort/EndSort in Try/Finally applies the three keys
            ' as one re-sort.
            grdPlanRanoView.BeginSort()
            grdPlanRanoView.ClearSorting()
            grdPlanRanoView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
            grdPlanRanoView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
            grdPlanRanoView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
        Finally
            grdPlanRanoView.EndSort()
        End Try

        'zaskrtavaci sloupec
        grdPlanRanoView.Columns(vyberFieldName).ColumnEdit = rItemCheckEditRano
        VypisPocetOznacenychRadku()
        ' Must run before the filter below, which depends on pracovnikPrajm.
        SetPrihlasenyPracovnik()

        If String.IsNullOrEmpty(pracovnikPrajm) Then
            ' With no known worker, rows whose STATUS is 'Aktuální' are shown; otherwise only that
            ' worker's 'Aktuální' clients. Ticked rows are shown in both cases, so the plan stays
            ' visible. Apostrophes in the name are doubled so they stay literal inside the quoted
            ' filter value.
            grdPlanRanoView.ActiveFilterString = "[STATUS] = 'Aktuální' Or [OZNACEN] = True"
        Else
            grdPlanRanoView.ActiveFilterString = "([STATUS] = 'Aktuální' And [PECOVATELKA] = '" & pracovnikPrajm.Replace("'", "''") & "') Or [OZNACEN] = True"
        End If

    End Sub
    ''' <summary>
    ''' Keeps PORADI in step with the tick: ticking gives the next number after the highest number
    ''' below 99999, and unticking sets 99999.
    ''' </summary>
    Private Sub grdPlanRanoView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles grdPlanRanoView.CellValueChanged

        Dim objektVRadku As Object
        ' Nasetovani noveho poradi zaskrtanych radku
        If e.Column.FieldName = vyberFieldName Then
            objektVRadku = grdPlanRanoView.GetRow(e.RowHandle)
            If TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)

                If e.Value.Equals(True) Then
                    ' Example: with ticked rows numbered 1, 2 and 3, a new tick gets 4; with no
                    ' numbered row it gets 1. Unticking 2 leaves 1 and 3 as they are.
                    If (planRano.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Count() > 0) Then
                        Dim nejvyssiPoradi = planRano.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Max()
                        smena.PORADI = If(nejvyssiPoradi = 0, 0, nejvyssiPoradi) + 1
                    Else
                        smena.PORADI = 1
                    End If
                ElseIf e.Value.Equals(False) Then
                    smena.PORADI = 99999
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the focused ticked row one place earlier by swapping numbers with the row numbered one
    ''' less; for example 3 and 2 become 2 and 3. When no row has that number, or the row is first,
    ''' nothing changes.
    ''' </summary>
    Private Sub btnRanoNahoru_Click(sender As Object, e As EventArgs) Handles btnRanoNahoru.Click
        Dim objektVRadku = grdPlanRanoView.GetRow(grdPlanRanoView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI <> 1 Then
                Dim canditePredchozi = planRano.Where(Function(u) u.PORADI = focusSmena.PORADI - 1).Select(Function(u) u).FirstOrDefault()
                If canditePredchozi IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI -= 1
                    canditePredchozi.PORADI += 1

                    ' The sort is reapplied so the grid moves the two swapped rows to their new
                    ' places.
                    Try
                        grdPlanRanoView.BeginSort()
                        grdPlanRanoView.ClearSorting()
                        grdPlanRanoView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanRanoView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanRanoView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanRanoView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves the focused ticked row one place later by swapping with the row numbered one more; the
    ''' last ticked row finds no such row and stays.
    ''' </summary>
    Private Sub btnRanoDolu_Click(sender As Object, e As EventArgs) Handles btnRanoDolu.Click
        Dim objektVRadku = grdPlanRanoView.GetRow(grdPlanRanoView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI < 99999 Then
                Dim kandidatNasledny = planRano.Where(Function(u) u.PORADI = focusSmena.PORADI + 1).Select(Function(u) u).FirstOrDefault()
                If kandidatNasledny IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI += 1
                    kandidatNasledny.PORADI -= +1

                    Try
                        grdPlanRanoView.BeginSort()
                        grdPlanRanoView.ClearSorting()
                        grdPlanRanoView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanRanoView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanRanoView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanRanoView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows 99999, the unticked marker, as a blank cell; other numbers are shown as they are, and
    ''' a null value keeps its default text.
    ''' </summary>
    Private Sub grdPlanRanoView_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles grdPlanRanoView.CustomColumnDisplayText
        If e.Column.FieldName = "PORADI" Then
            If e.Value IsNot Nothing AndAlso TypeOf (e.Value) Is Integer? Then
                Dim v = DirectCast(e.Value, Integer?)
                If v.HasValue Then
                    If v.Value = 99999 Then
                        e.DisplayText = ""
                    Else
                        ' The integer is converted to text implicitly.
                        e.DisplayText = v.Value
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collects the ticked R rows and orders them by PORADI for SavePlanRano; equal numbers keep
    ''' list order because OrderBy is stable.
    ''' </summary>
    Private Function GetOznaceneRano() As List(Of PlanovanaSmena)
        Dim oznaceneRano = New List(Of PlanovanaSmena)()

        Dim objektVRadku As Object
        ' The whole morning list is read, so rows hidden by the grid filter or the find panel
        ' are included.
        For r = 0 To If(planRano Is Nothing, 0, planRano.Count) - 1
            objektVRadku = planRano(r)
            If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
                If smena.OZNACEN Then
                    oznaceneRano.Add(smena)
                End If
            End If
        Next r

        Return oznaceneRano.OrderBy(Function(f) f.PORADI).ToList()
    End Function

#End Region

#Region "Rano_edit_value_changed"
    ''' <summary>
    ''' Posting the editor value on every change writes the tick into the row at once, so the
    ''' CellValueChanged handler numbers the row per click instead of when focus leaves the cell.
    ''' </summary>
    Private Sub rItemCheckEditRano_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rItemCheckEditRano.EditValueChanged
        If grdPlanRanoView.PostEditor Then
            grdPlanRanoView.UpdateCurrentRow()
        End If
    End Sub
#End Region

#Region "Poledne"

    ''' <summary>
    ''' Builds the P list the same way as the R list: stored assignments for P merged into the
    ''' cached clients, keeping ticked rows and rows whose client is in the dictionary.
    ''' </summary>
    Private Sub LoadPlanPoledne()
        Dim cds = myContext.FnOdpracKlientiCastDne(tatoEntita.ID, castDnePoledne).ToList()
        planPoledne = New List(Of PlanovanaSmena)()

        Dim klienti = KlientiCache.GetList()
        Dim extraKlienti = KlientiExtra.GetDictionaryJenPlanovani()

        For Each k In klienti
            Dim s = New PlanovanaSmena With {.KLIENT_ID = k.ID, .PRAJM = k.Klient, .OSCIS = k.Os_číSlo, .STATUS = k.Status, .ULICE = k.Adresa, .PECOVATELKA = k.PečOvatelka, .CAST_DNE = castDnePoledne}
            If cds.Select(Function(f) f.KLIENT).Contains(k.ID) Then
                s.OZNACEN = True
                s.PORADI = cds.Where(Function(z) z.KLIENT = k.ID).Select(Function(z) z.PORADI).FirstOrDefault()
            End If
            ' Ticked rows are always kept, so every stored P assignment appears and is saved back.
            If s.OZNACEN Or extraKlienti.ContainsKey(s.KLIENT_ID) Then
                planPoledne.Add(s)
            End If
        Next
        bsPlanPoledne.DataSource = planPoledne
        


        isLoading = True
        ' Same binding and column setup as the R grid, applied to the P grid.
        modDevExpress.NatahniDataDXGrid(grdPlanPoledne, bsPlanPoledne, myConfig, {"KLIENT_ID", "OSCIS", "CAST_DNE"}, False, Nothing, False)
        Dim seznamSloupcu As List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu = New List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec(vyberFieldName, " "))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PRAJM", "Klient"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PECOVATELKA", "Pečovatelka"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("STATUS", "Status"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("ULICE", "Ulice"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PORADI", "Pořadí"))
        UpravSloupceDXGrid(grdPlanPoledne, seznamSloupcu)

        grdPlanPoledneView.Columns("PORADI").Fixed = FixedStyle.Right
        grdPlanPoledneView.BestFitColumns()

        isLoading = False
        ' Zakazat moznost editace pro ostatni sloupce krome zaskrtavaciho
        For Each col As GridColumn In grdPlanPoledneView.Columns
            ' As in the R grid, only the tick column is editable, and its header click is left to
            ' the tick-all handler.
            If col.FieldName <> vyberFieldName Then
                col.OptionsColumn.AllowEdit = False
            Else
                col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsFilter.AllowFilter = True
            End If
        Next

        'Serazeni grid podle zvolenych vyberu
        Try
            ' Same three sort keys as the R grid: visiting number, then tick, then client name.
            grdPlanPoledneView.BeginSort()
            grdPlanPoledneView.ClearSorting()
            grdPlanPoledneView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
            grdPlanPoledneView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
            grdPlanPoledneView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
        Finally
            grdPlanPoledneView.EndSort()
        End Try

        'zaskrtavaci sloupec
        grdPlanPoledneView.Columns(vyberFieldName).ColumnEdit = rItemCheckEditPoledne
        VypisPocetOznacenychRadku()
        ' Resolves the worker name once; a second tab reuses the value cached by the first.
        SetPrihlasenyPracovnik()

        If String.IsNullOrEmpty(pracovnikPrajm) Then
            ' Same filter rule as the R grid: current clients, narrowed to the worker's own when
            ' known, plus every ticked row.
            grdPlanPoledneView.ActiveFilterString = "[STATUS] = 'Aktuální' Or [OZNACEN] = True"
        Else
            grdPlanPoledneView.ActiveFilterString = "([STATUS] = 'Aktuální' And [PECOVATELKA] = '" & pracovnikPrajm.Replace("'", "''") & "') Or [OZNACEN] = True"
        End If
    End Sub
    ''' <summary>
    ''' Same numbering rule as the R grid, computed over planPoledne only, so each part of the day
    ''' has its own sequence starting at 1.
    ''' </summary>
    Private Sub grdPlanPoledneView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles grdPlanPoledneView.CellValueChanged
        Dim objektVRadku As Object
        ' Nasetovani noveho poradi zaskrtanych radku
        If e.Column.FieldName = vyberFieldName Then
            objektVRadku = grdPlanPoledneView.GetRow(e.RowHandle)
            If TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)

                If e.Value.Equals(True) Then
                    ' Example: with noon rows numbered 1 and 2, a new tick gets 3.
                    If (planPoledne.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Count() > 0) Then
                        Dim nejvyssiPoradi = planPoledne.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Max()
                        smena.PORADI = If(nejvyssiPoradi = 0, 0, nejvyssiPoradi) + 1
                    Else
                        smena.PORADI = 1
                    End If
                ElseIf e.Value.Equals(False) Then
                    smena.PORADI = 99999
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Swaps the focused ticked P row with the row numbered one less, then re-sorts; when there is
    ''' no such row, nothing changes.
    ''' </summary>
    Private Sub btnPoledneNahoru_Click(sender As Object, e As EventArgs) Handles btnPoledneNahoru.Click
        Dim objektVRadku = grdPlanPoledneView.GetRow(grdPlanPoledneView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI <> 1 Then
                Dim canditePredchozi = planPoledne.Where(Function(u) u.PORADI = focusSmena.PORADI - 1).Select(Function(u) u).FirstOrDefault()
                If canditePredchozi IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI -= 1
                    canditePredchozi.PORADI += 1

                    Try
                        grdPlanPoledneView.BeginSort()
                        grdPlanPoledneView.ClearSorting()
                        grdPlanPoledneView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanPoledneView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanPoledneView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanPoledneView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Swaps the focused ticked P row with the row numbered one more, then re-sorts; the last
    ''' numbered row stays put.
    ''' </summary>
    Private Sub btnPoledneDolu_Click(sender As Object, e As EventArgs) Handles btnPoledneDolu.Click
        Dim objektVRadku = grdPlanPoledneView.GetRow(grdPlanPoledneView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI < 99999 Then
                Dim kandidatNasledny = planPoledne.Where(Function(u) u.PORADI = focusSmena.PORADI + 1).Select(Function(u) u).FirstOrDefault()
                If kandidatNasledny IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI += 1
                    kandidatNasledny.PORADI -= +1

                    Try
                        grdPlanPoledneView.BeginSort()
                        grdPlanPoledneView.ClearSorting()
                        grdPlanPoledneView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanPoledneView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanPoledneView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanPoledneView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' As for the R grid, 99999 is shown blank in the P grid.
    ''' </summary>
    Private Sub grdPlanPoledneView_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles grdPlanPoledneView.CustomColumnDisplayText
        If e.Column.FieldName = "PORADI" Then
            If e.Value IsNot Nothing AndAlso TypeOf (e.Value) Is Integer? Then
                Dim v = DirectCast(e.Value, Integer?)
                If v.HasValue Then
                    If v.Value = 99999 Then
                        e.DisplayText = ""
                    Else
                        e.DisplayText = v.Value
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticked noon rows of the whole list, in visiting order.
    ''' </summary>
    Private Function GetOznacenePoledne() As List(Of PlanovanaSmena)
        Dim oznacenePoledne = New List(Of PlanovanaSmena)()

        Dim objektVRadku As Object
        ' A Nothing list gives -1 as the upper bound, so an unopened tab returns an empty list.
        For r = 0 To If(planPoledne Is Nothing, 0, planPoledne.Count) - 1
            objektVRadku = planPoledne(r)
            If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
                If smena.OZNACEN Then
                    oznacenePoledne.Add(smena)
                End If
            End If
        Next r

        Return oznacenePoledne.OrderBy(Function(f) f.PORADI).ToList()
    End Function
#End Region

#Region "Poledne_edit_value_changed"
    ''' <summary>
    ''' Commits each tick click at once so the P numbering handler runs per click.
    ''' </summary>
    Private Sub rItemCheckEditPoledne_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rItemCheckEditPoledne.EditValueChanged
        If grdPlanPoledneView.PostEditor Then
            grdPlanPoledneView.UpdateCurrentRow()
        End If
    End Sub
#End Region

#Region "Vecer"

    ''' <summary>
    ''' Builds the V list the same way as the R list, with stored V assignments merged into the
    ''' cached clients.
    ''' </summary>
    Private Sub LoadPlanVecer()
        Dim cds = myContext.FnOdpracKlientiCastDne(tatoEntita.ID, castDneVecer).ToList()
        planVecer = New List(Of PlanovanaSmena)()

        Dim klienti = KlientiCache.GetList()
        Dim extraKlienti = KlientiExtra.GetDictionaryJenPlanovani()

        For Each k In klienti
            Dim s = New PlanovanaSmena With {.KLIENT_ID = k.ID, .PRAJM = k.Klient, .OSCIS = k.Os_číSlo, .STATUS = k.Status, .ULICE = k.Adresa, .PECOVATELKA = k.PečOvatelka, .CAST_DNE = castDneVecer}
            If cds.Select(Function(f) f.KLIENT).Contains(k.ID) Then
                s.OZNACEN = True
                s.PORADI = cds.Where(Function(z) z.KLIENT = k.ID).Select(Function(z) z.PORADI).FirstOrDefault()
            End If
            ' Ticked rows are always kept, so every stored V assignment appears and is saved back.
            If s.OZNACEN Or extraKlienti.ContainsKey(s.KLIENT_ID) Then
                planVecer.Add(s)
            End If
        Next
        bsPlanVecer.DataSource = planVecer

        isLoading = True
        ' Same binding and column setup as the R grid, applied to the V grid.
        modDevExpress.NatahniDataDXGrid(grdPlanVecer, bsPlanVecer, myConfig, {"KLIENT_ID", "OSCIS", "CAST_DNE"}, False, Nothing, False)
        Dim seznamSloupcu As List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu = New List(Of modDevExpress.DXGridSloupec)
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec(vyberFieldName, " "))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PRAJM", "Klient"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PECOVATELKA", "Pečovatelka"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("STATUS", "Status"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("ULICE", "Ulice"))
        seznamSloupcu.Add(New modDevExpress.DXGridSloupec("PORADI", "Pořadí"))
        UpravSloupceDXGrid(grdPlanVecer, seznamSloupcu)

        grdPlanVecerView.Columns("PORADI").Fixed = FixedStyle.Right
        grdPlanVecerView.BestFitColumns()

        isLoading = False
        ' Zakazat moznost editace pro ostatni sloupce krome zaskrtavaciho
        For Each col As GridColumn In grdPlanVecerView.Columns
            ' As in the R grid, only the tick column is editable, and its header click is left to
            ' the tick-all handler.
            If col.FieldName <> vyberFieldName Then
                col.OptionsColumn.AllowEdit = False
            Else
                col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
                col.OptionsFilter.AllowFilter = True
            End If
        Next

        'Serazeni grid podle zvolenych vyberu
        Try
            ' Same three sort keys as the R grid.
            grdPlanVecerView.BeginSort()
            grdPlanVecerView.ClearSorting()
            grdPlanVecerView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
            grdPlanVecerView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
            grdPlanVecerView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
        Finally
            grdPlanVecerView.EndSort()
        End Try

        'zaskrtavaci sloupec
        grdPlanVecerView.Columns(vyberFieldName).ColumnEdit = rItemCheckEditVecer
        VypisPocetOznacenychRadku()
        SetPrihlasenyPracovnik()

        ' Same filter rule as the other two grids, applied to the V grid.
        If String.IsNullOrEmpty(pracovnikPrajm) Then
            grdPlanVecerView.ActiveFilterString = "[STATUS] = 'Aktuální' Or [OZNACEN] = True"
        Else
            grdPlanVecerView.ActiveFilterString = "([STATUS] = 'Aktuální' And [PECOVATELKA] = '" & pracovnikPrajm.Replace("'", "''") & "') Or [OZNACEN] = True"
        End If
    End Sub
    ''' <summary>
    ''' Same numbering rule as the R grid, over planVecer only.
    ''' </summary>
    Private Sub grdPlanVecerView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles grdPlanVecerView.CellValueChanged
        Dim objektVRadku As Object
        ' Nasetovani noveho poradi zaskrtanych radku
        If e.Column.FieldName = vyberFieldName Then
            objektVRadku = grdPlanVecerView.GetRow(e.RowHandle)
            If TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)

                If e.Value.Equals(True) Then
                    ' Example: with no numbered V row, the first tick gets 1, the next 2.
                    If (planVecer.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Count() > 0) Then
                        Dim nejvyssiPoradi = planVecer.Where(Function(u) u.PORADI < 99999).Select(Function(u) u.PORADI).Max()
                        smena.PORADI = If(nejvyssiPoradi = 0, 0, nejvyssiPoradi) + 1
                    Else
                        smena.PORADI = 1
                    End If
                ElseIf e.Value.Equals(False) Then
                    smena.PORADI = 99999
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Swaps the focused ticked V row with the row numbered one less, then re-sorts.
    ''' </summary>
    Private Sub btnVecerNahoru_Click(sender As Object, e As EventArgs) Handles btnVecerNahoru.Click
        Dim objektVRadku = grdPlanVecerView.GetRow(grdPlanVecerView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI <> 1 Then
                Dim canditePredchozi = planVecer.Where(Function(u) u.PORADI = focusSmena.PORADI - 1).Select(Function(u) u).FirstOrDefault()
                If canditePredchozi IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI -= 1
                    canditePredchozi.PORADI += 1

                    Try
                        grdPlanVecerView.BeginSort()
                        grdPlanVecerView.ClearSorting()
                        grdPlanVecerView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanVecerView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanVecerView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanVecerView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Swaps the focused ticked V row with the row numbered one more, then re-sorts.
    ''' </summary>
    Private Sub btnVecerDolu_Click(sender As Object, e As EventArgs) Handles btnVecerDolu.Click
        Dim objektVRadku = grdPlanVecerView.GetRow(grdPlanVecerView.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim focusSmena = DirectCast(objektVRadku, PlanovanaSmena)
            If focusSmena.OZNACEN AndAlso focusSmena.PORADI < 99999 Then
                Dim kandidatNasledny = planVecer.Where(Function(u) u.PORADI = focusSmena.PORADI + 1).Select(Function(u) u).FirstOrDefault()
                If kandidatNasledny IsNot Nothing Then
                    'PROHOZENI PORADI
                    focusSmena.PORADI += 1
                    kandidatNasledny.PORADI -= +1

                    Try
                        grdPlanVecerView.BeginSort()
                        grdPlanVecerView.ClearSorting()
                        grdPlanVecerView.Columns("PORADI").SortOrder = ColumnSortOrder.Ascending
                        grdPlanVecerView.Columns(vyberFieldName).SortOrder = ColumnSortOrder.Descending
                        grdPlanVecerView.Columns("PRAJM").SortOrder = ColumnSortOrder.Ascending
                    Finally
                        grdPlanVecerView.EndSort()
                    End Try

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' As for the R grid, 99999 is shown blank in the V grid.
    ''' </summary>
    Private Sub grdPlanVecerView_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles grdPlanVecerView.CustomColumnDisplayText
        If e.Column.FieldName = "PORADI" Then
            If e.Value IsNot Nothing AndAlso TypeOf (e.Value) Is Integer? Then
                Dim v = DirectCast(e.Value, Integer?)
                If v.HasValue Then
                    If v.Value = 99999 Then
                        e.DisplayText = ""
                    Else
                        e.DisplayText = v.Value
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticked afternoon rows of the whole list, in visiting order.
    ''' </summary>
    Private Function GetOznaceneVecer() As List(Of PlanovanaSmena)
        Dim oznaceneVecer = New List(Of PlanovanaSmena)()

        Dim objektVRadku As Object
        ' Upper bound -1 when the list was never built, giving an empty result.
        For r = 0 To If(planVecer Is Nothing, 0, planVecer.Count) - 1
            objektVRadku = planVecer(r)
            If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
                Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
                If smena.OZNACEN Then
                    oznaceneVecer.Add(smena)
                End If
            End If
        Next r

        Return oznaceneVecer.OrderBy(Function(f) f.PORADI).ToList()

    End Function
#End Region

#Region "Vecer_edit_value_changed"
    ''' <summary>
    ''' Commits each tick click at once so the V numbering handler runs per click.
    ''' </summary>
    Private Sub rItemCheckEditVecer_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rItemCheckEditVecer.EditValueChanged
        If grdPlanVecerView.PostEditor Then
            grdPlanVecerView.UpdateCurrentRow()
        End If
    End Sub
#End Region

#Region "Ostatni funkce"
    Private Sub VypisPocetOznacenychRadku()
        PocetOznacenychRadku()
    End Sub

    Private Function PocetOznacenychRadku() As Integer

        Return 0

    End Function

    ''' <summary>
    ''' Finds the worker for the current user: matches lower-cased OBEDY.NAZEV against UserName(),
    ''' and the left join with ISNULL yields 'Nezjištěn' when no worker is linked, which is turned
    ''' into an empty name. With no matching row, FirstOrDefault gives Nothing, which the filter
    ''' also treats as no worker.
    ''' </summary>
    Private Sub SetPrihlasenyPracovnik()
        Try
            If String.IsNullOrEmpty(pracovnikPrajm) And Not pracovnikPrajmFlag Then
                ' UserName() is passed as the {0} argument, which DataContext.ExecuteQuery sends
                ' as a query parameter rather than splicing it into the text.
                Dim prajm = myContext.ExecuteQuery(Of String)("select ISNULL(pracovnik.PRAJM, 'Nezjištěn') as PRAJM from OBEDY left join PRACOVNIK on obedy.PRACOVNIK = pracovnik.ID where LOWER(obedy.NAZEV) = {0}", UserName()).FirstOrDefault()
                If prajm = "Nezjištěn" Then
                    pracovnikPrajm = ""
                Else
                    pracovnikPrajm = prajm
                End If
                pracovnikPrajmFlag = True
            End If
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
            pracovnikPrajm = ""
            pracovnikPrajmFlag = True
            Return
        End Try
    End Sub

    ''' <summary>
    ''' The up and down buttons are enabled only for a ticked row; when the focused handle gives no
    ''' data row, the buttons keep their previous state.
    ''' </summary>
    Private Sub grdPlanRanoView_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdPlanRanoView.FocusedRowChanged
        Dim objektVRadku = grdPlanRanoView.GetRow(e.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
            btnRanoNahoru.Enabled = smena.OZNACEN
            btnRanoDolu.Enabled = smena.OZNACEN
        End If
    End Sub
    Private Sub grdPlanPoledneView_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdPlanPoledneView.FocusedRowChanged
        Dim objektVRadku = grdPlanPoledneView.GetRow(e.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
            btnPoledneNahoru.Enabled = smena.OZNACEN
            btnPoledneDolu.Enabled = smena.OZNACEN
        End If
    End Sub
    Private Sub grdPlanVecerView_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdPlanVecerView.FocusedRowChanged
        Dim objektVRadku = grdPlanVecerView.GetRow(e.FocusedRowHandle)
        If objektVRadku IsNot Nothing AndAlso TypeOf (objektVRadku) Is PlanovanaSmena Then
            Dim smena = DirectCast(objektVRadku, PlanovanaSmena)
            btnVecerNahoru.Enabled = smena.OZNACEN
            btnVecerDolu.Enabled = smena.OZNACEN
        End If
    End Sub

    ''' <summary>
    ''' Hit-tests the current mouse position converted to grid coordinates; a left click on the tick
    ''' column header runs tick-all or untick-all according to the shared toggle.
    ''' </summary>
    Private Sub grdPlanRanoView_Click(sender As Object, e As EventArgs) Handles grdPlanRanoView.Click
        Dim gridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim gridPt = gridView.GridControl.PointToClient(MousePosition)
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gridView.CalcHitInfo(gridPt)

        If TryCast(e, DevExpress.Utils.DXMouseEventArgs).Button = MouseButtons.Left And ghi.InColumn Then
            If ghi.Column.FieldName = vyberFieldName Then
                OznacitRadky(oznacit)
                oznacit = Not oznacit
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the tick on each row handle from 0 to RowCount - 1; RowCount counts only rows that pass
    ''' the grid's filter. Ticking gives each row its display position plus one, so rows shown as A,
    ''' B, C get 1, 2, 3; unticking gives 99999. visibleOnly limits this to rows scrolled into view.
    ''' </summary>
    Private Sub OznacitRadky(vybrat As Boolean, Optional visibleOnly As Boolean = False)
        Try
            ' Sorting is suspended while the loop runs, so changing PORADI does not reorder row
            ' handles in the middle of the loop.
            grdPlanRanoView.BeginSort()
        For r = 0 To grdPlanRanoView.RowCount - 1
            If (grdPlanRanoView.IsRowVisible(r) = DevExpress.XtraGrid.Views.Grid.RowVisibleState.Visible Or Not visibleOnly) AndAlso grdPlanRanoView.GetRow(r) IsNot Nothing Then
                ' This raises CellValueChanged, which assigns its own number; the next line
                ' overwrites it with the position-based one.
                grdPlanRanoView.SetRowCellValue(r, vyberFieldName, vybrat)
                Dim r2 = If(vybrat, r + 1, 99999)
                grdPlanRanoView.SetRowCellValue(r, "PORADI", r2)
            End If
        Next r
        Finally
            grdPlanRanoView.EndSort()
        End Try

        ' False refreshes the bound values only, not the list schema, so the grid rereads the
        ' changed rows.
        bsPlanRano.ResetBindings(False)

        VypisPocetOznacenychRadku()
    End Sub
#Region "Poledne"
    ''' <summary>
    ''' Same header-click toggle as the R grid, applied to the P grid and sharing the same toggle
    ''' flag.
    ''' </summary>
    Private Sub grdPlanPoledne_Click(sender As Object, e As EventArgs) Handles grdPlanPoledneView.Click
        Dim gridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim gridPt = gridView.GridControl.PointToClient(MousePosition)
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gridView.CalcHitInfo(gridPt)

        If TryCast(e, DevExpress.Utils.DXMouseEventArgs).Button = MouseButtons.Left And ghi.InColumn Then
            If ghi.Column.FieldName = vyberFieldName Then
                OznacitRadkyPoledne(oznacit)
                oznacit = Not oznacit
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bulk tick as for the R grid: filtered rows numbered by display position, or set to
    ''' 99999, with sorting suspended during the loop.
    ''' </summary>
    Private Sub OznacitRadkyPoledne(vybrat As Boolean, Optional visibleOnly As Boolean = False)
        Try
            grdPlanPoledneView.BeginSort()
        For r = 0 To grdPlanPoledneView.RowCount - 1
            If (grdPlanPoledneView.IsRowVisible(r) = DevExpress.XtraGrid.Views.Grid.RowVisibleState.Visible Or Not visibleOnly) AndAlso grdPlanPoledneView.GetRow(r) IsNot Nothing Then
                grdPlanPoledneView.SetRowCellValue(r, vyberFieldName, vybrat)
                Dim r2 = If(vybrat, r + 1, 99999)
                grdPlanPoledneView.SetRowCellValue(r, "PORADI", r2)
            End If
        Next r
        Finally
            grdPlanPoledneView.EndSort()
        End Try

        bsPlanPoledne.ResetBindings(False)

        VypisPocetOznacenychRadku()
    End Sub
#End Region

#Region "Vecer"
    ''' <summary>
    ''' Same header-click toggle for the V grid, again sharing the toggle flag.
    ''' </summary>
    Private Sub grdPlanVecer_Click(sender As Object, e As EventArgs) Handles grdPlanVecerView.Click
        Dim gridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim gridPt = gridView.GridControl.PointToClient(MousePosition)
        Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gridView.CalcHitInfo(gridPt)

        If TryCast(e, DevExpress.Utils.DXMouseEventArgs).Button = MouseButtons.Left And ghi.InColumn Then
            If ghi.Column.FieldName = vyberFieldName Then
                OznacitRadkyVecer(oznacit)
                oznacit = Not oznacit
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bulk tick as for the R grid, applied to the V grid and bsPlanVecer.
    ''' </summary>
    Private Sub OznacitRadkyVecer(vybrat As Boolean, Optional visibleOnly As Boolean = False)
        Try
            grdPlanVecerView.BeginSort()
        For r = 0 To grdPlanVecerView.RowCount - 1
            If (grdPlanVecerView.IsRowVisible(r) = DevExpress.XtraGrid.Views.Grid.RowVisibleState.Visible Or Not visibleOnly) AndAlso grdPlanVecerView.GetRow(r) IsNot Nothing Then
                grdPlanVecerView.SetRowCellValue(r, vyberFieldName, vybrat)
                Dim r2 = If(vybrat, r + 1, 99999)
                grdPlanVecerView.SetRowCellValue(r, "PORADI", r2)
            End If
        Next r
        Finally
            grdPlanVecerView.EndSort()
        End Try

        bsPlanVecer.ResetBindings(False)

        VypisPocetOznacenychRadku()
    End Sub
#End Region
#End Region

#Region "Hledani v gridu"
    ''' <summary>
    ''' Typing a letter or digit in the grid opens the find panel seeded with that character. The
    ''' handler then reaches the panel's text box through the non-public FindPanel property and
    ''' teFind field. This depends on those internal member names in the DevExpress version in use.
    ''' </summary>
    Private Sub grdPlanRanoView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles grdPlanRanoView.KeyPress
        Dim znak As String = e.KeyChar.ToString()
        Dim filter As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If filter.IsMatch(znak) Then
            e.Handled = True
            ' Marking the key handled stops the grid from also treating it as input; the find
            ' filter is applied before the panel is shown so the panel opens with the character.
            grdPlanRanoView.ApplyFindFilter(znak)
            grdPlanRanoView.ShowFindPanel()
            Dim fp = GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdPlanRanoView, New Object() {})
            Dim txt = DirectCast(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, fp, New Object() {}), DevExpress.XtraEditors.TextEdit)
            ' Deferred with BeginInvoke so it runs after the current key event and the panel's own
            ' update; it passes SelectionStart and the text length so the caret is placed at the
            ' end and further typing extends the search text.
            BeginInvoke(New Action(Function() modDevExpress.InlineAssignHelper(txt.SelectionStart, txt.Text.Length)))
        End If
    End Sub

    ''' <summary>
    ''' Same type-to-search behaviour for the P grid.
    ''' </summary>
    Private Sub grdPlanPoledneView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles grdPlanPoledneView.KeyPress
        Dim znak As String = e.KeyChar.ToString()
        Dim filter As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If filter.IsMatch(znak) Then
            e.Handled = True
            grdPlanPoledneView.ApplyFindFilter(znak)
            grdPlanPoledneView.ShowFindPanel()
            Dim fp = GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdPlanPoledneView, New Object() {})
            Dim txt = DirectCast(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, fp, New Object() {}), DevExpress.XtraEditors.TextEdit)
            BeginInvoke(New Action(Function() modDevExpress.InlineAssignHelper(txt.SelectionStart, txt.Text.Length)))
        End If
    End Sub

    ''' <summary>
    ''' Same type-to-search behaviour for the V grid.
    ''' </summary>
    Private Sub grdPlanVecerView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles grdPlanVecerView.KeyPress
        Dim znak As String = e.KeyChar.ToString()
        Dim filter As New System.Text.RegularExpressions.Regex("[a-zA-Z0-9ěščřžýáíéúů]")
        If filter.IsMatch(znak) Then
            e.Handled = True
            grdPlanVecerView.ApplyFindFilter(znak)
            grdPlanVecerView.ShowFindPanel()
            Dim fp = GetType(DevExpress.XtraGrid.Views.Base.ColumnView).InvokeMember("FindPanel", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetProperty, Nothing, grdPlanVecerView, New Object() {})
            Dim txt = DirectCast(GetType(DevExpress.XtraGrid.Controls.FindControl).InvokeMember("teFind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.GetField, Nothing, fp, New Object() {}), DevExpress.XtraEditors.TextEdit)
            BeginInvoke(New Action(Function() modDevExpress.InlineAssignHelper(txt.SelectionStart, txt.Text.Length)))
        End If
    End Sub
#End Region

End Class
