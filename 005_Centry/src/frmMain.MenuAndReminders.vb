Imports System.Data.SqlClient
Imports ObdaBex.VoIP
Imports ObdaBex.Reporting
Imports ObdaBex.Functions

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pb_menu_data_action_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_action.ItemClick
        Me.ShowDataWindow(DataObjectType.Action, False)
    End Sub

    Private Sub pb_menu_statistics_project_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_project.ItemClick
        ShowWindow(New frmStatistics, False)
    End Sub

    Private Sub pb_menu_content_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_content.ItemClick
        ShowWindow(New frmContentList, False)
    End Sub

    ''' <summary>
    ''' For survey statistics, an already open frmTestList tab is reused when its type, Name and
    ''' CentryDataObjectType all match. Otherwise a new one is shown. F is created before the loop
    ''' so that its default Name can be compared with the Name of each open child.
    ''' </summary>
    Private Sub pb_menu_statistics_survey_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_survey.ItemClick
        Dim F As New frmTestList
        For Each page As DevExpress.XtraTabbedMdi.XtraMdiTabPage In MDI.Pages
            ' AndAlso short-circuits, so the CType cast runs only after the TypeOf check has
            ' passed. A frmTestList opened for any other data object type fails the last test and
            ' is not reused.
            If TypeOf page.MdiChild Is frmTestList AndAlso page.MdiChild.Name.Equals(F.Name) AndAlso CType(page.MdiChild, frmTestList).CentryDataObjectType = DataObjectType.Action Then
                ' The matching tab is brought to the front and the handler returns. The instance
                ' built above is not shown in that case.
                MDI.SelectedPage = page
                Exit Sub
            End If
        Next
        ' The type is set here so that a later click on this menu item can find and reuse this tab
        ' through the test in the loop above.
        F.CentryDataObjectType = DataObjectType.Action
        ' Setting MdiParent makes the form an MDI child of this window. This puts it among the
        ' MDI.Pages that the loop above searches.
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub pb_menu_statistics_analysis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_analysis.ItemClick
        ShowWindow(New frmAnalysis, False)
    End Sub

    ''' <summary>
    ''' Administration edits the config row. When the table has no rows, one is inserted with only
    ''' time_stamp set to the server's getdate(), so that an id can be read just after.
    ''' </summary>
    Private Sub pb_menu_administration_system_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_system.ItemClick
        Try
            ' The count passes through DBNullLong before the comparison. Any result at or below
            ' zero leads to the insert.
            If Functions.DBNullLong(Common.GetRowCount("config", "", Nothing)) <= 0 Then
                Common.ExecuteSQL("INSERT INTO config (time_stamp) SELECT getdate()")
            End If
            ' The id of the config row is read with no filter and narrowed to Integer by CInt,
            ' because that is the type this handler passes to EditRecordModeless.
            Dim Id As Integer = CInt(Common.GetSingleValue("config", "id", "", "", ""))
            Dim F As New frmAdministration
            ' The record is attached to the form before ShowWindow displays it, so the window
            ' opens on the config row rather than empty.
            EditRecordModeless(F, Id)
            ShowWindow(F, False)
        Catch ex As Exception
            ' A failure in the count, the insert or opening the form is reported through
            ' Errors.Message and does not escape the click handler.
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_menu_administration_activity_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_activity.ItemClick
        ShowWindow(New frmSystemActivity, False)
    End Sub

    Private Sub pb_menu_administration_user_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_user.ItemClick
        Me.ShowDataWindow(DataObjectType.User, False)
    End Sub

    Private Sub pb_menu_administration_group_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_group.ItemClick
        Me.ShowDataWindow(DataObjectType.Group, False)
    End Sub

    Private Sub pb_menu_administration_voip_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_voip.ItemClick
        Me.ShowDataWindow(DataObjectType.SIPAccount, False)
    End Sub

    Private Sub pb_menu_help_license_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_help_license.ItemClick
        ShowLicenseForm()
    End Sub

    Private Sub pb_menu_help_update_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_help_update.ItemClick
        ' This form only raises CheckForUpdate. The check itself is done by whatever handlers are
        ' attached to the event.
        RaiseEvent CheckForUpdate()
    End Sub

    Private Sub pb_menu_help_subscription_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_help_subscription.ItemClick
        ' The license is created and loaded only to read its ID, which goes into the subscription
        ' address as the lsid parameter.
        Dim license = CreateLicense()
        license.Load()
        ' Id starts empty and is filled only when a license object exists, so without one the lsid
        ' value is sent empty.
        Dim Id As String = ""
        If license IsNot Nothing Then
            Id = license.ID.ToString()
        End If
        ' The address is built from AppID and the license ID. Process.Start with a web address
        ' opens it in the system's default browser.
        Process.Start("http://www.subscriptions.example/subscription?app=" + AppID + "&lsid=" + Id)
    End Sub

    Private Sub pb_menu_payment_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_payment_type.ItemClick
        Me.ShowDataWindow(DataObjectType.PaymentType, False)
    End Sub

    Private Sub pb_menu_data_person_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_person_type.ItemClick
        Me.ShowDataWindow(DataObjectType.PersonType, False)
    End Sub

    Private Sub pb_menu_data_vehicle_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_vehicle_type.ItemClick
        Me.ShowDataWindow(DataObjectType.VehicleType, False)
    End Sub

    Private Sub pb_menu_data_assets_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_assets_type.ItemClick
        Me.ShowDataWindow(DataObjectType.AssetsType, False)
    End Sub

    Private Sub pb_menu_data_person_behavior_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_person_behavior.ItemClick
        Me.ShowDataWindow(DataObjectType.PersonBehavior, False)
    End Sub

    Private Sub pb_menu_data_company_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_company_type.ItemClick
        Me.ShowDataWindow(DataObjectType.CompanyType, False)
    End Sub

    Private Sub pb_menu_data_educational_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_educational_status.ItemClick
        Me.ShowDataWindow(DataObjectType.EducationalStatus, False)
    End Sub

    Private Sub pb_menu_data_employment_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_employment_status.ItemClick
        Me.ShowDataWindow(DataObjectType.EmploymentStatus, False)
    End Sub

    Private Sub pb_menu_data_marital_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_marital_status.ItemClick
        Me.ShowDataWindow(DataObjectType.MaritalStatus, False)
    End Sub

    Private Sub pb_menu_data_company_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_company_status.ItemClick
        Me.ShowDataWindow(DataObjectType.CompanyStatus, False)
    End Sub

    Private Sub pb_menu_options_window_ListItemClick(sender As Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles pb_menu_options_window.ListItemClick
    End Sub

    Private Sub pb_menu_options_close_all_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_options_close_all.ItemClick
        ' Pages are closed from the last index down to zero because each closed child drops its
        ' page from MDI.Pages. With three pages, indexes 2, 1 and 0 are closed in turn. Counting
        ' upward would skip pages as the indexes shift.
        For i As Integer = MDI.Pages.Count - 1 To 0 Step -1
            MDI.Pages(i).MdiChild.Close()
        Next
    End Sub

    Private Sub pb_menu_help_about_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_help_about.ItemClick
        ShowWindow(New frmAbout, False)
    End Sub

    Private Sub pb_menu_project_workflow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_project_workflow.ItemClick
        ShowWorkflow()
    End Sub

    Private Sub pb_menu_case_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_case.ItemClick
        ShowDocuments()
    End Sub

    Private Sub pb_menu_data_country_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_country.ItemClick
        ShowDataWindow(DataObjectType.Country, False)
    End Sub

    Private Sub pb_menu_data_work_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_work.ItemClick
        Me.ShowDataWindow(DataObjectType.Work, False)
    End Sub

    Private Sub pb_menu_data_city_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_city.ItemClick
        Me.ShowDataWindow(DataObjectType.City, False)
    End Sub

    Private Sub pb_menu_data_debtor_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_debtor_status.ItemClick
        Me.ShowDataWindow(DataObjectType.DebtorStatus, False)
    End Sub

    Private Sub pb_menu_data_children_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_children_status.ItemClick
        Me.ShowDataWindow(DataObjectType.ChildrenStatus, False)
    End Sub

    Private Sub pb_menu_data_importance_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_importance_status.ItemClick
        Me.ShowDataWindow(DataObjectType.ImportanceStatus, False)
    End Sub

    Private Sub pb_menu_data_county_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_county.ItemClick
        Me.ShowDataWindow(DataObjectType.County, False)
    End Sub

    Private Sub pb_menu_data_currency_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_currency.ItemClick
        Me.ShowDataWindow(DataObjectType.Currency, False)
    End Sub

    Private Sub pb_menu_phone_book_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_phone_book.ItemClick
        ShowWindow(New frmPhoneBookList, False)
    End Sub

    Private Sub pb_menu_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_call.ItemClick
        ShowWindow(New frmCallCenter, False)
    End Sub

    Private Sub pb_menu_inactivity_reason_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_inactivity_reason.ItemClick
        Me.ShowDataWindow(DataObjectType.InactivityReason, False)
    End Sub

    Private Sub pb_menu_data_processing_email_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_processing_email.ItemClick
        ShowMediaWindow(MediaType.EMAIL, False)
    End Sub

    Private Sub pb_menu_data_processing_sms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_processing_sms.ItemClick
        ShowMediaWindow(MediaType.SMS, False)
    End Sub

    Private Sub pb_menu_data_processing_voice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_processing_voice.ItemClick
        ShowMediaWindow(MediaType.VOICE_MESSAGE, False)
    End Sub

    Private Sub pb_menu_data_processing_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_processing_call.ItemClick
        ShowMediaWindow(MediaType.PHONE_CALL, False)
    End Sub

    Private Sub pb_menu_person_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_person.ItemClick
        ShowWindow(New frmPersonList, False)
    End Sub

    Private Sub pb_menu_data_exchange_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_exchange.ItemClick
    End Sub

    Private Sub pb_menu_data_tax_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_tax.ItemClick
        ShowDataWindow(DataObjectType.Tax, False)
    End Sub

    Private Sub pb_menu_data_debtor_position_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_debtor_position.ItemClick
        ShowDataWindow(DataObjectType.DebtorPosition, False)
    End Sub

    Private Sub pb_voip_restart_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_voip_restart.ItemClick
        VoIPFunctions.RestartVoIP()
    End Sub

    Private Sub pb_menu_data_calendar_action_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_calendar_action.ItemClick
        ShowDataWindow(DataObjectType.CalendarAction, False)
    End Sub

    Private Sub pb_menu_project_legal_professional_import_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_project_legal_professional_import.ItemClick
        ShowLegalProfessionalImport()
    End Sub

    Private Sub pb_menu_data_settlement_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_settlement_type.ItemClick
        ShowDataWindow(DataObjectType.SettlementType, False)
    End Sub

    Private Sub pb_menu_data_bid_rejection_reason_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_bid_rejection_reason.ItemClick
        ShowDataWindow(DataObjectType.BidRejectionReason, False)
    End Sub

    Private Sub pb_menu_data_bid_rejection_strategy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_bid_rejection_strategy.ItemClick
        ShowDataWindow(DataObjectType.BidRejectionStrategy, False)
    End Sub

    Private Sub pb_menu_data_bid_contact_result_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_bid_contact_result.ItemClick
        ShowDataWindow(DataObjectType.ContactResult, False)
    End Sub

    Private Sub VoIPPhone_PhoneCallStateHasChanged(ByVal sender As Object, ByVal callInfo As PhoneCallInfo, ByVal state As Enumerators.PhoneCallState) Handles VoIPPhone.PhoneCallStateHasChanged
        ' With On Error Resume Next, any error in this handler moves on to the next statement
        ' instead of being raised to whoever fired the event.
        On Error Resume Next
        ' If the event arrives after this window has been disposed, nothing more is done.
        If Me.IsDisposed Then Exit Sub
        ' Only an incoming call that reaches the Ringing state opens call management. Outgoing
        ' calls, and any other state of an incoming call, are ignored.
        If callInfo.Direction = CallDirection.Incoming Then
            If state = Enumerators.PhoneCallState.Ringing Then
                ' The call management window is opened through InvokeGUIThread, which this file
                ' also uses for the other window-opening calls that can come from outside the menu
                ' handlers.
                InvokeGUIThread(Sub()
                                    VoIPFunctions.ShowMediaCallManagement("", Nothing, True)
                                End Sub)
            End If
        End If
    End Sub

    Private Sub pb_menu_data_contact_strategy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_contact_strategy.ItemClick
        Me.ShowDataWindow(DataObjectType.ContactStrategy, False)
    End Sub

    Private Sub pb_menu_statistics_communication_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_communication.ItemClick
        ShowWindow(New frmStatisticsCommunication, False)
    End Sub

    Private Sub pb_menu_data_measurement_unit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_measurement_unit.ItemClick
        Me.ShowDataWindow(DataObjectType.MeasurementUnit, False)
    End Sub

    Private Sub pb_menu_data_implementation_activity_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_implementation_activity.ItemClick
        Me.ShowDataWindow(DataObjectType.ImplementationActivity, False)
    End Sub

    ''' <summary>
    ''' OpenPerson and OpenCase are public, so other code can ask the main window to open a record
    ''' by id. Each one creates its form inside InvokeGUIThread.
    ''' </summary>
    Public Sub OpenPerson(Id As Long)
        InvokeGUIThread(Sub()
                            EditRecord(New frmPerson, Id)
                        End Sub)
    End Sub

    ''' <summary>
    ''' This is the same pattern as OpenPerson, but it opens a frmDocument for the given id.
    ''' </summary>
    Public Sub OpenCase(Id As Long)
        InvokeGUIThread(Sub()
                            EditRecord(New frmDocument, Id)
                        End Sub)
    End Sub

    Private Sub pb_menu_data_real_estate_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_real_estate_type.ItemClick
        Me.ShowDataWindow(DataObjectType.RealEstateType, False)
    End Sub

    Private Sub pb_voip_restart_line_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_voip_restart_line.ItemClick
        VoIPFunctions.RestartVoIPLine()
    End Sub

    Public Sub AddToCallList(PhoneCall As PhoneCallPrototypeViewModel)
        ' The call is added to CallList through InvokeGUIThread, like the record openers above.
        InvokeGUIThread(Sub() CallList.AddToCallList(PhoneCall))
    End Sub

    Private Sub RefreshCallList()
        ' Unlike AddToCallList, this calls CallList directly, with no InvokeGUIThread around it.
        CallList.RefreshList()
    End Sub

    Private Sub pb_menu_calendar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_calendar.ItemClick
        ShowWindow(New frmCalendarScheduler, False)
    End Sub

    Private Sub pb_menu_statistics_analysis_report_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_analysis_report.ItemClick
        ShowWindow(New frmAnalysisBI, False)
    End Sub

    ''' <summary>
    ''' One reminder window serves all alerts. It is created on the first alert from the
    ''' SchedulerStorage that raised the event, and every later alert is passed to that same window.
    ''' </summary>
    Private Sub OnReminderAlert(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.ReminderEventArgs)
        Try
            Dim firstActivation As Boolean = False
            If ReminderForm Is Nothing Then
                firstActivation = True
                ' The sender is cast to SchedulerStorage. A sender of any other type makes the
                ' cast throw, and the Catch below reports it.
                ReminderForm = New frmCustomReminderForm(CType(sender, DevExpress.XtraScheduler.SchedulerStorage))
            End If
            ReminderForm.OnReminderAlert(e)
            ' Activate is called only when the window was just created. Later alerts are added to
            ' the existing window without activating it again.
            If firstActivation Then
                ReminderForm.Activate()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The reminder appointments are rebuilt from ReminderDataTable only when a user is logged in
    ''' and ReminderRefreshed is set. The timer can therefore call this often, and it does work only
    ''' after new data has been flagged.
    ''' </summary>
    Public Sub GetReminderData()
        If UserLoggedIn Then
            If ReminderRefreshed AndAlso ReminderDataTable IsNot Nothing Then
                ' The flag is cleared before the rebuild, so each refresh is used once. Later
                ' calls do nothing until the flag is set again.
                ReminderRefreshed = False
                ' The rows are read from a copy, so the loop does not depend on later changes to
                ' ReminderDataTable.
                Dim dt = ReminderDataTable.Copy
                Dim aptmp As DevExpress.XtraScheduler.Appointment = Nothing
                Dim rminder As DevExpress.XtraScheduler.Reminder = Nothing
                Dim Id As Long() = Nothing
                Dim j As Integer = 0

                ' The storage is emptied first, so it ends up holding only the appointments for
                ' the current rows, with none left over from earlier rounds.
                SSReminder.Appointments.Clear()

                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        ' Each row becomes one Normal appointment whose start and end are both
                        ' calendar_date, so it has no length.
                        aptmp = SSReminder.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                        With aptmp
                            ' ReDim Preserve grows Id by one slot for each row and keeps the
                            ' earlier entries. After three rows, Id holds indexes 0 to 2.
                            ReDim Preserve Id(j)
                            Id(j) = dr.Item("id").ToString
                            j = j + 1
                            ' The appointment takes the row's id, which ties each alert back to
                            ' its source row.
                            .SetId(dr.Item("id"))
                            .Start = dr.Item("calendar_date")
                            .End = dr.Item("calendar_date")
                            ' The reminder flag and date are kept as custom fields, where
                            ' SetReminder reads them later.
                            .CustomFields("reminder") = Functions.DBNullBool(dr.Item("reminder"))
                            .CustomFields("reminder_date") = dr.Item("reminder_date")
                            .Subject = dr.Item("subject").ToString()
                            .Location = String.Empty
                            ' A reminder alerting at reminder_date is attached here for each row.
                            ' The reminder flag is only stored in the custom field above.
                            rminder = .CreateNewReminder()
                            rminder.AlertTime = dr.Item("reminder_date")
                            .Reminders.Add(rminder)
                            SSReminder.Appointments.Add(aptmp)
                        End With
                    Next
                    If ReminderForm IsNot Nothing Then
                        ' When the reminder window exists, it is given the ids of all rows just
                        ' loaded.
                        ReminderForm.RemoveSolvedItems(Id)
                    End If
                Else
                    If ReminderForm IsNot Nothing Then
                        ' When the data has no rows, the reminder window's list is emptied
                        ' completely.
                        ReminderForm.L1.Items.Clear()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The appointment's reminders are replaced with a single one at reminder_date, but only when
    ''' the reminder flag is true and reminder_date is not DBNull. In every other case the
    ''' appointment is left unchanged.
    ''' </summary>
    Public Sub SetReminder(ByVal App As DevExpress.XtraScheduler.Appointment)
        Try
            Dim rmnd As DevExpress.XtraScheduler.Reminder = Nothing
            If Functions.DBNullBool(App.CustomFields("reminder")) Then
                If Not TypeOf (App.CustomFields("reminder_date")) Is DBNull Then
                    ' Clearing before adding keeps at most one reminder on the appointment,
                    ' however many times this is called.
                    App.Reminders.Clear()
                    rmnd = App.CreateNewReminder()
                    rmnd.AlertTime = App.CustomFields("reminder_date")
                    App.HasReminder = True
                    App.Reminders.Add(rmnd)
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ReminderTimer_Tick(sender As Object, e As EventArgs) Handles ReminderTimer.Tick
        ' Each tick calls GetReminderData. Nothing is rebuilt unless a user is logged in and new
        ' reminder data has been flagged.
        GetReminderData()
    End Sub

    Private Sub VoIPPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles VoIPPanel.ClosingPanel
        ' The close is cancelled and the panel is only hidden, so the same panel can be shown
        ' again later.
        VoIPPanel.Hide()
        e.Cancel = True
    End Sub

    Public Sub ExecuteUpdateRestart()
        ' These two public methods let other code raise UpdateRestart and StartUpdate through this
        ' form.
        RaiseEvent UpdateRestart()
    End Sub

    Public Sub ExecuteStartUpdate()
        RaiseEvent StartUpdate()
    End Sub

    Public Sub ShowUpdateForm(Version As String, UpdateDate As String, Description As String)
        ' One frmUpdate is reused across calls until UpdateEnded disposes it. Its fields are
        ' refilled with the new values each time.
        If UpdateForm Is Nothing Then
            UpdateForm = New frmUpdate
        End If
        With UpdateForm
            .UpdateInfoVersion.Text = Version
            .UpdateInfoDate.Text = UpdateDate
            .UpdateInfoDescription.Text = Description

            Dim versionNumber As System.Version
            ' The current version shown beside the offered one is taken from the running
            ' assembly's name.
            versionNumber = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
            .UpdateInfoCurrentVersion.Text = versionNumber.ToString
        End With

        ' When automatic download is on, StartUpdate is raised before the dialog opens, so the
        ' download begins without the user asking for it.
        If AppConfig.AutomaticUpdateDownload Then
            RaiseEvent StartUpdate()
        End If

        ' ShowDialog with this window as owner blocks until the update dialog is closed.
        UpdateForm.ShowDialog(Me)
    End Sub

    Public Sub UpdateStarted()
        ' Once a download has started, pb_download_update and pb_izlaz are disabled and the
        ' progress bar is shown. The dialog cannot be left or asked to download again while it
        ' runs.
        If UpdateForm IsNot Nothing Then
            UpdateForm.pb_download_update.Enabled = False
            UpdateForm.pb_izlaz.Enabled = False
            UpdateForm.UpdateProgressBar.Visible = True
        End If
    End Sub

    Public Sub UpdateEnded()
        If UpdateForm IsNot Nothing Then
            ' The form is closed, disposed and set to Nothing, so the next ShowUpdateForm builds a
            ' new one. A restart dialog is then shown modally.
            UpdateForm.Close()
            UpdateForm.Dispose()
            UpdateForm = Nothing
        End If
        With New frmRestart
            .ShowDialog(Me)
        End With
    End Sub

    Private Sub pb_menu_statistics_analysis_template_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_analysis_template.ItemClick
        Me.ShowDataWindow(DataObjectType.StatisticsAnalysisTemplate, False)
    End Sub

    Private Sub pb_menu_data_survey_contact_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_survey_contact.ItemClick
        Me.ShowDataWindow(DataObjectType.SurveyContactResult, False)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ShowDataWindow(DataObjectType.UserStatus, False)
    End Sub

    Private Sub pb_user_status_GetItemData(sender As Object, e As EventArgs) Handles pb_user_status.GetItemData
        ' User statuses are fetched each time the item asks for its data, and only while a user is
        ' logged in.
        If UserLoggedIn Then GetUserStatuses()
    End Sub

    Private Sub pb_users_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_users_status.ItemClick
        ShowUserStatusHistory()
    End Sub

    Private Sub ShowUserStatusHistory()
        ' Both this and the report administration window open as tabs with an empty caption
        ' argument.
        CreateTabbedWindow(New frmUserStatusHistory, "", False)
    End Sub

    Private Sub showReportAdministration()
        CreateTabbedWindow(New frmReportAdministration, "", False)
    End Sub

    Private Sub pb_menu_administration_report_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_administration_report.ItemClick
        showReportAdministration()
    End Sub

    Private Sub pb_menu_survey_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_survey.ItemClick
        CreateTabbedWindow(New frmStatisticsSurveyPreview, "", False)
    End Sub

    Private Sub pb_menu_organizations_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_organizations.ItemClick
        ShowDataWindow(DataObjectType.Organization, False)
    End Sub

    Private Sub pb_menu_data_interest_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_interest.ItemClick
        ShowDataWindow(DataObjectType.Interest, False)
    End Sub

    Private Sub pb_work_track_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_work_track.ItemClick
        CreateTabbedWindow(New frmWorkTrack, "", False)
    End Sub

    Private Sub pb_menu_documentation_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_documentation_type.ItemClick
        ShowDataWindow(DataObjectType.DocumentationType, False)
    End Sub

    Private Sub pb_menu_document_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_document_type.ItemClick
        ShowDataWindow(DataObjectType.DocumentType, False)
    End Sub

    Private Sub pb_menu_invoice_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_invoice_type.ItemClick
        ShowDataWindow(DataObjectType.InvoiceType, False)
    End Sub

    Private Sub pb_tariff_calculation_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_tariff_calculation.ItemClick
        ShowDataWindow(DataObjectType.TariffCalculationHead, False)
    End Sub

    Private Sub pb_tariff_calculation_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_tariff_calculation_type.ItemClick
        ShowDataWindow(DataObjectType.TariffCalculationType, False)
    End Sub

    Private Sub pb_tariff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_tariff.ItemClick
        ShowDataWindow(DataObjectType.Tariff, False)
    End Sub

    Private Sub pb_menu_business_space_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_business_space.ItemClick
        ShowDataWindow(DataObjectType.BusinessSpace, False)
    End Sub

    Private Sub pb_menu_payment_device_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_payment_device.ItemClick
        ShowDataWindow(DataObjectType.PaymentDevice, False)
    End Sub

    Private Sub pb_menu_content_type_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_content_type.ItemClick
        ShowDataWindow(DataObjectType.ContentType, False)
    End Sub

    Private Sub pb_menu_contacting_status_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_contacting_status.ItemClick
        ShowDataWindow(DataObjectType.ContactingStatus, False)
    End Sub

    Private Sub pb_input_invoices_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_input_invoices.ItemClick
        CreateTabbedWindow(New frmInputInvoiceList, "", False)
    End Sub

    Private Sub pb_invoices_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_invoices.ItemClick
        CreateTabbedWindow(New frmInvoiceList, "", False)
    End Sub

    Private Sub pb_menu_contacting_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_contacting.ItemClick
        CreateTabbedWindow(New frmContactingList, "", False)
    End Sub

    Private Sub pb_menu_statistics_inbox_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_statistics_inbox.ItemClick
        Dim newMdiChild As New frmIncomingCommunication()
        ' Each RemoveHandler before its AddHandler keeps the subscription single. On this newly
        ' created form there is nothing to remove yet. Marking a message read or unread both
        ' refresh the unread count.
        RemoveHandler newMdiChild.MarkedAsUnread, AddressOf Me.RefreshUnreadMessages
        AddHandler newMdiChild.MarkedAsUnread, AddressOf Me.RefreshUnreadMessages
        RemoveHandler newMdiChild.MarkedAsRead, AddressOf Me.RefreshUnreadMessages
        AddHandler newMdiChild.MarkedAsRead, AddressOf Me.RefreshUnreadMessages

        CreateTabbedWindow(newMdiChild, "", False)
    End Sub

    Private Sub RefreshUnreadMessages()
        ' The dictionary created here is replaced by the result of GetNotifications on the next
        ' line.
        Dim unseenNotifications = New Dictionary(Of String, List(Of Long))()
        unseenNotifications = GetNotifications(LoggedUserID)
        ' The captions and colours change only when the incoming_messages entry is present.
        ' Otherwise they keep their current state.
        If unseenNotifications("incoming_messages") IsNot Nothing Then
            unreadMessageIds = unseenNotifications("incoming_messages")
            ' After this line, seenMessageIds and unreadMessageIds refer to the same list.
            seenMessageIds = unreadMessageIds

            ' The count is shown in brackets in the caption. Four unread ids give "Novosti (4)".
            pb_notifications.Caption = "Novosti (" & unreadMessageIds.Count & ")"
            ' The item named incoming_messages is looked up by name, and its caption is updated
            ' only when that item is found.
            If BM.Items("incoming_messages") IsNot Nothing Then
                BM.Items("incoming_messages").Caption = "Dolazne poruke (" & unreadMessageIds.Count & ")"
            End If
            ' Both background colours are reset to Transparent, on the notifications button and on
            ' the menu appearance of its first link's item.
            pb_notifications.ItemAppearance.Normal.BackColor = Color.Transparent
            pb_notifications.ItemAppearance.Normal.BackColor2 = Color.Transparent
            pb_notifications.ItemLinks.Item(0).Item.ItemInMenuAppearance.Normal.BackColor = Color.Transparent
            pb_notifications.ItemLinks.Item(0).Item.ItemInMenuAppearance.Normal.BackColor2 = Color.Transparent
        End If
    End Sub

End Class
