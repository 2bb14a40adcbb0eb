' Stand-in for DevExpress XtraScheduler: a plain replacement built on WinForms controls, with only the
' members the programs call. SchedulerStorage holds the appointments the code creates (with their
' custom fields and reminders) and raises ReminderAlert when a reminder falls due; SchedulerControl
' lists the appointments of its active view's interval that pass FilterAppointment.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraScheduler

    Public Enum AppointmentType
        Normal
        Pattern
        Occurrence
        ChangedOccurrence
        DeletedOccurrence
    End Enum

    Public Enum SchedulerViewType
        Day
        Week
        Month
        Timeline
        WorkWeek
        Gantt
        FullWeek
        Agenda
        Year
    End Enum

    Public Enum UsedAppointmentType
        None
        Recurring
        NonRecurring
        All
        Custom
    End Enum

    Public Enum SchedulerMenuItemId
        Custom
        DefaultMenu
        AppointmentMenu
        CellMenu
        RulerMenu
        NewAppointment
        OpenAppointment
        DeleteAppointment
    End Enum

    Public Class AppointmentCustomFieldMapping
        Public Sub New()
        End Sub
        Public Sub New(name As String, member As String)
            Me.Name = name
            Me.Member = member
        End Sub
        Public Property Name As String
        Public Property Member As String
    End Class

    Public Class AppointmentCustomFieldMappingCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentCustomFieldMapping)
        Public Sub AddRange(items As AppointmentCustomFieldMapping())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Named values of an appointment.</summary>
    Public Class CustomFieldCollection
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public Property Item(name As String) As Object
            Get
                Dim v As Object = Nothing
                _values.TryGetValue(name, v)
                Return v
            End Get
            Set(value As Object)
                _values(name) = value
            End Set
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _values.Count
            End Get
        End Property
    End Class

    Public Class Reminder
        Friend Alerted As Boolean
        Private _alertTime As Date

        Public Sub New(appointment As Appointment)
            Me.Appointment = appointment
            _alertTime = appointment.Start.AddMinutes(-15)
        End Sub

        Public ReadOnly Property Appointment As Appointment

        Public Property AlertTime As Date
            Get
                Return _alertTime
            End Get
            Set(value As Date)
                _alertTime = value
                Alerted = False
            End Set
        End Property

        Public Property TimeBeforeStart As TimeSpan
            Get
                Return Appointment.Start - _alertTime
            End Get
            Set(value As TimeSpan)
                AlertTime = Appointment.Start - value
            End Set
        End Property

        Public ReadOnly Property Subject As String
            Get
                Return Appointment.Subject
            End Get
        End Property

        ''' <summary>Turns the reminder off (it is taken from its appointment).</summary>
        Public Function Dismiss() As Boolean
            Appointment.Reminders.Remove(Me)
            Return True
        End Function

        Public Sub Snooze(time As TimeSpan)
            AlertTime = Date.Now.Add(time)
        End Sub
    End Class

    Public Class ReminderCollection
        Inherits System.Collections.ObjectModel.Collection(Of Reminder)
    End Class

    Public Class Appointment
        Private _start As Date = Date.Today
        Private _duration As TimeSpan = TimeSpan.FromMinutes(30)
        Friend Storage As SchedulerStorage

        Public Sub New()
            Me.New(AppointmentType.Normal)
        End Sub

        Public Sub New(type As AppointmentType)
            Me.Type = type
        End Sub

        Public Sub New(type As AppointmentType, start As Date, duration As TimeSpan)
            Me.New(type)
            _start = start
            _duration = duration
        End Sub

        Public Property Id As Object
        Public ReadOnly Property Type As AppointmentType
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Location As String = ""
        Public Property AllDay As Boolean
        Public Property LabelId As Integer
        Public Property StatusId As Integer
        Public Property ResourceId As Object
        Public ReadOnly Property CustomFields As New CustomFieldCollection
        Public ReadOnly Property Reminders As New ReminderCollection

        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value
            End Set
        End Property

        ''' <summary>The end; setting it keeps the start and changes the duration.</summary>
        Public Property [End] As Date
            Get
                Return _start + _duration
            End Get
            Set(value As Date)
                _duration = If(value < _start, TimeSpan.Zero, value - _start)
            End Set
        End Property

        Public Property Duration As TimeSpan
            Get
                Return _duration
            End Get
            Set(value As TimeSpan)
                _duration = If(value < TimeSpan.Zero, TimeSpan.Zero, value)
            End Set
        End Property

        Public ReadOnly Property IsRecurring As Boolean
            Get
                Return Type <> AppointmentType.Normal
            End Get
        End Property

        Public ReadOnly Property HasReminder As Boolean
            Get
                Return Reminders.Count > 0
            End Get
        End Property

        Public ReadOnly Property Reminder As Reminder
            Get
                Return If(Reminders.Count > 0, Reminders(0), Nothing)
            End Get
        End Property

        Public Function CreateNewReminder() As Reminder
            Return New Reminder(Me)
        End Function

        Public Sub Delete()
            If Storage IsNot Nothing Then Storage.Appointments.Remove(Me)
        End Sub
    End Class

    ''' <summary>A list of appointments (selections, the storage's Items).</summary>
    Public Class AppointmentBaseCollection
        Inherits List(Of Appointment)
    End Class

    Public Class AppointmentCollection
        Private ReadOnly _storage As SchedulerStorage
        Private ReadOnly _items As New AppointmentBaseCollection
        Private ReadOnly _new As New HashSet(Of Appointment)

        Friend Sub New(storage As SchedulerStorage)
            _storage = storage
        End Sub

        Public ReadOnly Property CustomFieldMappings As New AppointmentCustomFieldMappingCollection
        Public Property DataSource As Object
        Public Property DataMember As String

        Public ReadOnly Property Items As AppointmentBaseCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Appointment
            Get
                Return _items(index)
            End Get
        End Property

        Public Function Add(apt As Appointment) As Integer
            If apt Is Nothing Then Return -1
            apt.Storage = _storage
            _items.Add(apt)
            _new.Remove(apt)
            _storage.OnChanged()
            Return _items.Count - 1
        End Function

        Public Sub AddRange(apts As Appointment())
            _storage.BeginUpdate()
            Try
                For Each a In apts
                    Add(a)
                Next
            Finally
                _storage.EndUpdate()
            End Try
        End Sub

        Public Sub Remove(apt As Appointment)
            If apt Is Nothing Then Return
            _items.Remove(apt)
            _storage.OnChanged()
        End Sub

        Public Sub Clear()
            _items.Clear()
            _storage.OnChanged()
        End Sub

        Public Function Contains(apt As Appointment) As Boolean
            Return _items.Contains(apt)
        End Function

        ''' <summary>True for an appointment made by CreateAppointment and not yet added.</summary>
        Public Function IsNewAppointment(apt As Appointment) As Boolean
            Return apt IsNot Nothing AndAlso Not _items.Contains(apt)
        End Function

        Friend Sub MarkNew(apt As Appointment)
            _new.Add(apt)
        End Sub
    End Class

    Public Class Resource
        Public Property Id As Object
        Public Property Caption As String = ""
        Public Property Color As Color
    End Class

    Public Class ResourceStorage
        Public ReadOnly Property Items As New List(Of Resource)
        Public Property DataSource As Object
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    Public Class PersistentObjectEventArgs
        Inherits EventArgs
        Public Sub New(obj As Object)
            [Object] = obj
        End Sub
        Public ReadOnly Property [Object] As Object
    End Class
    Public Delegate Sub PersistentObjectEventHandler(sender As Object, e As PersistentObjectEventArgs)

    Public Class PersistentObjectCancelEventArgs
        Inherits PersistentObjectEventArgs
        Public Sub New(obj As Object)
            MyBase.New(obj)
        End Sub
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub PersistentObjectCancelEventHandler(sender As Object, e As PersistentObjectCancelEventArgs)

    Public Class ReminderAlertNotification
        Public Sub New(reminder As Reminder)
            Me.Reminder = reminder
        End Sub
        Public ReadOnly Property Reminder As Reminder
        Public ReadOnly Property ActualAppointment As Appointment
            Get
                Return Reminder.Appointment
            End Get
        End Property
        Public Property Handled As Boolean
        Public Property Ignore As Boolean
    End Class

    Public Class ReminderAlertNotificationCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReminderAlertNotification)
    End Class

    Public Class ReminderEventArgs
        Inherits EventArgs
        Public Sub New(notifications As ReminderAlertNotificationCollection)
            AlertNotifications = notifications
        End Sub
        Public ReadOnly Property AlertNotifications As ReminderAlertNotificationCollection
    End Class
    Public Delegate Sub ReminderEventHandler(sender As Object, e As ReminderEventArgs)

    ''' <summary>Holds appointments and resources; checks reminders on a timer and raises ReminderAlert.</summary>
    Public Class SchedulerStorage
        Inherits Component
        Implements ISupportInitialize

        Private _updateLock As Integer
        Private _changedPending As Boolean
        Private WithEvents _timer As Timer
        Private _enableReminders As Boolean = True

        Public Sub New()
            Appointments = New AppointmentCollection(Me)
            _timer = New Timer() With {.Interval = 15000}
            _timer.Enabled = True
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appointments As AppointmentCollection
        Public ReadOnly Property Resources As New ResourceStorage

        Public Property EnableReminders As Boolean
            Get
                Return _enableReminders
            End Get
            Set(value As Boolean)
                _enableReminders = value
                _timer.Enabled = value
            End Set
        End Property

        Public Property RemindersCheckInterval As Integer
            Get
                Return _timer.Interval
            End Get
            Set(value As Integer)
                _timer.Interval = Math.Max(1000, value)
            End Set
        End Property

        Public Event FilterAppointment As PersistentObjectCancelEventHandler
        Public Event ReminderAlert As ReminderEventHandler
        ''' <summary>
        ''' The stub never raises this event. DevExpress raises AppointmentsChanged when stored
        ''' appointments are modified.
        ''' </summary>
        Public Event AppointmentsChanged As PersistentObjectsEventHandler

        Friend Event StorageChanged As EventHandler

        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Dim apt As New Appointment(type) With {.Storage = Me}
            Appointments.MarkNew(apt)
            Return apt
        End Function

        Public Function CreateAppointment(type As AppointmentType, start As Date, duration As TimeSpan) As Appointment
            Dim apt = CreateAppointment(type)
            apt.Start = start
            apt.Duration = duration
            Return apt
        End Function

        Public Sub BeginUpdate()
            _updateLock += 1
        End Sub

        Public Sub EndUpdate()
            If _updateLock > 0 Then _updateLock -= 1
            If _updateLock = 0 AndAlso _changedPending Then
                _changedPending = False
                RaiseEvent StorageChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Friend Sub OnChanged()
            If _updateLock > 0 Then
                _changedPending = True
            Else
                RaiseEvent StorageChanged(Me, EventArgs.Empty)
            End If
        End Sub

        ''' <summary>Shows the appointments anew (FilterAppointment runs again).</summary>
        Public Sub RefreshData()
            RaiseEvent StorageChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Whether the appointment passes FilterAppointment.</summary>
        Friend Function IsShown(apt As Appointment) As Boolean
            Dim e As New PersistentObjectCancelEventArgs(apt)
            RaiseEvent FilterAppointment(Me, e)
            Return Not e.Cancel
        End Function

        ''' <summary>Raises ReminderAlert for the reminders that are due and not alerted yet.</summary>
        Public Sub TriggerAlerts()
            If Not _enableReminders Then Return
            Dim due As New ReminderAlertNotificationCollection
            Dim now = Date.Now
            For Each apt In Appointments.Items.ToList()
                For Each r In apt.Reminders.ToList()
                    If Not r.Alerted AndAlso r.AlertTime <= now Then
                        r.Alerted = True
                        due.Add(New ReminderAlertNotification(r))
                    End If
                Next
            Next
            If due.Count > 0 Then RaiseEvent ReminderAlert(Me, New ReminderEventArgs(due))
        End Sub

        Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            TriggerAlerts()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class PersistentObjectsEventArgs
        Inherits EventArgs
        Public Property Objects As IList
    End Class
    Public Delegate Sub PersistentObjectsEventHandler(sender As Object, e As PersistentObjectsEventArgs)

    ' ---- time rulers, views ----

    ''' <summary>The time zone a ruler shows (kept as set).</summary>
    Public Class SchedulerTimeZone
        Public Property DaylightBias As TimeSpan
        Public Property DaylightDate As Date
        Public Property DaylightZoneName As String = ""
        Public Property DisplayName As String = ""
        Public Property StandardDate As Date
        Public Property StandardZoneName As String = ""
        Public Property UtcOffset As TimeSpan
    End Class

    Public Class TimeRuler
        Public ReadOnly Property TimeZone As New SchedulerTimeZone
        Public Property UseClientTimeZone As Boolean = True
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Class TimeRulerCollection
        Inherits System.Collections.ObjectModel.Collection(Of TimeRuler)
        Public Sub AddRange(items As TimeRuler())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class SchedulerViewBase
        Friend Owner As SchedulerControl
        Friend Sub New(type As SchedulerViewType, days As Integer)
            Me.Type = type
            _dayCount = days
        End Sub
        Public ReadOnly Property Type As SchedulerViewType
        Public Property Enabled As Boolean = True
        Public Property MenuCaption As String = ""
        Private _dayCount As Integer
        Friend Property DaysShown As Integer
            Get
                Return _dayCount
            End Get
            Set(value As Integer)
                _dayCount = Math.Max(1, value)
                If Owner IsNot Nothing Then Owner.OnIntervalChanged()
            End Set
        End Property
    End Class

    Public Class DayView
        Inherits SchedulerViewBase
        Friend Sub New(type As SchedulerViewType, days As Integer)
            MyBase.New(type, days)
        End Sub
        Public ReadOnly Property TimeRulers As New TimeRulerCollection
        Public Property DayCount As Integer
            Get
                Return DaysShown
            End Get
            Set(value As Integer)
                DaysShown = value
            End Set
        End Property
        ''' <summary>
        ''' The stub stores this value but nothing reads it, and the list shows whole days.
        ''' DevExpress's DayView limits its time cells to the work-time range when this is true.
        ''' </summary>
        Public Property ShowWorkTimeOnly As Boolean
    End Class

    Public Class WorkWeekView
        Inherits DayView
        Friend Sub New()
            MyBase.New(SchedulerViewType.WorkWeek, 5)
        End Sub
    End Class

    Public Class SchedulerViewRepository
        Friend Sub New(owner As SchedulerControl)
            DayView = New DayView(SchedulerViewType.Day, 1) With {.Owner = owner}
            WorkWeekView = New WorkWeekView() With {.Owner = owner}
            WeekView = New SchedulerViewBase(SchedulerViewType.Week, 7) With {.Owner = owner}
            FullWeekView = New SchedulerViewBase(SchedulerViewType.FullWeek, 7) With {.Owner = owner}
            MonthView = New SchedulerViewBase(SchedulerViewType.Month, 35) With {.Owner = owner}
            TimelineView = New SchedulerViewBase(SchedulerViewType.Timeline, 10) With {.Owner = owner}
            GanttView = New SchedulerViewBase(SchedulerViewType.Gantt, 10) With {.Owner = owner}
            AgendaView = New SchedulerViewBase(SchedulerViewType.Agenda, 7) With {.Owner = owner}
        End Sub
        Public ReadOnly Property DayView As DayView
        Public ReadOnly Property WorkWeekView As WorkWeekView
        Public ReadOnly Property WeekView As SchedulerViewBase
        Public ReadOnly Property FullWeekView As SchedulerViewBase
        Public ReadOnly Property MonthView As SchedulerViewBase
        Public ReadOnly Property TimelineView As SchedulerViewBase
        Public ReadOnly Property GanttView As SchedulerViewBase
        Public ReadOnly Property AgendaView As SchedulerViewBase

        Friend Function ViewOf(type As SchedulerViewType) As SchedulerViewBase
            Select Case type
                Case SchedulerViewType.Day : Return DayView
                Case SchedulerViewType.WorkWeek : Return WorkWeekView
                Case SchedulerViewType.Week : Return WeekView
                Case SchedulerViewType.FullWeek : Return FullWeekView
                Case SchedulerViewType.Month : Return MonthView
                Case SchedulerViewType.Timeline : Return TimelineView
                Case SchedulerViewType.Gantt : Return GanttView
                Case Else : Return AgendaView
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Nothing in the stub reads these options, because the list offers no dragging, resizing or
    ''' in-place editing. DevExpress checks them before allowing each action on an appointment.
    ''' </summary>
    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentCopy As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentCreate As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDelete As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentMultiSelect As Boolean = True
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowInplaceEditor As UsedAppointmentType = UsedAppointmentType.All
    End Class

    Public Class TimeInterval
        Public Sub New(start As Date, [end] As Date)
            Me.Start = start
            Me.End = [end]
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
        Public ReadOnly Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
        End Property
    End Class

    ' ---- control events ----

    Public Class AppointmentFormEventArgs
        Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public Property Handled As Boolean
        Public Property DialogResult As DialogResult = DialogResult.None
        Public Property OpenRecurrenceForm As Boolean
        Public Property [ReadOnly] As Boolean
    End Class
    Public Delegate Sub AppointmentFormEventHandler(sender As Object, e As AppointmentFormEventArgs)

    Public Class AppointmentImageInfo
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property Visible As Boolean = True
    End Class

    Public Class AppointmentImageInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of AppointmentImageInfo)
    End Class

    Public Class AppointmentImagesEventArgs
        Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property ImageInfoList As New AppointmentImageInfoCollection
    End Class
    Public Delegate Sub AppointmentImagesEventHandler(sender As Object, e As AppointmentImagesEventArgs)

    ''' <summary>What an appointment looks like in the control (its appearance may be changed).</summary>
    Public Class AppointmentViewInfo
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class AppointmentViewInfoCustomizingEventArgs
        Inherits EventArgs
        Public Sub New(viewInfo As AppointmentViewInfo)
            Me.ViewInfo = viewInfo
        End Sub
        Public ReadOnly Property ViewInfo As AppointmentViewInfo
    End Class
    Public Delegate Sub AppointmentViewInfoCustomizingEventHandler(sender As Object, e As AppointmentViewInfoCustomizingEventArgs)

    ''' <summary>A menu of the scheduler (also used as a submenu).</summary>
    Public Class SchedulerPopupMenu
        Inherits Utils.Menu.DXPopupMenu
        Public Sub New()
        End Sub
        Public Sub New(id As SchedulerMenuItemId)
            Me.Id = id
        End Sub
        Public Property Id As SchedulerMenuItemId = SchedulerMenuItemId.Custom
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menu As SchedulerPopupMenu, point As Point)
            Me.Menu = menu
            Me.Point = point
        End Sub
        Public Property Menu As SchedulerPopupMenu
        Public ReadOnly Property Point As Point
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    ''' <summary>Lists the appointments of the active view's interval that pass the storage's filter.</summary>
    <ToolboxItem(True)>
    Public Class SchedulerControl
        Inherits Control
        Implements ISupportInitialize

        Private WithEvents _storage As SchedulerStorage
        Private ReadOnly _header As Label
        Private WithEvents _list As ListView
        Private _start As Date = Date.Today
        Private _activeViewType As SchedulerViewType = SchedulerViewType.Day
        Private ReadOnly _images As New ImageList() With {.ImageSize = New Size(16, 16), .ColorDepth = ColorDepth.Depth32Bit}

        Public Sub New()
            Views = New SchedulerViewRepository(Me)
            _header = New Label() With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
            _list = New ListView() With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .SmallImageList = _images}
            _list.Columns.Add("Od", 120)
            _list.Columns.Add("Do", 120)
            _list.Columns.Add("Předmět", 200)
            _list.Columns.Add("Místo", 120)
            _list.Columns.Add("Popis", 300)
            Controls.Add(_list)
            Controls.Add(_header)
            Size = New Size(400, 300)
            Services = New Services.SchedulerServices()
            UpdateHeader()
        End Sub

        Public ReadOnly Property Views As SchedulerViewRepository
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property LookAndFeel As New Global.DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Services As Services.SchedulerServices
        Public Property MenuManager As Object
        Public Property GroupType As Integer

        Public ReadOnly Property DayView As DayView
            Get
                Return Views.DayView
            End Get
        End Property

        Public ReadOnly Property WorkWeekView As WorkWeekView
            Get
                Return Views.WorkWeekView
            End Get
        End Property

        Public ReadOnly Property ActiveView As SchedulerViewBase
            Get
                Return Views.ViewOf(_activeViewType)
            End Get
        End Property

        Public Event ActiveViewChanged As EventHandler
        Public Event VisibleIntervalChanged As EventHandler
        Public Event SelectionChanged As EventHandler
        Public Event EditAppointmentFormShowing As AppointmentFormEventHandler
        Public Event InitAppointmentImages As AppointmentImagesEventHandler
        Public Event AppointmentViewInfoCustomizing As AppointmentViewInfoCustomizingEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler

        Public Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                _storage = value
                RefreshList()
            End Set
        End Property

        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                If value.Date = _start Then Return
                _start = value.Date
                OnIntervalChanged()
            End Set
        End Property

        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _activeViewType
            End Get
            Set(value As SchedulerViewType)
                If value = _activeViewType Then Return
                _activeViewType = value
                RaiseEvent ActiveViewChanged(Me, EventArgs.Empty)
                OnIntervalChanged()
            End Set
        End Property

        ''' <summary>The days the active view shows (weeks start on Monday, a month view shows five weeks).</summary>
        Public ReadOnly Property VisibleInterval As TimeInterval
            Get
                Dim first = _start
                Select Case _activeViewType
                    Case SchedulerViewType.Week, SchedulerViewType.WorkWeek, SchedulerViewType.FullWeek
                        first = _start.AddDays(-((CInt(_start.DayOfWeek) + 6) Mod 7))
                End Select
                Return New TimeInterval(first, first.AddDays(ActiveView.DaysShown))
            End Get
        End Property

        Friend Sub OnIntervalChanged()
            RaiseEvent VisibleIntervalChanged(Me, EventArgs.Empty)
            RefreshList()
        End Sub

        Public Property SelectedInterval As TimeInterval

        Public ReadOnly Property SelectedAppointments As AppointmentBaseCollection
            Get
                Dim result As New AppointmentBaseCollection
                For Each it As ListViewItem In _list.SelectedItems
                    result.Add(CType(it.Tag, Appointment))
                Next
                Return result
            End Get
        End Property

        Public Sub GoToToday()
            Start = Date.Today
        End Sub

        Public Sub GoToDate(d As Date)
            Start = d
        End Sub

        Friend Sub NavigateBy(direction As Integer)
            Dim days = ActiveView.DaysShown
            If _activeViewType = SchedulerViewType.Month Then
                Start = _start.AddMonths(direction)
            ElseIf _activeViewType = SchedulerViewType.WorkWeek Then
                Start = _start.AddDays(7 * direction)
            Else
                Start = _start.AddDays(days * direction)
            End If
        End Sub

        Friend Sub Zoom(direction As Integer)
            If _activeViewType = SchedulerViewType.Day Then
                DayView.DayCount = Math.Max(1, DayView.DayCount - direction)
            End If
        End Sub

        Public Overrides Sub Refresh()
            RefreshList()
            MyBase.Refresh()
        End Sub

        Private Sub _storage_StorageChanged(sender As Object, e As EventArgs) Handles _storage.StorageChanged
            RefreshList()
        End Sub

        Private Sub UpdateHeader()
            Dim iv = VisibleInterval
            _header.Text = String.Format(CultureInfo.CurrentCulture, "{0:d} – {1:d}", iv.Start, iv.End.AddDays(-1))
        End Sub

        ''' <summary>Fills the list with the appointments that overlap the visible interval and pass the filter.</summary>
        Private Sub RefreshList()
            UpdateHeader()
            Dim selected = SelectedAppointments
            _list.BeginUpdate()
            Try
                _list.Items.Clear()
                _images.Images.Clear()
                If _storage Is Nothing Then Return
                Dim iv = VisibleInterval
                For Each apt In _storage.Appointments.Items.OrderBy(Function(a) a.Start)
                    If apt.End < iv.Start OrElse apt.Start >= iv.End Then Continue For
                    If Not _storage.IsShown(apt) Then Continue For
                    Dim it As New ListViewItem(apt.Start.ToString("g", CultureInfo.CurrentCulture)) With {.Tag = apt}
                    it.SubItems.Add(apt.End.ToString("g", CultureInfo.CurrentCulture))
                    it.SubItems.Add(apt.Subject)
                    it.SubItems.Add(apt.Location)
                    it.SubItems.Add(apt.Description)
                    Dim vi As New AppointmentViewInfo(apt)
                    RaiseEvent AppointmentViewInfoCustomizing(Me, New AppointmentViewInfoCustomizingEventArgs(vi))
                    If Not vi.Appearance.BackColor.IsEmpty Then it.BackColor = vi.Appearance.BackColor
                    If Not vi.Appearance.ForeColor.IsEmpty Then it.ForeColor = vi.Appearance.ForeColor
                    Dim ie As New AppointmentImagesEventArgs(apt)
                    RaiseEvent InitAppointmentImages(Me, ie)
                    Dim img = ie.ImageInfoList.Where(Function(x) x.Visible AndAlso x.Image IsNot Nothing).Select(Function(x) x.Image).FirstOrDefault()
                    If img IsNot Nothing Then
                        _images.Images.Add(img)
                        it.ImageIndex = _images.Images.Count - 1
                    End If
                    If selected.Contains(apt) Then it.Selected = True
                    _list.Items.Add(it)
                Next
            Finally
                _list.EndUpdate()
            End Try
        End Sub

        Private Sub _list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _list.SelectedIndexChanged
            Dim sel = SelectedAppointments
            If sel.Count > 0 Then
                SelectedInterval = New TimeInterval(sel(0).Start, sel(0).End)
            End If
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub _list_DoubleClick(sender As Object, e As EventArgs) Handles _list.DoubleClick
            Dim sel = SelectedAppointments
            If sel.Count = 0 Then Return
            Dim args As New AppointmentFormEventArgs(sel(0))
            ' The stub ignores Handled, DialogResult and the other arguments once the event
            ' returns, and shows no form of its own. DevExpress opens its built-in appointment
            ' edit form when the handler leaves Handled false.
            RaiseEvent EditAppointmentFormShowing(Me, args)
        End Sub

        Private Sub _list_MouseUp(sender As Object, e As MouseEventArgs) Handles _list.MouseUp
            If e.Button <> MouseButtons.Right Then Return
            Dim hit = _list.HitTest(e.Location)
            If hit.Item IsNot Nothing Then
                hit.Item.Selected = True
            Else
                _list.SelectedItems.Clear()
                Dim iv = VisibleInterval
                SelectedInterval = New TimeInterval(iv.Start, iv.Start.AddDays(1))
            End If
            ' The stub creates this menu empty, so it has items only if a PopupMenuShowing handler
            ' adds them. DevExpress fills the menu with its default commands before raising the
            ' event.
            Dim menu As New SchedulerPopupMenu(If(hit.Item IsNot Nothing, SchedulerMenuItemId.DefaultMenu, SchedulerMenuItemId.CellMenu))
            Dim p = New Point(e.X + _list.Left, e.Y + _list.Top)
            RaiseEvent PopupMenuShowing(Me, New PopupMenuShowingEventArgs(menu, p))
            ' An empty menu is never shown. Without a handler that adds items, a right-click does
            ' nothing visible here, unlike DevExpress, where the default menu appears.
            If menu.Items.Count > 0 Then menu.ShowPopup(Me, p)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshList()
        End Sub

        ' ---- printing ----

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                ' The stub always returns true. DevExpress reports whether its printing library is
                ' available.
                Return True
            End Get
        End Property

        Public Sub ShowPrintPreview()
            Dim link As New XtraPrinting.PrintableComponentLink() With {.Component = Me, .Landscape = True}
            link.ShowPreview()
        End Sub

        Public Sub Print()
            Dim link As New XtraPrinting.PrintableComponentLink() With {.Component = Me, .Landscape = True}
            link.Print()
        End Sub

        ''' <summary>The shown appointments as lines of text (for printing and exports).</summary>
        Friend Function PrintLines() As List(Of String)
            Dim lines As New List(Of String) From {_header.Text}
            For Each it As ListViewItem In _list.Items
                lines.Add(String.Join("   ", it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
            Next
            Return lines
        End Function

    End Class

    ''' <summary>A month calendar that moves its scheduler to the picked date.</summary>
    Public Class DateNavigator
        Inherits MonthCalendar
        Implements ISupportInitialize

        Public Property SchedulerControl As SchedulerControl
        ''' <summary>
        ''' Nothing in the stub reads this or HotDate, so no dates are drawn bold. DevExpress's
        ''' DateNavigator draws the dates that have appointments in bold when BoldAppointmentDates
        ''' is true.
        ''' </summary>
        Public Property BoldAppointmentDates As Boolean = True
        Public Property HotDate As Date?

        Protected Overrides Sub OnDateSelected(drevent As DateRangeEventArgs)
            MyBase.OnDateSelected(drevent)
            If SchedulerControl IsNot Nothing Then SchedulerControl.Start = drevent.Start
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Native

    ''' <summary>Sets an appointment's Id.</summary>
    Public Class AppointmentIdMapping
        Public Sub SetValue(apt As Appointment, value As Object)
            apt.Id = value
        End Sub
        Public Function GetValue(apt As Appointment) As Object
            Return apt.Id
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Services

    Public Class SchedulerStateService
        ''' <summary>
        ''' The stub always returns true for both properties. DevExpress reports the control's
        ''' actual state.
        ''' </summary>
        Public ReadOnly Property IsDataRefreshAllowed As Boolean
            Get
                Return True
            End Get
        End Property
        Public ReadOnly Property IsApplicationIdle As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class SchedulerServices
        Public ReadOnly Property SchedulerState As New SchedulerStateService
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Forms

    ''' <summary>The list of due reminders: open, snooze or dismiss each.</summary>
    Public Class RemindersForm
        Inherits Form

        Private ReadOnly _storage As SchedulerStorage
        Protected Friend lbItems As ReminderListBox
        Protected Friend cbSnooze As XtraEditors.ComboBoxEdit
        Protected Friend btnSnooze As XtraEditors.SimpleButton
        Protected Friend btnDismiss As XtraEditors.SimpleButton
        Protected Friend btnDismissAll As XtraEditors.SimpleButton
        Protected Friend btnOpenItem As XtraEditors.SimpleButton
        Protected Friend lblSubject As XtraEditors.LabelControl
        Protected Friend lblStart As XtraEditors.LabelControl
        Private ReadOnly _snoozeTimes As TimeSpan() = {TimeSpan.FromMinutes(5), TimeSpan.FromMinutes(10), TimeSpan.FromMinutes(15), TimeSpan.FromMinutes(30), TimeSpan.FromHours(1), TimeSpan.FromHours(2), TimeSpan.FromHours(4), TimeSpan.FromDays(1)}

        Public Sub New()
            Me.New(Nothing)
        End Sub

        Public Sub New(storage As SchedulerStorage)
            _storage = storage
            Text = "Připomenutí"
            ClientSize = New Size(454, 291)
            lblSubject = New XtraEditors.LabelControl() With {.Location = New Point(12, 12), .AutoSize = True}
            lblStart = New XtraEditors.LabelControl() With {.Location = New Point(12, 34), .AutoSize = True}
            lbItems = New ReminderListBox() With {.Location = New Point(12, 58), .Size = New Size(430, 140), .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom}
            btnDismissAll = New XtraEditors.SimpleButton() With {.Text = "Zavřít vše", .Location = New Point(12, 206), .Size = New Size(100, 24), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left}
            btnOpenItem = New XtraEditors.SimpleButton() With {.Text = "Otevřít", .Location = New Point(236, 206), .Size = New Size(100, 24), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
            btnDismiss = New XtraEditors.SimpleButton() With {.Text = "Zavřít", .Location = New Point(342, 206), .Size = New Size(100, 24), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
            cbSnooze = New XtraEditors.ComboBoxEdit() With {.Location = New Point(12, 250), .Size = New Size(324, 22), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
            btnSnooze = New XtraEditors.SimpleButton() With {.Text = "Odložit", .Location = New Point(342, 248), .Size = New Size(100, 24), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right}
            For Each t In _snoozeTimes
                cbSnooze.Properties.Items.Add(SnoozeText(t))
            Next
            cbSnooze.SelectedIndex = 0
            Controls.AddRange(New Control() {lblSubject, lblStart, lbItems, btnDismissAll, btnOpenItem, btnDismiss, cbSnooze, btnSnooze})
            AddHandler lbItems.SelectedIndexChanged, Sub() ShowSelected()
            AddHandler lbItems.DoubleClick, Sub() OpenSelected()
            AddHandler btnOpenItem.Click, Sub() OpenSelected()
            AddHandler btnDismiss.Click, Sub() DismissSelected()
            AddHandler btnDismissAll.Click, Sub() DismissAll()
            AddHandler btnSnooze.Click, Sub() SnoozeSelected()
        End Sub

        Private Shared Function SnoozeText(t As TimeSpan) As String
            If t.TotalDays >= 1 Then Return String.Format(CultureInfo.CurrentCulture, "{0} d", t.TotalDays)
            If t.TotalHours >= 1 Then Return String.Format(CultureInfo.CurrentCulture, "{0} h", t.TotalHours)
            Return String.Format(CultureInfo.CurrentCulture, "{0} min", t.TotalMinutes)
        End Function

        Protected ReadOnly Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
        End Property

        ''' <summary>Adds the due reminders to the list and shows the form.</summary>
        Public Overridable Sub OnReminderAlert(e As ReminderEventArgs)
            For Each n In e.AlertNotifications
                If Not lbItems.Reminders.Contains(n.Reminder) Then
                    lbItems.Reminders.Add(n.Reminder)
                    lbItems.Items.Add(n.Reminder.Subject)
                End If
                n.Handled = True
            Next
            If lbItems.Items.Count > 0 AndAlso lbItems.SelectedIndex < 0 Then lbItems.SelectedIndex = 0
            ShowSelected()
            If Not Visible Then Show()
        End Sub

        Private Function SelectedReminder() As Reminder
            Dim i = lbItems.SelectedIndex
            If i < 0 OrElse i >= lbItems.Reminders.Count Then Return Nothing
            Return lbItems.Reminders(i)
        End Function

        Private Sub ShowSelected()
            Dim r = SelectedReminder()
            lblSubject.Text = If(r Is Nothing, "", r.Subject)
            lblStart.Text = If(r Is Nothing, "", r.Appointment.Start.ToString("g", CultureInfo.CurrentCulture))
            btnOpenItem.Enabled = r IsNot Nothing AndAlso CanEditAppointment(r.Appointment)
        End Sub

        Private Sub RemoveSelected()
            Dim i = lbItems.SelectedIndex
            If i < 0 Then Return
            lbItems.Reminders.RemoveAt(i)
            lbItems.Items.RemoveAt(i)
            If lbItems.Items.Count = 0 Then
                Close()
            Else
                lbItems.SelectedIndex = Math.Min(i, lbItems.Items.Count - 1)
                ShowSelected()
            End If
        End Sub

        Private Sub OpenSelected()
            Dim r = SelectedReminder()
            If r IsNot Nothing AndAlso CanEditAppointment(r.Appointment) Then EditAppointment(r.Appointment)
        End Sub

        Private Sub DismissSelected()
            Dim r = SelectedReminder()
            If r Is Nothing Then Return
            r.Dismiss()
            RemoveSelected()
        End Sub

        Private Sub DismissAll()
            For Each r In lbItems.Reminders.ToList()
                r.Dismiss()
            Next
            lbItems.Reminders.Clear()
            lbItems.Items.Clear()
            Close()
        End Sub

        Private Sub SnoozeSelected()
            Dim r = SelectedReminder()
            If r Is Nothing Then Return
            Dim k = Math.Max(0, cbSnooze.SelectedIndex)
            r.Snooze(_snoozeTimes(Math.Min(k, _snoozeTimes.Length - 1)))
            RemoveSelected()
        End Sub

        Protected Overridable Function CanEditAppointment(apt As Appointment) As Boolean
            Return False
        End Function

        Protected Overridable Sub EditAppointment(apt As Appointment)
        End Sub
    End Class

    ''' <summary>The reminder list of a RemindersForm.</summary>
    Public Class ReminderListBox
        Inherits XtraEditors.ListBoxControl
        Implements ISupportInitialize

        Friend ReadOnly Reminders As New List(Of Reminder)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.UI

    ''' <summary>Switches the linked scheduler to its view type.</summary>
    Public Class ViewSelectorItem
        Inherits XtraBars.BarCheckItem
        Public Property SchedulerViewType As SchedulerViewType
        Friend Selector As RibbonViewSelector
        Protected Overrides Sub OnClick(link As XtraBars.BarItemLink)
            MyBase.OnClick(link)
            Dim sc = If(Selector IsNot Nothing, Selector.SchedulerControl, Nothing)
            If sc IsNot Nothing Then sc.ActiveViewType = SchedulerViewType
        End Sub
    End Class

    Public MustInherit Class ViewNavigatorItem
        Inherits XtraBars.BarButtonItem
        Friend Navigator As RibbonViewNavigator
        Protected Overrides Sub OnClick(link As XtraBars.BarItemLink)
            MyBase.OnClick(link)
            Dim sc = If(Navigator IsNot Nothing, Navigator.SchedulerControl, Nothing)
            If sc IsNot Nothing Then Navigate(sc)
        End Sub
        Friend MustOverride Sub Navigate(sc As SchedulerControl)
    End Class

    Public Class ViewNavigatorBackwardItem
        Inherits ViewNavigatorItem
        Public Sub New()
            Caption = "Zpět"
        End Sub
        Friend Overrides Sub Navigate(sc As SchedulerControl)
            sc.NavigateBy(-1)
        End Sub
    End Class

    Public Class ViewNavigatorForwardItem
        Inherits ViewNavigatorItem
        Public Sub New()
            Caption = "Vpřed"
        End Sub
        Friend Overrides Sub Navigate(sc As SchedulerControl)
            sc.NavigateBy(1)
        End Sub
    End Class

    Public Class ViewNavigatorTodayItem
        Inherits ViewNavigatorItem
        Public Sub New()
            Caption = "Dnes"
        End Sub
        Friend Overrides Sub Navigate(sc As SchedulerControl)
            sc.GoToToday()
        End Sub
    End Class

    Public Class ViewNavigatorZoomInItem
        Inherits ViewNavigatorItem
        Public Sub New()
            Caption = "+"
        End Sub
        Friend Overrides Sub Navigate(sc As SchedulerControl)
            sc.Zoom(1)
        End Sub
    End Class

    Public Class ViewNavigatorZoomOutItem
        Inherits ViewNavigatorItem
        Public Sub New()
            Caption = "-"
        End Sub
        Friend Overrides Sub Navigate(sc As SchedulerControl)
            sc.Zoom(-1)
        End Sub
    End Class

    Public Class ViewNavigatorRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class ViewSelectorRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class ViewNavigatorRibbonPage
        Inherits XtraBars.Ribbon.RibbonPage
    End Class

    ''' <summary>Links the ribbon's scheduler items (those LinkItem takes) to a scheduler.</summary>
    Public MustInherit Class RibbonSchedulerLink
        Inherits Component
        Implements ISupportInitialize

        Private _sc As SchedulerControl
        Private _ribbon As XtraBars.Ribbon.RibbonControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property TargetRibbonPageName As String
        Public Property RibbonControl As XtraBars.Ribbon.RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As XtraBars.Ribbon.RibbonControl)
                _ribbon = value
                Link()
            End Set
        End Property

        Public Property SchedulerControl As SchedulerControl
            Get
                Return _sc
            End Get
            Set(value As SchedulerControl)
                _sc = value
                Link()
            End Set
        End Property

        Private Sub Link()
            If _ribbon Is Nothing Then Return
            For Each it In _ribbon.Items
                LinkItem(it)
            Next
        End Sub

        Friend MustOverride Sub LinkItem(it As XtraBars.BarItem)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Link()
        End Sub
    End Class

    ''' <summary>Links the ribbon's navigator items to a scheduler.</summary>
    Public Class RibbonViewNavigator
        Inherits RibbonSchedulerLink

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Friend Overrides Sub LinkItem(it As XtraBars.BarItem)
            Dim n = TryCast(it, ViewNavigatorItem)
            If n IsNot Nothing Then n.Navigator = Me
        End Sub
    End Class

    ''' <summary>Links the ribbon's view selector items to a scheduler.</summary>
    Public Class RibbonViewSelector
        Inherits RibbonSchedulerLink

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Friend Overrides Sub LinkItem(it As XtraBars.BarItem)
            Dim s = TryCast(it, ViewSelectorItem)
            If s IsNot Nothing Then s.Selector = Me
        End Sub
    End Class

    ''' <summary>A combo of the months of the year.</summary>
    Public Class RepositoryItemMonth
        Inherits XtraEditors.Repository.RepositoryItemComboBox

        Public Sub New()
            For m = 1 To 12
                Items.Add(CultureInfo.CurrentCulture.DateTimeFormat.GetMonthName(m))
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraScheduler.Localization

    Public Class SchedulerLocalizer
        ''' <summary>
        ''' The stub leaves this Nothing until code sets it. DevExpress returns its default
        ''' localizer when no custom one has been assigned.
        ''' </summary>
        Public Shared Property Active As SchedulerLocalizer
        Public Overridable Function GetLocalizedString(id As Integer) As String
            ' The stub returns an empty string for every id. DevExpress returns the localized text
            ' for the given string id.
            Return ""
        End Function
    End Class

End Namespace
