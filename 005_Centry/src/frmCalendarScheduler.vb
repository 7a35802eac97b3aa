' Shows calendar entries in a read-only scheduler, with one resource per user, and routes every
' change through separate edit forms and database calls. Load configures field mappings, working
' hours and a localizer, then clears the loading flag so GetCalendarData can copy the shared
' CalendarDataTable into the storage whenever CalendarRefreshed is set; the timer repeats that
' check. Built-in dragging, resizing and inline editing are all refused. Open, delete, status and
' print instead come from a rebuilt context menu, double-click or the Delete key. After each
' change, UpdateAppointment re-reads the single row so the visible appointment matches the
' database.
Imports ObdaBex.Functions

Public Class frmCalendarScheduler
    ''' <summary>
    ''' Stays True until Load has finished configuring the storage; while it is True,
    ''' GetCalendarData returns at once, so an early timer tick cannot bind data to half-configured
    ''' mappings.
    ''' </summary>
    Private _Loading As Boolean = True
    ''' <summary>
    ''' Set on the first Activated event and never cleared; it gates layout saving so that layout
    ''' events raised while the form is being built do not overwrite the layout restored in Load.
    ''' </summary>
    Private _Activated As Boolean = False

    Private Sub frmCalendarScheduler_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        _Activated = True
    End Sub
    Private Sub frmCalendarScheduler_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dt As DataTable
        Dim strSQL As String

        ' Restores the saved scheduler layout before any data is bound; SC_Layout writes it back
        ' under the same key, "Scheduler".
        RestoreLayoutFromXML(SC, "Scheduler")

        ' Each user row becomes a scheduler resource, with its id as the key and display_name as
        ' the caption, sorted by name.
        strSQL = "SELECT id, display_name FROM vwUsers ORDER BY display_name"
        dt = Common.GetDataTable(strSQL)

        SS.Resources.Mappings.Id = "id"
        SS.Resources.Mappings.Caption = "display_name"
        SS.Resources.DataSource = dt

        With SS.Appointments.Mappings
            .AppointmentId = "id"
            .AllDay = "allday"
            .Description = "description"
            ' Start and End both map to calendar_date, so each entry is a zero-length appointment
            ' at that moment; UpdateAppointment repeats the same rule when it refreshes a single
            ' appointment.
            .Start = "calendar_date"
            .End = "calendar_date"
            .Label = "label"
            .Location = "location"
            .Subject = "subject"
            .Status = "solved"
        End With
        ' Lets one appointment be assigned to several user resources at once.
        SS.Appointments.ResourceSharing = True
        SC.Start = Now().Date

        ' Custom fields are registered here, before GetCalendarData sets the appointment data
        ' source, so these columns are read into each appointment's CustomFields when the data is
        ' bound.
        SS.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("guid", "guid", DevExpress.XtraScheduler.FieldValueType.String))
        SS.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("document_id", "document_id", DevExpress.XtraScheduler.FieldValueType.Integer))
        SS.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("document_person_id", "document_person_id", DevExpress.XtraScheduler.FieldValueType.Integer))
        SS.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("case_number", "case_number", DevExpress.XtraScheduler.FieldValueType.String))
        SS.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("solved", "solved", DevExpress.XtraScheduler.FieldValueType.DateTime))

        ' Only the time-of-day part of the configured start and end values is used, so the date
        ' part of those settings has no effect on the highlighted working hours.
        SC.DayView.WorkTime.Assign(New DevExpress.XtraScheduler.TimeOfDayInterval(AppConfig.WorkingHourStart.Value.TimeOfDay, AppConfig.WorkingHourEnd.Value.TimeOfDay))
        ' SchedulerLocalizer.Active is a static setting, so this localizer replaces the strings
        ' for every scheduler control in the process, not only this form.
        DevExpress.XtraScheduler.Localization.SchedulerLocalizer.Active = New MyLocalizer()
        ' Cleared just before the first load so that the GetCalendarData call below is not
        ' rejected by its own loading check.
        _Loading = False

        GetCalendarData()
    End Sub
    ''' <summary>
    ''' Inline editing, resizing and dragging are all refused, so an appointment can only change
    ''' through the edit form and the database round trip.
    ''' </summary>
    Private Sub SC_AllowAppointmentEdit(sender As Object, e As DevExpress.XtraScheduler.AppointmentOperationEventArgs) Handles SC.AllowAppointmentEdit
        e.Allow = False
    End Sub
    Private Sub SC_AllowAppointmentResize(sender As Object, e As DevExpress.XtraScheduler.AppointmentOperationEventArgs) Handles SC.AllowAppointmentResize
        e.Allow = False
    End Sub
    ''' <summary>
    ''' Marking the event handled stops the built-in reminders window from appearing.
    ''' </summary>
    Private Sub SC_RemindersFormShowing(sender As Object, e As DevExpress.XtraScheduler.RemindersFormEventArgs) Handles SC.RemindersFormShowing
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Saves the layout on every layout pass once the form has been activated and the control has a
    ''' window handle; On Error Resume Next keeps a failed save from interrupting layout.
    ''' </summary>
    Private Sub SC_Layout(sender As Object, e As LayoutEventArgs) Handles SC.Layout
        On Error Resume Next

        If _Activated AndAlso SC.IsHandleCreated Then
            SaveLayoutToXML(SC, "Scheduler")
        End If
    End Sub
    Private Sub SC_AllowAppointmentDrag(sender As Object, e As DevExpress.XtraScheduler.AppointmentOperationEventArgs) Handles SC.AllowAppointmentDrag
        e.Allow = False
    End Sub
    ''' <summary>
    ''' Replaces the built-in appointment form. A new appointment (no Id yet) is entered through
    ''' frmCalendar, while an existing one is opened through CalendarOpen.
    ''' </summary>
    Private Sub SC_EditAppointmentFormShowing(sender As Object, e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles SC.EditAppointmentFormShowing
        Dim Frm As frmCalendar = Nothing
        Try
            Frm = New frmCalendar
            ' Handled = True suppresses the scheduler's own dialog; the result is reported back
            ' through e.DialogResult.
            e.Handled = True
            ' A Nothing Id means the appointment has not come from the database yet, so the
            ' transaction manager is started in New mode with an empty key and no default values.
            If e.Appointment.Id Is Nothing Then
                With Frm
                    .TM.Common = Common
                    .TM.PrimaryKeyValue = ""
                    .TM.DefaultValues = New SortedList
                    .TM.Command(ObdaBex.Database.TransactionManager.CommandType.[New])
                End With
                e.DialogResult = Frm.ShowDialog(e.Parent)
                ' The appointment is added only on OK and only if the storage still treats it as
                ' new; it is first filled from the database using the primary key the dialog
                ' saved.
                If e.DialogResult = Windows.Forms.DialogResult.OK AndAlso SS.Appointments.IsNewAppointment(e.Appointment) Then
                    UpdateAppointment(e.Appointment, CLng(Frm.TM.PrimaryKeyValue))
                    SS.Appointments.Add(e.Appointment)
                End If
            Else
                ' An existing appointment is opened through the same path as double-click, which
                ' works on the first selected appointment, not necessarily on e.Appointment.
                CalendarOpen(Me, New EventArgs)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        Finally
            ' Frm is created before the branch, so it is disposed here on both paths and after an
            ' exception.
            If Frm IsNot Nothing Then Frm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The Delete key goes through CalendarDelete, which asks for confirmation and deletes in the
    ''' database, not through the scheduler's own delete.
    ''' </summary>
    Private Sub SC_KeyDown(sender As Object, e As KeyEventArgs) Handles SC.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then
                CalendarDelete(Nothing, Nothing)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub SC_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SC.SelectionChanged
        Try
            Dim I As Integer = SC.SelectedAppointments.Count
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Runs as each appointment is drawn. An appointment whose solved field DBNullBool reads as
    ''' true is drawn in strikeout, and only the start time is shown, which suits the zero-length
    ''' appointments.
    ''' </summary>
    Private Sub SC_AppointmentViewInfoCustomizing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs) Handles SC.AppointmentViewInfoCustomizing
        On Error Resume Next

        If Functions.DBNullBool(e.ViewInfo.Appointment.CustomFields("solved")) Then
            e.ViewInfo.Appearance.Font = New Font(e.ViewInfo.Appearance.Font, FontStyle.Strikeout)
        End If
        e.ViewInfo.ShowStartTime = True
        e.ViewInfo.ShowEndTime = False
    End Sub
    ''' <summary>
    ''' Rebuilds the context menus. The cell and time-ruler menus get identical changes: entries for
    ''' creating appointments and switching views are removed, the go-to items are enabled, and
    ''' captions are replaced with local text.
    ''' </summary>
    Private Sub SC_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PopupMenuShowingEventArgs) Handles SC.PopupMenuShowing
        If e.Menu.Id = DevExpress.XtraScheduler.SchedulerMenuItemId.DefaultMenu Then
            ' Modify items in the default menu
            e.Menu.DisableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewAllDayEvent) ' disable a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewAppointment)        ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewRecurringAppointment)        ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.SwitchViewMenu)        ' hide a menu item
            e.Menu.EnableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoToday)
            e.Menu.EnableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoThisDay)

            Dim I As DevExpress.XtraScheduler.SchedulerMenuItem
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.RestoreOccurrence)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Novi zadatak"                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoDate)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Idi na datum..."                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoToday)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Danas"                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoThisDay)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Idi na označeni datum"                     ' modify its caption
            End If
        ElseIf e.Menu.Id = DevExpress.XtraScheduler.SchedulerMenuItemId.RulerMenu Then
            ' Same changes as the default cell menu, applied to the menu shown on the time ruler.
            e.Menu.DisableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewAllDayEvent) ' disable a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewAppointment)        ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.NewRecurringAppointment)        ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.SwitchViewMenu)        ' hide a menu item
            e.Menu.EnableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoToday)
            e.Menu.EnableMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoThisDay)

            Dim I As DevExpress.XtraScheduler.SchedulerMenuItem
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.RestoreOccurrence)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Novi zadatak"                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoDate)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Idi na datum..."                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoToday)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Danas"                     ' modify its caption
            End If
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.GotoThisDay)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Idi na označeni datum"                     ' modify its caption
            End If
        ElseIf e.Menu.Id = DevExpress.XtraScheduler.SchedulerMenuItemId.AppointmentMenu Then
            ' Built-in status, label and delete entries are removed, and custom items are added
            ' below, each bound to a handler in this form that works on SC.SelectedAppointments.
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.StatusSubMenu)        ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.LabelSubMenu)                ' hide a menu item
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.DeleteAppointment)                ' hide a menu item
            Dim I As DevExpress.XtraScheduler.SchedulerMenuItem = Nothing
            Dim Button As DevExpress.Utils.Menu.DXMenuItem = Nothing
            I = e.Menu.GetMenuItemById(DevExpress.XtraScheduler.SchedulerMenuItemId.OpenAppointment)         ' get a menu item by its ID
            If Not I Is Nothing Then
                I.Caption = "&Otvori (izmjeni)"                     ' modify its caption
                I.Image = My.Resources.document_edit_16
                I.Enabled = True
                I.Visible = False
            End If
            e.Menu.RemoveMenuItem(DevExpress.XtraScheduler.SchedulerMenuItemId.OpenAppointment)        ' hide a menu item
            ' The custom open item calls CalendarOpen, which logs the action and goes through
            ' EditRecord instead of the built-in form.
            Button = New DevExpress.Utils.Menu.DXMenuItem("Otvori", AddressOf CalendarOpen)
            Button.Image = My.Resources.document_edit_16
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)
            Button = New DevExpress.Utils.Menu.DXMenuItem("Obriši", AddressOf CalendarDelete)
            Button.BeginGroup = True
            Button.Image = My.Resources.delete_16
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)

            Dim J As DevExpress.XtraScheduler.SchedulerPopupMenu
            J = e.Menu.GetPopupMenuById(DevExpress.XtraScheduler.SchedulerMenuItemId.LabelSubMenu)
            If Not J Is Nothing Then
                J.Caption = "Boja (labela)"
                J.BeginGroup = True
            End If
            ' The unsolved and solved items act on every selected appointment, while the open and
            ' open-case items act on the first one only.
            Button = New DevExpress.Utils.Menu.DXMenuItem("Status nezavršen", AddressOf CalendarStatusUnSolved)
            Button.BeginGroup = True
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)
            Button = New DevExpress.Utils.Menu.DXMenuItem("Status završen", AddressOf CalendarStatusSolved)
            Button.BeginGroup = False
            Button.Image = My.Resources.check_16
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)
            Button = New DevExpress.Utils.Menu.DXMenuItem("Otvori predmet", AddressOf CalendarOpenCase)
            Button.BeginGroup = True
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)

            ' Printing passes the whole scheduler control to PrintCalendar, not just the
            ' selection.
            Button = New DevExpress.Utils.Menu.DXMenuItem("Ispis", AddressOf CalendarPrint)
            Button.BeginGroup = True
            Button.Image = My.Resources.printer_16
            DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(Button)
        End If
    End Sub
#Region "Druge stavke u kalendaru"
    ''' <summary>
    ''' Deletes all selected appointments after one confirmation. For each one, an event log entry
    ''' is written first, then the database row is deleted, then the appointment is removed from the
    ''' storage.
    ''' </summary>
    Private Sub CalendarDelete(source As Object, e As EventArgs)
        Try
            Dim Appointment As DevExpress.XtraScheduler.Appointment
            Dim ID As Long?
            Dim I As Integer

            ' Nothing is selected, so no question is asked.
            If SC.SelectedAppointments.Count <= 0 Then Exit Sub
            If MsgBox("Obrisati označene stavke?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Appointment = Nothing
                ' Walks from the last index down so that, if deleting an appointment drops it from
                ' the selection, the indices still to be visited do not shift.
                For I = SC.SelectedAppointments.Count - 1 To 0 Step -1
                    Appointment = SC.SelectedAppointments(I)
                    ID = Appointment.Id
                    If ID IsNot Nothing Then
                        ' Appointments without an Id have no database row, so they are skipped
                        ' without logging or deleting.
                        CreateEventLog(mdlEnumerators.DataObjectType.Calendar, mdlEnumerators.eActionMode.DELETE, ID.Value, 0, "")
                        ' The first failed database delete stops the loop; appointments not yet
                        ' visited remain, and the reminder refresh below is skipped.
                        If Not Common.DeleteDataRow("calendar", ID.ToString, "") Then
                            Exit Sub
                        Else
                            Appointment.Delete()
                        End If
                    End If
                Next
                ' Reminders are refreshed once, after all deletions have succeeded.
                AppMainForm.GetReminderData()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens only the first selected appointment in frmCalendar through EditRecord. When EditRecord
    ''' returns a key, that row is re-read into the same appointment so the changes are shown
    ''' without a full reload.
    ''' </summary>
    Private Sub CalendarOpen(source As Object, e As EventArgs)
        Try
            Dim Appointment As DevExpress.XtraScheduler.Appointment
            Dim ID As Long?

            If SC.SelectedAppointments.Count <= 0 Then Exit Sub
            ' With several appointments selected, only index 0 is opened.
            Appointment = SC.SelectedAppointments(0)
            ID = CLng(Appointment.Id)
            CreateEventLog(mdlEnumerators.DataObjectType.Calendar, mdlEnumerators.eActionMode.OPEN, ID.Value, 0, "")
            ' The returned key is taken as Nothing when no record comes back, in which case the
            ' appointment is left as it was.
            ID = EditRecord(New frmCalendar, ID, AppMainForm, New String() {})
            If ID IsNot Nothing Then
                UpdateAppointment(Appointment, ID)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the Id of the first selected appointment, or Nothing when the selection is empty.
    ''' </summary>
    Private Function GetSelectedCalendarID() As Long?
        If SC.SelectedAppointments.Count <= 0 Then
            Return Nothing
        Else
            Return SC.SelectedAppointments(0).Id
        End If
    End Function
    ''' <summary>
    ''' Marks every selected appointment as not solved in the database, one at a time, and refreshes
    ''' each from its row. The first failing SetCalendarSolved call stops the loop and skips the
    ''' final reminder refresh.
    ''' </summary>
    Private Sub CalendarStatusUnSolved(source As Object, e As EventArgs)
        Dim Appointment As DevExpress.XtraScheduler.Appointment
        Dim ID As Long?

        Try
            If SC.SelectedAppointments.Count <= 0 Then Exit Sub
            For Each Appointment In SC.SelectedAppointments
                ID = Appointment.Id
                If Not SetCalendarSolved(ID.Value, False) Then
                    Exit Sub
                End If
                UpdateAppointment(Appointment, ID)
            Next
            AppMainForm.GetReminderData()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of CalendarStatusUnSolved that passes True. Example: with three appointments selected
    ''' and the second update failing, only the first one is refreshed and shown struck through.
    ''' </summary>
    Private Sub CalendarStatusSolved(source As Object, e As EventArgs)
        Dim Appointment As DevExpress.XtraScheduler.Appointment
        Dim ID As Long?

        Try
            If SC.SelectedAppointments.Count <= 0 Then Exit Sub
            For Each Appointment In SC.SelectedAppointments
                ID = CLng(Appointment.Id)
                If Not SetCalendarSolved(ID.Value, True) Then
                    Exit Sub
                End If
                UpdateAppointment(Appointment, ID)
            Next
            AppMainForm.GetReminderData()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the case linked through the document_id custom field of the first selected
    ''' appointment; appointments with no linked document do nothing.
    ''' </summary>
    Private Sub CalendarOpenCase(source As Object, e As EventArgs)
        Dim ID As Long?

        Try
            If SC.SelectedAppointments.Count <= 0 Then Exit Sub
            ID = SC.SelectedAppointments(0).CustomFields("document_id")
            If ID Is Nothing Then Exit Sub
            CaseOpen(ID)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub CalendarPrint(source As Object, e As EventArgs)
        PrintCalendar(SC, "Ispis - Kalendar", True)
    End Sub
    ''' <summary>
    ''' Reloads one appointment from its database row. The query text is CalendarSQL with
    ''' CalendarSubjectText inserted at {0}, narrowed by a parameterized id filter.
    ''' </summary>
    Private Sub UpdateAppointment(ByRef Appointment As DevExpress.XtraScheduler.Appointment, ID As Long?)
        Try
            Dim strSQL As String
            Dim Parameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            Dim R As DataRow

            ' Without a key there is no row to read, which covers a cancelled EditRecord.
            If ID Is Nothing Then Exit Sub
            strSQL = String.Format(CalendarSQL, CalendarSubjectText()) & " WHERE id=@id"
            AddDabaseLayerParameter(Parameters, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, ID)
            ' Takes the first row; if the id matches no row, the resulting exception is caught
            ' below and shown instead of changing the appointment.
            R = Common.GetDataTable(strSQL, Parameters).Rows(0)
            With Appointment
                ' SetId attaches the key, which is what moves a freshly created appointment from
                ' "new" to one that later delete and status calls will act on.
                .SetId(ID)
                .Start = R.Item("calendar_date")
                .End = R.Item("calendar_date")
                .CustomFields("solved") = Functions.DBNullBool(R.Item("solved"))
                .CustomFields("description") = Functions.DBNullStr(R.Item("description"))
                .CustomFields("solution") = Functions.DBNullStr(R.Item("solution"))
                .CustomFields("guid") = Functions.DBNullStr(R.Item("guid"))
                .CustomFields("document_id") = Functions.DBNullNothing(R.Item("document_id"))
                .CustomFields("document_person_id") = Functions.DBNullNothing(R.Item("document_person_id"))
                .CustomFields("calendar_action_name") = Functions.DBNullStr(R.Item("calendar_action_name"))
                .CustomFields("case_number") = Functions.DBNullStr(R.Item("case_number"))
                .CustomFields("person_name") = Functions.DBNullStr(R.Item("person_name"))
                .CustomFields("reminder") = Functions.DBNullBool(R.Item("reminder"))
                .CustomFields("reminder_date") = Functions.DBNullDate(R.Item("reminder_date"))
                .Subject = Functions.DBNullStr(R.Item("subject"))
                ' Location is cleared, so any location text from the bound data is not shown after
                ' a single-row refresh.
                .Location = ""
            End With
            ' The refreshed appointment is passed to the main form for its reminder, and the
            ' reminder data is reloaded, on every call, including each pass of the status loops.
            AppMainForm.SetReminder(Appointment)
            AppMainForm.GetReminderData()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Also refuses drags while in progress, together with the check in SC_AllowAppointmentDrag.
    ''' </summary>
    Private Sub SC_AppointmentDrag(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentDragEventArgs) Handles SC.AppointmentDrag
        e.Allow = False
    End Sub

    ''' <summary>
    ''' Double-click always opens the first selected appointment, whatever point was clicked.
    ''' </summary>
    Private Sub SC_DoubleClick(sender As Object, e As EventArgs) Handles SC.DoubleClick
        CalendarOpen(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Each tick only checks whether the shared calendar data has changed; the reload work happens
    ''' only when GetCalendarData finds CalendarRefreshed set.
    ''' </summary>
    Private Sub CalendarTimer_Tick(sender As Object, e As EventArgs) Handles CalendarTimer.Tick
        GetCalendarData()
    End Sub
    ''' <summary>
    ''' Binds the shared CalendarDataTable to the storage only when loading has finished, another
    ''' part of the program has set CalendarRefreshed, and the table exists.
    ''' </summary>
    Private Sub GetCalendarData()
        If _Loading Then Exit Sub
        If Not CalendarRefreshed OrElse CalendarDataTable Is Nothing Then
            Exit Sub
        End If
        SC.BeginUpdate()
        ' A copy is bound, so later changes to the shared table do not reach the scheduler until
        ' the next refresh; BeginUpdate and EndUpdate group the rebinding into one repaint.
        SS.Appointments.DataSource = CalendarDataTable.Copy
        AppMainForm.GetReminderData()
        SC.EndUpdate()
        ' Clearing the flag after binding makes later ticks idle until the shared data is marked
        ' refreshed again.
        CalendarRefreshed = False
    End Sub
    ''' <summary>
    ''' Overrides two scheduler message strings and leaves every other id to the base localizer.
    ''' </summary>
    Public Class MyLocalizer
        Inherits DevExpress.XtraScheduler.Localization.SchedulerLocalizer
        Public Overrides Function GetLocalizedString(ByVal id As DevExpress.XtraScheduler.Localization.SchedulerStringId) As String
            ' For the recurrence message, "{0}" leaves only the inserted value with no surrounding
            ' text.
            If id = DevExpress.XtraScheduler.Localization.SchedulerStringId.MessageBox_Recur Then
                Return "{0}"
            ElseIf id = DevExpress.XtraScheduler.Localization.SchedulerStringId.MessageBox_SingleDay Then
                Return "Do {0}"
            End If
            Return MyBase.GetLocalizedString(id)
        End Function
    End Class
End Class
