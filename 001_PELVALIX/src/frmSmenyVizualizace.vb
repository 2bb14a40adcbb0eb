' Shows each worker's shifts (TYP "O") and unworked time (TYP "N") as appointments in a DevExpress
' scheduler, limited to one worker and the visible date range. Load restores the filter, view and
' window geometry from the user configuration, and FormClosing writes them back. The scheduler and
' worker-combo handlers copy changes into filtr, and its PropertyChanged calls NactiData.
' NactiData derives the query end date and passes the range to CachujData, which merges the
' stored-procedure rows into dataCache and the scheduler storage under SMENA_ID keys. Menu and
' toolbar actions open editor forms, copy shifts through separate contexts, or delete a record
' through myContext and then drop its appointment locally.
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports EvidencePecovatelekLib
Imports PELVALIX.mod9
Imports System.ComponentModel

Public Class frmSmenyVizualizace
    ''' <summary>
    ''' Context used for loading rows and for deletes; it is created once in the constructor and
    ''' kept for the form's lifetime, while the copy actions work on contexts of their own.
    ''' </summary>
    Private myContext As DDataContext
    Private myKonfigurace As clsKonfiguraceUser

    ''' <summary>
    ''' Assigned in Load from the configuration. Being WithEvents, it routes PropertyChanged to
    ''' Filtr_PropertyChanged from then on, so every filter property set by the scheduler or combo
    ''' handlers can trigger a reload.
    ''' </summary>
    Private WithEvents filtr As VizualizaceSmenyFiltr

    ''' <summary>
    ''' Stays True until Load has applied the saved view settings. Activated and the scheduler
    ''' view/interval handlers check it, so the assignments made during Load neither write
    ''' intermediate values into filtr nor reload midway.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' Keyed by SMENA_ID, built from ID plus TYP, so a shift and an unworked record sharing a
    ''' numeric ID stay separate. Each entry holds the last row seen for its key, which CachujData
    ''' compares against to choose between add, replace and remove.
    ''' </summary>
    Private dataCache As New Dictionary(Of SMENA_ID, SpSeznamPracovnikSmenyVizualizaceResult)

    ''' <summary>
    ''' One icon shared by every appointment through InitAppointmentImages.
    ''' </summary>
    Private myIkonka As System.Drawing.Image = My.Resources.pracovnik16x16

    ''' <summary>
    ''' Gets the data context and the configuration singleton before Load runs, since Load reads
    ''' both straight away.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myContext = GetAnotherContext()
        myKonfigurace = clsKonfiguraceUser.GetSingleton
    End Sub

    Private Sub frmVizualizace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Custom fields "Pracovnik" and "Typ" map to the PRACOVNIK and TYP columns.
        ' CreateAppointment, FilterAppointment, the appearance handler and the menu actions all
        ' read these by name, so the mappings must exist before any appointment is created.
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("Pracovnik", "PRACOVNIK"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("Typ", "TYP"))

        filtr = myKonfigurace.VizualizaceSmenyFiltr

        '
        ' naplnění comboboxu
        '
        PripojBarItemSearchLookUpEditImageRIP(cmbPecovatelka2, CreatePracovniciCombo, "PracovníK")
        ' Setting the saved worker raises cmbPecovatelka2_EditValueChanged, which stores the value
        ' back into filtr and sets the window caption.
        cmbPecovatelka2.EditValue = filtr.Pracovnik

        ' These assignments can raise ActiveViewChanged and VisibleIntervalChanged. Those handlers
        ' ignore them while isLoading is True, so the saved start date, view and day count in
        ' filtr are not overwritten by the control's in-between states.
        SchedulerControl1.Start = filtr.SchedulerStartDate
        SchedulerControl1.ActiveViewType = filtr.SchedulerViewType
        SchedulerControl1.DayView.DayCount = filtr.SchedulerDayCount

        ' The flag is cleared only after the view is set up, and data is then loaded exactly once
        ' here rather than from the event handlers.
        isLoading = False

        NactiData()

        MdiParent = frmStart

        ' Restores size and position from the same configuration fields that FormClosing writes.
        Size = New System.Drawing.Size(myKonfigurace.VizualizaceCteckyWidth, myKonfigurace.VizualizaceCteckyHeight)
        Me.Location = New System.Drawing.Point(myKonfigurace.VizualizaceCteckyLeft, myKonfigurace.VizualizaceCteckyTop)
    End Sub

    Private Sub frmVizualizace_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Reloads on every activation, so records saved in the editor forms opened from here show
        ' up when the user returns. During Load this is skipped because Load calls NactiData
        ' itself.
        If Not isLoading Then
            NactiData()
        End If
    End Sub

    Private Sub frmVizualizace_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Geometry is stored only when the form is not minimized. A minimized window reports a
        ' collapsed size and an off-screen position, which would otherwise be restored next time.
        If Me.WindowState <> FormWindowState.Minimized Then
            myKonfigurace.VizualizaceCteckyHeight = Me.Size.Height
            myKonfigurace.VizualizaceCteckyWidth = Me.Size.Width
            myKonfigurace.VizualizaceCteckyLeft = Me.Left
            myKonfigurace.VizualizaceCteckyTop = Me.Top
        End If

        ' The view settings are read from the control at closing time, and the filter is then put
        ' back into the configuration so that Save persists the current state.
        filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
        filtr.SchedulerStartDate = SchedulerControl1.Start
        filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount

        myKonfigurace.VizualizaceSmenyFiltr = filtr
        myKonfigurace.Save()
    End Sub

    Private Sub NactiData()
        Dim dateTo As Date

        ' The end date comes from filtr, which the scheduler handlers keep in step with the
        ' control. For example, Day view with DayCount 3 starting 2 March gives 4 March (start
        ' plus 2). Week adds 7 days, WorkWeek adds 5, and Month or any other view adds 35.
        Select Case filtr.SchedulerViewType
            Case SchedulerViewType.Day
                dateTo = DateAdd(DateInterval.Day, filtr.SchedulerDayCount - 1, filtr.SchedulerStartDate)
            Case SchedulerViewType.Week
                dateTo = DateAdd(DateInterval.Day, 7, filtr.SchedulerStartDate)
            Case SchedulerViewType.WorkWeek
                dateTo = DateAdd(DateInterval.Day, 5, filtr.SchedulerStartDate)
            Case SchedulerViewType.Month
                dateTo = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
            Case Else
                dateTo = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
        End Select
        Dim pracovnik As Integer = filtr.Pracovnik

        ' pracovnik is passed through unchanged; the query result decides which rows come back for
        ' 0.
        CachujData(filtr.SchedulerStartDate, dateTo, pracovnik)

        ' The explicit refresh lets the scheduler redraw and re-filter all loaded appointments,
        ' which matters when only the worker changed. It is skipped while the scheduler state
        ' disallows a refresh.
        If SchedulerControl1.Services.SchedulerState.IsDataRefreshAllowed Then
            SchedulerStorage1.RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Merges the query result into dataCache and the storage. It adds new rows, replaces changed
    ''' ones and drops rows of the queried worker (any for 0) overlapping the range that the query no longer
    ''' returns. Entries for other dates or workers stay loaded, and FilterAppointment hides
    ''' the ones for other workers.
    ''' </summary>
    Private Sub CachujData(datumOd As DateTime, datumDo As DateTime, pracovnik As Integer)
        ' ToList runs the stored procedure once and materializes the rows, so they can be iterated
        ' and then kept as cache values.
        Dim data As List(Of SpSeznamPracovnikSmenyVizualizaceResult) = myContext.SpSeznamPracovnikSmenyVizualizace(datumOd, datumDo, pracovnik).ToList
        Dim addList As New List(Of Appointment)
        Dim modList As New List(Of Appointment)
        Dim removeList As New List(Of Appointment)
        ' Collects every key returned by this query; the removal pass uses it to tell rows still
        ' present from rows that have vanished.
        Dim loadedIds As New HashSet(Of SMENA_ID)

        For Each x In data
            ' x.ID is read with .Value, so each returned row must carry an ID.
            Dim id As New SMENA_ID(x.ID.Value, x.TYP)
            loadedIds.Add(id)
            If dataCache.ContainsKey(id) Then
                '
                ' pokud to tam je, zkontroluju, jestli to neni zmeneno
                '
                Dim cache = dataCache(id)

                ' Only the dates, POPIS and the worker count as a change. A row that differs in
                ' any other column keeps its old appointment.
                Dim somethingHasChanged = _
                    cache.PRACOVNIK_ID <> x.PRACOVNIK_ID OrElse _
                    cache.DATUMOD <> x.DATUMOD OrElse _
                    cache.DATUMDO <> x.DATUMDO OrElse _
                    cache.POPIS <> x.POPIS

                ' A changed row gets a freshly built appointment instead of an edited one, and the
                ' cache takes the new row so the next comparison starts from it.
                If somethingHasChanged Then
                    modList.Add(CreateAppointment(id, x))
                    dataCache(id) = x
                End If
            Else
                '
                ' pokud ne, pridam
                '
                addList.Add(CreateAppointment(id, x))
                ' The key goes into the cache at once, so a later row with the same key in this
                ' same result is compared against this one.
                dataCache.Add(id, x)
            End If
        Next

        ' Keys are gathered first and removed afterwards because a Dictionary cannot be modified
        ' while it is being enumerated.
        Dim removeIds As New List(Of SMENA_ID)
        For Each kv In dataCache
            Dim c = kv.Value
            ' Treats the range as whole days, [datumOd.Date, datumDo.Date + 1 day). For a query
            ' from 1 to 7 March, an entry from 7 March 22:00 to 8 March 06:00 overlaps (start
            ' before 8 March 00:00, end on or after 1 March) and is dropped if not returned. An
            ' entry starting exactly 8 March 00:00 is kept.
            If Not loadedIds.Contains(kv.Key) AndAlso (pracovnik = 0 OrElse c.PRACOVNIK_ID = pracovnik) AndAlso c.DATUMOD < datumDo.Date.AddDays(1) AndAlso c.DATUMDO >= datumOd.Date Then
                removeIds.Add(kv.Key)
            End If
        Next
        For Each rid In removeIds
            dataCache.Remove(rid)
            ' Matching is by SMENA_ID equality. A cached row with no appointment in storage, such
            ' as one already removed by SmazAppointment, simply leaves the cache.
            Dim goneApt = SchedulerStorage1.Appointments.Items.Find(Function(f) CType(f.Id, SMENA_ID).Equals(rid))
            If goneApt IsNot Nothing Then removeList.Add(goneApt)
        Next

        ' Batches all changes so the scheduler updates once: removals first, then replacements,
        ' then additions.
        SchedulerStorage1.BeginUpdate()

        For Each x In removeList
            SchedulerStorage1.Appointments.Remove(x)
        Next

        For Each x In modList
            ' Replacement removes the stored appointment with the same SMENA_ID and adds the new
            ' one. This relies on CreateAppointment having set that key as the appointment Id.
            Dim oldApt = SchedulerStorage1.Appointments.Items.Find(Function(f) CType(f.Id, SMENA_ID).Equals(CType(x.Id, SMENA_ID)))
            SchedulerStorage1.Appointments.Remove(oldApt)
            SchedulerStorage1.Appointments.Add(x)
        Next
        ' New appointments are added in one call after the loops.
        SchedulerStorage1.Appointments.AddRange(addList.ToArray)

        SchedulerStorage1.EndUpdate()
    End Sub


    Private Function CreateAppointment(id As SMENA_ID, s As SpSeznamPracovnikSmenyVizualizaceResult) As Appointment
        ' The appointment is created through the storage so its field mappings apply, but it is
        ' not added to the storage here; the caller adds it.
        Dim apt As Appointment = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)

        ' Only TYP "O" and "N" get a subject; any other value leaves Subject as created.
        Select Case s.TYP
            Case "O"
                apt.Subject = String.Format("{0}", "Směna")
            Case "N"
                apt.Subject = String.Format("{0}", "Neodpracováno")
        End Select

        ' Location carries the time span, e.g. 06:00 to 14:30 becomes "06:00-14:30".
        apt.Location = String.Format("{0:HH:mm}-{1:HH:mm}", s.DATUMOD, s.DATUMDO)
        apt.Description = String.Format("{0}", s.POPIS)
        ' The Id is assigned through the native Id mapping. The rest of the form casts apt.Id back
        ' to SMENA_ID, so every appointment made here must get one.
        Call (New Native.AppointmentIdMapping).SetValue(apt, id)
        apt.CustomFields("Pracovnik") = s.PRACOVNIK_ID
        apt.CustomFields("Typ") = s.TYP
        apt.Start = CDate(s.DATUMOD)
        ' The duration is the difference of the two times, e.g. 06:00 to 14:30 gives 8 h 30 min.
        ' CDate requires both dates to be present.
        apt.Duration = CDate(s.DATUMDO) - CDate(s.DATUMOD)

        Return apt
    End Function

    ''' <summary>
    ''' Removes one appointment right after a database delete, without reloading. Its row stays in
    ''' dataCache until a later CachujData over that range no longer receives it and drops it.
    ''' </summary>
    Private Sub SmazAppointment(apt As Appointment)
        SchedulerStorage1.BeginUpdate()

        SchedulerStorage1.Appointments.Remove(apt)

        SchedulerStorage1.EndUpdate()
    End Sub

    Private Sub Filtr_PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Handles filtr.PropertyChanged
        ' SchedulerDayCount triggers no reload by itself. VisibleIntervalChanged assigns the day
        ' count before the start date, so a reload caused by the start date already uses the new
        ' count.
        Select Case e.PropertyName
            Case "SchedulerStartDate",
                    "SchedulerViewType",
                    "Pracovnik"
                NactiData()
            Case Else
                ' nothing to do
        End Select
    End Sub

    Private Sub SchedulerStorage1_FilterAppointment(sender As Object, e As PersistentObjectCancelEventArgs) Handles SchedulerStorage1.FilterAppointment
        ' Setting Cancel hides an appointment without removing it from storage. Only appointments
        ' whose mapped worker equals filtr.Pracovnik are shown, which lets other workers' entries
        ' stay cached.
        Dim pracovnik As Integer = CInt(CType(e.Object, Appointment).CustomFields("Pracovnik"))
        If filtr.Pracovnik <> pracovnik Then
            e.Cancel = True
        End If
    End Sub

    Private Sub SchedulerControl1_ActiveViewChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.ActiveViewChanged
        ' Ignored during Load, when the view type comes from filtr itself.
        If Not isLoading Then
            filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
        End If
    End Sub

    Private Sub SchedulerControl1_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.VisibleIntervalChanged
        If Not isLoading Then
            ' Both values are copied from the control; each assignment can raise PropertyChanged
            ' on filtr.
            filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount
            filtr.SchedulerStartDate = SchedulerControl1.Start
        End If
    End Sub

    Private Sub cmbPecovatelka2_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPecovatelka2.EditValueChanged
        ' Stores the selected key as the filter worker and shows that key's display text from the
        ' lookup in the caption.
        filtr.Pracovnik = CInt(cmbPecovatelka2.EditValue)
        Dim riep As RepositoryItemSearchLookUpEdit = cmbPecovatelka2.Edit
        Dim display As String = riep.GetDisplayTextByKeyValue(cmbPecovatelka2.EditValue)
        Me.Text = String.Format("Vizualizace směn - pracovník: {0}", display)
    End Sub

#Region "ComboBox"
    ''' <summary>
    ''' Fills a bar combo with Item(key, text) pairs from the dictionary and disables typing, so
    ''' only listed entries can be picked. EndUpdate sits in Finally so the list is released even if
    ''' a conversion fails.
    ''' </summary>
    Private Sub NactiComboBox(comboBoxBar As BarEditItem, data As System.Collections.IDictionary, Optional hardcore As Boolean = True)
        Dim rep As RepositoryItemComboBox = comboBoxBar.Edit

        rep.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor

        With rep.Items
            .BeginUpdate()
            Try
                For Each i In data.Keys
                    Dim id As Object = i
                    Dim item As New Item(id, CStr(data(id)))
                    .Add(item)
                Next
            Finally
                .EndUpdate()
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Selects the first item whose ID equals id. If that assignment throws, the error is swallowed
    ''' and the loop tries later items with the same ID. With no match, EditValue stays as it was.
    ''' </summary>
    Private Sub NastavComboBox(comboBoxBar As BarEditItem, id As Object)
        For Each i As Item In CType(comboBoxBar.Edit, RepositoryItemComboBox).Items
            If i.ID.Equals(id) Then
                Try
                    comboBoxBar.EditValue = i
                    Exit Sub
                Catch ex As Exception
                    'nejde nastavit
                End Try
            End If
        Next
    End Sub
#End Region

    Private Sub SchedulerControl1_InitAppointmentImages(sender As Object, e As AppointmentImagesEventArgs) Handles SchedulerControl1.InitAppointmentImages
        ' Creates an ImageInfo and adds it to the collection
        Dim imageInfo As New AppointmentImageInfo
        ' Every appointment gets the same worker icon, whatever its type.
        imageInfo.Image = myIkonka
        e.ImageInfoList.Add(imageInfo)
    End Sub

    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(sender As Object, e As AppointmentViewInfoCustomizingEventArgs) Handles SchedulerControl1.AppointmentViewInfoCustomizing
        ' The Typ field is checked for DBNull before conversion. "O" is drawn green, "N" red, and
        ' any other value keeps the default colour.
        Dim f = e.ViewInfo.Appointment.CustomFields("Typ")
        If Not IsDBNull(f) Then
            Select Case CStr(f)
                Case "O"
                    e.ViewInfo.Appearance.BackColor = Color.MediumSeaGreen
                Case "N"
                    e.ViewInfo.Appearance.BackColor = Color.Crimson
            End Select
        End If

    End Sub

    ''' <summary>
    ''' The toolbar buttons reuse the context-menu handlers, so both paths behave identically.
    ''' </summary>
    Private Sub btnPracovnik_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPracovnik.ItemClick
        mnuKartaPracovnika_Click(sender, e)
    End Sub

    Private Sub btnNovyOdprac_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNovyOdprac.ItemClick
        OdpracovanoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub btnNovyNeodprac_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnNovyNeodprac.ItemClick
        NeodpracovanoToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub btnSmazat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSmazat.ItemClick
        SmazatToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SchedulerControl1_PopupMenuShowing(sender As System.Object, e As PopupMenuShowingEventArgs) Handles SchedulerControl1.PopupMenuShowing
        Dim s As String = Nothing
        ' For the default menu, the built-in items are cleared and fully replaced; the cell menu
        ' further down keeps its built-in items and appends its own after a group separator.
        If e.Menu.Id = SchedulerMenuItemId.DefaultMenu Then
            CType(e.Menu, DXSubMenuItem).Items.Clear()

            If SchedulerControl1.SelectedAppointments.Count > 0 Then
                ' s holds the type of the first selected appointment, or Nothing when none is
                ' selected. The three copy items are enabled only when s is "O", so they are
                ' disabled with no selection or with an unworked entry.
                s = CStr(SchedulerControl1.SelectedAppointments(0).CustomFields("Typ"))
            End If

            ' The SchedulerPopupMenu acts as a submenu holding the two new-record entries.
            Dim novyPopup As New SchedulerPopupMenu
            novyPopup.Caption = "Nový"
            novyPopup.Image = My.Resources.novy16x16
            CType(e.Menu, DXSubMenuItem).Items.Add(novyPopup)

            Dim novyOdPopup As New DevExpress.Utils.Menu.DXMenuItem
            novyOdPopup.Caption = "Směna"
            AddHandler novyOdPopup.Click, AddressOf OdpracovanoToolStripMenuItem_Click
            CType(novyPopup, DXSubMenuItem).Items.Add(novyOdPopup)

            Dim novyNeoPopup As New DevExpress.Utils.Menu.DXMenuItem
            novyNeoPopup.Caption = "Neodpracováno"
            AddHandler novyNeoPopup.Click, AddressOf NeodpracovanoToolStripMenuItem_Click
            CType(novyPopup, DXSubMenuItem).Items.Add(novyNeoPopup)

            Dim openPopup As New DevExpress.Utils.Menu.DXMenuItem
            ' Open and Delete stay enabled even without a selection; their handlers do nothing
            ' then.
            openPopup.Caption = "Otevřít"
            openPopup.Image = My.Resources.open16x16
            AddHandler openPopup.Click, AddressOf OtevřítToolStripMenuItem_Click
            CType(e.Menu, DXSubMenuItem).Items.Add(openPopup)

            Dim copyPopup As New DevExpress.Utils.Menu.DXMenuItem
            copyPopup.Caption = "Kopírovat"
            copyPopup.Image = My.Resources.copy16x16
            AddHandler copyPopup.Click, AddressOf KopirovatToolStripMenuItem_Click
            copyPopup.Enabled = s = "O"
            CType(e.Menu, DXSubMenuItem).Items.Add(copyPopup)

            Dim copyPopupDny As New DevExpress.Utils.Menu.DXMenuItem
            copyPopupDny.Caption = "Kopírovat směnu do více dnů"
            copyPopupDny.Image = My.Resources.copy16x16
            AddHandler copyPopupDny.Click, AddressOf KopirovatDnyToolStripMenuItem_Click
            copyPopupDny.Enabled = s = "O"
            CType(e.Menu, DXSubMenuItem).Items.Add(copyPopupDny)

            Dim copyPopupPrac As New DevExpress.Utils.Menu.DXMenuItem
            copyPopupPrac.Caption = "Kopírovat směnu pracovníkům"
            copyPopupPrac.Image = My.Resources.copy16x16
            AddHandler copyPopupPrac.Click, AddressOf KopirovatPracovnikumToolStripMenuItem_Click
            copyPopupPrac.Enabled = s = "O"
            CType(e.Menu, DXSubMenuItem).Items.Add(copyPopupPrac)

            Dim deletePopup As New DevExpress.Utils.Menu.DXMenuItem
            deletePopup.Caption = "Smazat"
            deletePopup.Image = My.Resources.delete16x16
            AddHandler deletePopup.Click, AddressOf SmazatToolStripMenuItem_Click
            CType(e.Menu, DXSubMenuItem).Items.Add(deletePopup)

            Dim kartaPracovnikaPopup As New DevExpress.Utils.Menu.DXMenuItem
            kartaPracovnikaPopup.Caption = "Otevřít kartu pracovníka"
            kartaPracovnikaPopup.Image = My.Resources.pracovnik16x16
            AddHandler kartaPracovnikaPopup.Click, AddressOf mnuKartaPracovnika_Click
            CType(e.Menu, DXSubMenuItem).Items.Add(kartaPracovnikaPopup)

        ElseIf e.Menu.Id = SchedulerMenuItemId.CellMenu Then
            'popup pro prázdny prostor

            Dim novyPopup As New SchedulerPopupMenu
            novyPopup.Caption = "Nový"
            novyPopup.Image = My.Resources.novy16x16
            novyPopup.BeginGroup = True
            CType(e.Menu, DXSubMenuItem).Items.Add(novyPopup)

            Dim novyOdPopup As New DevExpress.Utils.Menu.DXMenuItem
            novyOdPopup.Caption = "Směna"
            AddHandler novyOdPopup.Click, AddressOf OdpracovanoToolStripMenuItem_Click
            CType(novyPopup, DXSubMenuItem).Items.Add(novyOdPopup)

            Dim novyNeoPopup As New DevExpress.Utils.Menu.DXMenuItem
            novyNeoPopup.Caption = "Neodpracováno"
            AddHandler novyNeoPopup.Click, AddressOf NeodpracovanoToolStripMenuItem_Click
            CType(novyPopup, DXSubMenuItem).Items.Add(novyNeoPopup)

            Dim kartaPracovnikaPopup As New DevExpress.Utils.Menu.DXMenuItem
            kartaPracovnikaPopup.Caption = "Otevřít kartu pracovníka"
            kartaPracovnikaPopup.Image = My.Resources.pracovnik16x16
            AddHandler kartaPracovnikaPopup.Click, AddressOf mnuKartaPracovnika_Click
            CType(e.Menu, DXSubMenuItem).Items.Add(kartaPracovnikaPopup)

        End If
    End Sub

    ''' <summary>
    ''' Opens an empty shift editor (ID 0) prefilled with the filter's worker and, when a selection
    ''' exists, its interval. The form is modeless; its result appears through the Activated reload.
    ''' </summary>
    Private Sub OdpracovanoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Dim frm As frmOdprac = New frmOdprac()
        frm.ID = 0
        frm.Pracovnik = filtr.Pracovnik
        If Not SchedulerControl1.SelectedInterval Is Nothing Then
            frm.DatumOd = SchedulerControl1.SelectedInterval.Start
            frm.DatumDo = SchedulerControl1.SelectedInterval.End
        End If
        frm.Show()
    End Sub

    Private Sub NeodpracovanoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Dim frm As frmNeodprac = New frmNeodprac
        frm.ID = 0
        frm.Pracovnik = filtr.Pracovnik
        If Not SchedulerControl1.SelectedInterval Is Nothing Then
            frm.DatumOd = SchedulerControl1.SelectedInterval.Start
            frm.DatumDo = SchedulerControl1.SelectedInterval.End
        End If
        frm.Show()
    End Sub

    ''' <summary>
    ''' Acts only on the first selected appointment.
    ''' </summary>
    Private Sub OtevřítToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            Dim apt = SchedulerControl1.SelectedAppointments(0)

            OtevritAppointment(apt)
        End If
    End Sub

    ''' <summary>
    ''' The copy is made in a fresh context. A returned ID of 0 or more opens the copy in an editor,
    ''' and a negative one opens nothing. Unworked entries and IDs of 0 or less are ignored.
    ''' </summary>
    Private Sub KopirovatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            Dim apt = SchedulerControl1.SelectedAppointments(0)
            Dim o = apt.CustomFields("Typ")
            Dim id As SMENA_ID = apt.Id

            If Not IsDBNull(o) Then
                Select Case CType(o, String)
                    Case "O"
                        If id.ID > 0 Then
                            Dim context = GetAnotherContext()
                            Dim kopieId As Integer = FindByID(Of ODPRAC)(id.ID, context).VytvorKopii(context)
                            If kopieId >= 0 Then
                                Dim novejOdprac As New frmOdprac()
                                novejOdprac.ID = kopieId
                                novejOdprac.Show()
                            End If
                        End If
                    Case "N"

                End Select

            End If

        End If
    End Sub

    ''' <summary>
    ''' The multi-day copy runs in a separate context, so NactiData is called afterwards to pull the
    ''' new rows into the cache and the scheduler.
    ''' </summary>
    Private Sub KopirovatDnyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            Dim apt = SchedulerControl1.SelectedAppointments(0)
            Dim o = apt.CustomFields("Typ")
            Dim id As SMENA_ID = apt.Id

            If Not IsDBNull(o) Then
                Select Case CType(o, String)
                    Case "O"
                        If id.ID > 0 Then
                            Dim context = GetAnotherContext()

                            Dim m As New clsOdpracovano
                            m.VytvorKopieViceDnu(New Integer() {id.ID}, context)

                            NactiData()
                        End If
                    Case "N"

                End Select

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the multi-day copy, using the copy-to-workers routine, followed by a reload.
    ''' </summary>
    Private Sub KopirovatPracovnikumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            Dim apt = SchedulerControl1.SelectedAppointments(0)
            Dim o = apt.CustomFields("Typ")
            Dim id As SMENA_ID = apt.Id

            If Not IsDBNull(o) Then
                Select Case CType(o, String)
                    Case "O"
                        If id.ID > 0 Then
                            Dim context = GetAnotherContext()

                            Dim m As New clsOdpracovano
                            m.VytvorKopieViceDnuPracovnik(New Integer() {id.ID}, context)

                            NactiData()
                        End If
                    Case "N"

                End Select

            End If

        End If
    End Sub

    ''' <summary>
    ''' Looks up the record by type in myContext and asks for confirmation with the worker's name
    ''' and times. Only on Yes is it deleted, saved, and its appointment removed locally.
    ''' </summary>
    Private Sub SmazatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If SchedulerControl1.SelectedAppointments.Count > 0 Then
            Dim apt = SchedulerControl1.SelectedAppointments(0)
            Dim o = apt.CustomFields("Typ")
            Dim id As SMENA_ID = apt.Id

            If Not IsDBNull(o) Then
                Select Case CType(o, String)
                    Case "O"
                        Dim odprac = FindOdprac(id.ID, myContext)

                        If DotazovaciHlaseni("Opravdu schcete odstranit směnu {0} - {1:g} do {2:g}?", _
                                                odprac.PRACOVNIKPRACOVNIK.PRAJM, _
                                                odprac.DATUMOD, _
                                                odprac.DATUMDO) = MsgBoxResult.Yes Then
                            myContext.ODPRACs.DeleteOnSubmit(odprac)
                            SaveToDB(myContext, True, False)
                            SmazAppointment(apt)
                        End If
                    Case "N"
                        Dim neodprac = FindByID(Of NEODPRAC)(id.ID, myContext)
                        If DotazovaciHlaseni("Opravdu schcete odstranit neodpracováno {0} - {1:g} do {2:g}?", _
                                                neodprac.PRACOVNIKPRACOVNIK.PRAJM, _
                                                neodprac.DATUMOD, _
                                                neodprac.DATUMDO) = MsgBoxResult.Yes Then
                            myContext.NEODPRACs.DeleteOnSubmit(neodprac)
                            SaveToDB(myContext, True, False)
                            SmazAppointment(apt)
                        End If
                End Select

            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the card of the filter's worker, not of the selected appointment's worker; nothing
    ''' happens when the filter worker is 0.
    ''' </summary>
    Private Sub mnuKartaPracovnika_Click(sender As System.Object, e As System.EventArgs)
        If Not filtr.Pracovnik = 0 Then
            Dim frm As New frmPracovnik()
            frm.ID = filtr.Pracovnik
            frm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the scheduler's built-in editor with the application's own forms; Handled stops the
    ''' default dialog from opening.
    ''' </summary>
    Private Sub schedulerControl1_EditAppointmentFormShowing(sender As System.Object, e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        Dim apt As Appointment = e.Appointment
        OtevritAppointment(apt)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Routes by type: "O" opens the shift editor and "N" the unworked editor. Any other type or a
    ''' DBNull type opens nothing.
    ''' </summary>
    Private Sub OtevritAppointment(apt As Appointment)
        Dim o = apt.CustomFields("Typ")
        Dim id As SMENA_ID = apt.Id

        If Not IsDBNull(o) Then
            Select Case CType(o, String)
                Case "O"
                    Dim frm As New frmOdprac()
                    frm.ID = id.ID
                    frm.Show()
                Case "N"
                    Dim frm As New frmNeodprac()
                    frm.ID = id.ID
                    frm.Show()
            End Select

        End If

    End Sub

    Private Sub btnPDF_Click(sender As System.Object, e As System.EventArgs) Handles btnPDF.Click
        ExportToPdf()
    End Sub

    Private Sub btnTisk_Click(sender As System.Object, e As System.EventArgs) Handles btnTisk.Click
        ShowSchedulerPreview(SchedulerControl1)
    End Sub


    Private Sub cmdOk_Click(sender As System.Object, e As System.EventArgs) Handles cmdOk.Click
        Close()
    End Sub

    ''' <summary>
    ''' Opens the help topic "Smeny".
    ''' </summary>
    Private Sub cmdNapoveda_Click(sender As System.Object, e As System.EventArgs) Handles cmdNapoveda.Click
        Napoveda("Smeny")
    End Sub

#Region "Printing & Exporting"
    Private Sub ShowSchedulerPreview(ByVal scheduler As DevExpress.XtraScheduler.SchedulerControl)
        ' When printing is unavailable on the control, a message is shown and no preview is
        ' attempted.
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If
        ' Invoke print preview.
        scheduler.ShowPrintPreview()
    End Sub

    Private Sub PrintScheduler(ByVal scheduler As DevExpress.XtraScheduler.SchedulerControl)
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If
        scheduler.Print()
    End Sub

    ''' <summary>
    ''' Exports the scheduler as landscape PDF to a relative file name, which resolves against the
    ''' current working directory. If the file exists afterwards, it is opened with the program the
    ''' shell associates with PDF files.
    ''' </summary>
    Private Sub ExportToPdf()
        Dim sFilePath = "Test.pdf"
        Dim cp As New DevExpress.XtraPrinting.ComponentPrinter(SchedulerControl1)
        cp.PageSettings.Landscape = True
        cp.Export(DevExpress.XtraPrinting.ExportTarget.Pdf, sFilePath)
        If FileExists(sFilePath) Then
            Dim fileProcess As New System.Diagnostics.Process()
            fileProcess.StartInfo.FileName = sFilePath
            fileProcess.Start()
        End If
    End Sub
#End Region

End Class
