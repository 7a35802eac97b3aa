' Holds calendar and reminder data for the application in shared module-level tables that refresh
' in the background. Two System.Threading.Timer instances fire at once and then every 30 seconds.
' Each tick starts a new thread that clones the database layer and queries vwCalendar using the
' subject expression from CalendarSubjectText, optionally limited to entries charged to the logged
' user or their groups. The thread then replaces CalendarDataTable or ReminderDataTable and sets
' the matching Refreshed flag. The remaining functions write changes back: a new entry through the
' edit form, a reminder time, or the solved state.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace

Module mdlCalendar
    ''' <summary>
    ''' Replaced whole by the load thread, never merged, and stays Nothing until the first load
    ''' finishes.
    ''' </summary>
    Public CalendarDataTable As DataTable = Nothing
    ''' <summary>
    ''' The {0} placeholder is filled by String.Format with CalendarSubjectText. There is no WHERE
    ''' clause, so the optional user filter starts with WHERE.
    ''' </summary>
    Public CalendarSQL As String = "SELECT id, document_id, document_person_id, person_id, guid, calendar_date, description, active, " & _
        " solved, solution, case_number, calendar_action_name, person_name, {0} AS subject, reminder, reminder_date " & _
        " FROM vwCalendar "
    ''' <summary>
    ''' Set True after each load pass and never reset here.
    ''' </summary>
    Public CalendarRefreshed As Boolean = False

    Private CalendarDataTimer As System.Threading.Timer = Nothing

    Private ReminderDataTimer As System.Threading.Timer = Nothing
    Public ReminderDataTable As DataTable = Nothing
    Public ReminderRefreshed As Boolean = False

    ''' <summary>
    ''' Prefills the new record through name/value pairs: document_id, then its value, then
    ''' document_person_id, then its value. It returns whatever EditRecord returns, or Nothing after
    ''' a reported error.
    ''' </summary>
    Public Function AddCalendar(ByVal Document As Long?, ByVal DocumentPersonId As Long?) As Long?
        Try
            AddCalendar = EditRecord(New frmCalendar, Nothing, Nothing, New String() {"document_id", Document, "document_person_id", DocumentPersonId})
        Catch ex As Exception
            Errors.Message(ex, True)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' PRIJEPOCETKA kinds count back from StartTime, while every other kind counts forward from the
    ''' current time. With a start of 10:00, PRIJEPOCETKA_15 gives 09:45; MIN_30 chosen at 14:00
    ''' gives 14:30.
    ''' </summary>
    Public Function SetAppointmentReminder(ByVal Id As Long?, ByVal StartTime As DateTime, ByVal EndTime As Object, ByVal Reminder As ReminderType) As DateTime
        Try
            ' Returning Nothing from a DateTime function yields the DateTime default value, and no
            ' row is updated.
            If Id Is Nothing Then Return Nothing

            ' If Reminder matches no case, this default value is what gets stored and returned.
            Dim dateReminder As DateTime = Nothing
            Select Case Reminder
                Case ReminderType.PRIJEPOCETKA_5
                    dateReminder = StartTime.AddMinutes(-5)
                Case ReminderType.PRIJEPOCETKA_10
                    dateReminder = StartTime.AddMinutes(-10)
                Case ReminderType.PRIJEPOCETKA_15
                    dateReminder = StartTime.AddMinutes(-15)
                Case ReminderType.MIN_0
                    dateReminder = Now()
                Case ReminderType.MIN_5
                    dateReminder = Now().AddMinutes(5)
                Case ReminderType.MIN_10
                    dateReminder = Now().AddMinutes(10)
                Case ReminderType.MIN_15
                    dateReminder = Now().AddMinutes(15)
                Case ReminderType.MIN_30
                    dateReminder = Now().AddMinutes(30)
                Case ReminderType.SAT_1
                    dateReminder = Now().AddHours(1)
                Case ReminderType.SAT_2
                    dateReminder = Now().AddHours(2)
                Case ReminderType.SAT_3
                    dateReminder = Now().AddHours(3)
                Case ReminderType.SAT_4
                    dateReminder = Now().AddHours(4)
                Case ReminderType.SAT_5
                    dateReminder = Now().AddHours(5)
                Case ReminderType.SAT_6
                    dateReminder = Now().AddHours(6)
                Case ReminderType.SAT_7
                    dateReminder = Now().AddHours(7)
                Case ReminderType.SAT_8
                    dateReminder = Now().AddHours(8)
                Case ReminderType.SAT_9
                    dateReminder = Now().AddHours(9)
                Case ReminderType.SAT_10
                    dateReminder = Now().AddHours(10)
                Case ReminderType.SAT_11
                    dateReminder = Now().AddHours(11)
                ' DAN_05 maps to 12 hours.
                Case ReminderType.DAN_05
                    dateReminder = Now().AddHours(12)
                Case ReminderType.DAN_1
                    dateReminder = Now().AddDays(1)
                Case ReminderType.DAN_2
                    dateReminder = Now().AddDays(2)
            End Select

            Dim parameters() As DatabaseLayerParameter = Nothing
            ' Parameter names match the @ placeholders in the UPDATE statement.
            AddDabaseLayerParameter(parameters, "id", DatabaseLayerDBType.NUMBER, Id)
            AddDabaseLayerParameter(parameters, "reminder", DatabaseLayerDBType.BOOLEAN, True)
            AddDabaseLayerParameter(parameters, "reminder_date", DatabaseLayerDBType.DateTime, dateReminder)

            ' Setting reminder to 1 with a date makes the entry match the reminder query on a
            ' later refresh.
            Dim strSQL = "UPDATE Calendar SET reminder=@reminder, reminder_date=@reminder_date WHERE id=@id"
            Common.ExecuteSQL(strSQL, parameters)
            Return dateReminder
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Function

    ''' <summary>
    ''' Returns the ExecuteSQL result. A solved entry drops out of the reminder query, which
    ''' excludes solved=1.
    ''' </summary>
    Public Function SetCalendarSolved(ByVal CalendarID As Long, ByVal Solved As Boolean) As Boolean
        Try
            Dim strSQL As String = "UPDATE calendar SET solved=@solved WHERE id=@id"
            Dim parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(parameters, "id", DatabaseLayerDBType.NUMBER, CalendarID)
            AddDabaseLayerParameter(parameters, "solved", DatabaseLayerDBType.BOOLEAN, Solved)

            Return Common.ExecuteSQL(strSQL, parameters)
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds an SQL expression that joins the non-empty fields, each followed by "; ". NULL or
    ''' empty fields are skipped. With case_number 'A1', person_name NULL and calendar_action_name
    ''' 'X', the result is 'A1; X; '. charge_preview is read from the view even though CalendarSQL
    ''' does not list it.
    ''' </summary>
    Public Function CalendarSubjectText() As String
        Return " CASE WHEN ISNULL(case_number,'')='' THEN '' ELSE case_number + '; ' END " & _
               " + CASE WHEN ISNULL(person_name,'')='' THEN '' ELSE 'Osoba: ' + person_name + '; ' END " & _
               " + CASE WHEN ISNULL(calendar_action_name,'')='' THEN '' ELSE calendar_action_name + '; ' END " & _
               " + CASE WHEN ISNULL(charge_preview,'')='' THEN '' ELSE 'Rješavatelj: ' + charge_preview + '; ' END "
    End Function

    Public Sub StartCalendarDataTimer()
        CalendarDataTimer = New System.Threading.Timer(AddressOf CalendarDataTimerCallback)
        ' A due time of 0 gives an immediate first callback, then one every 30000 ms on a
        ' thread-pool thread.
        CalendarDataTimer.Change(0, 30000)
    End Sub

    Public Sub StopCalendarDataTimer()
        ' Dispose stops further callbacks, but the field keeps the disposed instance.
        If CalendarDataTimer IsNot Nothing Then CalendarDataTimer.Dispose()
    End Sub

    Private Sub CalendarDataTimerCallback()
        ' Each tick starts a separate thread, so loads can overlap if one takes longer than 30
        ' seconds.
        LoadCalendarData()
    End Sub

    Public Sub LoadCalendarData()
        Dim thrLoadDocument As New System.Threading.Thread(AddressOf LoadCalendarDataThread)
        thrLoadDocument.Start()
    End Sub

    Private Sub LoadCalendarDataThread()
        ' Errors never leave the thread; execution continues with the next statement.
        On Error Resume Next
        ' Works on a cloned layer rather than the shared one, and exits without touching the table
        ' unless State equals 1.
        Dim dbLayer As DatabaseLayer = CloneDatabaseLayer()
        If dbLayer Is Nothing OrElse dbLayer.State <> 1 Then Exit Sub

        Dim sqlCalendar As String = String.Format(CalendarSQL, CalendarSubjectText())

        ' A single @user_id parameter serves both places it appears in the filter.
        If IsAppFuncEnabled("CALENDAR_ONLY_ME") Then
            sqlCalendar += " WHERE id IN (SELECT calendar_id FROM calendar_charge WHERE user_id=@user_id " +
                           "OR group_id IN (SELECT group_id FROM UsersGroups WHERE user_id=@user_id))"
        End If

        Dim parameters() As DatabaseLayerParameter = Nothing
        ' Added even when the filter is off; the query then simply does not use it.
        AddDabaseLayerParameter(parameters, "user_id", DatabaseLayerDBType.NUMBER, LoggedUserID)
        ' One reference assignment, so readers on other threads see either the old table or the
        ' new one.
        CalendarDataTable = dbLayer.GetDataTable(sqlCalendar, parameters)

        ' Disconnects the clone once the table is loaded.
        dbLayer.Disconnect()
        CalendarRefreshed = True
    End Sub

    Public Sub StartReminderDataTimer()
        ReminderDataTimer = New System.Threading.Timer(AddressOf ReminderDataTimerCallback)
        ReminderDataTimer.Change(0, 30000)
    End Sub

    Public Sub StopReminderDataTimer()
        If ReminderDataTimer IsNot Nothing Then ReminderDataTimer.Dispose()
    End Sub

    Private Sub ReminderDataTimerCallback()
        LoadReminderData()
    End Sub

    Public Sub LoadReminderData()
        Dim thrLoadDocument As New System.Threading.Thread(AddressOf LoadReminderDataThread)
        thrLoadDocument.Start()
    End Sub

    Private Sub LoadReminderDataThread()
        On Error Resume Next
        Dim dbLayer As DatabaseLayer = CloneDatabaseLayer()
        If dbLayer Is Nothing OrElse dbLayer.State <> 1 Then Exit Sub

        ' Selects entries that have the reminder flag, a reminder date and are not solved. ISNULL
        ' treats NULL flags as 0.
        Dim sqlCalendarReminder As String =
        " SELECT id, calendar_date, reminder, reminder_date, {0} AS subject " +
        " FROM vwCalendar " +
        " WHERE ISNULL(reminder,0)=1 AND reminder_date is NOT NULL AND ISNULL(solved,0)!=1 "

        If IsAppFuncEnabled("CALENDAR_ONLY_ME") Then
            ' Starts with AND because this query already has a WHERE clause.
            sqlCalendarReminder += " AND id IN (SELECT calendar_id FROM calendar_charge WHERE user_id=@user_id " +
                                   "OR group_id IN (SELECT group_id FROM UsersGroups WHERE user_id=@user_id))"
        End If

        ' Formatting comes after the filter is appended. The filter has no braces, so
        ' String.Format leaves it unchanged.
        sqlCalendarReminder = String.Format(sqlCalendarReminder, CalendarSubjectText())

        Dim parameters() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(parameters, "user_id", DatabaseLayerDBType.NUMBER, LoggedUserID)
        ReminderDataTable = dbLayer.GetDataTable(sqlCalendarReminder, parameters)

        dbLayer.Disconnect()
        ' Mirrors CalendarRefreshed for the reminder table.
        ReminderRefreshed = True
    End Sub

End Module
