' Runs the main window's notification bar items, the user-status menu, the VoIP panel, the login
' panel and the tabbed MDI child windows. LoadNotifications sets the captions and starts two
' timers: a 10-second thread-pool poll that refreshes unreadMessageIds, and a 500 ms timer that
' flashes the news item while any unread message is unseen. Both timers reach controls only
' through InvokeGUIThread. GetUserStatuses builds the status menu from the database, and
' status_ItemClick records the chosen status and sets the phone's do-not-disturb state. The
' Show*Window methods bring an existing matching tab to the front or attach a new MDI child, and
' page add/remove events switch the background and login panel on or off.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTabbedMdi
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Reporting
Imports ObdaBex.Licensing
Imports ObdaBex.Functions
Imports CentryInterface
Imports ObdaBex.VoIP
Imports NAudio.CoreAudioApi
Imports Centry.ServiceConnector
Imports System.ServiceModel
Imports System.Security.Cryptography.X509Certificates
Imports System.Timers
Imports Centry.Media.Call

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadNotifications()
        ' Takes the newest UserStatusHistory row for the logged user, ordered by time_stamp
        ' descending, so the caption shows the status chosen most recently.
        Dim UserStatusCMD As String = "SELECT TOP 1 name FROM UserStatus us LEFT JOIN UserStatusHistory ush on ush.user_status_id = us.id WHERE ush.user_id = " & LoggedUserID & " ORDER BY ush.time_stamp DESC"
        Dim CurrentStatus As String = CStr(Common.GetSingleValue(UserStatusCMD))
        DirectCast(pb_user_status, BarItem).Caption = "Status: " & CurrentStatus

        ' The count is whatever unreadMessageIds holds right now. checkNotifications overwrites it
        ' on each poll.
        DirectCast(pb_notifications, BarItem).Caption = "Novosti (" & unreadMessageIds.Count & ")"

        ' Each call builds a new bar button. It is inserted at index 0 of the news container, so
        ' it is the first entry in that dropdown.
        incomingMessages = New DevExpress.XtraBars.BarButtonItem(BM, "Dolazne poruke (" & unreadMessageIds.Count & ")")
        incomingMessages.Glyph = CType(My.Resources.ResourceManager.GetObject("mail_unread_24"), System.Drawing.Image)
        DirectCast(incomingMessages, BarItem).PaintStyle = BarItemPaintStyle.CaptionGlyph
        ' checkNotifications finds this item again by this exact name to update its caption.
        DirectCast(incomingMessages, BarItem).Name = "incoming_messages"
        ' Removing the handler before adding it leaves exactly one subscription, even if the same
        ' handler is already attached.
        RemoveHandler DirectCast(incomingMessages, BarItem).ItemClick, AddressOf incomingMessages_ItemClick
        AddHandler DirectCast(incomingMessages, BarItem).ItemClick, AddressOf incomingMessages_ItemClick

        BM.Items.Add(incomingMessages)
        DirectCast(pb_notifications, BarCustomContainerItem).ItemLinks.Insert(0, incomingMessages)

        ' timernotificationsFlashed raises Elapsed on a thread-pool thread, which is why
        ' NotificationsFlash goes through InvokeGUIThread.
        timernotificationsFlashed.Enabled = True
        timernotificationsFlashed.Interval = 500
        ' LoadNotifications may run more than once on the same timer. Without this removal, each
        ' run would add another handler and the flash would toggle several times per tick.
        RemoveHandler timernotificationsFlashed.Elapsed, AddressOf NotificationsFlash
        AddHandler timernotificationsFlashed.Elapsed, AddressOf NotificationsFlash

        ' A due time of 0 starts the first poll at once, without waiting the 10000 ms period.
        notificationsTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf checkNotifications), Nothing, 0, 10000)
    End Sub

    ''' <summary>
    ''' The notifications timer's poll (every 10 s, on a thread-pool thread): reads the logged user's
    ''' unread incoming messages on the GUI thread, which owns the database layer, and shows their
    ''' count. Messages not yet seen make NotificationsFlash flash the news item.
    ''' </summary>
    Private Sub checkNotifications(ByVal state As Object)
        ' Invoke needs a live window handle, so ticks that arrive before the form is shown or
        ' after it closes are dropped here.
        If Me.IsDisposed OrElse Not Me.IsHandleCreated Then Exit Sub

        InvokeGUIThread(Sub()
                            ' Checked again inside the GUI-thread action because a logoff can
                            ' happen between the timer tick and the moment this runs.
                            If Not UserLoggedIn OrElse Common Is Nothing Then Exit Sub
                            Try
                                ' The whole unread set is replaced, not merged, so ids that were
                                ' read elsewhere drop out of the count and stop the flashing.
                                unreadMessageIds = GetNotifications(LoggedUserID)("incoming_messages")
                                pb_notifications.Caption = "Novosti (" & unreadMessageIds.Count & ")"
                                ' Guards the case where the incoming-messages item has not been
                                ' created yet. Only the news caption is updated then.
                                If BM.Items("incoming_messages") IsNot Nothing Then
                                    BM.Items("incoming_messages").Caption = "Dolazne poruke (" & unreadMessageIds.Count & ")"
                                End If
                            Catch ex As Exception
                                ' A failed poll is recorded and tried again on the next tick.
                                Errors.AddError(ex)
                            End Try
                        End Sub)
    End Sub

    ''' <summary>
    ''' Every 500 ms: while an unread message is not yet seen the news item swaps between orange
    ''' and its normal look; once all are seen (RefreshUnreadMessages) it stays normal.
    ''' </summary>
    Private Sub NotificationsFlash(ByVal sender As Object, ByVal e As ElapsedEventArgs)
        If Me.IsDisposed OrElse Not Me.IsHandleCreated Then Exit Sub

        InvokeGUIThread(Sub()
                            ' With unread {4, 7} and seen {4}, id 7 is unseen, so unseen is True.
                            ' With seen {4, 7}, or when logged out, it is False.
                            Dim unseen As Boolean = UserLoggedIn AndAlso unreadMessageIds.Any(Function(id) Not seenMessageIds.Contains(id))
                            ' While unseen is True this flips every 500 ms: orange, transparent,
                            ' orange, and so on. Once unseen is False it is forced to False, so
                            ' the item ends on transparent and never stays orange.
                            notificationsFlashed = unseen AndAlso Not notificationsFlashed
                            Dim FlashColor As Color = If(notificationsFlashed, Color.Orange, Color.Transparent)
                            pb_notifications.ItemAppearance.Normal.BackColor = FlashColor
                            pb_notifications.ItemAppearance.Normal.BackColor2 = FlashColor
                        End Sub)
    End Sub

    ''' <summary>
    ''' Rebuilds the status entries in the user-status dropdown from the active UserStatus rows. It
    ''' can be called again because it first removes the items it made before.
    ''' </summary>
    Public Sub GetUserStatuses()
        Dim DT As DataTable
        Dim CMD As String = ""

        For Each item As DevExpress.XtraBars.BarButtonItem In lstStatuses
            ' Unhooking the click handler before removing the item stops an old item from still
            ' calling status_ItemClick.
            RemoveHandler DirectCast(item, BarItem).ItemClick, AddressOf status_ItemClick
            BM.Items.Remove(item)
        Next

        CMD = "SELECT id, name FROM UserStatus WHERE active = 1"
        DT = Common.GetDataTable(CMD)

        For Each R As DataRow In DT.Rows
            Dim item As New DevExpress.XtraBars.BarButtonItem(BM, CStr(R(1)))
            ' The row id is kept in the item's Name. status_ItemClick converts it back with CInt
            ' to know which status was chosen.
            DirectCast(item, BarItem).Name = CStr(R(0))
            AddHandler DirectCast(item, BarItem).ItemClick, AddressOf status_ItemClick
            BM.Items.Add(item)
            Dim list = DirectCast(pb_user_status, BarCustomContainerItem)
            ' Inserting at Count - 1 keeps the container's last link last. With 3 links, the new
            ' item goes to index 2, ahead of the old final link.
            list.ItemLinks.Insert(list.ItemLinks.Count - 1, item)
            lstStatuses.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Every click opens a new incoming-communication tab. Marking a message as read or as unread
    ''' in it calls RefreshUnreadMessages, which keeps the seen/unread state that the flashing
    ''' depends on.
    ''' </summary>
    Private Sub incomingMessages_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim childForm = New Centry.frmIncomingCommunication()

        RemoveHandler childForm.MarkedAsUnread, AddressOf RefreshUnreadMessages
        AddHandler childForm.MarkedAsUnread, AddressOf RefreshUnreadMessages

        RemoveHandler childForm.MarkedAsRead, AddressOf RefreshUnreadMessages
        AddHandler childForm.MarkedAsRead, AddressOf RefreshUnreadMessages

        CreateTabbedWindow(childForm, "", False)
    End Sub

    Private Sub status_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim CMD As String = ""
        ' The item's Name was set to the UserStatus id in GetUserStatuses.
        Dim userStatusId As Long = CInt(e.Item.Name)
        Dim Parameters As DatabaseLayerParameter() = Nothing

        ' Parameters starts as Nothing, and each AddDabaseLayerParameter call adds one named
        ' parameter matching an @ placeholder in the INSERT.
        AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
        AddDabaseLayerParameter(Parameters, "user_status_id", Types.DatabaseLayerDBType.Number, userStatusId)

        CMD = "INSERT INTO UserStatusHistory(user_id, user_status_id) VALUES(@user_id, @user_status_id)"
        ' The insert runs on its own cloned database layer, which is disconnected right after, so
        ' the shared Common connection is left alone.
        Dim DBQ As DatabaseLayer = CloneDatabaseLayer()
        DBQ.ExecuteSQL(CMD, Parameters)
        DBQ.Disconnect()

        ' The caption comes from the clicked item, not from re-reading the history, so it matches
        ' what LoadNotifications would read only if the insert succeeded.
        DirectCast(pb_user_status, BarItem).Caption = "Status: " & e.Item.Caption

        ' Looks up the call_dnd column of the chosen UserStatus row and passes it, converted by
        ' DBNullBool, to the phone's do-not-disturb setting.
        VoIPFunctions.SetPhoneDND(DBNullBool(Common.GetSingleValue("UserStatus", "call_dnd", userStatusId.ToString(), "", "")))
    End Sub

    Private Sub VoIPPhone_ManualPhoneNumberEntry(sender As Object, ByRef PhoneNumber As String, ByRef cancel As Boolean) Handles VoIPPhone.ManualPhoneNumberEntry
        Dim enteredNumber As String = GetPhoneNumberEntry()

        ' An empty entry sets the ByRef cancel flag. Otherwise the call is placed here with only
        ' the typed number, and the PhoneNumber argument is left unchanged.
        If enteredNumber = "" Then
            cancel = True
        Else
            VoIPFunctions.MakePhoneCall(Nothing, Nothing, Nothing, enteredNumber, False)
        End If
    End Sub

    ''' <summary>
    ''' Registration changes can arrive off the GUI thread, so the visibility update is marshalled,
    ''' and it is skipped once the form is disposed.
    ''' </summary>
    Private Sub VoIPPhone_PhoneRegistrationChanged(sender As Object, Registered As Boolean, PhoneLineInformation As String) Handles VoIPPhone.PhoneRegistrationChanged
        On Error Resume Next

        InvokeGUIThread(Sub()
                            If Not Me.IsDisposed Then
                                VoIPVisibility()
                            End If
                        End Sub)
    End Sub

    Private Sub VoIPVisibility()
        Dim registered As Boolean = VoIPPhone.IsRegistered

        ' The phone panel needs both a registered line and a logged-in user. The media panel
        ' depends only on the login.
        VoIPPanel.Visible = registered AndAlso UserLoggedIn
        VoIPMediaPanel.Visible = UserLoggedIn

        pb_voip_status.Caption = CStr("VoIP status: " & IIf(registered, "Online", "Offline"))
        ' IIf returns Object, hence the CType back to Color. Offline shows in red, online in
        ' black.
        pb_voip_status.Appearance.ForeColor = CType(IIf(registered, System.Drawing.Color.Black, System.Drawing.Color.Red), System.Drawing.Color)
    End Sub

    ''' <summary>
    ''' Shows the background picture, the logo and the login panel only while no MDI tab is open,
    ''' and hides them once any tab exists.
    ''' </summary>
    Private Sub BackgroundVisiblity()
        Me.panelContainer1.Refresh()

        Dim isempty As Boolean = True

        If MDI.Pages.Count > 0 Then
            isempty = False
        End If

        picBackground.BringToFront()
        picBackground.Visible = isempty

        pictureBoxCentry.Visible = isempty

        If isempty = True Then
            ' When empty, the logo is resized to a fixed 600 x 300 and brought forward, then the
            ' login panel is raised above it.
            pictureBoxCentry.Size = New System.Drawing.Size(600, 300)
            pictureBoxCentry.BringToFront()
            LoginPanel.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Matching is by form Name. If a tab with that name is open, it is selected and the passed
    ''' form is never shown, so each named form gets at most one tab.
    ''' </summary>
    Public Sub ShowWindow(ByVal form As System.Windows.Forms.Form, Optional ByVal ShowDuplicate As Boolean = False)
        For Each TP As DevExpress.XtraTabbedMdi.XtraMdiTabPage In MDI.Pages
            If TP.MdiChild.Name.Equals(form.Name) Then
                MDI.SelectedPage = TP
                Exit Sub
            End If
        Next

        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub ShowDataWindow(ByVal CentryDataObjectType As DataObjectType, Optional ByVal ShowDuplicate As Boolean = False)
        ' The form is created before the search so its Name can be compared. A tab matches only if
        ' it is a frmDataList with that name and the same CentryDataObjectType, so each data type
        ' gets its own tab.
        Dim form = New Centry.frmDataList()

        For Each TP As DevExpress.XtraTabbedMdi.XtraMdiTabPage In MDI.Pages
            If TypeOf TP.MdiChild Is Centry.frmDataList AndAlso TP.MdiChild.Name.Equals(form.Name) Then
                If DirectCast(TP.MdiChild, Centry.frmDataList).CentryDataObjectType = CentryDataObjectType Then
                    MDI.SelectedPage = TP
                    Exit Sub
                End If
            End If
        Next

        form.CentryDataObjectType = CentryDataObjectType
        form.MdiParent = Me
        form.Show()
    End Sub

    Public Sub ShowMediaWindow(ByVal Media As MediaType, Optional ByVal ShowDuplicate As Boolean = False)
        Dim form = New Centry.frmMediaCommunication()

        For Each TP As DevExpress.XtraTabbedMdi.XtraMdiTabPage In MDI.Pages
            ' Works like ShowDataWindow, but tabs are told apart by Media, so each media type gets
            ' one frmMediaCommunication tab.
            If TypeOf TP.MdiChild Is Centry.frmMediaCommunication AndAlso TP.MdiChild.Name.Equals(form.Name) Then
                If DirectCast(TP.MdiChild, Centry.frmMediaCommunication).Media = Media Then
                    MDI.SelectedPage = TP
                    Exit Sub
                End If
            End If
        Next

        form.Media = Media
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub frmMain_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Centers the login panel in the form's outer size. For a 1000-wide form and a 400-wide
        ' panel, Left becomes 300.
        LoginPanel.Left = CInt((Me.Width - LoginPanel.Width) / 2)
        LoginPanel.Top = CInt((Me.Height - LoginPanel.Height) / 2)
        LastErrorPanel.Top = LoginPanel.Top
        ' The last-error panel sits to the right of the login panel, 10 pixels away, with the same
        ' top edge.
        LastErrorPanel.Left = LoginPanel.Left + LoginPanel.Width + 10
    End Sub

    Private Sub pb_logoff_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_logoff.ItemClick
        Logoff()
    End Sub

    Private Sub pb_exit_Click(sender As Object, e As EventArgs) Handles pb_exit.Click
        Me.Close()
    End Sub

    Private Sub pb_login_Click(sender As Object, e As EventArgs) Handles pb_login.Click
        Login()
    End Sub

    Private Sub LoginVisibility()
        ' Login is enabled only when both trimmed fields are non-empty, so whitespace-only input
        ' keeps it disabled.
        pb_login.Enabled = ((Trim(username.Text) <> "") AndAlso (Trim(password.Text) <> ""))
    End Sub

    Private Sub username_EditValueChanged(sender As Object, e As EventArgs) Handles username.EditValueChanged
        LoginVisibility()
    End Sub

    Private Sub password_EditValueChanged(sender As Object, e As EventArgs) Handles password.EditValueChanged
        LoginVisibility()
    End Sub

    Private Sub password_KeyDown(sender As Object, e As KeyEventArgs) Handles password.KeyDown
        ' Enter in the password box signs in only when both the user name and the password are filled.
        If e.KeyCode = Keys.Enter AndAlso Trim(username.Text) <> "" AndAlso Trim(password.Text) <> "" Then
            Login()
        End If
    End Sub

    Private Sub SetServerList()
        ' LoadServers fills ServerTB, which then becomes the lookup's data source.
        LoadServers(ServerTB)

        Servers.Properties.DataSource = ServerTB
        ' Tries to reselect the last used server. If that value is not in the list, ItemIndex
        ' stays below 0.
        Servers.EditValue = sLastServer

        ' Falls back to the first row, or clears the selection when the server table has no rows.
        If Servers.ItemIndex < 0 Then
            If ServerTB.Rows.Count > 0 Then
                Servers.ItemIndex = 0
            Else
                Servers.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub ShowStatistics()
        ShowWindow(New Centry.frmStatistics())
    End Sub

    Private Sub ShowProject()
        ShowWindow(New Centry.frmProjectList())
    End Sub

    Private Sub ShowImportProc()
        ShowWindow(New Centry.frmImportProcList())
    End Sub

    Private Sub ShowDataImport()
        ShowWindow(New Centry.frmImport())
    End Sub

    ''' <summary>
    ''' ShowDataExport and ShowDocuments both open frmDocumentList. Because ShowWindow matches by
    ''' Name, they share one tab.
    ''' </summary>
    Private Sub ShowDataExport()
        ShowWindow(New Centry.frmDocumentList())
    End Sub

    Private Sub ShowLegalProfessionalImport()
        ShowWindow(New Centry.frmImportLegalProfessional())
    End Sub

    ''' <summary>
    ''' The data-processing entry opens the frmBrowser form.
    ''' </summary>
    Private Sub ShowDataProcessing()
        ShowWindow(New Centry.frmBrowser())
    End Sub

    Private Sub ShowDocuments()
        ShowWindow(New Centry.frmDocumentList())
    End Sub

    Private Sub ShowWorkflow()
        ShowDataWindow(DataObjectType.Workflow)
    End Sub

    ''' <summary>
    ''' Invoke is synchronous: the calling timer or VoIP thread waits until the action finishes on
    ''' the GUI thread. On Error Resume Next swallows any exception from Invoke, including one
    ''' thrown inside the action, so callers never see a failure.
    ''' </summary>
    Public Sub InvokeGUIThread(ByVal action As Action)
        On Error Resume Next
        Me.Invoke(action)
    End Sub

    Private Sub ShowStatisticsSurvey()
        ShowWindow(New Centry.frmStatisticsSurvey())
    End Sub

    Private Sub ShowImportList()
        ShowWindow(New Centry.frmImportList())
    End Sub

    Private Sub Servers_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Servers.ButtonClick
        ' Reacts only to the editor button whose Tag is "SERVER", compared case-insensitively.
        If UCase(DBNullStr(e.Button.Tag)) = "SERVER" Then
            Try
                ' The current selection is stored before the dialog opens so SetServerList can
                ' select it again after the server list has been edited.
                sLastServer = DBNullStr(Servers.EditValue)

                Dim form As New Centry.frmServerList
                form.ShowDialog(Me)
                SetServerList()
            Catch ex As Exception
                Errors.Message(ex, True)
            End Try
        End If
    End Sub

    Public Sub Visibility()
        ' The demo-license item shows only under an evaluation license. Each menu item below is
        ' shown or hidden by IsAppFuncEnabledForBar for its function code.
        pb_demo_license.Visibility = CType(CInt(IIf(EvaluationLicense = True, BarItemVisibility.Always, BarItemVisibility.Never)), BarItemVisibility)
        pb_menu_call.Visibility = IsAppFuncEnabledForBar("CALL_CENTER_VISIBLE")
        pb_menu_project.Visibility = IsAppFuncEnabledForBar("PROJECT_VISIBLE")
        pb_menu_case.Visibility = IsAppFuncEnabledForBar("CASE_VISIBLE")
        pb_menu_person.Visibility = IsAppFuncEnabledForBar("PERSON_VISIBLE")
        pb_menu_calendar.Visibility = IsAppFuncEnabledForBar("CALENDAR_VISIBLE")
        pb_menu_phone_book.Visibility = IsAppFuncEnabledForBar("PHONE_BOOK_VISIBLE")
        pb_menu_data.Visibility = IsAppFuncEnabledForBar("DATA_VISIBLE")
        pb_menu_statistics.Visibility = IsAppFuncEnabledForBar("STATISTICS_VISIBLE")
        pb_menu_administration.Visibility = IsAppFuncEnabledForBar("ADMINISTRATION_VISIBLE")

        pb_menu_project_list.Visibility = IsAppFuncEnabledForBar("PROJECT_LIST")
        pb_menu_project_workflow.Visibility = IsAppFuncEnabledForBar("PROJECT_DIAGRAM")
        pb_menu_project_import.Visibility = IsAppFuncEnabledForBar("PROJECT_IMPORT_PROC")
        pb_menu_data_import.Visibility = IsAppFuncEnabledForBar("PROJECT_IMPORT")
        pb_menu_data_export.Visibility = IsAppFuncEnabledForBar("PROJECT_EXPORT")
        pb_menu_project_legal_professional_import.Visibility = IsAppFuncEnabledForBar("PROJECT_IMPORT_LEGAL")

        pb_menu_data_partner.Visibility = IsAppFuncEnabledForBar("DATA_PARTNER")
        pb_menu_data_document_status.Visibility = IsAppFuncEnabledForBar("DATA_CASE_STATUS")
        pb_menu_data_educational_status.Visibility = IsAppFuncEnabledForBar("DATA_EDUCATIONAL_STATUS")
        pb_menu_data_employment_status.Visibility = IsAppFuncEnabledForBar("DATA_EMPLOYMENT_STATUS")
        pb_menu_data_marital_status.Visibility = IsAppFuncEnabledForBar("DATA_MARITAL_STATUS")
        pb_menu_data_company_status.Visibility = IsAppFuncEnabledForBar("DATA_COMPANY_STATUS")
        pb_menu_data_debtor_status.Visibility = IsAppFuncEnabledForBar("DATA_DEBTOR_STATUS")
        pb_menu_data_children_status.Visibility = IsAppFuncEnabledForBar("DATA_CHILDREN_STATUS")
        pb_menu_data_importance_status.Visibility = IsAppFuncEnabledForBar("DATA_IMPORTANCE_STATUS")
        pb_menu_data_city.Visibility = IsAppFuncEnabledForBar("DATA_TERRITORY_CITY")
        pb_menu_data_county.Visibility = IsAppFuncEnabledForBar("DATA_TERRITORY_COUNTY")
        pb_menu_data_country.Visibility = IsAppFuncEnabledForBar("DATA_TERRITORY_COUNTRY")
        pb_menu_data_action.Visibility = IsAppFuncEnabledForBar("DATA_CASE_ACTION")
        pb_menu_data_calendar_action.Visibility = IsAppFuncEnabledForBar("DATA_CALENDAR_ACTION")
        pb_menu_payment_type.Visibility = IsAppFuncEnabledForBar("DATA_PAYMENT")
        pb_menu_data_vehicle_type.Visibility = IsAppFuncEnabledForBar("DATA_VEHICLE_TYPE")
        pb_menu_data_assets_type.Visibility = IsAppFuncEnabledForBar("DATA_ASSETS_TYPE")
        pb_menu_data_company_type.Visibility = IsAppFuncEnabledForBar("DATA_COMPANY_TYPE")
        pb_menu_data_work.Visibility = IsAppFuncEnabledForBar("DATA_WORK")
        pb_menu_data_currency.Visibility = IsAppFuncEnabledForBar("DATA_FINANTIAL_CURRENCY")
        pb_menu_data_exchange.Visibility = IsAppFuncEnabledForBar("DATA_FINANTIAL_EXCHANGE")
        pb_menu_data_tax.Visibility = IsAppFuncEnabledForBar("DATA_FINANTIAL_TAX")
        pb_menu_data_person_type.Visibility = IsAppFuncEnabledForBar("DATA_PERSON_TYPE")
        pb_menu_inactivity_reason.Visibility = IsAppFuncEnabledForBar("DATA_PERSON_INACTIVITY_REASON")
        pb_menu_data_debtor_position.Visibility = IsAppFuncEnabledForBar("DATA_PERSON_DEBTOR_POSITION")
        pb_menu_data_person_behavior.Visibility = IsAppFuncEnabledForBar("DATA_PERSON_BEHAVIOR")
        pb_menu_data_settlement_type.Visibility = IsAppFuncEnabledForBar("DATA_SETTLEMENT_TYPE")
        pb_menu_data_bid_rejection_reason.Visibility = IsAppFuncEnabledForBar("DATA_BID_REJECTION_REASON")
        pb_menu_data_bid_rejection_strategy.Visibility = IsAppFuncEnabledForBar("DATA_BID_REJECTION_STRATEGY")
        pb_menu_data_bid_contact_result.Visibility = IsAppFuncEnabledForBar("DATA_BID_CONTACT_RESULT")
        pb_menu_data_contact_strategy.Visibility = IsAppFuncEnabledForBar("DATA_CONTACT_STRATEGY")
        pb_menu_data_implementation_activity.Visibility = IsAppFuncEnabledForBar("DATA_IMPLEMENTATION_ACTIVITY")
        pb_menu_data_measurement_unit.Visibility = IsAppFuncEnabledForBar("DATA_MEASUREMENT_UNIT")
        pb_menu_data_real_estate_type.Visibility = IsAppFuncEnabledForBar("DATA_REAL_ESTATE_TYPE")

        pb_menu_administration_system.Visibility = IsAppFuncEnabledForBar("SETTINGS_SYSTEM")
        pb_menu_administration_activity.Visibility = IsAppFuncEnabledForBar("SETTINGS_ACTIVITY")
        pb_menu_administration_user.Visibility = IsAppFuncEnabledForBar("SETTINGS_USER")
        pb_menu_administration_group.Visibility = IsAppFuncEnabledForBar("SETTINGS_GROUP")
        pb_menu_administration_voip.Visibility = IsAppFuncEnabledForBar("SETTINGS_VOIP_ACCOUNT")
    End Sub

    Private Sub ShowLicenseForm()
        Dim form As New Centry.frmLicense
        form.ShowDialog(Me)
        ' After the license dialog closes, the license is checked again and the menus are
        ' refreshed, so a changed license takes effect without restarting.
        CheckLicense(True)
        Visibility()
    End Sub

    Private Sub pb_help_Click(sender As Object, e As EventArgs) Handles pb_help.Click
        Dim messageHelp As String = "Za prijavu na sustav upišite korisničko ime i lozinku u unosne kućice, te nakon toga pritisnite na tipku " & Chr(34) & "Prijava" & Chr(34) & "." & Chr(10) & "Ukoliko niste sigurni koje je Vaše korisničko ime i/ili lozinka, obratite se administratoru sustava." & Chr(10) & "Za podešavanje spajanja konzole na server kliknite na tipku " & Chr(34) & "Postavke" & Chr(34) & "."

        ' The login help text appears in the LoginInfoHelp label only after the help button is
        ' clicked.
        LoginInfoHelp.Text = messageHelp
    End Sub

    ''' <summary>
    ''' Adding or removing any tab re-evaluates whether the background and login panel should show.
    ''' </summary>
    Private Sub MDI_PageAdded(sender As Object, e As MdiTabPageEventArgs) Handles MDI.PageAdded
        BackgroundVisiblity()
    End Sub

    Private Sub MDI_PageRemoved(sender As Object, e As MdiTabPageEventArgs) Handles MDI.PageRemoved
        BackgroundVisiblity()
    End Sub

    Private Sub pb_subscription_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_subscription.ItemClick
        ' Loads the local license and opens the licensing web page in the default browser, with
        ' the license ID appended as the query value.
        Dim lic As ObdaBexLicense = CreateLicense()
        lic.Load()
        Process.Start("http://licensing.example/licensecheck.aspx?id=" & lic.ID.ToString())
    End Sub

    Private Sub pb_voip_restart_ItemClick(sender As Object, e As ItemClickEventArgs)
        VoIPFunctions.InitializeVoIP()
    End Sub

    Private Sub pb_menu_project_list_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_project_list.ItemClick
        ShowProject()
    End Sub

    Private Sub pb_menu_project_import_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_project_import.ItemClick
        ShowImportProc()
    End Sub

    Private Sub pb_menu_project_data_processing_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ShowDataProcessing()
    End Sub

    Private Sub pb_menu_data_import_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_data_import.ItemClick
        ShowDataImport()
    End Sub

    Private Sub pb_menu_data_export_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_export.ItemClick
        ShowDataExport()
    End Sub

    Private Sub pb_menu_data_import_list_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_import_list.ItemClick
        ShowImportList()
    End Sub

    Private Sub pb_menu_data_rollback_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_data_rollback.ItemClick
        ' The rollback form goes through ShowWindow, so at most one rollback tab is open.
        ShowWindow(New frmImportRollback())
    End Sub

    Private Sub pb_menu_data_partner_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_data_partner.ItemClick
        ' The partner menu maps to DataObjectType.Entity, not to a partner-specific type.
        ShowDataWindow(DataObjectType.Entity)
    End Sub

    Private Sub pb_menu_data_document_status_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_data_document_status.ItemClick
        ' The document-status menu opens the DataObjectType.Status list.
        ShowDataWindow(DataObjectType.Status)
    End Sub
End Class
