' Small stand-in for the DevExpress.XtraScheduler namespace, written from the callers in this repository.
' The storage holds appointments (added in code or read from its bound data through the field mappings) and
' raises ReminderAlert for reminders that are due. The control lists the appointments of the days it shows
' in a ListView (no calendar grid is drawn) and raises the selection, menu, edit and customizing events.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler.Localization

Namespace DevExpress.XtraScheduler
    Public Enum SchedulerMenuItemId : DefaultMenu : AppointmentMenu : RulerMenu : NewAppointment : NewAllDayEvent : NewRecurringAppointment : OpenAppointment : DeleteAppointment : GotoToday : GotoThisDay : GotoDate : SwitchViewMenu : LabelSubMenu : StatusSubMenu : RestoreOccurrence : End Enum
    Public Enum FieldValueType : [Object] : [String] : [Integer] : [Decimal] : [DateTime] : [Boolean] : End Enum
    Public Enum UsedAppointmentType : None : RecurringOccurrence : All : End Enum
    Public Enum AppointmentType : Normal : Pattern : Occurrence : End Enum
    Public Enum FirstDayOfWeek : System : Sunday : Monday : Tuesday : Wednesday : Thursday : Friday : Saturday : End Enum
    Public Enum SchedulerViewType : Day : WorkWeek : Week : FullWeek : Month : Timeline : Gantt : End Enum

    Public Class TimeOfDayInterval
        Public Sub New()
        End Sub
        Public Sub New(start As TimeSpan, [end] As TimeSpan)
            Me.Start = start : Me.End = [end]
        End Sub
        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan
        Public Sub Assign(source As TimeOfDayInterval)
            Start = source.Start : [End] = source.End
        End Sub
    End Class
    Public Class TimeRuler
        Public Property Caption As String
    End Class
    Public Class SchedulerView
        Public Property Enabled As Boolean = True
        Public Property AllDayAreaScrollBarVisible As Boolean = True
        Public Property TimelineScrollBarVisible As Boolean = True
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
        Public ReadOnly Property WorkTime As New TimeOfDayInterval(TimeSpan.FromHours(8), TimeSpan.FromHours(17))
    End Class
    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New SchedulerView
        Public ReadOnly Property WorkWeekView As New SchedulerView
        Public ReadOnly Property WeekView As New SchedulerView
        Public ReadOnly Property FullWeekView As New SchedulerView
        Public ReadOnly Property MonthView As New SchedulerView
        Public ReadOnly Property TimelineView As New SchedulerView
        Public ReadOnly Property GanttView As New SchedulerView
    End Class
    Public Class SchedulerOptionsCustomization
        Public Property AllowAppointmentDrag As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentDragBetweenResources As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentEdit As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowAppointmentResize As UsedAppointmentType = UsedAppointmentType.All
        Public Property AllowInplaceEditor As UsedAppointmentType = UsedAppointmentType.All
    End Class
    Public Class SchedulerOptionsView
        Public Property FirstDayOfWeek As FirstDayOfWeek
    End Class

    Public Class Reminder
        Friend Sub New(apt As Appointment)
            ' The alert time is the appointment's start itself here; DevExpress reckons it as the
            ' start less the reminder's time before start.
            Appointment = apt : AlertTime = apt.Start
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public Property AlertTime As DateTime
    End Class
    Public Class CustomFieldCollection
        Private ReadOnly values As New Dictionary(Of String, Object)
        Default Public Property Item(name As String) As Object
            Get
                Dim v As Object = Nothing : values.TryGetValue(name, v) : Return v
            End Get
            Set(value As Object)
                values(name) = value
            End Set
        End Property
    End Class
    Public Class Appointment
        Friend Storage As SchedulerStorage
        Friend Sub New(type As AppointmentType)
            Me.Type = type
        End Sub
        Public ReadOnly Property Type As AppointmentType
        Public ReadOnly Property Id As Object
        Public Sub SetId(id As Object)
            _Id = id
        End Sub
        Public Property Start As DateTime = DateTime.Today
        Public Property [End] As DateTime = DateTime.Today
        Public Property AllDay As Boolean
        Public Property Subject As String = ""
        Public Property Location As String = ""
        Public Property Description As String = ""
        Public Property LabelId As Object
        Public Property StatusId As Object
        Public ReadOnly Property CustomFields As New CustomFieldCollection
        Public ReadOnly Property Reminders As New ObjectModel.Collection(Of Reminder)
        Public Property HasReminder As Boolean
            Get
                Return Reminders.Count > 0
            End Get
            Set(value As Boolean)
                If Not value Then Reminders.Clear()
            End Set
        End Property
        Public Function CreateNewReminder() As Reminder
            Return New Reminder(Me)
        End Function
        Public Sub Delete()
            If Storage IsNot Nothing Then Storage.Appointments.Remove(Me)
        End Sub
    End Class
    Public Class AppointmentBaseCollection : Inherits ObjectModel.Collection(Of Appointment)
    End Class

    Public Class AppointmentMappingInfo
        Public Property AppointmentId As String
        Public Property AllDay As String
        Public Property Description As String
        Public Property Start As String
        Public Property [End] As String
        Public Property Label As String
        Public Property Location As String
        Public Property Subject As String
        Public Property Status As String
    End Class
    Public Class AppointmentCustomFieldMapping
        Public Sub New(name As String, member As String, Optional valueType As FieldValueType = FieldValueType.Object)
            Me.Name = name : Me.Member = member : Me.ValueType = valueType
        End Sub
        Public Property Name As String
        Public Property Member As String
        Public Property ValueType As FieldValueType
    End Class
    Public Class ResourceMappingInfo
        Public Property Id As String
        Public Property Caption As String
    End Class
    Public Class ResourceStorage
        Public ReadOnly Property Mappings As New ResourceMappingInfo
        ''' <summary>
        ''' Resources are never read from this source in the stub; DevExpress loads them through the
        ''' mappings.
        ''' </summary>
        Public Property DataSource As Object
    End Class

    Public Class AppointmentStorage : Inherits AppointmentBaseCollection
        Private ReadOnly owner As SchedulerStorage
        Private _dataSource As Object
        Friend Sub New(owner As SchedulerStorage)
            Me.owner = owner
        End Sub
        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public ReadOnly Property CustomFieldMappings As New List(Of AppointmentCustomFieldMapping)
        Public Property CommitIdToDataSource As Boolean
        Public Property ResourceSharing As Boolean
        ' Binding reads one appointment from each row (or item) through the mappings, in place of those held.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                ' The rows are read once, when the source is set: later changes to the source are
                ' not seen and edits to the appointments are not written back, unlike the bound
                ' DevExpress storage; CommitIdToDataSource and ResourceSharing are only stored.
                _dataSource = value : Items.Clear()
                Dim list = If(value Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(value, ""), IList))
                If list IsNot Nothing Then
                    For Each row In list
                        Dim a = owner.CreateAppointment(AppointmentType.Normal), m = Mappings
                        Dim f = Function(member As String) As Object
                                    Dim p = If(String.IsNullOrEmpty(member), Nothing, TypeDescriptor.GetProperties(row)(member))
                                    Dim v = If(p Is Nothing, Nothing, p.GetValue(row))
                                    Return If(TypeOf v Is DBNull, Nothing, v)
                                End Function
                        a.SetId(f(m.AppointmentId))
                        If f(m.Start) IsNot Nothing Then a.Start = CDate(f(m.Start))
                        If f(m.End) IsNot Nothing Then a.End = CDate(f(m.End))
                        a.AllDay = CBool(If(f(m.AllDay), False)) : a.Subject = CStr(If(f(m.Subject), "")) : a.Location = CStr(If(f(m.Location), "")) : a.Description = CStr(If(f(m.Description), ""))
                        a.LabelId = f(m.Label) : a.StatusId = f(m.Status)
                        For Each c In CustomFieldMappings : a.CustomFields(c.Name) = f(c.Member) : Next
                        Items.Add(a)
                    Next
                End If
                owner.OnChanged()
            End Set
        End Property
        Public Function IsNewAppointment(apt As Appointment) As Boolean
            Return Not Contains(apt)
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As Appointment)
            item.Storage = owner : MyBase.InsertItem(index, item) : owner.OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : owner.OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : owner.OnChanged()
        End Sub
    End Class

    Public Class ReminderAlertNotification
        Friend Sub New(r As Reminder)
            Reminder = r
        End Sub
        Public ReadOnly Property Reminder As Reminder
        Public ReadOnly Property ActualAppointment As Appointment
            Get
                Return Reminder.Appointment
            End Get
        End Property
    End Class
    Public Class ReminderEventArgs : Inherits EventArgs
        Friend Sub New(list As IList(Of ReminderAlertNotification))
            AlertNotifications = New ObjectModel.ReadOnlyCollection(Of ReminderAlertNotification)(list)
        End Sub
        Public ReadOnly Property AlertNotifications As ObjectModel.ReadOnlyCollection(Of ReminderAlertNotification)
    End Class
    Public Delegate Sub ReminderEventHandler(sender As Object, e As ReminderEventArgs)

    Public Class SchedulerStorage : Inherits Component : Implements ISupportInitialize
        Private ReadOnly timer As New Timer With {.Interval = 15000}
        Public Event ReminderAlert As ReminderEventHandler
        Friend Event Changed As EventHandler
        Public Sub New()
            Appointments = New AppointmentStorage(Me)
            AddHandler timer.Tick, Sub() CheckReminders()
            timer.Enabled = True
        End Sub
        Public Sub New(container As IContainer)
            Me.New() : container.Add(Me)
        End Sub
        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage
        Public Property EnableReminders As Boolean
            Get
                Return timer.Enabled
            End Get
            Set(value As Boolean)
                timer.Enabled = value
            End Set
        End Property
        ' Milliseconds between two looks for due reminders.
        Public Property RemindersCheckInterval As Integer
            Get
                Return timer.Interval
            End Get
            Set(value As Integer)
                timer.Interval = value
            End Set
        End Property
        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment(type) With {.Storage = Me}
        End Function
        ' Every reminder whose alert time has come is reported until it is removed or moved on.
        Friend Sub CheckReminders()
            Dim due = Appointments.SelectMany(Function(a) a.Reminders).Where(Function(r) r.AlertTime <= DateTime.Now).Select(Function(r) New ReminderAlertNotification(r)).ToList()
            If due.Count > 0 Then RaiseEvent ReminderAlert(Me, New ReminderEventArgs(due))
        End Sub
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class AppointmentOperationEventArgs : Inherits EventArgs
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public Property Allow As Boolean = True
    End Class
    Public Class AppointmentDragEventArgs : Inherits EventArgs
        Public Sub New(apt As Appointment)
            SourceAppointment = apt
        End Sub
        Public ReadOnly Property SourceAppointment As Appointment
        Public Property Allow As Boolean = True
    End Class
    Public Class AppointmentFormEventArgs : Inherits EventArgs
        Public Sub New(apt As Appointment, parent As System.Windows.Forms.Control)
            Appointment = apt : Me.Parent = parent
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property Parent As System.Windows.Forms.Control
        Public Property Handled As Boolean
        Public Property DialogResult As DialogResult
    End Class
    Public Class RemindersFormEventArgs : Inherits EventArgs
        Public Sub New(alerts As ObjectModel.ReadOnlyCollection(Of ReminderAlertNotification))
            AlertNotifications = alerts
        End Sub
        Public ReadOnly Property AlertNotifications As ObjectModel.ReadOnlyCollection(Of ReminderAlertNotification)
        Public Property Handled As Boolean
    End Class
    Public Class AppointmentViewInfo
        Friend Sub New(apt As Appointment)
            Appointment = apt
        End Sub
        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ShowStartTime As Boolean = True
        Public Property ShowEndTime As Boolean = True
    End Class
    Public Class AppointmentViewInfoCustomizingEventArgs : Inherits EventArgs
        Public Sub New(viewInfo As AppointmentViewInfo)
            Me.ViewInfo = viewInfo
        End Sub
        Public ReadOnly Property ViewInfo As AppointmentViewInfo
    End Class
    Public Class PopupMenuShowingEventArgs : Inherits EventArgs
        Public Sub New(menu As SchedulerPopupMenu)
            Me.Menu = menu
        End Sub
        Public ReadOnly Property Menu As SchedulerPopupMenu
    End Class

    Public Class SchedulerMenuItem : Inherits DXMenuItem
        Public Sub New(caption As String, id As SchedulerMenuItemId, click As EventHandler)
            MyBase.New(caption, click) : Me.Id = id
        End Sub
        Public ReadOnly Property Id As SchedulerMenuItemId
    End Class
    Public Class SchedulerPopupMenu : Inherits DXPopupMenu
        Public Sub New(id As SchedulerMenuItemId)
            Me.Id = id
        End Sub
        Public ReadOnly Property Id As SchedulerMenuItemId
        Public Function GetMenuItemById(id As SchedulerMenuItemId) As SchedulerMenuItem
            Return Items.OfType(Of SchedulerMenuItem).FirstOrDefault(Function(i) i.Id = id)
        End Function
        Public Function GetPopupMenuById(id As SchedulerMenuItemId) As SchedulerPopupMenu
            Return Items.OfType(Of SchedulerPopupMenu).FirstOrDefault(Function(i) i.Id = id)
        End Function
        Public Sub RemoveMenuItem(id As SchedulerMenuItemId)
            For Each i In Items.Where(Function(x) (TypeOf x Is SchedulerMenuItem AndAlso CType(x, SchedulerMenuItem).Id = id) OrElse (TypeOf x Is SchedulerPopupMenu AndAlso CType(x, SchedulerPopupMenu).Id = id)).ToList() : Items.Remove(i) : Next
        End Sub
        Public Sub EnableMenuItem(id As SchedulerMenuItemId)
            Dim i = GetMenuItemById(id) : If i IsNot Nothing Then i.Enabled = True
        End Sub
        Public Sub DisableMenuItem(id As SchedulerMenuItemId)
            Dim i = GetMenuItemById(id) : If i IsNot Nothing Then i.Enabled = False
        End Sub
    End Class

    ' A month calendar that moves its scheduler to the day picked on it.
    Public Class DateNavigator : Inherits MonthCalendar : Implements ISupportInitialize
        Private _firstDay As DayOfWeek
        Public Sub New()
            AddHandler DateSelected, Sub(s, e) If SchedulerControl IsNot Nothing Then SchedulerControl.Start = e.Start
        End Sub
        Public Property SchedulerControl As SchedulerControl
        Public ReadOnly Property CalendarAppearance As New CalendarAppearance
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property CellPadding As Padding
        Public Shadows Property FirstDayOfWeek As DayOfWeek
            Get
                Return _firstDay
            End Get
            Set(value As DayOfWeek)
                _firstDay = value : MyBase.FirstDayOfWeek = CType((CInt(value) + 6) Mod 7, Day)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class CalendarAppearance
        Public ReadOnly Property DayCellSpecial As New AppearanceObject
    End Class

    Public Class SchedulerControl : Inherits System.Windows.Forms.Control : Implements ISupportInitialize
        ''' <summary>
        ''' Appointments are shown as rows of a ListView here, one row each, where DevExpress draws
        ''' a calendar with time cells; the view settings in Views and OptionsView are only stored,
        ''' apart from the day view's work start used for new appointments.
        ''' </summary>
        Private ReadOnly list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False}
        Private _storage As SchedulerStorage, _start As DateTime = DateTime.Today, _viewType As SchedulerViewType, updating As Integer, filling As Boolean
        Private ReadOnly selection As New AppointmentBaseCollection
        Public Event AllowAppointmentEdit As EventHandler(Of AppointmentOperationEventArgs)
        Public Event AllowAppointmentResize As EventHandler(Of AppointmentOperationEventArgs)
        ''' <summary>
        ''' AllowAppointmentResize, AllowAppointmentDrag and AppointmentDrag are never raised in
        ''' this stub, which has no dragging or resizing, and the OptionsCustomization values are
        ''' only stored; DevExpress raises them as the user drags or resizes.
        ''' </summary>
        Public Event AllowAppointmentDrag As EventHandler(Of AppointmentOperationEventArgs)
        Public Event AppointmentDrag As EventHandler(Of AppointmentDragEventArgs)
        Public Event RemindersFormShowing As EventHandler(Of RemindersFormEventArgs)
        Public Event EditAppointmentFormShowing As EventHandler(Of AppointmentFormEventArgs)
        Public Event SelectionChanged As EventHandler
        Public Event AppointmentViewInfoCustomizing As EventHandler(Of AppointmentViewInfoCustomizingEventArgs)
        Public Event PopupMenuShowing As EventHandler(Of PopupMenuShowingEventArgs)
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property OptionsCustomization As New SchedulerOptionsCustomization
        Public ReadOnly Property OptionsView As New SchedulerOptionsView
        Public Property MenuManager As IDXMenuManager
        Public Sub New()
            For Each c In {"Date", "Time", "Subject", "Location"} : list.Columns.Add(c, If(c = "Subject", 250, 100)) : Next
            Controls.Add(list)
            AddHandler list.SelectedIndexChanged, AddressOf ListSelectionChanged
            AddHandler list.DoubleClick, Sub() OnDoubleClick(EventArgs.Empty)
            AddHandler list.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler list.MouseUp, AddressOf ListMouseUp
        End Sub
        Public ReadOnly Property DayView As SchedulerView
            Get
                Return Views.DayView
            End Get
        End Property
        Public Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                If _storage IsNot Nothing Then RemoveHandler _storage.Changed, AddressOf StorageChanged : RemoveHandler _storage.ReminderAlert, AddressOf StorageReminderAlert
                _storage = value
                If value IsNot Nothing Then AddHandler value.Changed, AddressOf StorageChanged : AddHandler value.ReminderAlert, AddressOf StorageReminderAlert
                RefreshData()
            End Set
        End Property
        ' The first day shown; the view type sets how many days follow it.
        Public Property Start As DateTime
            Get
                Return _start
            End Get
            Set(value As DateTime)
                _start = value.Date : RefreshData()
            End Set
        End Property
        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _viewType
            End Get
            Set(value As SchedulerViewType)
                _viewType = value : RefreshData()
            End Set
        End Property
        Friend ReadOnly Property DayCount As Integer
            Get
                ' Each view type is a fixed run of days from Start, such as 31 for Month and 7 for
                ' Timeline; DevExpress lays its views out by their own rules, such as whole weeks
                ' in the month view.
                Return {1, 5, 7, 7, 31, 7, 7}(_viewType)
            End Get
        End Property
        Public ReadOnly Property SelectedAppointments As AppointmentBaseCollection
            Get
                Return selection
            End Get
        End Property
        Public Sub BeginUpdate()
            updating += 1
        End Sub
        Public Sub EndUpdate()
            updating = Math.Max(0, updating - 1) : RefreshData()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub
        Private Sub StorageChanged(sender As Object, e As EventArgs)
            RefreshData()
        End Sub
        Private Sub StorageReminderAlert(sender As Object, e As ReminderEventArgs)
            Dim args As New RemindersFormEventArgs(e.AlertNotifications)
            RaiseEvent RemindersFormShowing(Me, args)
            ' Unless a handler sets Handled, this stub shows a plain message box with each
            ' appointment's start and subject, where DevExpress shows its reminders form.
            If Not args.Handled Then MessageBox.Show(String.Join(vbLf, e.AlertNotifications.Select(Function(n) n.ActualAppointment.Start.ToString("g") & "  " & n.ActualAppointment.Subject)), Text)
        End Sub
        Friend Sub RefreshData()
            If updating > 0 Then Return
            filling = True : list.BeginUpdate() : list.Items.Clear()
            If _storage IsNot Nothing Then
                ' Only appointments that start inside the shown days are listed, so one that
                ' begins earlier and runs into them is left out, unlike DevExpress, which shows
                ' every appointment overlapping the visible interval; recurring patterns are not
                ' expanded into occurrences here either.
                For Each a In _storage.Appointments.Where(Function(x) x.Start >= _start AndAlso x.Start < _start.AddDays(DayCount)).OrderBy(Function(x) x.Start)
                    Dim vi As New AppointmentViewInfo(a)
                    RaiseEvent AppointmentViewInfoCustomizing(Me, New AppointmentViewInfoCustomizingEventArgs(vi))
                    Dim time = If(a.AllDay, "", If(vi.ShowStartTime, a.Start.ToShortTimeString(), "") & If(vi.ShowEndTime, " - " & a.End.ToShortTimeString(), ""))
                    ' Of the customized appearance only the font reaches the list here; DevExpress
                    ' also paints its colours.
                    Dim item As New ListViewItem({a.Start.ToShortDateString(), time, a.Subject, a.Location}) With {.Tag = a, .Font = vi.Appearance.Font}
                    list.Items.Add(item) : item.Selected = selection.Contains(a)
                Next
            End If
            For Each gone In selection.Where(Function(a) _storage Is Nothing OrElse Not _storage.Appointments.Contains(a)).ToList() : selection.Remove(gone) : Next
            list.EndUpdate() : filling = False
        End Sub
        Private Sub ListSelectionChanged(sender As Object, e As EventArgs)
            If filling Then Return
            selection.Clear()
            For Each i As ListViewItem In list.SelectedItems : selection.Add(CType(i.Tag, Appointment)) : Next
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        ' The right mouse button opens the appointment menu over an appointment, the default menu elsewhere.
        Private Sub ListMouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            Dim hit = list.HitTest(e.Location).Item
            If hit IsNot Nothing AndAlso Not hit.Selected Then list.SelectedItems.Clear() : hit.Selected = True
            Dim loc = SchedulerLocalizer.Active, menu As SchedulerPopupMenu
            Dim item = Function(id As SchedulerMenuItemId) New SchedulerMenuItem(loc.GetLocalizedString(CType([Enum].Parse(GetType(SchedulerStringId), "MenuCmd_" & id.ToString()), SchedulerStringId)), id, Sub() ExecuteMenuCommand(id))
            If hit IsNot Nothing Then
                ' The menus built here hold only these few items; DevExpress menus also carry
                ' submenus such as the view switcher, label and status.
                menu = New SchedulerPopupMenu(SchedulerMenuItemId.AppointmentMenu)
                For Each id In {SchedulerMenuItemId.OpenAppointment, SchedulerMenuItemId.DeleteAppointment} : menu.Items.Add(item(id)) : Next
            Else
                menu = New SchedulerPopupMenu(SchedulerMenuItemId.DefaultMenu)
                For Each id In {SchedulerMenuItemId.NewAppointment, SchedulerMenuItemId.NewAllDayEvent, SchedulerMenuItemId.NewRecurringAppointment, SchedulerMenuItemId.GotoThisDay, SchedulerMenuItemId.GotoToday} : menu.Items.Add(item(id)) : Next
            End If
            RaiseEvent PopupMenuShowing(Me, New PopupMenuShowingEventArgs(menu))
            If MenuManager IsNot Nothing Then MenuManager.ShowPopupMenu(menu, list, e.Location) Else menu.ShowPopup(list, e.Location)
        End Sub
        Friend Sub ExecuteMenuCommand(id As SchedulerMenuItemId)
            Select Case id
                Case SchedulerMenuItemId.NewAppointment, SchedulerMenuItemId.NewAllDayEvent, SchedulerMenuItemId.NewRecurringAppointment
                    If _storage Is Nothing Then Return
                    ' New recurring appointment makes a plain normal appointment in this stub;
                    ' DevExpress gives it a recurrence pattern.
                    Dim a = _storage.CreateAppointment(AppointmentType.Normal)
                    a.Start = _start.Add(If(id = SchedulerMenuItemId.NewAllDayEvent, TimeSpan.Zero, DayView.WorkTime.Start)) : a.End = a.Start.AddHours(If(id = SchedulerMenuItemId.NewAllDayEvent, 24, 1))
                    a.AllDay = id = SchedulerMenuItemId.NewAllDayEvent
                    ' If no handler sets Handled, nothing is shown here and the new appointment is
                    ' never put into the storage, whereas DevExpress opens its own appointment
                    ' form.
                    RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(a, FindForm()))
                Case SchedulerMenuItemId.OpenAppointment
                    If selection.Count = 0 Then Return
                    Dim allow As New AppointmentOperationEventArgs(selection(0))
                    RaiseEvent AllowAppointmentEdit(Me, allow)
                    If allow.Allow Then RaiseEvent EditAppointmentFormShowing(Me, New AppointmentFormEventArgs(selection(0), FindForm()))
                Case SchedulerMenuItemId.DeleteAppointment
                    For Each a In selection.ToList() : a.Delete() : Next
                Case SchedulerMenuItemId.GotoToday : Start = DateTime.Today
                Case SchedulerMenuItemId.GotoThisDay : If selection.Count > 0 Then Start = selection(0).Start
            End Select
        End Sub

        ' The layout kept is the view type and the list's column widths.
        Public Sub SaveLayoutToXml(path As String)
            Call New XElement("SchedulerControl", New XAttribute("ActiveViewType", _viewType), list.Columns.Cast(Of ColumnHeader).Select(Function(c) New XElement("Column", New XAttribute("Width", c.Width)))).Save(path)
        End Sub
        Public Sub RestoreLayoutFromXml(path As String)
            Dim x = XElement.Load(path), widths = x.Elements("Column").Select(Function(c) CInt(c.Attribute("Width"))).ToList()
            If x.Attribute("ActiveViewType") IsNot Nothing Then ActiveViewType = CType([Enum].Parse(GetType(SchedulerViewType), x.Attribute("ActiveViewType").Value), SchedulerViewType)
            For i = 0 To Math.Min(widths.Count, list.Columns.Count) - 1 : list.Columns(i).Width = widths(i) : Next
        End Sub
    End Class
End Namespace
