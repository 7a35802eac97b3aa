' Case-level operations on documents: deleting, delaying, moving between workflow items,
' reassigning responsibility, and changing status, action, contact result, project, implementation
' activity and contact strategy, plus opening a case tab and a few lookup queries. The bulk Set*
' functions follow one pattern: show a dialog, stop unless it returns OK, then open a transaction
' on Common and call the matching single-document Change* function for each id. They commit at the
' end, or roll back and show the error if any call throws. The Change* functions do not catch
' exceptions themselves, which is what lets a failure in one document undo the whole batch. Bulk
' ids arrive as strings and are converted to Long implicitly when passed to the Change* functions.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors
Imports ObdaBex.Reporting
Imports ObdaBex.VoIP
Imports Centry.Classes

Module mdlCase

    ''' <summary>
    ''' Runs the DeleteCase procedure and returns True whenever it returns. Any exception from
    ''' ExecuteProc reaches the caller instead of becoming False.
    ''' </summary>
    Public Function CaseDelete(ByVal Id As Long) As Boolean
        Dim params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(params, "CaseId", Types.DatabaseLayerDBType.Number, Id)
        Common.ExecuteProc("DeleteCase", params)
        Return True
    End Function

    ''' <summary>
    ''' Asks for the delay in frmDocumentDelay and stores it with SetDocumentDelay. On cancel, a new
    ''' DocumentDelayClass is returned without IsDelayed being set here, so callers can tell a
    ''' cancelled dialog from a saved delay.
    ''' </summary>
    Public Function CaseDelay(ByVal DocumentId As Long) As DocumentDelayClass
        Dim DocumentDelay As New DocumentDelayClass
        Dim fDG As New frmDocumentDelay
        fDG.DocumentId = DocumentId
        If fDG.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return DocumentDelay
        DocumentDelay = fDG.DocumentDelay

        ' Upper bound 4 gives five parameters. Every delay field starts as DBNull, so the
        ' procedure only ever receives the values for the chosen kind of delay.
        Dim params(4) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        params(1) = New DatabaseLayerParameter("@delay_date", Types.DatabaseLayerDBType.DateTime)
        params(1).Value = DBNull.Value
        params(2) = New DatabaseLayerParameter("@delay_min", Types.DatabaseLayerDBType.Number)
        params(2).Value = DBNull.Value
        params(3) = New DatabaseLayerParameter("@delay_hour", Types.DatabaseLayerDBType.Number)
        params(3).Value = DBNull.Value
        params(4) = New DatabaseLayerParameter("@delay_day", Types.DatabaseLayerDBType.Number)
        params(4).Value = DBNull.Value

        ' TimeDelay fills minute, hour and day and leaves the date null. DateDelay fills only the
        ' date. Any other Delay value sends the document id with all four delay fields null.
        Select Case DocumentDelay.Delay
            Case DelayType.TimeDelay
                params(2).Value = DocumentDelay.DelayMinute
                params(3).Value = DocumentDelay.DelayHour
                params(4).Value = DocumentDelay.DelayDay
            Case DelayType.DateDelay
                params(1).Value = DocumentDelay.DelayDate
        End Select

        Common.ExecuteProc("SetDocumentDelay", params)

        ' Set only after SetDocumentDelay returns; if the procedure throws, the exception
        ' propagates and this line is skipped.
        DocumentDelay.IsDelayed = True

        Return DocumentDelay
    End Function

    ''' <summary>
    ''' Sets one document's workflow item and logs it, with the item id as the logged object and the
    ''' document id as its parent. No transaction is opened, and exceptions are shown to the user
    ''' and reported as False.
    ''' </summary>
    Public Function SetCaseWorkflowItem(ByVal DocumentId As Long, ByVal WorkflowItemId As Long) As Boolean
        Dim params(1) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@DocumentId", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        params(1) = New DatabaseLayerParameter("@WorkflowItemId", Types.DatabaseLayerDBType.Number)
        params(1).Value = WorkflowItemId

        Try
            Common.ExecuteProc("SetDocumentWorkflowItem", params)
            CreateEventLog(DataObjectType.DocumentWorkflow, eActionMode.INSERT, WorkflowItemId, DocumentId, "case")
            Return True

        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Moves several cases together to another workflow item chosen in
    ''' frmDocumentWorkflowItemChange. Returns the ids that were changed, or Nothing when the
    ''' selection is invalid, the dialog is cancelled, or the update fails.
    ''' </summary>
    Public Function CaseWorkflowPositionChange(ByVal Documents As String()) As Long()
        If Documents Is Nothing Then
            Return Nothing
        End If
        ' Builds a leading-comma list and strips the first character with Mid. For example
        ' {"5","9"} becomes ",5,9", then " WHERE id IN (5,9)".
        Dim Condition As String = ""
        For Each Id As String In Documents
            Condition &= "," & Id
        Next
        Condition = " WHERE id IN (" & Mid(Condition, 2) & ")"
        ' COUNT(DISTINCT ...) ignores NULLs, so documents with no workflow or no item add nothing
        ' to the counts.
        Dim drCondition As DataRow = Common.GetDataRow("SELECT COUNT(DISTINCT workflow_id) workflow_count, COUNT(DISTINCT workflow_item_id) item_count FROM vwDocument " & Condition)
        If drCondition Is Nothing Then
            Return Nothing
        End If
        Dim WorkflowCount As Integer = CInt(DBNullLong(drCondition("workflow_count")))
        Dim WorkflowItemCount As Integer = CInt(DBNullLong(drCondition("item_count")))

        ' The selection must lie in exactly one workflow and at most one item. For example, three
        ' documents in one workflow, two at item 10 and one at item 11, give workflow_count 1 and
        ' item_count 2 and are rejected.
        If WorkflowCount < 1 Then
            ShowMessage("Predmeti nemaju pripadajući dijagram. Nije dozvoljena promjena točke dijagrama.", MessageBoxIcon.Error)
            Return Nothing
        End If
        If WorkflowCount > 1 Then
            ShowMessage("Predmeti pripadaju različitim dijagramima. Nije dozvoljena promjena točke dijagrama.", MessageBoxIcon.Error)
            Return Nothing
        End If
        If WorkflowItemCount > 1 Then
            ShowMessage("Predmeti pripadaju različiton točki dijagrama. Nije dozvoljena promjena točke dijagrama.", MessageBoxIcon.Error)
            Return Nothing
        End If

        ' Because the checks above allow at most one item, the first document's item stands for
        ' the whole selection.
        Dim CurrentWorkflowItem As Long? = GetCaseWorkflowItemId(Documents(0))
        Dim params(1) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@WorkflowItemId", Types.DatabaseLayerDBType.Number)
        ' With a current item, both procedures get that item and a null project. Without one, they
        ' get a null item and the first document's project id.
        If CurrentWorkflowItem.HasValue Then
            params(0).Value = CurrentWorkflowItem
        Else
            params(0).Value = DBNull.Value
        End If
        params(1) = New DatabaseLayerParameter("@ProjectId", Types.DatabaseLayerDBType.Number)
        If CurrentWorkflowItem.HasValue Then
            params(1).Value = DBNull.Value
        Else
            Dim ProjectId As Long = DBNullLong(Common.GetSingleValue("document", "project_id", Documents(0), "", ""))
            params(1).Value = ProjectId
        End If
        ' The same parameter array feeds both procedures, so previous and next items are computed
        ' from identical input.
        Dim tblPrevious As DataTable = Common.ExecuteProc("GetWorkflowItemPreviousItems", params)
        Dim tblNext As DataTable = Common.ExecuteProc("GetWorkflowItemNextItems", params)

        Dim fDWIC As New frmDocumentWorkflowItemChange
        fDWIC.PreviousTB = tblPrevious
        fDWIC.NextTB = tblNext

        ' Initialize runs only after PreviousTB, NextTB and CurrentWorkflowItem are assigned.
        fDWIC.CurrentWorkflowItem = GetDocumentWorkflowItem(Documents(0))
        fDWIC.Initialize()

        ' Cancelling, or confirming without a target item, returns Nothing before anything is
        ' written.
        If fDWIC.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return Nothing
        Dim MoveToItemId As Long? = fDWIC.MoveToItemId
        If Not MoveToItemId.HasValue Then Return Nothing

        ' Item is typed Long, so For Each converts each string id. A non-numeric id throws inside
        ' the Try and rolls back the batch.
        Dim Item As Long = 0
        Dim ChangedDocuments() As Long = Nothing
        Dim DocumentCount As Integer = 0
        Try
            Common.BeginTransaction()
            For Each Item In Documents


                Dim params1(1) As DatabaseLayerParameter
                params1(0) = New DatabaseLayerParameter("@DocumentId", Types.DatabaseLayerDBType.Number)
                params1(0).Value = Item
                params1(1) = New DatabaseLayerParameter("@WorkflowItemId", Types.DatabaseLayerDBType.Number)
                params1(1).Value = MoveToItemId
                Common.ExecuteProc("SetDocumentWorkflowItem", params1)
                CreateEventLog(DataObjectType.DocumentWorkflow, eActionMode.INSERT, MoveToItemId, Item, "case")

                ' The result array grows by one element per processed document, keeping input
                ' order. For example {"5","9"} returns {5,9}.
                ReDim Preserve ChangedDocuments(DocumentCount)
                ChangedDocuments(DocumentCount) = Item

                DocumentCount += 1
            Next
            Common.CommitTransaction()
            Return ChangedDocuments
        Catch ex As Exception
            Errors.Message(ex, True)
            Common.RollbackTransaction()
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Reads the document's workflow item through GetDocumentWorkflowItem. Returns Nothing for a
    ''' missing table, no rows, or a null id, otherwise the id from the first row.
    ''' </summary>
    Public Function GetCaseWorkflowItemId(ByVal DocumentId As Long) As Long?
        Dim params() As DatabaseLayerParameter
        ' ReDim Preserve on the uninitialised array creates a one-element array.
        ReDim Preserve params(0)
        params(0) = New DatabaseLayerParameter("@DocumentId", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        Dim tbl As DataTable = Common.ExecuteProc("GetDocumentWorkflowItem", params)
        If tbl Is Nothing OrElse tbl.Rows.Count <= 0 Then Return Nothing
        Dim dr As DataRow = tbl.Rows(0)
        If dr Is Nothing Then Return Nothing
        If TypeOf (dr("id")) Is DBNull OrElse dr("id") Is Nothing Then Return Nothing
        Return DBNullLong(dr("id"))
    End Function

    ''' <summary>
    ''' Maps DBNull to Nothing so that CType to Long? below produces an empty nullable rather than
    ''' failing on DBNull.
    ''' </summary>
    Private Function DBNull2Object(ByVal Value As Object) As Object
        If TypeOf (Value) Is DBNull Then
            Return Nothing
        Else
            Return Value
        End If
    End Function

    ''' <summary>
    ''' Edits an existing document_action row when Id has a value, otherwise inserts a new one for
    ''' DocumentId and PersonId. Returns the row's id after the save, or Nothing when loading fails
    ''' or the dialog is cancelled.
    ''' </summary>
    Public Function AddCasePersonAction(ByVal Id As Long?, Optional ByVal DocumentId As Long? = Nothing, Optional ByVal PersonId As Long? = Nothing) As Long?
        Dim fDDA As New frmDocumentPersonAction
        Dim tblAction As DataTable = Nothing
        Dim dr As DataRow = Nothing
        If Id.HasValue Then
            Dim params() As DatabaseLayerParameter
            params = Nothing
            ReDim Preserve params(0)
            params(0) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
            params(0).Value = Id.Value
            ' The row is read once to fill the dialog; the same DataTable is later written back
            ' through UpdateDataTable.
            tblAction = Common.GetDataTable("SELECT * FROM document_action WHERE id=@id", params)
            If tblAction Is Nothing Then
                Return Nothing
            End If
            dr = tblAction.Rows(0)
            fDDA.ActionDate.DateTime = CDate(dr("action_date"))
            fDDA.Person.ID = CType(DBNull2Object(dr("person_id")), Long?)
            fDDA.Action.ID = CType(DBNull2Object(dr("action_id")), Long?)
            fDDA.DocumentId = dr("document_id")
            fDDA.Description.Text = DBNullStr(dr("description"))
        Else
            ' WHERE 1=2 returns no rows but still gives the table's columns, so a blank row with
            ' the right schema can be added and saved as an insert.
            tblAction = Common.GetDataTable("SELECT * FROM document_action WHERE 1=2")
            tblAction.Rows.Add(tblAction.NewRow)
            dr = tblAction.Rows(0)
            fDDA.DocumentId = DocumentId
            fDDA.PersonId = PersonId
            ' New actions default to today's date without a time part.
            fDDA.ActionDate.DateTime = Now.Date
        End If
        If fDDA.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return Nothing
        ' time_stamp is removed only after the dialog is confirmed, so it is not part of the table
        ' passed to UpdateDataTable.
        tblAction.Columns.Remove("time_stamp")
        ' The person comes from the form's PersonId property; a missing person or action is stored
        ' as DBNull.
        dr("person_id") = If(fDDA.PersonId.HasValue, fDDA.PersonId, DBNull.Value)
        dr("action_date") = fDDA.ActionDate.DateTime
        dr("action_id") = If(fDDA.Action.ID.HasValue, fDDA.Action.ID, DBNull.Value)
        dr("description") = fDDA.Description.Text
        ' Every saved action gets priority 1, whether inserted or edited.
        dr("priority") = 1
        ' Document and creating user are written only on insert, so editing keeps the original
        ' owner and document.
        If Not Id.HasValue Then
            dr("document_id") = fDDA.DocumentId
            dr("user_id") = LoggedUserID
        End If
        Common.UpdateDataTable("document_action", tblAction, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)
        ' For a new row, this is whatever the id column holds once UpdateDataTable has returned.
        Return dr("id")
    End Function

    ''' <summary>
    ''' Wraps one id in a one-element string array so the single and bulk paths share the same
    ''' dialog and transaction.
    ''' </summary>
    Public Function SetCaseResponsibility(ByVal DocumentId As Integer) As Boolean
        Dim DocumentArray() As String = New String(0) {DocumentId.ToString}
        Return SetCaseResponsibility(DocumentArray)
    End Function

    ''' <summary>
    ''' Applies the user and group chosen in frmDocumentResponsibleSet to every document in one
    ''' transaction; either value may be empty.
    ''' </summary>
    Public Function SetCaseResponsibility(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDR As New frmDocumentResponsibleSet
        fDR.DocArr = DocumentArray
        ' The length is converted implicitly to the label's text, so the dialog shows how many
        ' cases will change.
        fDR.CaseCount.Text = DocumentArray.Length
        If fDR.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeCaseResponsibility(Item, fDR.SearchUser.ID, fDR.SearchGroup.ID)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets a document's responsible user and group through SetDocumentResponsibility. Missing
    ''' values are passed as Nothing.
    ''' </summary>
    Public Function ChangeCaseResponsibility(ByVal DocumentId As Long, ByVal UserId As Long?, ByVal GroupId As Long?) As Boolean
        Dim params() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(params, "@document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        If UserId.HasValue Then
            AddDabaseLayerParameter(params, "user_id", Types.DatabaseLayerDBType.Number, UserId.Value)
        Else
            AddDabaseLayerParameter(params, "user_id", Types.DatabaseLayerDBType.Number, Nothing)
        End If
        If GroupId.HasValue Then
            AddDabaseLayerParameter(params, "group_id", Types.DatabaseLayerDBType.Number, GroupId.Value)
        Else
            AddDabaseLayerParameter(params, "group_id", Types.DatabaseLayerDBType.Number, Nothing)
        End If

        Common.ExecuteProc("SetDocumentResponsibility", params)
        ' An event is logged only when a user is assigned, with the user id as the object. A
        ' change that sets only the group leaves no log entry.
        If UserId.HasValue Then CreateEventLog(DataObjectType.DocumentResponsible, eActionMode.INSERT, UserId.Value, DocumentId, "case")
        Return True
    End Function

    ''' <summary>
    ''' Writes takeover_date with a direct UPDATE, without a procedure or event log. Returns True
    ''' even when no row matches the id.
    ''' </summary>
    Public Function ChangeCaseTakeoverDate(ByVal DocumentId As Long, ByVal TakeoverDate As Date) As Boolean
        Dim params(1) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        params(1) = New DatabaseLayerParameter("@takeover_date", Types.DatabaseLayerDBType.DateTime)
        params(1).Value = TakeoverDate

        Dim sql As String = "UPDATE document SET takeover_date =  @takeover_date WHERE id = @document_id"
        Common.ExecuteSQL(sql, params)
        Return True
    End Function

    ''' <summary>
    ''' In Visual Basic, Nothing compares equal to "", so both an empty and a missing case number
    ''' return False before any database call.
    ''' </summary>
    Public Function ChangeCaseNumber(ByVal DocumentId As Long, ByVal CaseNumber As String) As Boolean
        If CaseNumber = "" Then Return False
        Dim params(1) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        params(1) = New DatabaseLayerParameter("@case_number", Types.DatabaseLayerDBType.String)
        params(1).Value = CaseNumber

        Dim sql As String = "UPDATE document SET case_number =  @case_number WHERE id = @document_id"
        Common.ExecuteSQL(sql, params)
        Return True
    End Function

    ''' <summary>
    ''' Single-document form of the bulk status change; the dialog then shows a count of 1.
    ''' </summary>
    Public Function SetCaseStatus(ByVal DocumentId As Integer) As Boolean
        Dim DocumentArray() As String = New String(0) {DocumentId.ToString}
        Return SetCaseStatus(DocumentArray)
    End Function

    ''' <summary>
    ''' Applies one status from frmDocumentStatusChange to every document in a transaction.
    ''' </summary>
    Public Function SetCaseStatus(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDR As New frmDocumentStatusChange
        fDR.DocArr = DocumentArray
        fDR.CaseCount.Text = DocumentArray.Length
        If fDR.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ' Status.ID.Value is read inside the loop, so an empty status throws there and the
                ' catch rolls back and returns False. With an empty array it is never read.
                ChangeDocumentStatus(Item, fDR.Status.ID.Value)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds the status through AddDocumentStatus and logs it with the status id as the object and
    ''' the document id as its parent.
    ''' </summary>
    Public Function ChangeDocumentStatus(ByVal DocumentId As Long, ByVal StatusId As Long) As Boolean

        Dim params(1) As DatabaseLayerParameter
        params(0) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        params(0).Value = DocumentId
        params(1) = New DatabaseLayerParameter("@status_id", Types.DatabaseLayerDBType.Number)
        params(1).Value = StatusId

        Common.ExecuteProc("AddDocumentStatus", params)
        CreateEventLog(DataObjectType.DocumentStatus, eActionMode.INSERT, StatusId, DocumentId, "case")
        Return True
    End Function

    ''' <summary>
    ''' Records the same date, action and description from a multi-entry frmDocumentAction on every
    ''' selected document. No event log is written on this path.
    ''' </summary>
    Public Function SetCaseAction(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDA As New frmDocumentAction
        fDA.MultiEntry = True
        fDA.CaseCount = DocumentArray.Length
        If fDA.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeDocumentAction(Item, fDA.Datum.DateTime, fDA.Action.ID, fDA.Description.Text)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Records one contact result on every selected document. The case-count controls are made
    ''' visible only for this bulk entry, and the memo field's text is passed as the comment.
    ''' </summary>
    Public Function SetCaseContactResult(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDCR As New frmDocumentContactResult
        fDCR.MultiEntry = True
        fDCR.CaseCount = DocumentArray.Length
        fDCR.lblCaseCount.Visible = True
        fDCR.txtCaseCount.Visible = True
        If fDCR.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeDocumentContactResult(Item, fDCR.ContactDate.DateTime, fDCR.ContactResult.ID, fDCR.OutcomeText.Text, fDCR.ElreVexMemoEdit1.Text)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds one action through AddDocumentAction. document_person_id is always sent as DBNull, so
    ''' actions added here are not linked to a person.
    ''' </summary>
    Public Function ChangeDocumentAction(ByVal DocumentId As Long, ByVal ActionDate As Date, ByVal ActionId As Long?, ByVal ActionDescription As String) As Boolean
        Dim params() As DatabaseLayerParameter
        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(params, "document_person_id", Types.DatabaseLayerDBType.Number, DBNull.Value)
        AddDabaseLayerParameter(params, "date", Types.DatabaseLayerDBType.DateTime, ActionDate)
        AddDabaseLayerParameter(params, "action_id", Types.DatabaseLayerDBType.Number, ActionId)
        AddDabaseLayerParameter(params, "description", Types.DatabaseLayerDBType.String, ActionDescription)
        Common.ExecuteProc("AddDocumentAction", params)
        Return True
    End Function

    ''' <summary>
    ''' Adds one contact result through AddDocumentContactResult, with document_person_id always
    ''' DBNull, and returns True once the procedure returns.
    ''' </summary>
    Public Function ChangeDocumentContactResult(ByVal DocumentId As Long, ByVal ContactDate As Date, ByVal ContactResultId As Long?, ByVal Outcome As String, ByVal Comment As String) As Boolean
        Dim params() As DatabaseLayerParameter
        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(params, "document_person_id", Types.DatabaseLayerDBType.Number, DBNull.Value)
        AddDabaseLayerParameter(params, "date", Types.DatabaseLayerDBType.DateTime, ContactDate)
        AddDabaseLayerParameter(params, "contact_result_id", Types.DatabaseLayerDBType.Number, ContactResultId)
        AddDabaseLayerParameter(params, "outcome", Types.DatabaseLayerDBType.String, Outcome)
        AddDabaseLayerParameter(params, "comment", Types.DatabaseLayerDBType.String, Comment)
        Common.ExecuteProc("AddDocumentContactResult", params)
        Return True
    End Function

    ''' <summary>
    ''' Moves a document to another project through ChangeDocumentProject; status and workflow item
    ''' may be null. Logs a Document UPDATE with parent 0 and an empty context.
    ''' </summary>
    Public Function ChangeDocumentProject(ByVal DocumentId As Long, ByVal ProjectId As Long, ByVal StatusId As Long?, ByVal WorkflowItemId As Long?) As Boolean
        Dim params() As DatabaseLayerParameter
        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, ProjectId)
        AddDabaseLayerParameter(params, "status_id", Types.DatabaseLayerDBType.Number, StatusId)
        AddDabaseLayerParameter(params, "workflow_item_id", Types.DatabaseLayerDBType.Number, WorkflowItemId)
        Common.ExecuteProc("ChangeDocumentProject", params)

        CreateEventLog(DataObjectType.Document, eActionMode.UPDATE, DocumentId, 0, "")

        Return True
    End Function

    ''' <summary>
    ''' Sets or clears the implementation activity (a null id is passed through unchanged) and logs
    ''' a Document UPDATE in the same way as a project change.
    ''' </summary>
    Public Function ChangeDocumentImplementationActivity(ByVal DocumentId As Long, ByVal ImplementationActivityId As Long?) As Boolean
        Dim params() As DatabaseLayerParameter
        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(params, "implementation_activity_id", Types.DatabaseLayerDBType.Number, ImplementationActivityId)
        Common.ExecuteProc("SetDocumentImplementationActivity", params)

        CreateEventLog(DataObjectType.Document, eActionMode.UPDATE, DocumentId, 0, "")

        Return True
    End Function


    ''' <summary>
    ''' Sets or clears the contact strategy and logs a Document UPDATE with parent 0.
    ''' </summary>
    Public Function ChangeDocumentContactStrategy(ByVal DocumentId As Long, ByVal ContactStrategyId As Long?) As Boolean
        Dim params() As DatabaseLayerParameter
        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(params, "contact_strategy_id", Types.DatabaseLayerDBType.Number, ContactStrategyId)
        Common.ExecuteProc("SetDocumentContactStrategy", params)

        CreateEventLog(DataObjectType.Document, eActionMode.UPDATE, DocumentId, 0, "")

        Return True
    End Function

    ''' <summary>
    ''' If the active MDI tab's form exposes ElreVexEditFormReference, a new instance of that same edit
    ''' form type is opened. Its data-change callback is routed back to the tab's form. Otherwise
    ''' the case opens in frmDocument. dlgElreVexEditForm is an Object, so these member calls are
    ''' late-bound.
    ''' </summary>
    Public Sub CaseOpen(ByVal Id As Long?)
        If Not Id.HasValue Then
            Return
        End If

        ' The active tab's child form decides which edit form type is opened for the case.
        Dim dlgElreVexEditForm As Object = AppMainForm.MDI.SelectedPage.MdiChild

        ' The property is detected by reflection because the child is typed as Object and may be
        ' any form.
        If Not dlgElreVexEditForm Is Nothing AndAlso Not dlgElreVexEditForm.GetType().GetProperty("ElreVexEditFormReference") Is Nothing Then
            ' Activator.CreateInstance needs a public parameterless constructor on the referenced
            ' form's runtime type.
            Dim MyForm As ElreVexEditForm = CType(Activator.CreateInstance(dlgElreVexEditForm.ElreVexEditFormReference.GetType()), ElreVexEditForm)

            Dim ItemID As String = ""

            If Id.HasValue Then ItemID = Id.ToString

            If CreateTabbedWindow(MyForm, ItemID, False) Then
                MyForm.ElreVexDatabaseLayer = Common
                ' The lambda captures the original tab form, so data changes in the new tab are
                ' reported to it even after the user switches tabs.
                MyForm.DataCallbackProc = Sub(ByVal sender As Object, ByVal e As System.EventArgs, ByVal DataObject As Object, ByVal Refresh As Boolean) dlgElreVexEditForm.DataItemChangedCallbackProc(sender, e, DataObject, Refresh)
                ' DataID is assigned before OpenData loads the record, and setup is skipped
                ' entirely when CreateTabbedWindow returns False.
                MyForm.DataID = ItemID
                MyForm.OpenData(ItemID)
            End If
        Else
            ' The fallback frmDocument gets no data callback, so no other form is told about
            ' changes made in it.
            Dim frmReference As ElreVexEditForm = New frmDocument()
            Dim ItemID As String = Id.ToString
            If CreateTabbedWindow(frmReference, ItemID, False) Then
                frmReference.ElreVexDatabaseLayer = Common
                frmReference.DataID = ItemID
                frmReference.OpenData(ItemID)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns Nothing when the document does not exist or has no project, otherwise the project id
    ''' as Long.
    ''' </summary>
    Public Function GetCaseProjectId(ByVal DocumentId As Long) As Long?
        Dim params() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(params, "id", Types.DatabaseLayerDBType.Number, DocumentId)
        Dim sql As String = "SELECT project_id FROM document WHERE id=@id"
        Dim ProjectValue As Object = Common.GetSingleValue(sql, params)
        If ProjectValue Is Nothing OrElse TypeOf (ProjectValue) Is DBNull Then Return Nothing
        Return CLng(ProjectValue)
    End Function

    ''' <summary>
    ''' Applies one project, with an optional status and workflow item, to every document in one
    ''' transaction. Project.ID.Value is read inside the loop, so an empty project throws and rolls
    ''' back.
    ''' </summary>
    Public Function SetCaseProject(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDPC As New frmDocumentProjectChange
        fDPC.CaseCount = DocumentArray.Length
        If fDPC.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeDocumentProject(Item, fDPC.Project.ID.Value, fDPC.Status.ID, fDPC.WorkflowItem.ID)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The form also receives the document array itself, not just the count. The chosen activity
    ''' may be empty, which clears it.
    ''' </summary>
    Public Function SetCaseImplementationActivity(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDPC As New frmDocumentImplementationActivity
        fDPC.CaseCount = DocumentArray.Length
        fDPC.DocArr = DocumentArray
        If fDPC.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeDocumentImplementationActivity(Item, fDPC.implementation_activity.ID)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same flow as the implementation activity change, using the contact strategy chosen in
    ''' frmDocumentContactStrategy.
    ''' </summary>
    Public Function SetCaseContactStrategy(ByVal DocumentArray As String()) As Boolean
        If DocumentArray Is Nothing Then Return False
        Dim fDPC As New frmDocumentContactStrategy
        fDPC.CaseCount = DocumentArray.Length
        fDPC.DocArr = DocumentArray
        If fDPC.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Return False
        Try
            Common.BeginTransaction()
            For Each Item As String In DocumentArray
                ChangeDocumentContactStrategy(Item, fDPC.contact_strategy.ID)
            Next
            Common.CommitTransaction()
            Return True
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a WHERE fragment that limits rows to the organizations of the logged-in user. When
    ''' organizations are off it returns an empty string, so callers can always append the result.
    ''' For example, with FieldAlias "d." and user 7 it yields " AND d.organization_id IN (SELECT
    ''' organization_id FROM Organization_User WHERE user_id='7'  AND (ISNULL(case_view,0)=1 OR
    ''' ISNULL(administrator,0)=1))".
    ''' </summary>
    Public Function GetOrganizationSQL(Optional ByVal WhereConnector As String = "AND", Optional ByVal FieldName As String = "organization_id", Optional ByVal FieldAlias As String = "", Optional ByVal ApplicationPart As ProgramItemType = ProgramItemType.CASE) As String

        If Not AppConfig.UseOrganization Then Return String.Empty

        Dim SQL As String = " " & WhereConnector & " " & FieldAlias & FieldName & " IN (SELECT organization_id FROM Organization_User WHERE user_id='" & LoggedUserID & "' "
        ' CASE and CALENDAR each need their own view flag or the administrator flag; any other
        ' ApplicationPart is filtered only by membership.
        Select Case ApplicationPart
            Case ProgramItemType.CASE
                SQL &= " AND (ISNULL(case_view,0)=1 OR ISNULL(administrator,0)=1)"
            Case ProgramItemType.CALENDAR
                SQL &= " AND (ISNULL(calendar_view,0)=1 OR ISNULL(administrator,0)=1)"
        End Select
        SQL &= ")"
        Return SQL
    End Function

    ''' <summary>
    ''' Sums amount over the document's active transactions with dug_pot = 0; only amount is used
    ''' from the selected columns. For example, amounts 100.50 and 20 give 120.50, and no matching
    ''' rows give 0.
    ''' </summary>
    Public Function GetCaseDebtAmount(DocumentId As Integer) As Decimal
        Dim SQL As String = ""
        Dim params() As DatabaseLayerParameter = Nothing

        Dim rdata As DataTable
        Dim suma As Decimal = 0

        params = Nothing
        AddDabaseLayerParameter(params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        SQL = " SELECT id, transaction_date, value_date, interest_date, interest_is_calculated, amount, name, transaction_type, document_transaction_id, dug_pot, position " &
                " FROM Document_transaction WHERE dug_pot=0 AND active=1 AND document_id=@document_id"
        rdata = Common.GetDataTable(SQL, params)

        For Each r As Object In rdata.Rows
            suma += DBNullDec(r("amount"))
        Next

        Return suma
    End Function

    ''' <summary>
    ''' Returns the payment entity of a transaction with the given IBAN, or Nothing for a blank
    ''' IBAN. Trim(Nothing) yields "", so Nothing also returns early.
    ''' </summary>
    Public Function GetPaymentEntityByIBAN(ByVal IBAN As String) As Long?
        If Trim(IBAN) = "" Then
            Return Nothing
        End If
        ' TOP 1 without ORDER BY returns any one matching row when several share the IBAN.
        Dim sql As String = "SELECT TOP 1 payment_entity_id FROM document_transaction WHERE payment_iban = @payment_iban"
        Dim params() As DatabaseLayerParameter = Nothing
        params = Nothing
        AddDabaseLayerParameter(params, "payment_iban", Types.DatabaseLayerDBType.String, IBAN)
        Return Common.GetSingleValue(sql, params)
    End Function

End Module
