' Administration form logic for the person-check field list, SMS and mail connection tests,
' delete-permission and history option toggles, the extended person field grids and the holiday
' calendar. After the transaction manager binds data, Visibility aligns dependent controls with
' their checkboxes and the four extended-field grids are filled from Person_extended_fields.
' Holidays flow through LoadHolidays, which reads Config_holiday, rebuilds the year combo and
' binds either the full table or a year-filtered copy; the new, edit, delete, refresh and
' year-copy actions all end by calling it. The updatingUI flag is raised while code sets the year
' combo, so the combo's change handler does not start a second reload.
Imports System.Data.SqlClient
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports ObdaBex.Reporting.Reports
Imports ObdaBex.Utilities
Imports CentryInterface
Imports CentryInterface.ExtensionMethods
Imports CentryInterface.Encryption
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.Internal
Imports DevExpress.XtraEditors.ButtonPanel
Imports ObdaBex.Licensing
Imports Centry.ModelSettings
Imports Centry.Media.SMS
Imports Centry.Media.Mail
Imports DevExpress.Utils.TaskbarAssistant
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports ObdaBex.Reporting

Partial Public Class frmAdministration
	Inherits ElreVexEditForm

	Public Sub New()
		InitializeComponent()
	End Sub

#Region "Events"

	Private Sub ItemCalendar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles ItemCalendar.LinkClicked
		SelectedItemType = ItemType.Calendar
	End Sub


	Private Sub MailSendServiceRadio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MailSendServiceRadio.SelectedIndexChanged, RadioGroup1.SelectedIndexChanged

	End Sub


	''' <summary>
	''' Copies the entry selected in NewPersonCheckL2 into NewPersonCheckData, skipping it when an
	''' item with the same id is already shown in NewPersonCheckL1.
	''' </summary>
	Private Sub pb_person_check_data_add_Click(sender As System.Object, e As System.EventArgs) Handles pb_person_check_data_add.Click
		Try
			Dim index = NewPersonCheckL2.SelectedIndex
			' A negative SelectedIndex means nothing is selected, so there is nothing to add.
			If index.ToString() < 0 Then
				Exit Sub
			End If

			' The selected item is a DataRowView, and its Row supplies the id and name columns
			' used below.
			Dim dr As DataRow = CType(NewPersonCheckL2.SelectedItem, DataRowView).Row

			Dim NewPersonCheckData_can_add = True
			Dim l As Integer
			' Linear scan of the target list's values; with ids 3, 7 and 9 already listed,
			' choosing id 7 clears the flag and nothing is added.
			For l = 0 To (NewPersonCheckL1.ItemCount - 1)
				If NewPersonCheckL1.GetItemValue(l) = dr("id") Then 'ako id vec postoji u listi
					NewPersonCheckData_can_add = False
					Exit For
				End If
			Next

			If NewPersonCheckData_can_add Then
				AddDataRow(NewPersonCheckData, dr("id"), dr("name"))
			End If

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	''' <summary>
	''' Removes the entry selected in NewPersonCheckL1 by deleting the row with the same id from
	''' NewPersonCheckData.
	''' </summary>
	Private Sub pb_person_check_data_remove_Click(sender As System.Object, e As System.EventArgs) Handles pb_person_check_data_remove.Click
		Try
			Dim index = NewPersonCheckL1.SelectedIndex
			If index.ToString() < 0 Then
				Exit Sub
			End If

			Dim dr As DataRow = CType(NewPersonCheckL1.SelectedItem, DataRowView).Row
			Dim i As Integer
			' Scans backwards so RemoveAt cannot shift rows that are still to be checked, and
			' stops after the first match, so only one row is removed per click.
			For i = (NewPersonCheckData.Rows.Count - 1) To 0 Step -1
				If NewPersonCheckData.Rows(i)("id") = dr("id") Then   'ako id vec postoji u listi
					NewPersonCheckData.Rows.RemoveAt(i)
					Exit For
				End If
			Next

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try

	End Sub


	Private Sub pb_person_check_data_up_Click(sender As System.Object, e As System.EventArgs) Handles pb_person_check_data_up.Click
		PersonCheckDataMove(True)
	End Sub

	Private Sub pb_person_check_data_down_Click(sender As System.Object, e As System.EventArgs) Handles pb_person_check_data_down.Click
		PersonCheckDataMove(False)
	End Sub

	''' <summary>
	''' Shared by the up and down buttons: moves the selected NewPersonCheckL1 item one place and
	''' keeps it selected. The guards exit when nothing is selected, when the first item would move
	''' up or when the last item would move down, so the target index always stays inside the list.
	''' </summary>
	Private Sub PersonCheckDataMove(MoveUp As Boolean)
		Try
			If NewPersonCheckL1.SelectedIndex < 0 Then
				Exit Sub
			End If

			If MoveUp AndAlso NewPersonCheckL1.SelectedIndex = 0 Then
				Exit Sub
			End If

			If Not MoveUp AndAlso NewPersonCheckL1.SelectedIndex >= NewPersonCheckL1.ItemCount - 1 Then
				Exit Sub
			End If

			' Example: an item at index 2 gives target 1 when moving up and target 3 when moving
			' down.
			Dim upDown As Integer = IIf(MoveUp, -1, 1)
			Dim selectedGridItemIndex As Integer = NewPersonCheckL1.SelectedIndex + upDown
			Dim selectedGridItemData = NewPersonCheckL1.SelectedItem
			' The item is removed before it is inserted, so the target index applies to the
			' shortened list; with a, b, c, d and c moving down, removal gives a, b, d and
			' inserting at 3 gives a, b, d, c.
			NewPersonCheckL1.Items.Remove(selectedGridItemData)
			NewPersonCheckL1.Items.Insert(selectedGridItemIndex, selectedGridItemData)
			' Reselecting the moved item lets repeated clicks keep moving the same entry.
			NewPersonCheckL1.SetSelected(selectedGridItemIndex, True)
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private InvoicePatternChooserMenuActivator As DevExpress.XtraEditors.SimpleButton = Nothing

	''' <summary>
	''' Sends a test SMS using the values currently typed in the SMS settings fields: the
	''' configuration object from GetConfigSettings is filled from the form before the client is
	''' built.
	''' </summary>
	Private Sub pb_sms_test_Click(sender As System.Object, e As System.EventArgs) Handles pb_sms_test.Click
		Try
			Dim form As New frmMediaSMSTest()

			' Cancelling the test dialog sends nothing.
			If form.ShowDialog(Me) <> DialogResult.OK Then
				Exit Sub
			End If

			Dim phoneNumber As String = Trim(form.SMSPhoneNumber.Text)
			Dim message As String = Trim(form.SMSMessageText.Text) 'default, it uses multiline string

			Dim cfg = mdlSettings.GetConfigSettings(Nothing)
			cfg.SMSUrl = Me.SMSUrl.Text
			cfg.SMSAttrUsername = Me.SMSAttrUsername.Text
			cfg.SMSAttrPassword = Me.SMSAttrPassword.Text
			cfg.SMSAttrPhone = Me.SMSAttrPhone.Text
			cfg.SMSAttrMessage = Me.SMSAttrMessage.Text
			cfg.SMSAttrPort = Me.SMSAttrPort.Text

			cfg.SMSUsername = Me.SMSUsername.Text
			cfg.SMSPassword = Me.SMSPassword.Text
			cfg.SMSPort = Me.SMSPort.Text
			cfg.SMSMultilineString = Me.SMSMultilineString.Text
			cfg.SMSMaxCharNum = Me.SMSMaxCharNum.EditValue

			Dim smsClient As New Media.SMS.mdlMediaSMS.SMSClient With {
				.Settings = cfg,
				.PhoneNumber = phoneNumber,
				.Message = message
			}

			' Send returns a success flag that only chooses which message is shown; exceptions
			' reach Errors.Message.
			Dim res = smsClient.Send(Nothing)
			If res Then
				mdlFunctions.ShowMessage("Poruka je uspješno poslana", "")
			Else
				mdlFunctions.ShowMessage("Poruka nije poslana", "")
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub chkCaseAllowDelete_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCaseAllowDelete.CheckedChanged
		Visibility()
	End Sub

	Private Sub chkCaseUserPass_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCaseUserPass.CheckedChanged
		Visibility()
	End Sub

	''' <summary>
	''' Recomputes the enabled state of dependent controls: each user-password checkbox is enabled
	''' only while its allow-delete box is checked and is cleared when that box is unchecked, and
	''' each delete-password textbox follows its password checkbox. Called from the checkbox
	''' handlers, the document save type handler and after data binding.
	''' </summary>
	Private Sub Visibility()
		Dim vis As Boolean

		vis = chkCaseUserPass.Checked
		vis = chkProjectAllowDelete.Checked

		chkProjectUserPass.Enabled = vis
		' Clearing happens before chkProjectUserPass is read below, so unchecking allow-delete
		' also disables the password textbox in the same pass.
		If Not vis Then
			chkProjectUserPass.Checked = vis
		End If

		vis = chkProjectUserPass.Checked
		txtProjectDeletePass.Enabled = vis

		vis = chkCaseAllowDelete.Checked

		chkCaseUserPass.Enabled = vis
		' Unchecking chkCaseUserPass raises its CheckedChanged handler, which calls Visibility
		' again; the nested pass finds the box already cleared and makes no further changes.
		If Not vis Then
			chkCaseUserPass.Checked = vis
		End If

		vis = chkCaseUserPass.Checked
		txtCaseDeletePass.Enabled = vis


		vis = chkPersonAllowDelete.Checked
		chkPersonUserPass.Enabled = vis
		If Not vis Then
			chkPersonUserPass.Checked = vis
		End If

		vis = chkPersonUserPass.Checked
		txtPersonDeletePass.Enabled = vis


		'History
		cb_history_follow_open_data.Enabled = cb_history_follow_open.Checked
		' Each history detail option is enabled only while its follow option is checked; unlike
		' the password boxes, these are not unchecked.
		cb_history_follow_insert_data.Enabled = cb_history_follow_insert.Checked
		cb_history_follow_update_data.Enabled = cb_history_follow_update.Checked
		cb_history_follow_delete_data.Enabled = cb_history_follow_delete.Checked


		' "F" shows the folder panel and "D" the DMS panel; any other value hides both.
		Me.PanelDocumentSaveFolder.Visible = (Me.DocumentSaveType.EditValue = "F")
		Me.PanelDMS.Visible = (Me.DocumentSaveType.EditValue = "D")
	End Sub

	''' <summary>
	''' After binding, the enabled states are brought in line with the loaded values before the
	''' extended-field grids are filled.
	''' </summary>
	Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
		Visibility()
		LoadExtendedFields()
	End Sub



	Private Sub chkPersonAllowDelete_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPersonAllowDelete.CheckedChanged
		Visibility()
	End Sub

	Private Sub chkPersonUserPass_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPersonUserPass.CheckedChanged
		Visibility()
	End Sub

#End Region

	''' <summary>
	''' Update datafields potrebnim za History
	''' </summary>
#Region "History"
	Private Sub cb_history_follow_open_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_history_follow_open.CheckedChanged
		Visibility()
	End Sub
	Private Sub cb_history_follow_insert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_history_follow_insert.CheckedChanged
		Visibility()
	End Sub
	Private Sub cb_history_follow_update_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_history_follow_update.CheckedChanged
		Visibility()
	End Sub
	Private Sub cb_history_follow_delete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_history_follow_delete.CheckedChanged
		Visibility()
	End Sub
#End Region

	Private Sub LoadExtendedFields()

		LoadTextFields()
		LoadNumericFields()
		LoadDateFields()
		LoadBitFields()

	End Sub

	''' <summary>
	''' Binds the text-type extended field definitions to gcTextual. An empty result receives ten
	''' placeholder rows with positions 1 to 10, and then the field column of the first ten rows is
	''' overwritten as text1 to text10 in position order.
	''' </summary>
	Private Sub LoadTextFields()

        Dim sql As String
		Dim i As Integer
		Dim dtable As New DataTable
		' LIKE 'text%' selects every field whose name starts with text, and ORDER BY position
		' fixes which row receives which generated field name.
		sql = "SELECT id, caption, field, format, position FROM Person_extended_fields WHERE field LIKE 'text%' ORDER BY position"
		dtable = Common.GetDataTable(sql)

		gcTextual.DataSource = dtable

		Dim dNewRow As DataRow
		If dtable.Rows.Count < 1 Then
			For i = 0 To 10 - 1
				dNewRow = dtable.NewRow
				dNewRow("position") = i + 1
				dtable.Rows.Add(dNewRow)
			Next
		End If

		' Row i, counted from zero, always gets field text(i+1), whatever field value was stored,
		' so the second row by position becomes text2.
		For i = 0 To 10 - 1
			dtable.Rows(i).Item("field") = "text" & (i + 1).ToString
		Next
	End Sub

	''' <summary>
	''' Same pattern as LoadTextFields for fields starting with num, bound to gcNumeric and renamed
	''' num1 to num10.
	''' </summary>
	Private Sub LoadNumericFields()

        Dim sql As String
		Dim i As Integer
		Dim dtable As New DataTable
		sql = "SELECT id, caption, field, format, position FROM Person_extended_fields WHERE field LIKE 'num%' ORDER BY position "
		dtable = Common.GetDataTable(sql)

		gcNumeric.DataSource = dtable

		Dim dNewRow As DataRow
		If dtable.Rows.Count < 1 Then
			For i = 0 To 10 - 1
				dNewRow = dtable.NewRow
				dNewRow("position") = i + 1
				dtable.Rows.Add(dNewRow)
			Next
		End If

		For i = 0 To 10 - 1
			dtable.Rows(i).Item("field") = "num" & (i + 1).ToString
		Next
	End Sub

	''' <summary>
	''' Same pattern as LoadTextFields for fields starting with date, bound to gcDate and renamed
	''' date1 to date10.
	''' </summary>
	Private Sub LoadDateFields()

        Dim sql As String
		Dim i As Integer
		Dim dtable As New DataTable
		sql = "SELECT id, caption, field, format, position FROM Person_extended_fields WHERE field LIKE 'date%' ORDER BY position "
		dtable = Common.GetDataTable(sql)

		gcDate.DataSource = dtable

		Dim dNewRow As DataRow
		If dtable.Rows.Count < 1 Then
			For i = 0 To 10 - 1
				dNewRow = dtable.NewRow
				dNewRow("position") = i + 1
				dtable.Rows.Add(dNewRow)
			Next
		End If

		For i = 0 To 10 - 1
			dtable.Rows(i).Item("field") = "date" & (i + 1).ToString
		Next
	End Sub

	''' <summary>
	''' Same pattern as LoadTextFields for fields starting with bit, bound to gcBit and renamed bit1
	''' to bit10.
	''' </summary>
	Private Sub LoadBitFields()

        Dim sql As String
		Dim i As Integer
		Dim dtable As New DataTable
		sql = "SELECT id, caption, field, format, position FROM Person_extended_fields WHERE field LIKE 'bit%' ORDER BY position "
		dtable = Common.GetDataTable(sql)

		gcBit.DataSource = dtable

		Dim dNewRow As DataRow
		If dtable.Rows.Count < 1 Then
			For i = 0 To 10 - 1
				dNewRow = dtable.NewRow
				dNewRow("position") = i + 1
				dtable.Rows.Add(dNewRow)
			Next
		End If

		For i = 0 To 10 - 1
			dtable.Rows(i).Item("field") = "bit" & (i + 1).ToString
		Next
	End Sub


	''' <summary>
	''' Reads all holidays ordered by date, rebuilds the year combo from the years present and binds
	''' the grid, filtered to the chosen year when one is set.
	''' </summary>
	Private Sub LoadHolidays()

		Dim sql As String = "SELECT * FROM Config_holiday ORDER BY holiday_date"

		Dim intFilterYear As Integer = 0
		' The previous choice is read before the combo is cleared below; Nothing, "Sve" or
		' anything else that does not parse as an integer leaves the filter at 0, meaning all
		' years.
		Integer.TryParse(If(combo_holiday_year.EditValue, String.Empty).ToString, intFilterYear)

		Dim dt = Common.GetDataTable(sql)
		' With no holidays, the grid and the year combo are both emptied.
		If dt Is Nothing OrElse dt.Rows.Count = 0 Then
			gcHolidays.DataSource = Nothing
			combo_holiday_year.Properties.Items.Clear()
			combo_holiday_year.SelectedValue = ""
			Exit Sub
		End If

		' Years come from the data: holidays in 2023 and 2024 produce the items Sve, 2023, 2024,
		' sorted ascending.
		Dim distinctYears = dt.AsEnumerable().Select(Function(r) r.Field(Of Date)("holiday_date").Year).Distinct().ToList()
		distinctYears.Sort()

		Me.combo_holiday_year.Properties.Items.Clear()
		Me.combo_holiday_year.Properties.Items.Add("Sve")

		For Each yr In distinctYears
			Me.combo_holiday_year.Properties.Items.Add(yr.ToString())
		Next

		' While the flag is set, combo_holiday_year_SelectedValueChanged returns at once instead
		' of calling LoadHolidays recursively.
		updatingUI = True

		' The earlier year is kept only if holidays still exist for it; otherwise the combo falls
		' back to Sve and all holidays are shown.
		If intFilterYear <> 0 AndAlso distinctYears.Contains(intFilterYear) Then
			Me.combo_holiday_year.SelectedValue = intFilterYear
			Me.combo_holiday_year.EditValue = intFilterYear
		Else
			Me.combo_holiday_year.SelectedIndex = 0
			Me.combo_holiday_year.EditValue = "Sve"
			intFilterYear = 0
		End If

		updatingUI = False



		' The grid is given a copy of the table, or the filtered table when a year is chosen.
		Dim dtHolidays = dt.Copy

		If intFilterYear <> 0 Then
			dtHolidays = FilterHolidaysByYear(dt, intFilterYear)
		End If

		gcHolidays.DataSource = dtHolidays
	End Sub

	''' <summary>
	''' Builds a new table holding only id, holiday_date and holiday_name for rows in the given
	''' year; other Config_holiday columns are not carried over. Returns Nothing for a null or empty
	''' input and an empty table when no row matches.
	''' </summary>
	Private Function FilterHolidaysByYear(dtHolidays As DataTable, year As Integer) As DataTable

		If dtHolidays Is Nothing OrElse dtHolidays.Rows.Count = 0 Then
			Return Nothing
		End If

		Dim new_dt As New DataTable()
		new_dt.Columns.Add("id", GetType(Long))
		new_dt.Columns.Add("holiday_date", GetType(Date))
		new_dt.Columns.Add("holiday_name", GetType(String))

		For Each row In dtHolidays.Rows
			Dim dateValue = CDate(DBNullDate(row("holiday_date")))
			If dateValue.Year = year Then
				Dim new_dr As DataRow = new_dt.NewRow()
				new_dr("id") = row("id")
				new_dr("holiday_date") = row("holiday_date")
				new_dr("holiday_name") = row("holiday_name")

				new_dt.Rows.Add(new_dr)
			End If
		Next

		Return new_dt
	End Function


	''' <summary>
	''' After a Yes/No confirmation, deletes each selected holiday by id, stopping at the first
	''' delete that reports zero or fewer affected rows; the grid is reloaded only when every delete
	''' has succeeded.
	''' </summary>
	Private Sub HolidayDelete()
		If gvHolidays.SelectedRowsCount > 0 AndAlso
			MsgBox("OBRISATI OZNAČENE PRAZNIKE?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

			Dim vnos As String() = GetGridViewListArray(gvHolidays, "id", True)
			Dim iHolidayId As Integer = Nothing
			Dim iHolidayGridViewRowHandle As Integer

			' The ids arrive as strings and are converted to Integer through the loop variable; a
			' conversion error propagates to the calling handler's Errors.Message.
			For Each iHolidayId In vnos
				iHolidayGridViewRowHandle = GetGridViewRowIndex(gvHolidays, iHolidayId, "id")

				If Common.DeleteDataRow("config_holiday", iHolidayId.ToString, "") <= 0 Then
					Exit Sub
				End If
			Next

			LoadHolidays()

		End If
	End Sub


	''' <summary>
	''' Opens frmHoliday for the first selected row only. A returned id means the record was saved,
	''' so the grid is reloaded and that row is reselected and focused.
	''' </summary>
	Private Sub HolidayEdit()
		Dim newId As Long?
		If gvHolidays.SelectedRowsCount > 0 Then
			newId = CType(gvHolidays.GetDataRow(gvHolidays.GetSelectedRows()(0))("id"), Long?)
			newId = EditRecord(New frmHoliday(), newId, Nothing, New String() {})

			If newId.HasValue Then
				LoadHolidays()
				' The row handle is looked up after the reload, because handles from the old data
				' source no longer apply.
				Dim newRowHandle As Integer = GetGridViewRowIndex(gvHolidays, newId.Value, "id")

				gvHolidays.ClearSelection()
				gvHolidays.SelectRow(newRowHandle)
				gvHolidays.FocusedRowHandle = newRowHandle
				gvHolidays.Focus()
			End If
		End If
	End Sub

	Private Sub HolidayNew()
		Dim newId As Long? = Nothing
		' Passing Nothing as the id opens frmHoliday for a new record; the returned id is used to
		' select the new row after the reload.
		newId = EditRecord(New frmHoliday(), Nothing, Nothing, New String() {})

		If newId.HasValue Then
			LoadHolidays()
			Dim newRowHandle As Integer = GetGridViewRowIndex(gvHolidays, newId.Value, "id")

			gvHolidays.ClearSelection()
			gvHolidays.SelectRow(newRowHandle)
			gvHolidays.FocusedRowHandle = newRowHandle
			gvHolidays.Focus()
		End If
	End Sub

	''' <summary>
	''' Prepares the year copy dialog with the existing years as sources, preselecting the current
	''' filter year or else the first one, and next year as the destination. On OK, this method only
	''' points the main year filter at the destination year and reloads.
	''' </summary>
	Private Sub HolidayYearCopy()

		Dim sql = "SELECT DISTINCT YEAR(holiday_date) as year FROM Config_holiday"
		Dim dt = Common.GetDataTable(sql)
		If dt Is Nothing OrElse dt.Rows.Count = 0 Then
			Exit Sub
		End If

		' SELECT DISTINCT has no ORDER BY, so the years are sorted through the default view and
		' copied back into a table.
		dt.DefaultView.Sort = "year ASC"
		dt = dt.DefaultView.ToTable()

		Dim form As New frmHolidayYearCopy
		For Each dr As DataRow In dt.Rows
			form.combo_source_year.Properties.Items.Add(dr(0).ToString)
		Next

		Dim dictYear As Integer = 0
		Integer.TryParse(If(combo_holiday_year.EditValue, String.Empty).ToString, dictYear)

		If dictYear <> 0 Then
			form.combo_source_year.SelectedValue = dictYear
			form.combo_source_year.EditValue = dictYear
		Else
			form.combo_source_year.SelectedIndex = 0
		End If

		' For example, in 2024 the destination defaults to 2025.
		form.spin_destination_year.EditValue = Now.Year + 1

		If form.ShowDialog() = DialogResult.OK Then
			' The flag stops the combo handler from reloading; the single LoadHolidays afterwards
			' uses the destination year as the filter if holidays exist for it, and otherwise
			' falls back to Sve.
			updatingUI = True
			combo_holiday_year.SelectedValue = form.spin_destination_year.EditValue
			combo_holiday_year.EditValue = form.spin_destination_year.EditValue
			updatingUI = False

			LoadHolidays()
		End If


	End Sub

	Private Sub DocumentSaveType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DocumentSaveType.SelectedIndexChanged
		Visibility()
	End Sub

	Private Sub pb_mail_test_Click(sender As Object, e As EventArgs) Handles pb_mail_test.Click
		' Incoming and outgoing servers are both tested with the same username and password, and
		' the four messages cover each combination of results.
		Dim validInput = mdlMediaMail.TestIncomingCredentials(txt_incoming_mail_server.Text, calc_mail_incoming_port.Text, txt_mail_username.Text, txt_mail_password.Text, combo_mail_incoming_protocol.EditValue, combo_mail_incoming_encryption.EditValue)
		Dim validOutput = mdlMediaMail.TestOutgoingCredentials(txt_outgoing_mail_server.Text, calc_mail_outgoing_port.Text, txt_mail_username.Text, txt_mail_password.Text, combo_mail_outgoing_encryption.EditValue)

		If validInput And validOutput Then
			mdlFunctions.ShowMessage("Podaci su ispravni.", "")
		ElseIf validInput And Not validOutput Then
			mdlFunctions.ShowMessage("Podaci za odlazni server nisu ispravni.", "")
		ElseIf Not validInput And validOutput Then
			mdlFunctions.ShowMessage("Podaci za dolazni server nisu ispravni", "")
		Else
			mdlFunctions.ShowMessage("Podaci nisu ispravni.", "")
		End If

	End Sub

#Region "Holidays controls events"

	Private Sub pb_new_holiday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_holiday.ItemClick
		Try
			HolidayNew()
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub pb_edit_holiday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit_holiday.ItemClick
		Try
			HolidayEdit()
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


	Private Sub pb_delete_holiday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete_holiday.ItemClick
		Try
			HolidayDelete()
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


	Private Sub pb_refresh_holiday_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_refresh_holiday.ItemClick
		Try
			LoadHolidays()
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


	Private Sub pb_copy_holiday_year_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_copy_holiday_year.ItemClick
		Try
			HolidayYearCopy()
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub

	Private Sub combo_holiday_year_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo_holiday_year.SelectedValueChanged
		Try

			' Changes made by code while updatingUI is set are ignored; only user selections
			' reload the grid.
			If updatingUI Then
				Exit Sub
			End If

			LoadHolidays()

		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


	''' <summary>
	''' Opens the editor only when the double-click lands on a row or cell, so clicks on headers or
	''' empty space do nothing.
	''' </summary>
	Private Sub gcHolidays_DoubleClick(sender As Object, e As EventArgs) Handles gcHolidays.DoubleClick
		Try
			Dim p As Point
			p = gvHolidays.GridControl.PointToClient(System.Windows.Forms.Control.MousePosition)
			Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
			info = Me.gvHolidays.CalcHitInfo(p)
			If info.InRow OrElse info.InRowCell Then
				HolidayEdit()
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


	Private Sub gcHolidays_ProcessGridKey(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles gcHolidays.ProcessGridKey
		Try
			' Marking the key as handled keeps the grid from processing Delete itself after the
			' holidays have been removed.
			If e.KeyData = Keys.Delete Then
				HolidayDelete()
				e.Handled = True
			End If
		Catch ex As Exception
			Errors.Message(ex, True)
		End Try
	End Sub


#End Region

	Private Sub pb_organization_Click(sender As Object, e As EventArgs) Handles pb_organization.Click
		AppMainForm.ShowDataWindow(DataObjectType.Organization, False)
	End Sub

	Private Sub chk_organization_CheckedChanged(sender As Object, e As EventArgs) Handles chk_organization.CheckedChanged
		' The organization button is usable only while its checkbox is checked.
		Me.pb_organization.Enabled = chk_organization.Checked
	End Sub

End Class
