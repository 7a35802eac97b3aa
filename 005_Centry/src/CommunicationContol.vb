' A user control that lists communication records (mail, SMS, calls, voice messages) from the
' vwCommunication view in a DevExpress grid, filtered by whichever of the document, person and
' parent-object ids are set. Initialize and RefreshList rebuild the query and rebind the grid. New
' mail and SMS ids are instead passed one by one to CreateGridRow and focused. Mouse, keyboard and
' menu handlers send the selected row to view, play, resend, export or delete actions chosen by
' its type and direction columns. The shared VoIP phone's call-ended event reloads the list on the
' UI thread only when the ended call matches every id this control filters on.
Imports System.ComponentModel

Imports ObdaBex.Functions
Imports ObdaBex.VoIP
Imports Centry.ModelSettings
Imports Centry.FileSystem
Imports Centry.Media.Mail
Imports Centry.Media.SMS
Imports Centry.Media.Utils

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils

Public Class CommunicationContol


#Region "Events"

    ''' <summary>
    ''' Raised from the view's RowCountChanged handler, carrying the view's row count after each
    ''' change.
    ''' </summary>
    Public Event ItemCountChanged(ByVal ItemCount As Integer)

#End Region
    
#Region "Declarations"

    ''' <summary>
    ''' When set, limits the list to rows with this document_id, and is passed on to the mail, SMS,
    ''' call and viewer calls.
    ''' </summary>
    Public Property DocumentId As Long?
    Public Property PersonId As Long?
    ''' <summary>
    ''' Hidden from the designer's property grid, and otherwise used like DocumentId and PersonId as
    ''' a filter.
    ''' </summary>
    <Browsable(False)> Public Property ParentObjectId As Long?
    ''' <summary>
    ''' One shared phone instance, so every live instance of this control receives every
    ''' CallEndedCustomEvent and must filter out calls that are not its own.
    ''' </summary>
    Private WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance

    Dim CurrentCommunicationAlias As String = ""
    Dim CurrentCommunicationTable As String = "communication"
    ''' <summary>
    ''' Base query with no WHERE clause; CommunicationList appends the filters, and AddNewItems
    ''' hands the bare query to CreateGridRow. att_locked exposes attempt_locked with NULL read as
    ''' 0.
    ''' </summary>
    Dim CurrentCommunicationQuery As String = "SELECT *, isnull(attempt_locked,0) as att_locked FROM vwCommunication"
    Dim CurrentCommunicationWhere As String = ""
    Dim CurrentCommunicationOrderBy As String = ""

    Dim InsertedCommunicationId As Long?

    Private _ShowMainMenu As Boolean = True

    ''' <summary>
    ''' The setter also shows or hides MainMenu at once, so the flag and the menu stay in step.
    ''' </summary>
    <DefaultValue(True)>
    Public Property ShowMainMenu As Boolean
        Get
            Return _ShowMainMenu
        End Get
        Set(value As Boolean)
            _ShowMainMenu = value
            MainMenu.Visible = _ShowMainMenu
        End Set
    End Property

#End Region

#Region "Initialize"

    ''' <summary>
    ''' A disabled control loads nothing here and stays empty until RefreshList is called.
    ''' </summary>
    Public Sub Initialize()
        If Enabled Then
            CommunicationList()
        End If
    End Sub

#End Region

#Region "Public"

    Public Sub RefreshList()
        Call CommunicationList()
    End Sub


    ''' <summary>
    ''' pt is in grid client coordinates; double clicks on headers or empty space hit no row and are
    ''' ignored.
    ''' </summary>
    Private Sub DoRowDoubleClick(ByVal pt As Point)
        Dim info As GridHitInfo

        info = CommunicationView.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            CommunicationEdit()
        End If
    End Sub

    Private Sub ShowPopupMenu(ByVal pt As Point)
        Dim info As GridHitInfo
        Dim CommunicationType As String
        Dim CommunicationDirection As String
        Dim dr As DataRow
        Dim rh As Integer
        info = CommunicationView.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            ' Reset on every right click so the state from a previous row never carries over.
            menu_add_email_resend.Enabled = False

            rh = info.RowHandle
            dr = Me.CommunicationView.GetDataRow(rh)
            CommunicationDirection = Functions.DBNullStr(dr("direction"))
            CommunicationType = Functions.DBNullStr(dr("type"))

            ' Exact, case-sensitive match: only outgoing MAIL or SMS rows can be resent from the
            ' menu.
            If (CommunicationType = "MAIL" Or CommunicationType = "SMS") And CommunicationDirection = "OUT" Then
                menu_add_email_resend.Enabled = True
            End If

            ' Shown at the screen mouse position, not at pt, which is in grid client coordinates.
            PopupMenuCommunication.ShowPopup(MousePosition)
        End If
    End Sub


#End Region

#Region "Communication"

    ''' <summary>
    ''' Each set id adds " AND column=value", and Mid(sWhere, 5) drops the leading " AND". With
    ''' DocumentId 7 and PersonId 3, sWhere is " AND document_id=7 AND person_id=3", which becomes "
    ''' WHERE  document_id=7 AND person_id=3". With no ids set, every row of the view is loaded.
    ''' </summary>
    Private Sub CommunicationList()

        Dim sQuery As String = CurrentCommunicationQuery
        Dim sWhere As String = ""
        
        If _DocumentId.HasValue Then
            sWhere &= " AND document_id=" & _DocumentId.ToString
        End If

        If _PersonId.HasValue Then
            sWhere &= " AND person_id=" & _PersonId.ToString
        End If

        If _ParentObjectId.HasValue Then
            sWhere &= " AND parent_object_id = " & _ParentObjectId.ToString
        End If

        If sWhere <> "" Then
            sWhere = " WHERE " & Mid(sWhere, 5)
        End If

        sQuery = sQuery & sWhere

        ' The grid gets a newly loaded table on each call, so any rows added by AddNewItems are
        ' replaced by what the query returns.
        CommunicationGrid.DataSource = Common.GetDataTable(sQuery)

    End Sub

    Private Sub CommunicationEmailNew()

        Try

            Dim objConfigSettings As ConfigSettings = mdlSettings.GetConfigSettings(Nothing)

            ' A Nothing result ends here with the list untouched; otherwise the returned ids are
            ' added as grid rows.
            Dim arrResult As Long() = MailPrepareWithWindow(PersonId, DocumentId, ParentObjectId, Nothing, Nothing, "", "", "", "", objConfigSettings.MailEmail, "", mdlEnumerators.EMailOption.None, "OUT", Nothing, DateTime.MinValue)

            If arrResult Is Nothing Then
                Exit Sub
            End If

            AddNewItems(arrResult)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub CommunicationSMSNew()
        Try
            ' Same contract as the mail path: Nothing leaves the list as it is.
            Dim arrResult As Long() = SMSPrepare(PersonId, DocumentId, Nothing, Nothing, ParentObjectId)
            If arrResult Is Nothing Then
                Exit Sub
            End If

            AddNewItems(arrResult)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' For each id, a row is created, the selection cleared and the row focused. With several ids,
    ''' each pass overwrites FocusedRowHandle, so the last id ends up focused.
    ''' </summary>
    Private Sub AddNewItems(ByVal Arr As Long())
        Dim insertedRowIndex As Integer = 0
        For Each iCommunicationId As Integer In Arr
            mdlFunctions.CreateGridRow(CommunicationGrid, Nothing, CurrentCommunicationQuery, iCommunicationId, eActionMode.INSERT, CurrentCommunicationAlias)

            CommunicationView.ClearSelection()

            ' Finds the row handle by matching the id's text against the "id" column.
            insertedRowIndex = mdlFunctions.GetGridViewRowIndex(CommunicationView, CStr(iCommunicationId), "id")
            CommunicationView.FocusedRowHandle = insertedRowIndex

            CommunicationView.Focus()
        Next


    End Sub

    Private Sub CommunicationDelete()

    End Sub

    Private Sub menu_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_refresh.ItemClick
        Call CommunicationList()
    End Sub

    ''' <summary>
    ''' Walks every selected row; only rows with direction OUT and type MAIL or SMS are resent, and
    ''' the rest are skipped silently. Type and direction are upper-cased first, so "mail" also
    ''' matches.
    ''' </summary>
    Private Sub CommunicationResend()

        Try

            If CommunicationView.SelectedRowsCount <= 0 Then Exit Sub

            Dim drMC As DataRow = Nothing
            Dim sMediaType As String = ""
            ' Captured before RefreshList rebinds the grid. It is a row position, so after the
            ' reload it focuses whatever row sits there.
            Dim iFocus As Integer = CommunicationView.GetSelectedRows()(0)
            For Each i As Integer In CommunicationView.GetSelectedRows()
                drMC = CommunicationView.GetDataRow(i)
                sMediaType = UCase(Functions.DBNullStr(drMC("type")))
                If UCase(Functions.DBNullStr(drMC("direction"))) = "OUT" Then
                    Select Case sMediaType
                        Case "MAIL"
                            MailSend(CLng(drMC("id")), True)

                        Case "SMS"
                            SMSSend(CLng(drMC("id")), True)

                    End Select
                End If
            Next

            RefreshList()

            CommunicationView.FocusedRowHandle = iFocus
            CommunicationView.Focus()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' type_image shows only an icon, so sorting compares the underlying "type" text instead,
    ''' giving CALL before MAIL before SMS.
    ''' </summary>
    Private Sub CommunicationView_CustomColumnSort(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles CommunicationView.CustomColumnSort
        If e.Column.FieldName = "type_image" Then
            e.Handled = True
            ' ListSourceRowIndex values index the data source, not the visible order, so the rows
            ' are read straight from DataSource.
            Dim row1 As System.Data.DataRowView = TryCast(CommunicationView.DataSource(e.ListSourceRowIndex1), System.Data.DataRowView)
            Dim row2 As System.Data.DataRowView = TryCast(CommunicationView.DataSource(e.ListSourceRowIndex2), System.Data.DataRowView)
            e.Result = Comparer.Default.Compare(row1("type").ToString, row2("type").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Supplies the icon for the unbound type_image column from the row's "type" value. VOICE and
    ''' any other type get no image, and set requests are ignored.
    ''' </summary>
    Private Sub CommunicationView_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles CommunicationView.CustomUnboundColumnData
        Dim row As DataRowView = TryCast(e.Row, System.Data.DataRowView)
        If e.Column.FieldName = "type_image" Then
            Dim v As String = row("type").ToString
            If e.IsGetData Then
                Select Case v
                    Case "CALL"
                        e.Value = ImgType.Images("ios_call_centar_16.ico")
                    Case "SMS"
                        e.Value = ImgType.Images("ios_sms_16.ico")
                    Case "MAIL"
                        e.Value = ImgType.Images("ios_mail_16.ico")
                End Select
            End If

        End If
    End Sub

#End Region


#Region "Grid Control"


    ''' <summary>
    ''' Enter opens the selected row the same way a double click does.
    ''' </summary>
    Private Sub CommunicationView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CommunicationView.KeyDown
        If e.KeyCode = Keys.Enter Then
            CommunicationEdit()
        End If
        If e.KeyCode = Keys.Delete Then
            CommunicationDelete()
        End If
    End Sub

    Private Sub CommunicationView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CommunicationView.MouseDown

        ' Uses the current screen mouse position converted to grid coordinates, rather than
        ' e.Location, for hit-testing.
        Dim gridPt As Point = CommunicationView.GridControl.PointToClient(MousePosition)
        ' e.Clicks = 2 marks the second press of a double click.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            DoRowDoubleClick(gridPt)
        End If
        If e.Button = MouseButtons.Right Then
            ShowPopupMenu(gridPt)
        End If
    End Sub

    ''' <summary>
    ''' Public entry points let a host start mail or SMS without the control's own menu.
    ''' </summary>
    Public Sub SendMail()
        CommunicationEmailNew()
    End Sub

    Public Sub SendSMS()
        CommunicationSMSNew()
    End Sub

    Private Sub menu_add_email_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_add_email.ItemClick
        SendMail()
    End Sub

    Private Sub menu_add_sms_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_add_sms.ItemClick
        SendSMS()
    End Sub

    Private Sub menu_add_phone_call_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_add_phone_call.ItemClick
        PhoneCall()
    End Sub

    Public Sub PhoneCall()
        VoIPFunctions.MakePhoneCall(PersonId, DocumentId, ParentObjectId, "", True)
    End Sub

    ''' <summary>
    ''' The call may end away from the UI thread, hence InvokeGUIThread. Each id set on this control
    ''' must equal the call's id, and unset ids accept anything. With DocumentId 5 and PersonId
    ''' unset, a call with DocumentId 5 refreshes the list; one with 6 or Nothing returns early.
    ''' </summary>
    Private Sub VoIPPhone_CallEndedCustomEvent(ByVal sender As Object, ByVal Stat As ObdaBex.VoIP.PhoneCallStat, ByVal PhoneCallInfo As Object) Handles VoIPPhone.CallEndedCustomEvent

        Try


            If PhoneCallInfo Is Nothing Then Exit Sub

            ' Any other payload type makes CType throw, which the Catch below reports.
            Dim vm As MediaProtypeViewModel = CType(PhoneCallInfo, MediaProtypeViewModel)

            Dim bDoRefresh As Boolean = True

            If (DocumentId IsNot Nothing AndAlso (vm.DocumentId Is Nothing OrElse vm.DocumentId <> DocumentId)) Then
                bDoRefresh = False
                Return
            End If

            If (PersonId IsNot Nothing AndAlso (vm.PersonId Is Nothing OrElse vm.PersonId <> PersonId)) Then
                bDoRefresh = False
                Return
            End If

            If (ParentObjectId IsNot Nothing AndAlso (vm.ParentObjectId Is Nothing OrElse vm.ParentObjectId <> ParentObjectId)) Then
                bDoRefresh = False
                Return
            End If

            If bDoRefresh = False Then
                Return
            End If

            InsertedCommunicationId = vm.CommunicationID

            ' A closed panel stays subscribed to the shared phone, and a disabled one loads nothing.
            If Enabled AndAlso IsHandleCreated Then InvokeGUIThread(AddressOf RefreshList)


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Blocks until the UI thread runs the action. The control must be on a form, since FindForm is
    ''' used to reach that thread.
    ''' </summary>
    Public Sub InvokeGUIThread(ByVal action As Action)

        FindForm().Invoke(action)

    End Sub

    Private Sub pb_play_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles pb_play.ButtonClick
        CommunicationEdit(True)
    End Sub

    ''' <summary>
    ''' Acts on the first selected row only; PlayPressed comes from the in-grid play button. For
    ''' CALL rows, play needs a file_name that exists on disk, and otherwise the call viewer opens.
    ''' Types other than the four listed do nothing.
    ''' </summary>
    Private Sub CommunicationEdit(Optional PlayPressed As Boolean = False)

        Dim iMCId As Long

        Dim aMC As DataRow
        Dim sMediaType As String

        If CommunicationView.SelectedRowsCount > 0 Then
            aMC = CommunicationView.GetDataRow(CommunicationView.GetSelectedRows()(0))
            iMCId = aMC("id")

            sMediaType = Functions.DBNullStr(aMC("type")).ToString.ToUpper

            Select Case sMediaType
                Case "CALL"
                    If PlayPressed Then
                        If Functions.DBNullStr(aMC("file_name")) = "" Then
                            Exit Sub
                        End If
                        Dim sFullPath As String = mdlFileSystem.MakePathString(CStr(aMC("file_name")), "")
                        If mdlFileSystem.FileExists("", sFullPath) = False Then
                            ShowMessage("Datoteka ne postoji.", "")
                            Exit Sub
                        End If

                        PlayAudioFile(CStr(aMC("file_name")), False)
                    Else
                        ViewSavedMedia(MediaType.PHONE_CALL, iMCId, Nothing, Nothing, Nothing, Nothing, Nothing)
                    End If

                Case "SMS"
                    ViewSavedMedia(MediaType.SMS, iMCId, Nothing, Nothing, Nothing, Nothing, Nothing)
                ' Only the mail viewer gets the control's ids, and only this case reloads the list
                ' after the viewer call returns.
                Case "MAIL"
                    ViewSavedMedia(MediaType.EMAIL, iMCId, PersonId, DocumentId, Nothing, Nothing, ParentObjectId)
                    RefreshList()

                Case "VOICE"
                    ViewSavedMedia(MediaType.VOICE_MESSAGE, iMCId, Nothing, Nothing, Nothing, Nothing, Nothing)

            End Select

        End If

    End Sub

    Private Sub menu_export_files_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_export_files.ItemClick
        ExportFiles()
    End Sub

    ''' <summary>
    ''' Exports the ids of every selected row. The completion message appears only if
    ''' ExportCommunicationFiles returns without throwing.
    ''' </summary>
    Private Sub ExportFiles()

        Try

            If CommunicationView.SelectedRowsCount <= 0 Then Exit Sub
            Dim lIds As Long() = mdlFunctions.Array2Long(mdlFunctions.GetGridViewListArray(CommunicationView, "id", True))

            If lIds Is Nothing Then Exit Sub

            ExportCommunicationFiles(lIds)

            ShowMessage("Spremanje završeno.", "")

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub menu_add_email_resend_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_add_email_resend.ItemClick
        CommunicationResend()
    End Sub

    Private Sub menu_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_delete.ItemClick
        DeleteCommunication()
    End Sub

    ''' <summary>
    ''' Needs a selection and the CASE_COMMUNICATION_DELETE permission, plus a Yes answer. The grid
    ''' is changed only when DeleteCommunicationItem returns True, so a failed delete leaves the
    ''' rows shown.
    ''' </summary>
    Private Sub DeleteCommunication()

        Dim iId As Long = Nothing

        If CommunicationView.SelectedRowsCount > 0 AndAlso mdlSecurity.IsAppFuncEnabled({"CASE_COMMUNICATION_DELETE"}) Then
            ' The id is taken from the first selected row.
            iId = CommunicationView.GetDataRow(CommunicationView.GetSelectedRows()(0))("id")

            If MsgBox("OBRISATI OZNAČENI ZAPIS?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If mdlFunctions.DeleteCommunicationItem(iId) Then
                    CommunicationView.DeleteSelectedRows()
                End If
            End If
        End If

    End Sub

#End Region

#Region "Grid View"
    ''' <summary>
    ''' Colours the state column by exact display text; any other state keeps the default colour.
    ''' </summary>
    Private Sub CommunicationView_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles CommunicationView.RowCellStyle


        Const cFieldName As String = "state"
        Dim View As GridView = CType(sender, GridView)
        ' Negative row handles, such as group rows, are skipped.
        If (e.RowHandle >= 0) AndAlso (e.Column.FieldName = cFieldName) Then
            Dim sState As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(cFieldName))

            Select Case sState
                Case "Completed"
                    e.Appearance.ForeColor = Color.DarkGreen

                Case "Busy"
                    e.Appearance.ForeColor = Color.DarkBlue

                Case "Rejected"
                    e.Appearance.ForeColor = Color.DarkRed

                Case "Cancelled"
                    e.Appearance.ForeColor = Color.DarkRed

                Case "Error"
                    e.Appearance.ForeColor = Color.Goldenrod

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Flattens line breaks in the body cell's display text so the text stays on one line; the
    ''' stored value is unchanged. CRLF is replaced first so one break becomes one space:
    ''' "Hi\r\nthere" shows as "Hi there".
    ''' </summary>
    Private Sub CommunicationView_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles CommunicationView.CustomDrawCell
        If e.Column.FieldName = "body" Then
            Dim s As String = e.DisplayText
            e.DisplayText = e.DisplayText.Replace(ChrW(13) & ChrW(10), " ").Replace(ChrW(13), " ").Replace(ChrW(10), " ")
            e.DisplayText = Trim(e.DisplayText)
        End If


    End Sub

    ''' <summary>
    ''' Fires on every reload, insert or deletion, so listeners always see the view's current row
    ''' count.
    ''' </summary>
    Private Sub CommunicationView_RowCountChanged(sender As Object, e As EventArgs) Handles CommunicationView.RowCountChanged
        RaiseEvent ItemCountChanged(CommunicationView.RowCount)
    End Sub

#End Region
    

End Class
