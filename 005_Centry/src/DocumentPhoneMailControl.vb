' A grid control that lists one person's contact entries from person_data (phone, cell phone, fax
' and e-mail) and acts on them. Setting PersonId loads the grid, and the valid-only toggle narrows
' it. A click or Enter on a row goes through LinkClick, which uses the row's data_type to place a
' call, prepare an SMS or open a mail window, then raises SMSSent or EmailSent with the ids that
' come back. A context menu flips the row's checked and valid flags in the database and in the
' loaded row, and can edit the row in place. The new-item buttons add an entry and reload.
' DocumentId is passed along to calls, SMS and mail.
Imports System.ComponentModel
Imports ObdaBex.Database
Imports ObdaBex.Functions
<DefaultEvent("EmailSent")> Public Class DocumentPhoneMailControl
    Inherits System.Windows.Forms.UserControl

    Public Event EmailSent(sender As Object, e As EventArgs, ListOfId() As Long)
    Public Event SMSSent(sender As Object, e As EventArgs, ListOfId() As Long)
    Public Event VoiceSent(sender As Object, e As EventArgs, ListOfId() As Long)

    ''' <summary>
    ''' The data column shows "name (contact)" when contact is not null, otherwise just name. ISNULL
    ''' makes checked and valid 0 instead of null. The query has no WHERE clause, so GetList adds
    ''' the person filter and DataEdit reuses the query for a single row.
    ''' </summary>
    Private CurrentDataQuery As String = "SELECT id, name, case when contact is not null then name + ' (' + contact + ')' else name end as data, data_type, ISNULL(checked,0) AS checked, ISNULL(valid,0) AS valid FROM person_data "

    Public Property DocumentId() As Long?

    ''' <summary>
    ''' The list is reloaded on every set, but not while DesignMode is true, so the designer runs no
    ''' query.
    ''' </summary>
    Public Property PersonId As Long?
        Get
            Return mPersonId
        End Get
        Set(ByVal value As Long?)
            mPersonId = value
            If Not DesignMode Then
                GetList()
            End If
        End Set
    End Property
    Private mPersonId As Long?
    ''' <summary>
    ''' The setter copies the value onto the pb_valid_only button. This matters because GetList
    ''' reads the button's Checked state, not _ValidOnly.
    ''' </summary>
    Public Property ValidOnly As Boolean
        Get
            Return _ValidOnly
        End Get
        Set(ByVal value As Boolean)
            _ValidOnly = value
            Me.pb_valid_only.Checked = value
            GetList()
        End Set
    End Property
    ''' <summary>
    ''' Defaults to True, so only valid entries are shown unless this is changed.
    ''' </summary>
    Private _ValidOnly As Boolean = True

    Public Sub Initialize()
        RefreshList()
    End Sub
    Public Sub RefreshList()
        GetList()
    End Sub
    Private Sub GetList()
        If PersonId.HasValue Then
            Dim Query As String = CurrentDataQuery & " WHERE person_id=@person_id"
            Dim params() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(params, "person_id", Types.DatabaseLayerDBType.Number, PersonId.Value)
            If Me.pb_valid_only.Checked Then
                Query &= " AND ISNULL(valid,0)=1"
            End If
            Grid.DataSource = Common.GetDataTable(Query, params)
        End If
    End Sub
    ''' <summary>
    ''' With ForceAction None, the row's type picks the default action: phone types call and "E"
    ''' opens mail. Rows of any other type do nothing.
    ''' </summary>
    Private Sub LinkClick(Optional ByVal ForceAction As mdlEnumerators.PhoneActionType = mdlEnumerators.PhoneActionType.None)
        Try
            Dim RowD As DataRow = GetSelectedRow()
            Dim Name As String = Functions.DBNullStr(RowD("name"))
            Dim DataType As String = Functions.DBNullStr(RowD("data_type"))
            Dim ListOfId() As Long = Nothing
            Select Case DataType
                Case "P", "C", "F"
                    Select Case ForceAction
                        Case mdlEnumerators.PhoneActionType.None, mdlEnumerators.PhoneActionType.PhoneCall
                            ' A call raises no event; only the SMS and mail paths report ids.
                            VoIPFunctions.MakePhoneCall(PersonId, DocumentId, Nothing, Name, True)
                        Case mdlEnumerators.PhoneActionType.SMS
                            ListOfId = Media.SMS.mdlMediaSMS.SMSPrepare(PersonId, DocumentId, RowD("id"), Nothing, Nothing)
                            ' The event is raised only when SMSPrepare returned at least one id.
                            If ListOfId IsNot Nothing AndAlso ListOfId.Length > 0 Then
                                RaiseEvent SMSSent(Me, New EventArgs(), ListOfId)
                            End If
                    End Select
                Case "E"
                    Dim Settings As ModelSettings.ConfigSettings = ModelSettings.mdlSettings.GetConfigSettings(Nothing)
                    ' The mail window is opened with the configured MailEmail from the current
                    ' config settings.
                    ListOfId = Media.Mail.mdlMediaMail.MailPrepareWithWindow(PersonId, DocumentId, RowD("id"), Nothing, Nothing, Name, "", "", "", Settings.MailEmail, "", mdlEnumerators.EMailOption.None, "OUT", Nothing, DateTime.MinValue)
                    If ListOfId IsNot Nothing AndAlso ListOfId.Length > 0 Then
                        ' Unlike SMSSent, the sender argument here is PersonId, not the control.
                        RaiseEvent EmailSent(PersonId, New EventArgs(), ListOfId)
                    End If
            End Select
        Catch ex As Exception
            ' Any exception in the action, including one from GetSelectedRow, is shown to the user
            ' and not rethrown.
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub DataNew(ByVal DataType As String)
        Try
            ' The new entry's data_type is preset to the type of the button that was clicked. The
            ' grid is reloaded only when an id comes back.
            Dim Id = mdlPerson.AddNewPersonData(PersonId, Me.ParentForm, False, {"data_type", DataType})
            If Id.HasValue Then
                GetList()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_new_mail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_mail.ItemClick
        DataNew("E")
    End Sub

    Private Sub pb_new_phone_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_phone.ItemClick
        DataNew("P")
    End Sub

    Private Sub pb_new_cell_phone_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_cell_phone.ItemClick
        DataNew("C")
    End Sub

    Private Sub pb_new_fax_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_fax.ItemClick
        DataNew("F")
    End Sub

    Private Function GetSelectedRow() As DataRow
        ' Uses the first selected row handle, so the action follows the selection, not the focused
        ' row.
        Return View.GetDataRow(View.GetSelectedRows()(0))
    End Function

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            LinkClick()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' Only a single left click on a data row counts. The row is focused and selected first
        ' because LinkClick reads the selection.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 1 Then
            If View.CalcHitInfo(New Point(e.X, e.Y)).HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Row Then
                Dim rowHandle As Integer = View.CalcHitInfo(New Point(e.X, e.Y)).RowHandle
                View.FocusedRowHandle = rowHandle
                View.SelectRow(rowHandle)
                LinkClick()
            End If
        End If
    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        If e.HitInfo.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Row Then
            ' Setting Allow to False suppresses the grid's own menu, and ContactPopUp is shown in
            ' its place at the click point.
            e.Allow = False
            Dim Row As DataRow = View.GetDataRow(e.HitInfo.RowHandle)
            ' The toggle items start from the clicked row's current flags.
            pb_popup_checked.Checked = Functions.DBNullBool(Row("checked"))
            pb_popup_valid.Checked = Functions.DBNullBool(Row("valid"))
            ' All three action items are hidden first and then shown again by type. This stops
            ' visibility from a previous row carrying over.
            pb_popup_phone_call.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            pb_popup_sms.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            pb_popup_email.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Dim DataType As String = Functions.DBNullStr(Row("data_type"))
            Select Case DataType
                Case "P", "C", "F"
                    pb_popup_phone_call.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                    pb_popup_sms.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                Case "E"
                    pb_popup_email.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End Select
            ContactPopUp.ShowPopup(Grid.PointToScreen(e.Point))
        End If
    End Sub
    Private Sub pb_popup_checked_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_checked.ItemClick
        Dim RowD As DataRow = GetSelectedRow()
        ' The stored flag is inverted and written to the database first. The loaded row is then
        ' updated so the grid shows the change without a reload.
        Dim Checked As Boolean = Not Functions.DBNullBool(RowD("checked"))
        mdlPerson.SetPersonDataChecked(CLng(RowD("id")), Checked)
        RowD("checked") = Checked
    End Sub

    Private Sub pb_popup_valid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_valid.ItemClick
        Dim RowD As DataRow = GetSelectedRow()
        ' Works the same way as the checked toggle, but for the valid column. The row is not
        ' removed from the grid even when valid-only is on and the entry becomes invalid.
        Dim Valid As Boolean = Not Functions.DBNullBool(RowD("valid"))
        mdlPerson.SetPersonDataValid(CLng(RowD("id")), Valid)
        RowD("valid") = Valid
    End Sub

    Private Sub pb_popup_phone_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_phone_call.ItemClick
        LinkClick(mdlEnumerators.PhoneActionType.PhoneCall)
    End Sub

    Private Sub pb_popup_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_edit.ItemClick
        DataEdit()
    End Sub
    Private Sub DataEdit()
        Try
            ' If no row is selected, nothing is edited.
            If View.SelectedRowsCount <= 0 Then
                Exit Sub
            End If
            Dim RowD As DataRow = View.GetDataRow(View.GetSelectedRows()(0))
            Dim Id As Long? = RowD("id")
            ' The edit form gets the row id, and the grid is updated only if EditRecord returns an
            ' id.
            Id = EditRecord(New frmDocumentData, Id, Nothing, New String() {})
            If Id.HasValue Then
                ' The existing DataRow, the base query and the id are passed in UPDATE mode. The
                ' row is then redrawn and reselected.
                CreateGridRow(Grid, RowD, CurrentDataQuery, CInt(Id.Value), mdlEnumerators.eActionMode.UPDATE, "")
                View.RefreshRow(View.GetSelectedRows()(0))
                View.SelectRow(View.GetSelectedRows()(0))
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads so the valid filter follows the toggle state.
    ''' </summary>
    Private Sub pb_valid_only_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_valid_only.CheckedChanged
        GetList()
    End Sub

    Private Sub pb_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_refresh.ItemClick
        GetList()
    End Sub

    Private Sub pb_popup_sms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_sms.ItemClick
        LinkClick(mdlEnumerators.PhoneActionType.SMS)
    End Sub

    Private Sub pb_popup_email_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_popup_email.ItemClick
        ' Goes through the default path, which for "E" rows opens the mail window.
        LinkClick()
    End Sub

    Private Sub pb_new_free_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new_free_call.ItemClick
        FreeCall()
    End Sub

    Private Sub FreeCall()
        ' An empty entry dials nothing. Unlike calls from listed entries, this call passes False
        ' as the last argument.
        Dim PhoneNumber As String = Media.Call.mdlMediaCall.GetPhoneNumberEntry()
        If PhoneNumber <> "" Then
            VoIPFunctions.MakePhoneCall(PersonId, DocumentId, Nothing, PhoneNumber, False)
        End If
    End Sub

End Class
