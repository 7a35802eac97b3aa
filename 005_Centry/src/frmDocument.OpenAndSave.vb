' Runs a document (case) edit form: it creates, binds, validates and saves the case record and
' manages its list of status rows. Before a record opens, editors for the project's extended
' fields are built and registered with the transaction manager so they bind together with the rest
' of the record. After binding, project settings are loaded and pushed to the person control DPC
' and to DTC, then the header labels are filled and Visibility switches between the new-case and
' existing-case layouts. Saving runs the validation handler first, then the save command inside a
' database transaction. Every save, and each status change, writes an event log entry.
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports Centry.mdlEnumerators
Imports Centry.ModelSettings
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar

Partial Public Class frmDocument
    Inherits ElreVexEditForm

#Region "STATUS"
    ''' <summary>
    ''' Adds a status through the frmDocumentStatus dialog, passing the column name document_id and
    ''' the current document key. If no id comes back, nothing changes; otherwise the new row is
    ''' read through CurrentStatusQuery, appended to the grid, focused, and the header is refreshed.
    ''' </summary>
    Private Sub StatusNew()
        Try
            Dim id As Long? = Nothing
            id = EditRecord(New frmDocumentStatus, Nothing, Me, "document_id", TM.PrimaryKeyValue)
            If id Is Nothing Then Exit Sub
            Call CreateGridRow(StatusGrid, Nothing, CurrentStatusQuery, id, eActionMode.INSERT, CurrentStatusAlias)
            ' Clearing the selection first leaves only the new row highlighted. Its handle is
            ' looked up by id because the grid may sort it anywhere.
            StatusView.ClearSelection()
            Dim row = GetGridViewRowIndex(StatusView, id, "id")
            StatusView.FocusedRowHandle = row
            StatusView.Focus()
            Call DocumentInfo()
        Catch ex As Exception : Errors.Message(ex) : End Try
    End Sub
    ''' <summary>
    ''' Edits only the first selected status, even when several rows are selected.
    ''' </summary>
    Private Sub StatusEdit()
        Try
            If StatusView.SelectedRowsCount <= 0 Then Exit Sub
            Dim row = StatusView.GetDataRow(StatusView.GetSelectedRows(0))
            Dim id As Long? = row("id")
            id = EditRecord(New frmDocumentStatus, id)
            If id Is Nothing Then Exit Sub
            ' UPDATE mode reloads the existing DataRow in place rather than adding one, so the row
            ' only needs redrawing afterwards.
            CreateGridRow(StatusGrid, row, CurrentStatusQuery, id, eActionMode.UPDATE, CurrentStatusAlias)
            StatusView.RefreshRow(StatusView.GetSelectedRows(0))
            StatusView.SelectRow(StatusView.GetSelectedRows(0))
            Call DocumentInfo()
        Catch ex As Exception : Errors.Message(ex) : End Try
    End Sub
    ''' <summary>
    ''' Deletes every selected status after a Yes/No confirmation. Each id is logged before its
    ''' database row is removed, and then its grid row is removed.
    ''' </summary>
    Private Sub StatusDelete()
        Try
            If StatusView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STATUSE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim rows() As String = GetGridViewListArray(StatusView, "id")
            Dim row As Integer = 0
            Dim id As Integer = 0
            For Each item As String In rows
                ' The string id is converted to Integer implicitly; a non-numeric value throws and
                ' is reported by the outer handler.
                id = item
                ' The row handle is looked up again on each pass because deleting a row shifts the
                ' handles of the rows after it.
                row = GetGridViewRowIndex(StatusView, id, "id")
                Call CreateEventLog(DataObjectType.DocumentStatus, eActionMode.DELETE, id, TM.PrimaryKeyValue, "case")
                Dim result As Integer = Common.DeleteDataRow(CurrentStatusTable, id.ToString)
                ' A failed delete stops the loop. Statuses removed in earlier passes stay removed,
                ' and later ones are left in place.
                If (result <= 0) Then Exit Sub
                StatusView.DeleteRow(row)
                Call DocumentInfo()
            Next
        Catch ex As Exception : Errors.Message(ex) : End Try
    End Sub
    Private Sub menu_status_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_status_new.ItemClick
        Call StatusNew()
    End Sub
    Private Sub menu_status_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_status_edit.ItemClick
        Call StatusEdit()
    End Sub
    Private Sub menu_status_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_status_delete.ItemClick
        Call StatusDelete()
    End Sub
    ''' <summary>
    ''' Enter edits the selected status and Delete removes the selected statuses.
    ''' </summary>
    Private Sub StatusView_KeyDown(sender As Object, e As KeyEventArgs) Handles StatusView.KeyDown
        If (e.KeyCode = Keys.Enter) Then Call StatusEdit()
        If (e.KeyCode = Keys.Delete) Then Call StatusDelete()
    End Sub
    Private Sub StatusView_MouseDown(sender As Object, e As MouseEventArgs) Handles StatusView.MouseDown
        If (e.Button = MouseButtons.Left) AndAlso (e.Clicks = 2) Then Call StatusEdit()
    End Sub
    Private Sub pb_info_status_add_Click(sender As Object, e As EventArgs) Handles pb_info_status_add.Click
        Call StatusNew()
    End Sub
#End Region

    ''' <summary>
    ''' Refreshes the header labels from the vwDocument row. It does nothing when the key is empty,
    ''' not numeric, or matches no row, so the labels keep their previous text.
    ''' </summary>
    Private Sub DocumentInfo()
        If TM.PrimaryKeyValue = "" Then Exit Sub
        Dim docId As Long
        ' Only the parsed Long is concatenated into the query text, never the raw key string.
        If Not Long.TryParse(TM.PrimaryKeyValue, docId) Then Exit Sub

        Dim sSql = "SELECT * FROM vwDocument WHERE id=" & docId.ToString
        Dim row = Common.GetDataRow(sSql)
        If row Is Nothing Then Exit Sub

        CaseNumberLabel.Text = Trim(DBNullStr(row("case_number")))
        InfoStatus.Text = DBNullStr(row("status_name"))
        ' The takeover date is shown after the fixed prefix in day.month.four-digit-year form.
        TakeoverDateLabel.Text = "Preuzet: " & Format(row("takeover_date"), "dd.MM.yyyy")
    End Sub

    ''' <summary>
    ''' A DataID of "" or "0" means no saved document, so the property returns Nothing. Any other
    ''' value is converted implicitly, for example "42" becomes 42.
    ''' </summary>
    Private ReadOnly Property DocumentId As Long?
        Get
            If Me.DataID = "" OrElse Me.DataID = "0" Then
                Return Nothing
            Else
                Return Me.DataID
            End If
        End Get
    End Property

#Region "Project Commission Fee"
    ''' <summary>
    ''' The setter also copies the fee into DPC, so the person control always holds the project's
    ''' current commission fee.
    ''' </summary>
    Public Property ProjectCommissionFee() As Decimal
        Get
            Return _ProjectCommissionFee
        End Get
        Set(ByVal value As Decimal)
            _ProjectCommissionFee = value
            DPC.CommissionFee = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Runs after the transaction manager has bound the record. Only existing documents load
    ''' project settings, which set the visibility of Finance and Tariff, the media and commission
    ''' values in DPC, and whether finance and status lists load. The order below matters:
    ''' Visibility runs last because it reads both ProjSettings and DocumentId.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        If DocumentId.HasValue Then
            bNewCase = False
            ProjSettings = mdlSettings.GetProjectSettingsForDocument(DocumentId)
            With ProjSettings
                ItemFinance.Visible = .ObjectProperty.IsEnabled("CASE_FINANCIAL_DATA")
                ItemTariff.Visible = ItemFinance.Visible
                DPC.ProjectObjectProperty = .ObjectProperty
                DPC.MediaMailEnabled = .MediaMailEnabled
                DPC.MediaPhoneEnabled = .MediaPhoneEnabled
                DPC.MediaSMSEnabled = .MediaSMSEnabled
                ProjectCommissionFee = .CommissionFee
            End With

            ' Finance and status lists are loaded only when the project enables case financial
            ' data.
            If ProjSettings.ObjectProperty.IsEnabled("CASE_FINANCIAL_DATA") Then
                Call FinanceList()
                Call StatusList()
            End If

        Else
            ' new document / case
            TakeoverDate.DateTime = Now.Date
        End If
        SelectedItemType = ItemType.Main
        ItemFinance.Enabled = Not bNewCase

        Call DocumentInfo()

        ' DPC and DTC receive the document id before they are initialised, so they load data for
        ' this document. For a new case they are initialised without one.
        If DocumentId IsNot Nothing Then
            DPC.DocumentId = DocumentId
            DTC.DocumentId = DocumentId

            Call SetDebtAndPayment()
        End If

        DPC.InitializeControl()
        DTC.Initialize()

        Call Visibility()
    End Sub

    ''' <summary>
    ''' Before the form closes, unsaved person changes prompt Yes/No/Cancel, with Cancel as the
    ''' default. Yes saves and logs an update, Cancel keeps the form open, and No closes without
    ''' saving. MsgBoxResult and DialogResult share numeric values, so comparing them works.
    ''' </summary>
    Private Sub frmDocument_ElreVexOnBeforeFormClosing(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeFormClosing

        If DPC.IsChanged Then
            Dim iResult = MsgBox("Podaci o osobama su izmjenjeni. Spremiti promjene?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.DefaultButton3)
            If iResult = DialogResult.Yes Then
                SaveData(True)
                Call CreateEventLog(DataObjectType.Document, eActionMode.UPDATE, TM.PrimaryKeyValue, Nothing, "")
            ElseIf iResult = DialogResult.Cancel Then
                cancel = True
            End If
        End If

    End Sub

    Private Sub frmDocument_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The four content panels are hosted in MainPanel. SelectedItemType shows one of them
            ' at a time.
            MainPanel.Controls.Add(PanelMain)
            MainPanel.Controls.Add(PanelExtFields)
            MainPanel.Controls.Add(PanelFinance)
            MainPanel.Controls.Add(PanelTariff)

            ' FirstStatus is placed where InfoStatus sits, because Visibility shows exactly one of
            ' the two depending on whether the case already exists.
            Me.FirstStatus.Location = Me.InfoStatus.Location
            If Me.Modal Then
                Me.WindowState = Windows.Forms.FormWindowState.Maximized
            End If
        Catch ex As Exception : Errors.Message(ex) : End Try
    End Sub

#Region "ITEMS - SELECTED_TYPE"

    ''' <summary>
    ''' Setting this property hides all four panels, shows the one for the chosen type, and selects
    ''' the matching NC link, so the navigation highlight follows changes made from code too. Any
    ''' other value leaves every panel hidden.
    ''' </summary>
    Private Property SelectedItemType As ItemType
        Get
            Return _SelectedItemType
        End Get
        Set(value As ItemType)
            _SelectedItemType = value
            PanelMain.Visible = False
            PanelExtFields.Visible = False
            PanelFinance.Visible = False
            PanelTariff.Visible = False

            Select Case _SelectedItemType

                Case ItemType.Main
                    PanelMain.Visible = True
                    NC.SelectedLink = ItemMain.Links(0)

                Case ItemType.ExtendedFields
                    PanelExtFields.Visible = True
                    NC.SelectedLink = ItemExtFields.Links(0)

                Case ItemType.Finance
                    PanelFinance.Visible = True
                    NC.SelectedLink = ItemFinance.Links(0)

                Case ItemType.Tariff
                    PanelTariff.Visible = True
                    NC.SelectedLink = ItemTariff.Links(0)

            End Select

        End Set
    End Property

#End Region

    ''' <summary>
    ''' The action is decided before saving because an insert fills PrimaryKeyValue. The log then
    ''' records INSERT together with the new key.
    ''' </summary>
    Private Sub barBtnSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        Dim Action As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            Action = eActionMode.UPDATE
        Else
            Action = eActionMode.INSERT
        End If

        ' In a modal window, a successful save closes the form with DialogResult OK. Otherwise the
        ' base edit-window save path is used.
        If Me.Modal Then
            If SaveDataModal(True) Then Me.DialogResult = DialogResult.OK
        Else
            EditWindowSaveAction(True)
        End If

        Call CreateEventLog(DataObjectType.Document, Action, TM.PrimaryKeyValue, Nothing, "")
    End Sub

    ''' <summary>
    ''' Calls the validation handler directly, so a missing project or an invalid takeover date
    ''' returns False before any transaction starts. On success it commits, then either reopens the
    ''' record by its key or closes the form. Both branches return True.
    ''' </summary>
    Public Function SaveDataModal(Optional SaveAndClose As Boolean = True) As Boolean
        Try
            Dim cancel As Boolean = False
            frmDocument_ElreVexOnBeforeSaveData(Me, Nothing, cancel)
            If cancel Then Return False
            ElreVexDatabaseLayer.BeginTransaction()

            If Not ElreVexTransactionManager Is Nothing Then
                ElreVexTransactionManager.Command(TransactionManager.CommandType.Save)
            End If

            If cancel Then
                ElreVexDatabaseLayer.RollbackTransaction()
                Return False
            Else
                ElreVexDatabaseLayer.CommitTransaction()
                If SaveAndClose = False AndAlso ElreVexTransactionManager IsNot Nothing Then
                    ' Reopening by PrimaryKeyValue means a just-inserted record comes back in edit
                    ' mode with its new id.
                    OpenData(ElreVexTransactionManager.PrimaryKeyValue)
                    Return True
                Else
                    Me.Close()
                    Return True
                End If
            End If
        Catch ex As Exception
            ' Any failure rolls back and rethrows, keeping the original exception as the inner
            ' exception.
            ElreVexDatabaseLayer.RollbackTransaction()
            Throw (New Exception(ex.Message, ex))
        End Try

    End Function

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' A new record gets the new-case layout, and its title is shown both in the window caption and
    ''' in the header label.
    ''' </summary>
    Private Sub frmDocument_ElreVexOnAfterNewData(sender As Object, e As EventArgs) Handles Me.ElreVexOnAfterNewData
        Call Visibility()
        Me.Text = "Unos novog predmeta"
        CaseNumberLabel.Text = Me.Text
    End Sub

    Private Sub SetWindowText()
        Me.Text = CaseNumberLabel.Text
    End Sub

    ''' <summary>
    ''' Passes the opened document's id to the workflow item, DPC and DTC. The window caption copies
    ''' the header label.
    ''' </summary>
    Private Sub frmDocument_ElreVexOnAfterOpenData(sender As Object, e As EventArgs, id As Object) Handles Me.ElreVexOnAfterOpenData
        SetWindowText()

        WorkflowItem.DocumentId = DocumentId

        DPC.DocumentId = DocumentId
        DTC.DocumentId = DocumentId

        ' A case with no persons gets one empty person entry added.
        If DPC.PersonList.Count <= 0 Then
            'nema ni jedne osobe
            DPC.AddPerson()
        End If
    End Sub

#Region "EXT_FIELDS"

    ''' <summary>
    ''' Builds one label and one editor per extended field of the project, at most once per form
    ''' instance. When the project has no extended fields, the navigation item is hidden instead.
    ''' Each editor is registered with the transaction manager under its field name for select,
    ''' insert and update, so it reads and writes that column of the document.
    ''' </summary>
    Private Sub GenerateExtFields(ProjectID As Integer)
        If bExtFieldsGenerated Then Exit Sub
        PanelExtFields.Controls.Clear()
        ' The project id is an Integer, so only digits are concatenated into the function call.
        Dim sSql As String = "SELECT * FROM getProjectExtendedFields(" & ProjectID.ToString & ")"
        Dim tb = New DataTable
        tb = Common.GetDataTable(sSql)
        If tb IsNot Nothing Then
            iExtFieldsCount = tb.Rows.Count
        Else
            iExtFieldsCount = 0
        End If
        If iExtFieldsCount > 0 Then
            bExtFieldsGenerated = True
            Dim slLabel As ElreVexSpaceLabel = Nothing
            Dim ctr As Control = Nothing
            Dim iTop As Integer = 0
            Dim sFields As String = ""
            Dim sFieldName As String = ""
            Dim sFieldFormatString As String = ""
            Dim iTabIndex As Integer = 0
            For Each row As DataRow In tb.Rows
                sFields &= "," & DBNullStr(row("field"))
            Next
            ' Drops the leading comma, so ",a,b" becomes "a,b".
            sFields = Mid(sFields, 2)

            For Each row As DataRow In tb.Rows
                slLabel = New ElreVexSpaceLabel
                slLabel.Text = row("caption").ToString
                slLabel.Left = 0
                slLabel.Width = 200
                slLabel.Top = iTop
                PanelExtFields.Controls.Add(slLabel)
                sFieldFormatString = Trim(DBNullStr(row("format")))
                sFieldName = Trim(DBNullStr(row("field")))
                ' The editor type comes from the first three letters of the field name,
                ' case-insensitively. For example, "text_note" gives a text edit and "num_amount"
                ' gives a calc edit.
                Select Case UCase(Mid(sFieldName, 1, 3))
                    Case "TEX"
                        Dim ctrTxt As New ElreVexTextEdit
                        ctr = ctrTxt
                        With ctrTxt
                            .Properties.MaxLength = 100
                            .Width = 300
                            .EnterMoveNextControl = True
                        End With
                        ' Text fields are limited to 100 characters and bind EditValue without
                        ' formatting.
                        ElreVexTransactionManager.SettmDataFormatting(ctrTxt, TransactionManager.DataFormatting.None)
                        ElreVexTransactionManager.SettmBindableProperty(ctrTxt, "EditValue")
                    Case "NUM"
                        Dim ctrNum As New ElreVexCalcEdit
                        ctr = ctrNum
                        ' A format string from the field definition is used for display, editing
                        ' and the edit mask alike. When it is empty, the calc edit keeps its
                        ' defaults.
                        If sFieldFormatString <> "" Then
                            With ctrNum.Properties
                                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                .DisplayFormat.FormatString = sFieldFormatString
                                .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                .EditFormat.FormatString = sFieldFormatString
                                .EditMask = sFieldFormatString
                            End With
                        End If
                        ctrNum.Width = 150
                        ctrNum.EnterMoveNextControl = True
                        ElreVexTransactionManager.SettmDataFormatting(ctrNum, TransactionManager.DataFormatting.Number)
                        ElreVexTransactionManager.SettmBindableProperty(ctrNum, "EditValue")
                    Case "DAT"
                        Dim ctrDte As New ElreVexDateEdit
                        ctr = ctrDte
                        If sFieldFormatString <> "" Then
                            With ctrDte.Properties
                                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                .DisplayFormat.FormatString = sFieldFormatString
                                .EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                .EditFormat.FormatString = sFieldFormatString
                                .EditMask = sFieldFormatString
                            End With
                        End If
                        ctrDte.Width = 150
                        ctrDte.EnterMoveNextControl = True
                        ElreVexTransactionManager.SettmDataFormatting(ctrDte, TransactionManager.DataFormatting.DateTime)
                        ElreVexTransactionManager.SettmBindableProperty(ctrDte, "EditValue")
                    ' Check boxes bind Checked rather than EditValue and carry no caption text,
                    ' because the label sits to the left.
                    Case "BIT"
                        Dim ctrChk As New ElreVexCheckEdit
                        ctr = ctrChk
                        ctrChk.Text = ""
                        ctrChk.Width = 30
                        ctrChk.EnterMoveNextControl = True
                        ElreVexTransactionManager.SettmDataFormatting(ctrChk, TransactionManager.DataFormatting.Boolean)
                        ElreVexTransactionManager.SettmBindableProperty(ctrChk, "Checked")
                End Select
                ' Labels take the left 200 pixels and editors start at 205. Rows are 25 pixels
                ' apart with tab indexes 1, 2, 3 and so on, so the second field sits at top 25
                ' with tab index 2.
                iTabIndex = iTabIndex + 1
                ctr.Left = 205
                ctr.Top = iTop
                ctr.TabIndex = iTabIndex
                PanelExtFields.Controls.Add(ctr)
                With ElreVexTransactionManager
                    .SettmColumnName(ctr, sFieldName)
                    .SettmUseInInsert(ctr, True)
                    .SettmUseInSelect(ctr, True)
                    .SettmUseInUpdate(ctr, True)
                End With
                iTop = iTop + 25
            Next
        Else
            ItemExtFields.Visible = False
        End If
        ' The flag is also set when there are no fields, so the query is not repeated.
        bExtFieldsGenerated = True
    End Sub

#End Region

    Private Sub frmDocument_ElreVexOnBeforeOpenData(sender As Object, e As EventArgs, id As Object) Handles Me.ElreVexOnBeforeOpenData
        ' The project id is read from the document table before the record opens, so the extended
        ' editors already exist when the transaction manager loads the values.
        GenerateExtFields(Common.GetSingleValue("document", "project_id", id.ToString))
    End Sub

    ''' <summary>
    ''' Switches between the new-case layout and the existing-case layout. An existing case needs
    ''' both a chosen project and a saved document. It also applies permission checks and
    ''' per-project flags for optional fields.
    ''' </summary>
    Private Sub Visibility()
        Dim bNewring As Boolean = Project.IdExists
        Dim bOldExists As Boolean = Project.IdExists AndAlso DocumentId.HasValue

        If bOldExists Then
            barBtnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            barBtnSaveAndContinue.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            barBtnPrint.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            barBtnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            barBtnSaveAndContinue.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            barBtnPrint.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        ' In the new-case layout, the save panel and the first status and responsible person
        ' pickers take the place of the toolbar save buttons, workflow and person controls.
        pb_save_new_case.Visible = Not bOldExists
        Me.PanelNewCaseSave.Visible = Not bOldExists

        DPC.Visible = bOldExists

        Me.TakeoverDateLabel.Visible = bOldExists
        NewCaseInfoCtrl.Visible = Not bOldExists
        PanelNewCaseSplitter1.Visible = Not bOldExists
        PanelNewCaseProject.Visible = Not bOldExists
        PanelNewCaseSave.Visible = Not bOldExists

        WorkflowItem.Visible = bOldExists
        Me.InfoStatus.Visible = bOldExists
        Me.pb_info_status_add.Visible = bOldExists

        Me.FirstStatus.Visible = Not bOldExists
        pb_responsible_change.Visible = bOldExists
        pb_responsible_list.Visible = bOldExists

        Me.lblFirstResponsiblePerson.Visible = Not bOldExists
        Me.FirstResponsiblePerson.Visible = Not bOldExists

        ' security
        Me.TakeoverDate.Enabled = IsAppFuncEnabled("CASE_CHANGE_TAKEOVER_DATE")
        Me.barBtnOptions_CaseNumber.Enabled = IsAppFuncEnabled("CASE_CHANGE_CODE")

        ' ProjSettings is loaded only for saved documents in TM_TM_Post_Bind. Until then, the
        ' optional fields keep their current visibility.
        If ProjSettings IsNot Nothing Then
            With ProjSettings.ObjectProperty
                DocumentType.Visible = .IsEnabled("CASE_DOCUMENT_TYPE")
                Me.LabelDocumentType.Visible = .IsEnabled("CASE_DOCUMENT_TYPE")
                MinimumPayment.Visible = .IsEnabled("CASE_MINIMUM_PAYMENT")
                LabelMinimumPayment.Visible = .IsEnabled("CASE_MINIMUM_PAYMENT")
                ImplementationActivity.Visible = .IsEnabled("CASE_IMPLEMENTATION_ACTIVITY")
                Me.LabelImplementationActivity.Visible = .IsEnabled("CASE_IMPLEMENTATION_ACTIVITY")
                ContactStrategy.Visible = .IsEnabled("CASE_CONTACT_STRATEGY")
                Me.LabelContactStrategy.Visible = .IsEnabled("CASE_CONTACT_STRATEGY")
                InternalNumber.Visible = .IsEnabled("CASE_INTERNAL_NUMBER")
                Me.LabelInternalNumber.Visible = .IsEnabled("CASE_INTERNAL_NUMBER")
                MidfielderNumber.Visible = .IsEnabled("CASE_MIDFIELDER_NUMBER")
                Me.LabelMidfielderNumber.Visible = .IsEnabled("CASE_MIDFIELDER_NUMBER")
                LegalCaseNumber.Visible = .IsEnabled("CASE_LEGAL_CASE_NUMBER")
                Me.LabelLegalCaseNumber.Visible = .IsEnabled("CASE_LEGAL_CASE_NUMBER")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Save, but the form stays open. In a modal window it reloads the saved record
    ''' instead of closing.
    ''' </summary>
    Private Sub barBtnSaveAndContinue_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSaveAndContinue.ItemClick
        Dim Action As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            Action = eActionMode.UPDATE
        Else
            Action = eActionMode.INSERT
        End If

        If Me.Modal Then
            SaveDataModal(False)
        Else
            EditWindowSaveAction(False)
        End If

        Call CreateEventLog(DataObjectType.Document, Action, TM.PrimaryKeyValue, Nothing, "")
    End Sub

    ''' <summary>
    ''' Runs during the save. The person control saves first, and a failure cancels the whole save.
    ''' For a new case it then records the chosen first status and first responsible person, each
    ''' only when one was selected.
    ''' </summary>
    Private Sub frmDocument_ElreVexOnSavingData(sender As Object, e As EventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnSavingData
        ' DocumentId is read again here so that DPC receives the key as it stands at this point of
        ' the save.
        DPC.DocumentId = DocumentId
        If DPC.Save = False Then
            cancel = True
        ElseIf bNewCase Then
            If Me.FirstStatus.IdExists Then ChangeDocumentStatus(DocumentId, FirstStatus.ID)
            If Me.FirstResponsiblePerson.IdExists Then ChangeCaseResponsibility(DocumentId, FirstResponsiblePerson.ID, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Rejects a save when no project is chosen or the takeover date fails field validation. Each
    ''' case shows its own message.
    ''' </summary>
    Private Sub frmDocument_ElreVexOnBeforeSaveData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnBeforeSaveData
        If Project.IdExists = False Then
            ShowMessage("Odredite projekt kojem predmet pripada.")
            cancel = True
            Exit Sub
        End If

        If Me.IsFieldValueValid(TakeoverDate) = False Then
            ShowMessage("Odredite sve potrebne podatke.")
            cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Each navigation link sets SelectedItemType, which swaps the visible panel.
    ''' </summary>
    Private Sub ItemExtFields_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles ItemExtFields.LinkClicked
        SelectedItemType = ItemType.ExtendedFields
    End Sub

    Private Sub ItemMain_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles ItemMain.LinkClicked
        SelectedItemType = ItemType.Main
    End Sub

    Private Sub ItemFinance_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles ItemFinance.LinkClicked
        SelectedItemType = ItemType.Finance
    End Sub

    Private Sub menu_finance_debt_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles menu_finance_debt_add.ItemClick
        FinanceDebtNew()
    End Sub
End Class
