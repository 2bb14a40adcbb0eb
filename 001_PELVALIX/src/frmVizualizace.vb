' Shows, in a DevExpress scheduler, the records returned by SpPeceKlienti for one selected carer,
' filtered further by two optional group values. The filter object comes from the per-user
' configuration and drives both the combo boxes and the scheduler's start date, view type and day
' count. Each change the filter reports through PropertyChanged calls NactiData. NactiData loads
' whole calendar months through CachujMesic, which queries each month only once per form, and
' FilterAppointment then hides what does not match. On closing, the window bounds and the
' scheduler state are written back to the configuration and saved.
Imports System.Data.Linq.SqlClient
Imports System.Drawing.Color
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization

Public Class frmVizualizace
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Data context used for every query on this form, obtained from GetAnotherContext.
    ''' </summary>
    Private myContext As DDataContext
    Private myKonfigurace As clsKonfiguraceUser

    ''' <summary>
    ''' Declared WithEvents so that Filtr_PropertyChanged receives its PropertyChanged
    ''' notifications.
    ''' </summary>
    Private WithEvents filtr As VizualizaceFiltr
    ''' <summary>
    ''' Stays True while Load copies the saved filter into the scheduler, so the scheduler's change
    ''' events do not write values back into the filter mid-setup.
    ''' </summary>
    Private isLoading As Boolean = True

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        myContext = GetAnotherContext()
        myKonfigurace = clsKonfiguraceUser.GetSingleton
    End Sub

    Private Sub frmVizualizace_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Registers the five custom field names that CachujMesic writes and FilterAppointment
        ' reads; each name is tied to its storage column.
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("Pecovatelka", "PECOVATELKA"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("PecovatelkaPRAJM", "PECOVATELKA_PRAJM"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("KlientPRAJM", "KLIENT"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("Skupina1", "SKUPINA1"))
        SchedulerStorage1.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("Skupina2", "SKUPINA2"))

        filtr = myKonfigurace.VizualizaceCteckyFiltr

        NactiComboBox(cmbPecovatelka, ZiskejPecovatelky(), True)
        NactiComboBox(cmbSkupina1, CreateUkonSkupina1Dictionary(myContext), False)
        NactiComboBox(cmbSkupina2, CreateUkonSkupina2Dictionary(myContext), False)

        NastavComboBox(cmbPecovatelka, filtr.Pecovatelka)
        NastavComboBox(cmbSkupina1, filtr.S1)
        NastavComboBox(cmbSkupina2, filtr.S2)

        ' The scheduler is set from the saved filter before isLoading is cleared, so the resulting
        ' view and interval events return early.
        SchedulerControl1.Start = filtr.SchedulerStartDate
        SchedulerControl1.ActiveViewType = filtr.SchedulerViewType
        SchedulerControl1.DayView.DayCount = filtr.SchedulerDayCount

        isLoading = False

        ' Runs only after isLoading is False, which also enables the scheduler event handlers from
        ' here on.
        NactiData()

        MdiParent = frmStart

        Size = New Global.System.Drawing.Size(myKonfigurace.VizualizaceCteckyWidth, myKonfigurace.VizualizaceCteckyHeight)
        Location = New Global.System.Drawing.Point(myKonfigurace.VizualizaceCteckyLeft, myKonfigurace.VizualizaceCteckyTop)
    End Sub

    Private Sub frmVizualizace_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Bounds are skipped when the form is minimized, so the next Load does not restore a
        ' minimized position and size.
        If Me.WindowState <> FormWindowState.Minimized Then
            myKonfigurace.VizualizaceCteckyHeight = Me.Size.Height
            myKonfigurace.VizualizaceCteckyWidth = Me.Size.Width
            myKonfigurace.VizualizaceCteckyLeft = Me.Left
            myKonfigurace.VizualizaceCteckyTop = Me.Top
        End If

        filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
        filtr.SchedulerStartDate = SchedulerControl1.Start
        filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount
        ' The filter is assigned back to the configuration before Save, so the next Load restores
        ' the same view, start and day count.
        myKonfigurace.VizualizaceCteckyFiltr = filtr

        myKonfigurace.Save()
    End Sub

    ''' <summary>
    ''' Works out the last date the current view can show, then caches every calendar month from the
    ''' start month up to that date. For example, a Month view starting on the 20th of a 31-day
    ''' month gives an end date on the 24th of the next month, so that month and the next are loaded
    ''' and the loop stops at the month after.
    ''' </summary>
    Private Sub NactiData()
        Dim mesic = filtr.SchedulerStartDate.Month
        Dim rok As Short = filtr.SchedulerStartDate.Year

        Dim kon As Date
        Select Case filtr.SchedulerViewType
            Case SchedulerViewType.Day
                ' A day count of 3 gives start plus 2 days, which is the last visible day.
                kon = DateAdd(DateInterval.Day, filtr.SchedulerDayCount - 1, filtr.SchedulerStartDate)
            Case SchedulerViewType.Week
                kon = DateAdd(DateInterval.Day, 7, filtr.SchedulerStartDate)
            Case SchedulerViewType.WorkWeek
                kon = DateAdd(DateInterval.Day, 5, filtr.SchedulerStartDate)
            Case SchedulerViewType.Month
                kon = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
            Case Else
                kon = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
        End Select

        Dim pecovatelka = filtr.Pecovatelka

        ' The loop starts at the first of the month because CachujMesic always loads whole months.
        Dim datumOd As Date = New DateTime(rok, mesic, 1)

        ' Do...Loop While runs at least once, so the start month is loaded even when the end date
        ' falls in the same month.
        Do
            CachujMesic(datumOd.Month, datumOd.Year, pecovatelka)
            datumOd = DateAdd(DateInterval.Month, 1, datumOd)
        Loop While datumOd <= kon

        ' RefreshData makes the storage run FilterAppointment again against the current filter
        ' values.
        SchedulerStorage1.RefreshData()
    End Sub

    ''' <summary>
    ''' Loads one month of records into the scheduler storage as appointments and records the month,
    ''' year and carer in dataCache so later calls for the same key return at once. The Contains
    ''' check depends on how MESIC_PECOVATELKA compares for equality.
    ''' </summary>
    Private Sub CachujMesic(mesic As Integer, rok As Short, pecovatelka As Integer)
        Dim cache = New MESIC_PECOVATELKA With {
            .MESIC = mesic,
            .ROK = rok,
            .PECOVATELKA = pecovatelka
        }

        If dataCache.Contains(cache) Then
            Return
        End If

        Dim datumOd As Date = New DateTime(cache.ROK, cache.MESIC, 1)
        Dim datumDo As Date = Posledniho(datumOd)

        ' Queries the full month, from day 1 to the date returned by Posledniho, for the carer
        ' held in the filter, with empty strings for the last two arguments.
        Dim data As List(Of SpPeceKlientiResult) = myContext.SpPeceKlienti(datumOd, datumDo, filtr.Pecovatelka, "", "").ToList()
        Dim appointments As List(Of Appointment) = New List(Of Appointment)
        For Each rec In data
            Dim apo = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)
            apo.Subject = $"{rec.ZKRATKA}"
            apo.Location = $"{rec.KLIENT}"
            apo.Description = $"{rec.UKON}"
            apo.CustomFields("Pecovatelka") = rec.PECOVATELKA
            apo.CustomFields("PecovatelkaPRAJM") = rec.PECOVATELKA_PRAJM
            apo.CustomFields("KlientPRAJM") = rec.KLIENT
            apo.CustomFields("Skupina1") = rec.SKUPINA1
            apo.CustomFields("Skupina2") = rec.SKUPINA2
            ' With a positive CTECKY_POCET, the start and end come from the CTECKA_DATUMOD/DATUMDO
            ' fields. Otherwise the appointment is placed on DATUM at 08:00 with a one-hour
            ' duration.
            If rec.CTECKY_POCET > 0 Then
                apo.Start = CDate(rec.CTECKA_DATUMOD)
                ' If computing or assigning the duration raises an error, the error is passed over
                ' and the appointment keeps the duration it already had.
                On Error Resume Next
                apo.Duration = CDate(rec.CTECKA_DATUMDO) - CDate(rec.CTECKA_DATUMOD)
                On Error GoTo 0
            Else
                apo.Start = CDate(rec.DATUM).AddHours(8)
                apo.Duration = New TimeSpan(1, 0, 0)
            End If


            appointments.Add(apo)
        Next
        ' BeginUpdate and EndUpdate wrap the bulk add so the storage applies the whole month in
        ' one update.
        SchedulerStorage1.BeginUpdate()
        SchedulerStorage1.Appointments.AddRange(appointments.ToArray())
        SchedulerStorage1.EndUpdate()
        ' The month is marked as cached only after its appointments have been added.
        dataCache.Add(cache)
    End Sub

    ''' <summary>
    ''' The 1900–2500 range is passed so the procedure returns carers from any period. ToDictionary
    ''' needs every ID to have a value and to be distinct.
    ''' </summary>
    Private Function ZiskejPecovatelky() As Dictionary(Of Integer, String)
        Dim result = myContext.SpPecePecovatelky(New Date(1900, 1, 1), New Date(2500, 1, 1)) _
                .ToDictionary(Function(f) f.ID.Value, Function(f) f.PRAJM)
        Return result
    End Function


    ''' <summary>
    ''' Keys of the months already loaded into SchedulerStorage1. Entries are only ever added, for
    ''' the life of the form.
    ''' </summary>
    Private ReadOnly dataCache As New List(Of MESIC_PECOVATELKA)

    Private Sub Filtr_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles filtr.PropertyChanged
        Select Case e.PropertyName
            ' Only these five property names reload data; any other property change is ignored
            ' here.
            Case "SchedulerStartDate", "SchedulerViewType", "Pecovatelka", "S1", "S2"
                NactiData()
        End Select
    End Sub

    ''' <summary>
    ''' Setting e.Cancel hides the appointment. The carer always has to match, while an empty S1 or
    ''' S2 means that group is not filtered. This pairs with the empty entry added to both group
    ''' dictionaries.
    ''' </summary>
    Private Sub SchedulerStorage1_FilterAppointment(sender As Object, e As PersistentObjectCancelEventArgs) Handles SchedulerStorage1.FilterAppointment
        Dim apo = CType(CType(e, PersistentObjectEventArgs).Object, Appointment)

        Dim pecovatelka As Integer = apo.CustomFields("Pecovatelka")
        If filtr.Pecovatelka <> pecovatelka Then
            e.Cancel = True
            Return
        End If
        If Not String.IsNullOrEmpty(filtr.S1) Then
            Dim s1 As String = apo.CustomFields("Skupina1")
            If filtr.S1 <> s1 Then
                e.Cancel = True
                Return
            End If
        End If
        If Not String.IsNullOrEmpty(filtr.S2) Then
            Dim s2 As String = apo.CustomFields("Skupina2")
            If filtr.S2 <> s2 Then
                e.Cancel = True
                Return
            End If
        End If

    End Sub

    Private Sub SchedulerControl1_ActiveViewChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.ActiveViewChanged
        If isLoading Then
            Return
        End If
        filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
    End Sub

    Private Sub SchedulerControl1_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.VisibleIntervalChanged
        If isLoading Then
            Return
        End If
        filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount
        filtr.SchedulerStartDate = SchedulerControl1.Start
    End Sub

    ''' <summary>
    ''' The window title shows the selected Item's text form next to the fixed caption.
    ''' </summary>
    Private Sub cmbPecovatelka_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPecovatelka.EditValueChanged
        filtr.Pecovatelka = CType(cmbPecovatelka.EditValue, Item).ID

        Text = $"Vizualizace dat ze čtečky - pečovatelka: {cmbPecovatelka.EditValue}"

    End Sub

    Private Sub cmbSkupina1_EditValueChanged(sender As Object, e As EventArgs) Handles cmbSkupina1.EditValueChanged
        filtr.S1 = CType(cmbSkupina1.EditValue, Item).ID
    End Sub

    Private Sub cmbSkupina2_EditValueChanged(sender As Object, e As EventArgs) Handles cmbSkupina2.EditValueChanged
        filtr.S2 = CType(cmbSkupina2.EditValue, Item).ID
    End Sub

    ''' <summary>
    ''' Replaces the scheduler's built-in edit dialog with frmVizualizaceAppointment; e.Handled
    ''' stops the default form from opening. The recurrence form opens only for a new recurring
    ''' appointment.
    ''' </summary>
    Private Sub schedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        Dim apt As Appointment = e.Appointment
        Dim openRecurrenceForm As Boolean = apt.IsRecurring AndAlso SchedulerStorage1.Appointments.IsNewAppointment(apt)
        Using control As New frmVizualizaceAppointment(CType(sender, SchedulerControl), apt, openRecurrenceForm)
            control.LookAndFeel.ParentLookAndFeel = SchedulerControl1.LookAndFeel
            e.DialogResult = control.ShowDialog()
            SchedulerControl1.Refresh()
            e.Handled = True
        End Using
    End Sub

    ''' <summary>
    ''' Returns the shared VsechnyPecovatelky dictionary; the DB argument is not read.
    ''' </summary>
    Private Function CreatePecovatelkaDictionary(DB As DDataContext) As Dictionary(Of Integer, String)
        Return VsechnyPecovatelky
    End Function

    ''' <summary>
    ''' ToDictionary needs distinct, non-null SKUPINA1 values. The empty key is the "no filter"
    ''' choice, and the empty Catch leaves the dictionary as it is when that key already exists.
    ''' </summary>
    Private Function CreateUkonSkupina1Dictionary(DB As DDataContext) As Dictionary(Of String, String)
        Dim d As Dictionary(Of String, String) = DB.VwUkonSkupina1s.
            ToDictionary(Function(f) f.SKUPINA1, Function(f) f.SKUPINA1)
        Try
            d.Add("", "")
        Catch ex As Exception

        End Try
        Return d
    End Function

    ''' <summary>
    ''' Same construction as the Skupina1 dictionary, with an added empty entry meaning no filter on
    ''' this group.
    ''' </summary>
    Private Function CreateUkonSkupina2Dictionary(DB As DDataContext) As Dictionary(Of String, String)
        Dim d As Dictionary(Of String, String) = DB.VwUkonSkupina2s.
            ToDictionary(Function(f) f.SKUPINA2, Function(f) f.SKUPINA2)
        Try

            d.Add("", "")
        Catch ex As Exception

        End Try
        Return d
    End Function

    ''' <summary>
    ''' Fills the bar combo box with one Item per dictionary key. HideTextEditor limits the user to
    ''' picking from the list. The Finally makes sure EndUpdate runs even if an Add fails.
    ''' </summary>
    Private Sub NactiComboBox(comboBoxBar As DevExpress.XtraBars.BarEditItem, data As IDictionary, Optional hardcore As Boolean = True)
        Dim cmb As DevExpress.XtraEditors.Repository.RepositoryItemComboBox = comboBoxBar.Edit
        cmb.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor


        Dim comboBox = cmb.Items
        comboBox.BeginUpdate()
        Try
            For Each key In data.Keys
                Dim item As New Item(key, data(key))
                comboBox.Add(item)
            Next

        Finally
            comboBox.EndUpdate()
        End Try

    End Sub

    ''' <summary>
    ''' Selects the first Item whose ID equals id. Equals on boxed values needs the same type, so an
    ''' Integer id does not match a String ID. If nothing matches, the combo box keeps its current
    ''' value.
    ''' </summary>
    Private Sub NastavComboBox(comboBoxBar As DevExpress.XtraBars.BarEditItem, id As Object)
        For Each item As Item In CType(comboBoxBar.Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Items
            If item.ID.Equals(id) Then
                Try
                    comboBoxBar.EditValue = item
                Catch ex As Exception

                End Try
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Colours the bar editor's background with myColorSvatek when JeSoNeSv is true for its date
    ''' value, and transparent otherwise.
    ''' </summary>
    Private Sub NastavBarvuDnu(sender As Object)
        Dim cmb As DevExpress.XtraBars.BarEditItem = sender
        Dim backColor As System.Drawing.Color
        If JeSoNeSv(CDate(cmb.EditValue)) Then
            backColor = myColorSvatek
        Else
            backColor = Color.Transparent
        End If
        cmb.Edit.Appearance.BackColor = backColor
    End Sub

    Private ReadOnly myColorSvatek As System.Drawing.Color = LightPink


    Private Sub btnPDF_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        ExportToPdf()
    End Sub

    Private Sub btnTisk_Click(sender As Object, e As EventArgs) Handles btnTisk.Click
        ShowSchedulerPreview(SchedulerControl1)
    End Sub

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub

    Private Sub cmdNapoveda_Click(sender As Object, e As EventArgs) Handles cmdNapoveda.Click
        Napoveda("Vizualizace_dat")
    End Sub

    ''' <summary>
    ''' Checks IsPrintingAvailable first, because preview needs the DevExpress printing library to
    ''' be present.
    ''' </summary>
    Private Sub ShowSchedulerPreview(ByVal scheduler As SchedulerControl)
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If

        ' Opens the Preview window.
        scheduler.ShowPrintPreview()
    End Sub

    Private Sub PrintScheduler(ByVal scheduler As SchedulerControl)
        If Not scheduler.IsPrintingAvailable Then
            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
            Return
        End If
        scheduler.Print()
    End Sub

    ''' <summary>
    ''' Exports the scheduler in landscape to a relative path, which resolves against the current
    ''' working directory. If the file exists after the export, it is then passed to Process.Start.
    ''' </summary>
    Private Sub ExportToPdf()
        Const targetFilePath As String = "Test.pdf"

        Dim composite As New ComponentPrinter(SchedulerControl1)
        composite.PageSettings.Landscape = True

        composite.Export(ExportTarget.Pdf, targetFilePath)

        If FileExists(targetFilePath) Then
            Dim process As New Process()
            process.StartInfo.FileName = targetFilePath
            process.Start()
        End If
    End Sub

End Class
