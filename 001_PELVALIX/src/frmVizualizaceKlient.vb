' Shows one client's care records in a DevExpress scheduler and loads them month by month from a
' stored procedure as scheduler appointments. The filter object comes from user configuration and
' holds the client, start date, view type and day count. Scheduler navigation and the client combo
' write into the filter, and its PropertyChanged handler reloads data. Each loaded month-client
' pair is remembered so it is queried once, and FilterAppointment hides appointments of other
' clients, since the storage keeps them all. On closing, the window bounds and the scheduler state
' go back into the configuration, which is then saved.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

Public Class frmVizualizaceKlient
  Private myContext As DDataContext
  Private myKonfigurace As clsKonfiguraceUser


  ''' <summary>
  ''' WithEvents hooks Filtr_PropertyChanged to whatever instance is assigned here, including the
  ''' one taken from configuration at Load.
  ''' </summary>
  Private WithEvents filtr As VizualizaceKlientFiltr

  ''' <summary>
  ''' Stays true until Load has applied the saved scheduler settings, so scheduler events raised
  ''' meanwhile do not write half-applied values back into the filter.
  ''' </summary>
  Private isLoading As Boolean = True

  ''' <summary>
  ''' Contains uses MESIC_KLIENT's Equals, so whether a month is skipped depends on how that type
  ''' compares. The list is never cleared, so appointments of earlier clients stay in storage and
  ''' only the filter event hides them.
  ''' </summary>
  Private dataCache As New List(Of MESIC_KLIENT)


  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    myContext = GetAnotherContext()
    myKonfigurace = clsKonfiguraceUser.GetSingleton

  End Sub

  Private myColorSvatek As Color = Color.LightPink

  Private Sub frmVizualizace_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ' Maps the appointment custom field names to data members; CachujMesic writes these names, so
    ' the mappings must exist before the first load.
    With SchedulerStorage1.Appointments.CustomFieldMappings
      .Add(New AppointmentCustomFieldMapping("Klient", "KLIENT_ID"))
      .Add(New AppointmentCustomFieldMapping("KlientPRAJM", "KLIENT"))
      .Add(New AppointmentCustomFieldMapping("PecovatelkaPRAJM", "PECOVATELKA_PRAJM"))
      .Add(New AppointmentCustomFieldMapping("Skupina1", "SKUPINA1"))
      .Add(New AppointmentCustomFieldMapping("Skupina2", "SKUPINA2"))
    End With

    filtr = myKonfigurace.VizualizaceCteckyKlientFiltr

    NactiComboBox(cmbKlient, ZiskejKlienty)
    ' Selecting the saved client can raise cmbKlient_EditValueChanged, which writes filtr.Klient
    ' and sets the window title.
    NastavComboBox(cmbKlient, filtr.Klient)

    Me.SchedulerControl1.Start = filtr.SchedulerStartDate
    Me.SchedulerControl1.ActiveViewType = filtr.SchedulerViewType
    Me.SchedulerControl1.DayView.DayCount = filtr.SchedulerDayCount

    isLoading = False
    ' Runs an explicit first load once setup is done, because the guarded scheduler events do not
    ' load data.
    NactiData()

    Me.MdiParent = frmStart
    Size = New Size(myKonfigurace.VizualizaceCteckyWidth, myKonfigurace.VizualizaceCteckyHeight)
    Location = New Point(myKonfigurace.VizualizaceCteckyLeft, myKonfigurace.VizualizaceCteckyTop)
  End Sub

  Private Sub frmVizualizace_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Bounds of a minimized window are not stored, so the last normal size and position are kept.
    If Me.WindowState <> FormWindowState.Minimized Then
      myKonfigurace.VizualizaceCteckyHeight = Me.Size.Height
      myKonfigurace.VizualizaceCteckyWidth = Me.Size.Width
      myKonfigurace.VizualizaceCteckyLeft = Me.Left
      myKonfigurace.VizualizaceCteckyTop = Me.Top
    End If
    filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
    filtr.SchedulerStartDate = SchedulerControl1.Start
    filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount

    myKonfigurace.VizualizaceCteckyKlientFiltr = filtr

    myKonfigurace.Save()
  End Sub


  ''' <summary>
  ''' The end date is derived from the view, and every month from the first of the start month up to
  ''' that date is cached. Example: start 28 Jan in month view gives an end of 4 Mar, so January,
  ''' February and March load, and 1 Apr stops the loop.
  ''' </summary>
  Private Sub NactiData()
    Dim mesic = filtr.SchedulerStartDate.Month
    Dim rok As Short = CType(filtr.SchedulerStartDate.Year, Short)

    Dim datumDo As Date
    ' Numbers follow the comments: 0 day, 1 week, 2 month, 3 work week. Any other value is treated
    ' as a month.
    Select Case filtr.SchedulerViewType
      Case 0 'Den
        datumDo = DateAdd(DateInterval.Day, filtr.SchedulerDayCount - 1, filtr.SchedulerStartDate)
      Case 1 'Týden
        datumDo = DateAdd(DateInterval.Day, 7, filtr.SchedulerStartDate)
      Case 3 'Pracovní týden
        datumDo = DateAdd(DateInterval.Day, 5, filtr.SchedulerStartDate)
      Case 2 'Měsíc
        datumDo = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
      Case Else
        datumDo = DateAdd(DateInterval.Day, 35, filtr.SchedulerStartDate)
    End Select

    Dim klient As Integer = filtr.Klient

    ' Starts from day 1 so that adding whole months never skips a month. The Do...Loop While form
    ' loads at least the start month, even when the end date falls in that month.
    Dim currentDate As Date = New Date(rok, mesic, 1)

    Do
      CachujMesic(currentDate.Month, CType(currentDate.Year, Short), klient)
      currentDate = DateAdd(DateInterval.Month, 1, currentDate)
    Loop While currentDate <= datumDo
    ' Refreshing reapplies FilterAppointment to everything in storage.
    SchedulerStorage1.RefreshData()

  End Sub

  Private Sub CachujMesic(ByVal mesic As Integer, ByVal rok As Short, ByVal klient As Integer)
    Dim j As New MESIC_KLIENT With {.MESIC = mesic, .ROK = rok, .KLIENT = klient}

    If dataCache.Contains(j) Then Return

    Dim first_day As New Date(j.ROK, j.MESIC, 1)
    Dim last_day As Date = Posledniho(first_day)
    ' The range runs from the first day to whatever Posledniho returns for it.
    Dim qry = myContext.SpPeceDleKlienta(first_day, last_day, filtr.Klient, "", "").ToList

    Dim appointments = New List(Of Appointment)
    For Each i In qry
      Dim apt As Appointment = SchedulerStorage1.CreateAppointment(AppointmentType.Normal)
      apt.Subject = String.Format("{0}", i.ZKRATKA)
      apt.Location = String.Format("{0}", i.PECOVATELKA_PRAJM)
      apt.Description = String.Format("{0}", i.UKON)
      apt.CustomFields("Klient") = i.KLIENT_ID
      apt.CustomFields("KlientPRAJM") = i.KLIENT
      apt.CustomFields("PecovatelkaPRAJM") = i.PECOVATELKA_PRAJM
      apt.CustomFields("Skupina1") = i.SKUPINA1
      apt.CustomFields("Skupina2") = i.SKUPINA2
      ' Records with reader data take their real start and end, and .Value throws if either is
      ' empty. Planned records get a fixed slot, for example a DATUM of 3 Mar becomes 08:00 to
      ' 09:00.
      If i.CTECKY_POCET > 0 Then
        'Čtečky - načteme z čteček
        apt.Start = i.CTECKA_DATUMOD.Value
        apt.Duration = i.CTECKA_DATUMDO.Value - i.CTECKA_DATUMOD.Value
      Else
        'z plánování
        apt.Start = i.DATUM.ToDate.AddHours(8)
        apt.Duration = New TimeSpan(1, 0, 0)
      End If
      appointments.Add(apt)
    Next
    ' Batching the add keeps the storage from refreshing once per appointment.
    SchedulerStorage1.BeginUpdate()
    SchedulerStorage1.Appointments.AddRange(appointments.ToArray)
    SchedulerStorage1.EndUpdate()

    ' The month is marked only after its appointments are added, so a failed query leaves it
    ' unmarked and it is tried again on the next load.
    dataCache.Add(j)
  End Sub


  Private Function ZiskejKlienty() As Dictionary(Of Integer, String)
    ' The date range is wide enough to cover every client. ToDictionary throws on a duplicate ID,
    ' and ID.Value throws on an empty one.
    Return myContext.SpPeceKlientiSeznam(#1/1/1900#, #1/1/2500#).ToDictionary(Function(f) f.ID.Value, Function(f) f.PRAJM)
  End Function


  ''' <summary>
  ''' A day count change alone also reloads, as it can widen the visible days into another month.
  ''' </summary>
  Private Sub Filtr_PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Handles filtr.PropertyChanged
    Select Case e.PropertyName
      Case "SchedulerStartDate", "SchedulerViewType", "SchedulerDayCount", "Klient"
        NactiData()
    End Select
  End Sub

  ''' <summary>
  ''' CInt turns a missing Klient field into 0, so such appointments show only when the filter
  ''' client is 0.
  ''' </summary>
  Private Sub SchedulerStorage1_FilterAppointment(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectCancelEventArgs) Handles SchedulerStorage1.FilterAppointment
    Dim app As Appointment = CType(e.Object, Appointment)
    Dim k As Integer = CInt(app.CustomFields("Klient"))
    If filtr.Klient <> k Then
      e.Cancel = True
    End If
  End Sub


  Private Sub SchedulerControl1_ActiveViewChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchedulerControl1.ActiveViewChanged
    If isLoading Then Return
    ' Writing the filter raises PropertyChanged, which reloads data.
    filtr.SchedulerViewType = SchedulerControl1.ActiveViewType
  End Sub
  Private Sub SchedulerControl1_VisibleIntervalChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchedulerControl1.VisibleIntervalChanged
    If isLoading Then Return
    ' Each assignment can raise its own reload; the month cache keeps the repeated call from
    ' querying again.
    filtr.SchedulerDayCount = SchedulerControl1.DayView.DayCount
    filtr.SchedulerStartDate = SchedulerControl1.Start
  End Sub


  Private Sub cmbKlient_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKlient.EditValueChanged
    ' Item.ID is converted to Integer, and the title shows the selected item's text through
    ' String.Format.
    filtr.Klient = CInt(CType(cmbKlient.EditValue, Item).ID)
    Me.Text = String.Format("Vizualizace dat ze čtečky - klient: {0}", cmbKlient.EditValue)
  End Sub


  Private Sub schedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
    ' Obtain the appointment to be edited.
    Dim apt As Appointment = e.Appointment

    ' The recurrence editor opens at once only for a recurring appointment that is not yet in
    ' storage.
    Dim openRecurrenceForm As Boolean = apt.IsRecurring AndAlso SchedulerStorage1.Appointments.IsNewAppointment(apt)

    ' Create a form to edit the appointment.
    Using form As New frmVizualizaceAppointment(CType(sender, SchedulerControl), apt, openRecurrenceForm)
      ' Assign a Skin to the form.
      form.LookAndFeel.ParentLookAndFeel = SchedulerControl1.LookAndFeel

      ' Display the form.
      e.DialogResult = form.ShowDialog()

      SchedulerControl1.Refresh()

      ' Marking the event handled keeps the scheduler from showing its own edit form as well.
      e.Handled = True
    End Using
  End Sub

  Private Function CreateUkonSkupina1Dictionary(ByVal DB As DDataContext) As Dictionary(Of String, String)
    ' Each group name is both key and value. A duplicate or missing name in the view makes
    ' ToDictionary throw.
    Dim l As Dictionary(Of String, String) = DB.VwUkonSkupina1s.ToDictionary(Function(f) f.SKUPINA1, Function(f) f.SKUPINA1)
    Try
      ' Adds one blank choice; if a blank key already exists, Add throws and the catch keeps the
      ' existing one.
      l.Add("", "")
    Catch ex As Exception

    End Try
    Return l
  End Function

  Private Function CreateUkonSkupina2Dictionary(ByVal DB As DDataContext) As Dictionary(Of String, String)
    Dim l As Dictionary(Of String, String) = DB.VwUkonSkupina2s.ToDictionary(Function(f) f.SKUPINA2, Function(f) f.SKUPINA2)
    Try
      l.Add("", "")
    Catch ex As Exception

    End Try
    Return l
  End Function

#Region "ComboBox"
  ''' <summary>
  ''' The text editor is disabled, so the user can only pick listed items. Each key becomes an Item
  ''' whose text is the dictionary value.
  ''' </summary>
  Private Sub NactiComboBox(ByVal comboBoxBar As BarEditItem, ByVal data As IDictionary, Optional ByVal hardcore As Boolean = True)
    Dim cb As RepositoryItemComboBox = CType(comboBoxBar.Edit, RepositoryItemComboBox)

    cb.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor

    With cb.Items
      .BeginUpdate()
      Try
        For Each i In data.Keys
          Dim j As New Item(i, CStr(data(i)))
          .Add(j)
        Next
      Finally
        .EndUpdate()
      End Try
    End With
  End Sub

  Private Sub NastavComboBox(ByVal comboBoxBar As BarEditItem, ByVal id As Object)
    ' Compares with Equals, so the boxed id must match the item's ID type. The first match wins,
    ' and with no match the selection stays as it was.
    For Each cbItem As Item In CType(comboBoxBar.Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Items
      If cbItem.ID.Equals(id) Then
        Try
          comboBoxBar.EditValue = cbItem
        Catch ex As Exception

        End Try
        Exit For
      End If
    Next
  End Sub
#End Region

  Private Sub NastavBarvuDnu(ByVal sender As Object)
    Dim cbBar As BarEditItem = CType(sender, BarEditItem)
    ' The editor turns myColorSvatek when JeSoNeSv returns true for its date, and transparent
    ' otherwise.
    Dim clr As Color = If(JeSoNeSv(CDate(cbBar.EditValue)), myColorSvatek, Color.Transparent)
    cbBar.Edit.Appearance.BackColor = clr
  End Sub

  Private Sub btnPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDF.Click
    'SchedulerPrinting
    ExportToPdf()
  End Sub
  Private Sub btnTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTisk.Click
    'SchedulerPrinting
    ShowSchedulerPreview(SchedulerControl1)
  End Sub
  Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
    Me.Close()
  End Sub
  Private Sub cmdNapoveda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNapoveda.Click
    Napoveda("Vizualizace_dat")
  End Sub


  Private Sub ShowSchedulerPreview(ByVal scheduler As SchedulerControl)
    ' Both printing paths check that the printing library is available before calling it.
    If Not scheduler.IsPrintingAvailable Then
      MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
      Return
    End If
    scheduler.ShowPrintPreview()
  End Sub
  Private Sub PrintScheduler(ByVal scheduler As SchedulerControl)
    If Not scheduler.IsPrintingAvailable Then
      MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")
      Return
    End If

    scheduler.Print()
  End Sub

  Private Sub ExportToPdf()
    ' The relative name resolves against the working directory, and each export writes to the same
    ' file. The result is opened by starting a process with that file name.
    Const fileName As String = "Test.pdf"
    Dim printTool As ComponentPrinter = New ComponentPrinter(SchedulerControl1)
    printTool.PageSettings.Landscape = True
    printTool.Export(ExportTarget.Pdf, fileName)

    If FileExists(fileName) Then
      Dim proc As New Process
      proc.StartInfo.FileName = fileName
      proc.Start()
    End If
  End Sub


End Class
