' Edits one contacting record through TM together with its list of actions, which sits in dtAction
' and is shown in gcAction. On Load, GetActions fills dtAction. ActionAdd, ActionEdit and
' ActionDelete change only that in-memory table, and Save writes it after TM.Command has stored
' the record, using the record's key as the parent. The TM post-bind handler switches the BC, CC
' and ComCtrl panels and the call and e-mail buttons on or off, depending on whether
' TM.PrimaryKeyValue is empty, and links their count events to the tab captions. Calls and mails
' pass the record key as an integer, so they need a saved record.
Imports ObdaBex.Functions.Functions

Public Class frmContacting

  ''' <summary>
  ''' Action rows for the current record, including rows added or edited but not yet saved.
  ''' GetActions replaces it, and Save skips the action write when it is Nothing or has no rows.
  ''' </summary>
  Private dtAction As DataTable

  ' VoIP telefon
  Private WithEvents VoIPPhone As ObdaBex.VoIP.VoIPSoftPhone = ObdaBex.VoIP.VoIPSoftPhone.GetInstance

#Region "Functions"
  ' ======================================================================================================================
  ' Snimanje promjena
  ' ======================================================================================================================
  Private Function Save() As Boolean

    ' Any exception is reported by Message and the function falls out with its default False, so
    ' callers treat it like a failed validation.
    Try

      ' Provjera podataka
      If DBNullStr(txtName.EditValue) = "" Then

        ' Each validation failure focuses the offending control and returns False before anything
        ' is written.
        ShowMessage("Upišite naziv kontakta.", "")
        txtName.Focus()
        Return False

      End If

      If chooserPersonType.ID.HasValue = False Then

        ShowMessage("Odredite vrstu osobe.", "")
        chooserPersonType.Focus()
        Return False

      End If

      ' Određivanje tipa akcije
      Dim ActionType As eActionMode = IIf(TM.PrimaryKeyValue <> "", eActionMode.UPDATE, eActionMode.INSERT)

      ' ActionType was fixed above, from whether a key existed before this call. A negative result
      ' from Command aborts before actions or the log are touched.
      If TM.Command() < 0 Then Return False

      If Not dtAction Is Nothing Then

        If dtAction.Rows.Count > 0 Then

          ' The key is read after Command, so a record that was just inserted already supplies its
          ' new key here.
          Dim ParentId As Integer = CInt(TM.PrimaryKeyValue)

          If ParentId > 0 Then

            ' Every row gets this contacting_id, so actions added while the record was still
            ' unsaved (when GetActions queried with 0) are linked to the newly created record.
            FillDataColumnWithValue(dtAction, "contacting_id", ParentId)
            ' action_name comes from the joined Action table in GetActions, not from
            ' Contacting_action, and it is the one column named in the list passed here.
            Common.UpdateDataTable("Contacting_action", dtAction, "id", {"action_name"})

          End If

        End If

      End If

      ' Kreiranje zapisa u logu
      CreateEventLog(DataObjectType.Contacting, ActionType, CInt(TM.PrimaryKeyValue))

      ' The event log entry is written only after the record and its actions are both stored.
      Return True

    Catch ex As Exception
      Message(ex)

    End Try

  End Function

  ' ======================================================================================================================
  ' Snimanje i izlazak
  ' ======================================================================================================================
  Private Sub SaveAndExit()

    Try

      ' DialogResult is set only on success, so a failed validation leaves the dialog open on the
      ' focused field.
      If Save() Then Me.DialogResult = DialogResult.OK

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Snimanje i nastavljanje
  ' ======================================================================================================================
  Private Sub SaveAndContinue()

    Try

      ' After a successful save the record is reopened by its key, so the form stays on the stored
      ' record instead of closing.
      If Save() Then

        If TM.PrimaryKeyValue <> "" Then

          ' Poziv komande edita
          TM.Command(ObdaBex.Database.TransactionManager.CommandType.Open)

        End If

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Dodavanje nove akcije
  ' ======================================================================================================================
  Private Sub ActionAdd()

    Try

      Dim frm As New frmContactingAction

      ' A cancelled dialog adds nothing. On OK the row exists only in dtAction until Save runs.
      If frm.ShowDialog() = DialogResult.OK Then

        ' NewRow depends on dtAction already holding the columns loaded by GetActions. The id and
        ' contacting_id are left unset, and Save fills contacting_id.
        Dim Row As DataRow = dtAction.NewRow()

        ' Vrijednosti polja
        Row.Item("action_date") = frm.ActionDate.EditValue
        Row.Item("action_id") = frm.Action.ID
        ' action_name is copied from the dialog so the grid shows the name at once, without a
        ' reload through the join.
        Row.Item("action_name") = frm.Action.Text
        Row.Item("description") = frm.ActionDescription.Text
        Row.Item("user_id") = LoggedUserID

        dtAction.Rows.Add(Row)
        gcAction.DataSource = dtAction

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Ažuriranje akcije
  ' ======================================================================================================================
  Private Sub ActionEdit()

    Try

      ' Only the first selected row is edited, even when several rows are selected.
      If gvAction.SelectedRowsCount <= 0 Then Exit Sub

      Dim rowIndex As Integer = gvAction.GetSelectedRows()(0)
      ' GetDataRow returns the DataRow backing the grid row, so the assignments below change
      ' dtAction directly and Save picks them up.
      Dim Row As DataRow = gvAction.GetDataRow(rowIndex)
      Dim frm As New frmContactingAction

      ' Postavljanje vrijednosti
      frm.ActionDate.EditValue = DBNullDate(Row.Item("action_date"))
      frm.Action.ID = DBNullLong(Row.Item("action_id"))
      frm.ActionDescription.Text = DBNullStr(Row.Item("description"))

      If frm.ShowDialog() = DialogResult.OK Then

        Row.Item("action_date") = frm.ActionDate.EditValue
        Row.Item("action_id") = frm.Action.ID
        ' action_name is refreshed here because it is not a Contacting_action column and would
        ' otherwise show the old name until reload.
        Row.Item("action_name") = frm.Action.Text
        Row.Item("description") = frm.ActionDescription.Text

        ' Rebinding can move the selection, so the same row index is selected and focused again.
        gcAction.DataSource = dtAction
        gvAction.ClearSelection()
        gvAction.SelectRow(rowIndex)
        gvAction.FocusedRowHandle = rowIndex
        gvAction.Focus()

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Brisanje akcije
  ' ======================================================================================================================
  Private Sub ActionDelete()

    Try

      If gvAction.SelectedRowsCount <= 0 Then Exit Sub

      Dim rowIndex As Integer = gvAction.GetSelectedRows()(0)
      Dim Row As DataRow = gvAction.GetDataRow(rowIndex)

      ' DataRow.Delete removes a row added since loading at once. A loaded row is only marked
      ' Deleted and stays in dtAction for Save.
      Row.Delete()

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Dohvat akcija
  ' ======================================================================================================================
  Private Sub GetActions()

    Try

      ' For an unsaved record (empty key) CID stays 0, so the query filters on contacting_id = 0.
      Dim CID As Integer = 0

      If TM.PrimaryKeyValue <> "" Then CID = CInt(TM.PrimaryKeyValue)

      ' The INNER JOIN leaves out actions whose action_id has no Action row. Newest dates come
      ' first, and time_stamp orders rows on the same date.
      Dim sb As String = "SELECT " &
                      "ca.id, " &
                      "ca.action_date, " &
                      "ca.action_id, " &
                      "ca.description, " &
                      "ca.user_id, " &
                      "ca.contacting_id, " &
                      "a.name as action_name " &
                      "FROM Contacting_action ca " &
                      "INNER JOIN Action a ON a.id = ca.action_id " &
                      "WHERE contacting_id = @contacting_id " &
                      "ORDER by ca.action_date DESC, ca.time_stamp DESC"
      Dim par As ObdaBex.Database.DatabaseLayerParameter() = Nothing

      ' The record id goes in as a typed parameter instead of being concatenated into the SQL.
      AddDabaseLayerParameter(par, "contacting_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, CID)

      ' Replacing dtAction drops any unsaved in-memory changes to actions.
      dtAction = Common.GetDataTable(sb, par)
      gcAction.DataSource = dtAction

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Obavi poziv na zadani broj
  ' ======================================================================================================================
  Private Sub PhoneCall(PhoneNumber As String)

    Try

      ' An empty phone field does nothing. CInt of the key below relies on the post-bind handler
      ' disabling these buttons while the key is empty.
      If PhoneNumber = "" Then Exit Sub

      ' The record key is passed along with the number, unlike the manual call below, which passes
      ' Nothing.
      MakePhoneCall(Nothing, Nothing, CInt(TM.PrimaryKeyValue), PhoneNumber, False)

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Slanje e-maila osobi
  ' ======================================================================================================================
  Private Sub SendEmail()

    Try

      Dim cf As Centry.ModelSettings.ConfigSettings = Centry.ModelSettings.mdlSettings.GetConfigSettings(Nothing)

      ' The recipient is taken from txtEmail, the sender from the configured MailEmail, and the
      ' direction is "OUT". The record key ties the mail to this contacting.
      Centry.Media.Mail.mdlMediaMail.MailPrepareWithWindow(Nothing, Nothing, CInt(TM.PrimaryKeyValue), Nothing, Nothing, txtEmail.Text, "", "", "", cf.MailEmail, "", EMailOption.None, "OUT", Nothing, Date.MinValue)

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Slobodni poziv
  ' ======================================================================================================================
  Private Sub ManualPhoneCall()

    Try

      ' The number itself is collected in VoIPPhone_ManualPhoneNumberEntry, which this form
      ' handles through the WithEvents field.
      VoIPPhone.MakeManualPhoneNumberEntry()

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Postavljanje natpisa na tabu
  ' ======================================================================================================================
  Private Sub SetCommunicationTabText(ByVal ItemCount As Integer)

    Try

      ' The caption shows the count ItemCountChanged reports, for example "Komunikacija - 3", and
      ' the header turns bold only when the count is above zero.
      tabCommunication.Text = "Komunikacija - " & ItemCount.ToString

      ' Otkucan font u slučaju ako ima podataka
      If ItemCount > 0 Then

        tabCommunication.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Bold)

      Else

        tabCommunication.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Regular)

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Postavljanje natpisa na tabu
  ' ======================================================================================================================
  Private Sub SetCalendarTabText(ByVal ItemCount As Integer)

    Try

      ' Same pattern as SetCommunicationTabText, driven by CC.ItemCountChanged.
      tabCalendar.Text = "Kalendar - " & ItemCount.ToString()

      ' Otkucan font u slučaju ako ima podataka
      If ItemCount > 0 Then

        tabCalendar.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Bold)

      Else

        tabCalendar.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Regular)

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  ' ======================================================================================================================
  ' Postavljanje napisa na tabu dokument nakon učitavanja
  ' ======================================================================================================================
  Private Sub SetDocumentTabText(ByVal FileCount As Integer)

    Try

      ' Same pattern, driven by BC.FileCountChanged.
      tabDocuments.Text = "Dokumenti - " & FileCount.ToString()

      ' Otkucan font u slučaju ako ima dokumenata
      If FileCount > 0 Then

        tabDocuments.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Bold)

      Else

        tabDocuments.Appearance.Header.Font = New Font("Tahoma; ", 8.25F, FontStyle.Regular)

      End If


    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub
#End Region


#Region "Events"

  Private Sub pb_action_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_new.ItemClick

    ActionAdd()

  End Sub

  Private Sub pb_action_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_edit.ItemClick

    ActionEdit()

  End Sub

  Private Sub pb_action_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_action_delete.ItemClick

    ActionDelete()

  End Sub

  Private Sub pb_save_and_continue_Click(sender As Object, e As EventArgs) Handles pb_save_and_continue.Click

    SaveAndContinue()

  End Sub

  Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click

    SaveAndExit()

  End Sub

  ''' <summary>
  ''' The default for UserId is set only when the key is empty, so existing records keep their
  ''' stored user.
  ''' </summary>
  Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

    ' Postavljanje default vrijednosti na komandi insert
    If TM.PrimaryKeyValue = "" Then

      TM.SettmDefaultValue(UserId, CStr(LoggedUserID))

    End If

  End Sub

  Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind

    ' Povezivanje eventa koji se okida kada se osvježe komunikacije i dođe do novog broja
    RemoveHandler CC.ItemCountChanged, AddressOf SetCalendarTabText
    RemoveHandler ComCtrl.ItemCountChanged, AddressOf SetCommunicationTabText
    RemoveHandler BC.FileCountChanged, AddressOf SetDocumentTabText
    ' The handlers are removed before being added, so repeated binds (for example after
    ' SaveAndContinue reopens the record) leave one subscription per event. Removing a handler
    ' that was never added has no effect.
    AddHandler CC.ItemCountChanged, AddressOf SetCalendarTabText
    AddHandler ComCtrl.ItemCountChanged, AddressOf SetCommunicationTabText
    AddHandler BC.FileCountChanged, AddressOf SetDocumentTabText

    ' With an empty key nothing has an id yet, so the panels and the call and mail buttons, which
    ' all need CInt of the key, are disabled.
    If TM.PrimaryKeyValue = "" Then

      BC.Enabled = False
      CC.Enabled = False
      ComCtrl.Enabled = False
      pb_call_phone1.Enabled = False
      pb_call_phone2.Enabled = False
      pb_call_phone3.Enabled = False
      pb_send_email.Enabled = False

    Else

      BC.Enabled = True
      CC.Enabled = True
      ComCtrl.Enabled = True
      pb_call_phone1.Enabled = True
      pb_call_phone2.Enabled = True
      pb_call_phone3.Enabled = True
      pb_send_email.Enabled = True

      ' Postavka document browser-a
      BC.ParentId = GetDataObjectGuid(DataObjectType.Contacting, CInt(TM.PrimaryKeyValue)).ToString()
      ' BC is given the record's GUID as a string, while CC and ComCtrl below receive the integer
      ' key.
      BC.FolderType = FolderType.Other
      BC.Inicijaliziraj()

      ' Postavka Calendar Controla za Pojedinca
      CC.ParentId = CInt(TM.PrimaryKeyValue)
      CC.Initialize()

      ' The case_number and person_name columns are hidden in CC's view after Initialize, which
      ' shows the columns.
      CC.View.Columns.Item("case_number").Visible = False
      CC.View.Columns.Item("person_name").Visible = False

      ' Postavka Communication Controla za Pojedinca
      ComCtrl.ParentObjectId = CInt(TM.PrimaryKeyValue)
      ComCtrl.Initialize()

    End If

    ' Preslikavanje menu-a
    ComCtrl.menu_add_email.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    ' These lines run in both branches, so ComCtrl's own add e-mail, call and SMS items stay
    ' hidden even for a saved record.
    ComCtrl.menu_add_phone_call.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    ComCtrl.menu_add_sms.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

  End Sub

  Private Sub gcAction_DoubleClick(sender As Object, e As EventArgs) Handles gcAction.DoubleClick

    Try

      Dim pt As Point = gvAction.GridControl.PointToClient(System.Windows.Forms.Control.MousePosition)
      Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvAction.CalcHitInfo(pt)

      ' CalcHitInfo on the mouse position limits editing to clicks on a row, so double-clicks on
      ' headers or empty space are ignored.
      If info.InRow OrElse info.InRowCell Then

        ActionEdit()

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  Private Sub gcAction_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcAction.ProcessGridKey

    Try

      ' KeyData must equal Keys.Delete exactly, so modified presses such as Shift+Delete do not
      ' match. Handled stops the grid from processing the key further.
      If e.KeyData = Keys.Delete Then

        ActionDelete()

        e.Handled = True

      End If

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  Private Sub frmContacting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    ' Actions load for whatever key is set by Load time. An empty key gives the empty
    ' contacting_id = 0 result.
    GetActions()

  End Sub

  Private Sub pb_call_phone1_Click(sender As Object, e As EventArgs) Handles pb_call_phone1.Click

    PhoneCall(txtPhone1.Text)

  End Sub

  Private Sub pb_call_phone2_Click(sender As Object, e As EventArgs) Handles pb_call_phone2.Click

    PhoneCall(txtPhone2.Text)

  End Sub

  Private Sub pb_call_phone3_Click(sender As Object, e As EventArgs) Handles pb_call_phone3.Click

    PhoneCall(txtPhone3.Text)

  End Sub

  Private Sub pb_send_email_Click(sender As Object, e As EventArgs) Handles pb_send_email.Click

    SendEmail()

  End Sub

  ' ======================================================================================================================
  ' Slobodni poziv
  ' ======================================================================================================================
  Private Sub VoIPPhone_ManualPhoneNumberEntry(sender As Object, ByRef PhoneNumber As String, ByRef cancel As Boolean) Handles VoIPPhone.ManualPhoneNumberEntry

    Try

      Dim PhoneNumberEntry As String = Centry.Media.[Call].mdlMediaCall.GetPhoneNumberEntry()

      ' An empty entry sets cancel for the caller and places no call.
      If PhoneNumberEntry = "" Then

        cancel = True
        Exit Sub

      End If

      ' The record id is passed as Nothing, so a manual number is not linked to this contacting.
      MakePhoneCall(Nothing, Nothing, Nothing, PhoneNumberEntry, False)

    Catch ex As Exception
      Message(ex, True)

    End Try

  End Sub

  Private Sub pb_manual_phone_call_Click(sender As Object, e As EventArgs) Handles pb_manual_phone_call.Click

    ManualPhoneCall()

  End Sub

#End Region

End Class
