' Edits one calendar entry and the users and groups charged with it. TM_Pre_Bind builds ChargeTB,
' a grid list of every user and group with a checked flag, and takes any parent or person defaults
' passed in for a new entry. TM_Post_Bind then loads the entry's calendar_charge rows into
' CalendarChargeTB and ticks the matching ChargeTB rows, so it depends on ChargeTB already
' existing. The buttons and the grid checkbox only change the checked flags and the solver label.
' Saving writes the main record through TM and then brings CalendarChargeTB into line with the
' checked flags, all in one transaction.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Workspace

Public Class frmCalendar
    ''' <summary>
    ''' Set only in TM_Pre_Bind from a default value, and applied to the form in frmCalendar_Load
    ''' for a new entry.
    ''' </summary>
    Private NewDocumentPersonId As Long?
    Private NewParentId As Long?
    ''' <summary>
    ''' One row per user or group, with columns id, type ('U' or 'G'), name, checked and image; it
    ''' is the Grid's data source and is never written back to the database.
    ''' </summary>
    Private WithEvents ChargeTB As DataTable = Nothing
    ''' <summary>
    ''' Rows of calendar_charge for this entry, each with either user_id or group_id filled.
    ''' </summary>
    Private CalendarChargeTB As DataTable = Nothing
    ''' <summary>
    ''' The icons are converted to PNG bytes once per form and copied into each ChargeTB row's image
    ''' column.
    ''' </summary>
    Private bUser As Byte() = ImageToByteArray(My.Resources.user_16, Imaging.ImageFormat.Png)
    Private bGroup As Byte() = ImageToByteArray(My.Resources.group_16, Imaging.ImageFormat.Png)

    ''' <summary>
    ''' Order matters here: validate, compute the reminder, save the main record, reconcile charges,
    ''' commit, and only then log.
    ''' </summary>
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try
            'Provjeri obavezna polja
            If IsFieldValueValidWithMessage(CalendarDate) = False Then
                Dim f As Form = CalendarDate.FindForm
                Exit Sub
            End If
            
            'Ako nije odabran niti jedan rješavatelj
            If CheckedChargedItemsCount() <= 0 Then
                ShowMessage("Odredite rješavatelja.", "")
                Exit Sub
            End If

            'Reminder datum
            SetReminderDate()

            'Odredi tip unosa
            Dim ActionType As eActionMode
            ' An empty key means the record is not in the database yet; the mode chosen here is
            ' what the event log records.
            If TM.PrimaryKeyValue <> "" Then ActionType = eActionMode.UPDATE Else ActionType = eActionMode.INSERT

            'Pokreni transakciju
            Common.BeginTransaction()

            'Spremi podatke u bazu
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then
                Common.RollbackTransaction()
                Exit Sub
            End If

            'Prihvati nove redove u ChargeTB
            ChargeTB.AcceptChanges()

            'Poveži izabrane osobe s objektom
            Dim bFound As Boolean = False
            Dim DTIndex As Integer = -1

            ' For each user or group, look for a live charge row with the same id: if it is
            ' checked and not found, a row is added; if it is unchecked and found, that row is
            ' deleted. For example, checked user 5 with no row gains a row with user_id 5, and
            ' unchecked group 3 with a row loses it.
            For Each DR As DataRow In ChargeTB.Rows
                bFound = False
                DTIndex = -1
                If DR.RowState <> DataRowState.Deleted Then
                    For Each DR2 As DataRow In CalendarChargeTB.Rows
                        ' The index is raised before the Deleted test, so it stays equal to the
                        ' row's position in Rows for the Delete call below.
                        DTIndex += 1
                        If (DR2.RowState <> DataRowState.Deleted) Then
                            ' Type decides which column is compared, so a user and a group that
                            ' share an id never match each other.
                            If (DR.Item("type") = "U" AndAlso (DBNullLong(DR2.Item("user_id")) = DR.Item("id"))) OrElse
                                (DR.Item("type") = "G" AndAlso (DBNullLong(DR2.Item("group_id")) = DR.Item("id"))) Then
                                bFound = True
                                Exit For
                            End If
                        End If
                    Next
                    If bFound = False AndAlso DR.Item("checked") = True Then
                        Dim NewRow As DataRow = CalendarChargeTB.NewRow
                        If DR.Item("type") = "U" Then NewRow.Item("user_id") = DR.Item("id")
                        If DR.Item("type") = "G" Then NewRow.Item("group_id") = DR.Item("id")
                        CalendarChargeTB.Rows.Add(NewRow)
                    End If
                    If bFound = True AndAlso DR.Item("checked") = False Then
                        CalendarChargeTB.Rows(DTIndex).Delete()
                    End If
                End If
            Next

            'Popuni calendar_id
            FillDataColumnWithValue(CalendarChargeTB, "calendar_id", CType(TM.PrimaryKeyValue, Long))
            'Spremi podatke u TB u bazu
            Common.UpdateDataTable("calendar_charge", CalendarChargeTB, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)

            'Potvrdi transakciju
            Common.CommitTransaction()

            Dim DocumentId As Long = 0
            ' If the entry's document_id parses as a number, the log is tied to that document as a
            ' case; otherwise it is logged with 0 and no type.
            If Long.TryParse(Common.GetSingleValue("calendar", "document_id", TM.PrimaryKeyValue, "", "").ToString, DocumentId) = True Then
                CreateEventLog(DataObjectType.Calendar, ActionType, CType(TM.PrimaryKeyValue, Long), DocumentId, "case")
            Else
                CreateEventLog(DataObjectType.Calendar, ActionType, CType(TM.PrimaryKeyValue, Long), 0L, "")
            End If

            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Example: a date of 10:00 with 1 day, 2 hours and 30 minutes gives 07:30 on the previous day.
    ''' This runs even when Reminder is unchecked.
    ''' </summary>
    Private Sub SetReminderDate()
        Try
            ' With no calendar date, the reminder is left as it is.
            If CalendarDate.EditValue Is Nothing Then Exit Sub

            ReminderDate.DateTime = CalendarDate.DateTime.AddDays(Convert.ToDouble(-ReminderDay.Value)).AddHours(Convert.ToDouble(-ReminderHour.Value)).AddMinutes(Convert.ToDouble(-ReminderMinute.Value))
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the charge list first, so TM_Post_Bind has rows to tick.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        Try
            FillChargeList()

            'Ako je unos, dohvati new_document_person_id iz forme koja je pozvala ovaj unos
            If TM.PrimaryKeyValue = "" Then
                If TM.GetDefaultValue("document_person_id") IsNot Nothing Then
                    ' The default is read and then removed from TM, so it is used only once and
                    ' later applied in frmCalendar_Load.
                    NewDocumentPersonId = CLng(TM.GetDefaultValue("document_person_id"))
                    TM.DefaultValues.Remove("document_person_id")
                    DocumentPerson.CentryReadOnly = True
                End If

                If TM.GetDefaultValue("parent_id") IsNot Nothing Then
                    NewParentId = CLng(TM.GetDefaultValue("parent_id"))
                    TM.DefaultValues.Remove("parent_id")
                    If NewParentId.HasValue Then
                        DocumentPerson.Enabled = False
                    Else
                        DocumentPerson.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Try
            Dim s As String = "SELECT id, calendar_id, user_id, group_id FROM calendar_charge WHERE calendar_id=@calendar_id"
            Dim Param As DatabaseLayerParameter() = Nothing
            ' For a new entry the parameter is DBNull, so no rows come back, but the table still
            ' gets the columns that new charge rows need.
            If TM.PrimaryKeyValue = "" Then
                AddDabaseLayerParameter(Param, "calendar_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, DBNull.Value)
            Else
                AddDabaseLayerParameter(Param, "calendar_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, CType(TM.PrimaryKeyValue, Long))
            End If
            CalendarChargeTB = Common.GetDataTable(s, Param)

            ' Marks each user or group that already has a charge row, using the same type and id
            ' match as the save.
            For Each DR As DataRow In CalendarChargeTB.Rows
                For Each DR2 As DataRow In ChargeTB.Rows
                    If (DBNullLong(DR.Item("user_id")) = DR2.Item("id") AndAlso DR2.Item("type") = "U") OrElse (DBNullLong(DR.Item("group_id")) = DR2.Item("id") AndAlso DR2.Item("type") = "G") Then
                        DR2.Item("checked") = True
                    End If
                Next
            Next

            ViewChargeList()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' A new entry takes the values captured in TM_Pre_Bind and a default date of today at
    ''' midnight. An existing entry locks the person field when needed and logs that it was opened.
    ''' </summary>
    Private Sub frmCalendar_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If TM.PrimaryKeyValue = "" Then
                'Ako je kreiranje novog, vidi da li dolazi novi id iza forme koja pokreće ovaj unos
                If NewDocumentPersonId.HasValue Then DocumentPerson.ID = NewDocumentPersonId
                If NewParentId.HasValue Then SpinParentId.EditValue = NewParentId

                CalendarDate.DateTime = Now.Date
            Else
                If DocumentPerson.IdExists Then DocumentPerson.CentryReadOnly = True

                'Blokiraj izbor osobe u ovisnosti od toga postoji li parent_id
                If DBNullLong(SpinParentId.EditValue) <> 0 Then
                    DocumentPerson.Enabled = False
                Else
                    DocumentPerson.Enabled = True
                End If

                'Stvori log aktivnog objekta
                Dim DocumentId As Long = 0
                If Long.TryParse(Common.GetSingleValue("calendar", "document_id", TM.PrimaryKeyValue, "", "").ToString, DocumentId) = True Then
                    CreateEventLog(DataObjectType.Calendar, eActionMode.OPEN, CType(TM.PrimaryKeyValue, Long), DocumentId, "case")
                Else
                    CreateEventLog(DataObjectType.Calendar, eActionMode.OPEN, CType(TM.PrimaryKeyValue, Long), 0L, "")
                End If
            End If

            Visibility()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub FillChargeList()
        Dim s As String

        ' Users and groups are merged into one list sorted by the third column, the name; the
        ' literal type tells the two kinds apart.
        s = "SELECT id, 'U' AS type, display_name AS name FROM vwUsers " & _
            " UNION ALL " & _
            " SELECT id, 'G', name FROM groups" & _
           " ORDER BY 3"
        ChargeTB = Common.GetDataTable(s)

        ' The column does not come from the query; each row is set to False in the loop, and the
        ' default covers rows added later.
        ChargeTB.Columns.Add("checked", GetType(Boolean))
        ChargeTB.Columns.Item("checked").DefaultValue = False

        ' The image column is added only if the query did not already return one.
        If ChargeTB.Columns.Item("image") Is Nothing Then ChargeTB.Columns.Add("image", GetType(Object))
        For Each DR As DataRow In ChargeTB.Rows
            If DR.RowState <> DataRowState.Deleted Then
                DR("checked") = False

                If DBNullStr(DR.Item("type")) = "U" Then
                    DR("image") = bUser
                Else
                    DR("image") = bGroup
                End If
            End If
        Next

        Grid.DataSource = ChargeTB
    End Sub

    Private Sub pb_select_all_Click(sender As Object, e As EventArgs) Handles pb_select_all.Click
        SelectChargeList(True)
    End Sub

    Private Sub pb_deselect_all_Click(sender As Object, e As EventArgs) Handles pb_deselect_all.Click
        SelectChargeList(False)
    End Sub

    ''' <summary>
    ''' Sets every row's flag, pushes the grid's pending edit into the table, and refreshes the
    ''' label.
    ''' </summary>
    Private Sub SelectChargeList(SelectAll As Boolean)
        If ChargeTB IsNot Nothing Then
            FillDataColumnWithValue(ChargeTB, "checked", SelectAll)
            View.UpdateCurrentRow()
            ViewChargeList()
        End If
    End Sub

    ''' <summary>
    ''' Joins the names of checked live rows with commas and trims the last comma, so checked rows
    ''' x, y and z give "x,y,z"; with nothing checked the label is cleared.
    ''' </summary>
    Private Sub ViewChargeList()
        Dim GroupUserList As String
        If ChargeTB IsNot Nothing Then
            GroupUserList = ""
            For Each DR As DataRow In ChargeTB.Rows
                If DR.RowState <> DataRowState.Deleted Then
                    If DBNullBool(DR("checked")) = True Then
                        GroupUserList = GroupUserList & DBNullStr(DR("name")) & ","
                    End If
                End If
            Next
            If GroupUserList <> "" Then
                GroupUserList = Mid(GroupUserList, 1, Len(GroupUserList) - 1)
            End If
            lblSolverList.Text = GroupUserList
        End If
    End Sub

    Private Sub CheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit.CheckedChanged
        Dim ce As DevExpress.XtraEditors.CheckEdit = TryCast(sender, DevExpress.XtraEditors.CheckEdit)
        ' The editor value is written into the focused row at once, so the label and the count
        ' used on save show the click without waiting for the grid to post it.
        View.SetRowCellValue(View.FocusedRowHandle, "checked", ce.Checked)
        View.UpdateCurrentRow()
        ViewChargeList()
    End Sub

    Private Sub Reminder_CheckedChanged(sender As Object, e As EventArgs) Handles Reminder.CheckedChanged
        Visibility()
    End Sub

    ''' <summary>
    ''' The reminder spinners are enabled only while Reminder is checked; ReminderDate and
    ''' SpinParentId are always hidden because their values are set in code.
    ''' </summary>
    Private Sub Visibility(Optional FirstEntry As Boolean = False)
        Try
            ReminderDay.Enabled = Reminder.Checked
            ReminderHour.Enabled = Reminder.Checked
            ReminderMinute.Enabled = Reminder.Checked
            ReminderDate.Visible = False
            SpinParentId.Visible = False
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Counts live checked rows, and returns 0 when the list has not been built yet; the save
    ''' refuses to go ahead when this is 0.
    ''' </summary>
    Private Function CheckedChargedItemsCount() As Integer
        If ChargeTB Is Nothing Then
            CheckedChargedItemsCount = 0
        Else
            Dim Counter As Integer = 0
            For Each DR As DataRow In ChargeTB.Rows
                If DR.RowState <> DataRowState.Deleted Then
                    If DR("checked") Then
                        Counter += 1
                    End If
                End If
            Next
            CheckedChargedItemsCount = Counter
        End If
    End Function

    ''' <summary>
    ''' Clears every flag, then ticks only user rows whose id equals LoggedUserID, so the logged
    ''' user becomes the only solver.
    ''' </summary>
    Private Sub pb_current_user_Click(sender As Object, e As EventArgs) Handles pb_current_user.Click
        SelectChargeList(False)

        For Each DR As DataRow In ChargeTB.Rows
            If (DBNullStr(DR.Item("type")) = "U" AndAlso DBNullLong(DR.Item("id")) = LoggedUserID) Then
                DR("checked") = True
            End If
        Next

        View.UpdateCurrentRow()
        ViewChargeList()
    End Sub
End Class
