' Edits a workflow diagram. The form loads workflow items and their triggers from the database
' into an in-memory Workflow, shows each item that is not deleted as a WorkflowItemControl on
' PanelDesign, and paints an arrow for each trigger that links to another item. Items are matched
' in memory by Guids that are assigned at load time, while the database stores numeric ids;
' LoadDiagram maps ids to Guids and SaveWorkflow maps them back. Deleting only sets a Deleted
' flag. The database rows change when the saving event runs SaveWorkflow, which writes items
' first, then triggers, then deletes flagged items.
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports ObdaBex.Database
Imports ObdaBex.Utilities
Imports ObdaBex.Functions

Public Class frmWorkflow

    ''' <summary>
    ''' In-memory model that every method here reads and changes; the item controls and the paint
    ''' handler work on these same item objects.
    ''' </summary>
    Dim Workflow As New Classes.Workflow
    ''' <summary>
    ''' Set when the form opens as a copy. It stops ElreVexOnAfterNewData from replacing the copied
    ''' items with a fresh start item.
    ''' </summary>
    Dim CopyDiagram As Boolean = False
    ''' <summary>
    ''' Holds the control most recently created by DrawDiagram; after a redraw it points at the last
    ''' item drawn.
    ''' </summary>
    Dim CurrentPanel As WorkflowItemControl

    Private Sub frmWorkflow_ElreVexOnAfterNewData(sender As Object, e As ElreVexEventArgs) Handles Me.ElreVexOnAfterNewData
        ' In copy mode the Workflow already holds the copied items, so a fresh start item would
        ' replace them.
        If Not CopyDiagram Then
            CreateNewDiagram()
            DrawDiagram()
        End If
    End Sub

    Private Sub CreateNewDiagram()
        ' The new diagram starts with exactly one item, the start item marked "S", which has a
        ' single active trigger.
        Workflow.Items.Clear()
        Dim StartItem As New Classes.WorkflowItem With {.StartEnd = "S", .Name = "Početak", .Active = True, .X = 10, .Y = 10, .Width = 200, .Height = 100, .Moveable = True, .Sizeable = True}
        StartItem.Triggers.Add(New Classes.WorkflowItemTrigger With {.Guid = Guid.NewGuid, .Name = "Početni okidač", .Position = 0, .Active = True})
        Workflow.Items.Add(StartItem)
    End Sub

    Private Sub AddNewItem()
        ' The new item goes 10 pixels below the lowest bottom edge of all items, deleted ones
        ' included; with one item at Y=10 and height 100, it lands at Y=120.
        Dim NewItem As New Classes.WorkflowItem With {.Name = "", .Active = True, .X = 10, .Y = GetMaxItemY(Nothing) + 10, .Width = 200, .Height = 150, .Moveable = True, .Sizeable = True, .ItemType = WorkflowItemTypeType.Custom, .Guid = Guid.NewGuid}
        Dim F As New frmWorkflowItem
        F.WorkflowItem = NewItem
        ' Any result other than Cancel adds the item the dialog returns, so edits made in the
        ' dialog are kept.
        If F.ShowDialog(Me) <> Windows.Forms.DialogResult.Cancel Then
            Workflow.Items.Add(F.WorkflowItem)
            DrawDiagram()
        End If
    End Sub

    Private Sub frmWorkflow_ElreVexOnAfterOpenData(sender As Object, e As ElreVexEventArgs, id As Object) Handles Me.ElreVexOnAfterOpenData
        ' LoadDiagram rebuilds the items from the database and DrawDiagram then recreates the
        ' controls from them.
        LoadDiagram()
        DrawDiagram()
    End Sub

    Private Sub frmWorkflow_ElreVexOnSavingData(sender As Object, e As ElreVexEventArgs, ByRef cancel As Boolean) Handles Me.ElreVexOnSavingData
        Try
            ' A False result or any exception from SaveWorkflow cancels the save, so a failed
            ' diagram write does not go through as saved.
            If Not SaveWorkflow() Then
                cancel = True
            End If
        Catch ex As Exception
            cancel = True
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmWorkflow_ElreVexOnSetCustomParameters(sender As Object, e As ElreVexEventArgs, Parameters As ElreVexParameterCollection) Handles Me.ElreVexOnSetCustomParameters
        ' A "copy" parameter carries the id of the workflow to duplicate; its items are loaded and
        ' then stripped of ids so the next save inserts them as new rows.
        If Parameters IsNot Nothing AndAlso Parameters.GetItemByKey("copy") IsNot Nothing Then
            CopyDiagram = True
            Dim IdToLoad As Long = CType(Parameters.GetItemByKey("copy").Value, Long)
            LoadDiagram(IdToLoad)
            ClearForCopy()
            DrawDiagram()
            ' The key is removed once it has been handled, so the parameter collection no longer
            ' holds it.
            Parameters.Remove(Parameters.GetItemByKey("copy"))
        End If
    End Sub

    Private Sub frmWorkflow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' PanelDesign is placed inside MainPanel at load time, before any diagram is drawn onto
        ' it.
        MainPanel.Controls.Add(PanelDesign)
        Info()
    End Sub

    Private Function IsDataValid() As Boolean
        If Not IsFieldValueValidWithMessage(WorkflowName) Then
            Return False
        End If
        Return True
    End Function

    Private Sub barBtnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        If Not IsDataValid() Then
            Exit Sub
        End If

        Dim actMode As eActionMode
        ' The action mode is decided before the save, while PrimaryKeyValue still shows whether
        ' the record existed; the log call after the save reads the key again.
        If TM.PrimaryKeyValue <> "" Then
            actMode = eActionMode.UPDATE
        Else
            actMode = eActionMode.INSERT
        End If

        EditWindowSaveAction(True)
        CreateEventLog(DataObjectType.Workflow, actMode, CLng(TM.PrimaryKeyValue), 0, "")
    End Sub

    Private Sub barBtnSaveAndContinue_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSaveAndContinue.ItemClick
        If Not IsDataValid() Then
            Exit Sub
        End If

        Dim actMode As eActionMode
        ' Same insert/update decision as the Save button, made before EditWindowSaveAction runs.
        If TM.PrimaryKeyValue <> "" Then
            actMode = eActionMode.UPDATE
        Else
            actMode = eActionMode.INSERT
        End If

        EditWindowSaveAction(False)
        CreateEventLog(DataObjectType.Workflow, actMode, CLng(TM.PrimaryKeyValue), 0, "")
    End Sub

    Private Sub WorkflowName_EditValueChanged(sender As Object, e As EventArgs) Handles WorkflowName.EditValueChanged
        Info()
    End Sub

    Private Sub barBtnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub Info()
        ' Shows a placeholder caption while the name is empty; the window title in TM_TM_Post_Bind
        ' reuses this caption.
        lblCaption.Text = IIf(WorkflowName.Text = "", "<odredite naziv dijagrama>", WorkflowName.Text)
    End Sub

    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        ' An empty key or "0" both count as a record not yet saved.
        If TM.PrimaryKeyValue = "" OrElse TM.PrimaryKeyValue = "0" Then
            Me.Text = "Novi dijagram"
        Else
            Me.Text = "Dijagram - " & lblCaption.Text
        End If
    End Sub

    Private Sub DrawDiagram()
        Dim margin As Integer = 10
        Dim vRowGap As Integer = 20
        Dim yMovePointer As Integer = vRowGap
        Dim maxItemHeight As Integer = 0

        ' Existing controls are disposed from the last index down before the collection is
        ' cleared, so their handles are released and not only detached.
        For i As Integer = PanelDesign.Controls.Count - 1 To 0 Step -1
            PanelDesign.Controls(i).Dispose()
        Next
        PanelDesign.Controls.Clear()

        For Each wrkITem As Classes.WorkflowItem In Workflow.Items
            If wrkITem.Height > maxItemHeight Then maxItemHeight = wrkITem.Height
        Next
        yMovePointer = yMovePointer + maxItemHeight + vRowGap

        For Each item As Classes.WorkflowItem In Workflow.Items
            ' Items flagged Deleted get no control, but they stay in Workflow.Items until
            ' SaveWorkflow removes their rows.
            If Not item.Deleted Then
                CurrentPanel = CreateWorflowItemControl(item)
                CurrentPanel.BringToFront()
                ' Each new control is wired to report edits, to fetch the shared item list, and to
                ' ask for deletion; the handlers act on this form's Workflow.
                AddHandler CurrentPanel.WorkflowItemUpdated, AddressOf WorkflowItemUpdated
                AddHandler CurrentPanel.RequestWorkflowItems, AddressOf RequestWorkflowItems
                AddHandler CurrentPanel.WorkflowItemDelete, AddressOf WorkflowItemDeleted
                PanelDesign.Controls.Add(CurrentPanel)
                CurrentPanel.Location = New Point(item.X, item.Y)
            End If
        Next
        ' Refreshing the panel raises PanelDesign_Paint, which draws the trigger arrows over the
        ' newly placed controls.
        DrawLines()
    End Sub

    Private Function CreateWorflowItemControl(item As Classes.WorkflowItem) As WorkflowItemControl
        Dim ctr As New WorkflowItemControl
        ctr.WorkflowItem = item
        Return ctr
    End Function

    Private Sub DrawLines()
        PanelDesign.Refresh()
    End Sub

    Private Sub WorkflowItemUpdated(item As Classes.WorkflowItem)
        WorkflowItemUpdate(item)
        ' Repaints so the arrows follow any change in an item's position, size or links.
        DrawLines()
    End Sub

    Private Sub WorkflowItemDeleted(item As Classes.WorkflowItem)
        Dim docCount As Integer = 0
        ' Items never saved have no Id and therefore no documents, so the check runs only for
        ' stored items.
        If item.Id.HasValue Then
            docCount = GetWorkflowItemDocumentCount(item.Id.Value)
        End If
        ' A stored item that still has documents cannot be deleted; the warning is shown and
        ' nothing changes.
        If docCount > 0 Then
            MsgBox("Postoje predmeti u odabranoj točci dijagrama. Brisanje nije dozvoljeno.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If MsgBox("Obrisati točku dijagrama?" & vbLf & "Svi okidači točke dijagrama biti će obrisani" &
                  ", a veze sa drugim točkama prekinute.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        ' Only the Deleted flag is set here; SaveWorkflow deletes the item's triggers and then its
        ' row.
        WorkflowItemDelete(item)
        DrawDiagram()
    End Sub

    Private Sub WorkflowItemUpdate(ByVal UpdateItem As Classes.WorkflowItem)
        ' Looks for the item with the same Guid and returns at the first match; the list is left
        ' as it is.
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Guid.Equals(UpdateItem.Guid) Then
                Exit Sub
            End If
        Next
    End Sub

    Private Sub WorkflowItemDelete(ByVal UpdateItem As Classes.WorkflowItem)
        ' Items are matched by Guid rather than Id, so unsaved items with no Id can also be
        ' flagged.
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Guid.Equals(UpdateItem.Guid) Then
                item.Deleted = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub RequestWorkflowItems(ByRef items As List(Of Classes.WorkflowItem))
        ' Assigns the form's own list rather than a copy, so the caller sees and changes the same
        ' item objects.
        items = Workflow.Items
    End Sub

    Private Function GetMaxItemY(ParentItem As Classes.WorkflowItem) As Integer
        Dim ret As Integer = 0
        ' Takes the largest bottom edge (Y + Height) over every item; an empty list gives 0.
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Y + item.Height > ret Then ret = item.Y + item.Height
        Next

        Return ret
    End Function

    Private Function SaveWorkflow() As Boolean
        ' Each insert uses OUTPUT INSERTED.id into a table variable and copies that value into the
        ' @id output parameter, which lets the new key be read back after ExecuteSQL.
        Dim insWorkflowItem As String =
            " DECLARE @ids table(id BIGINT) " &
            " INSERT INTO Workflow_item (workflow_id, name, description, active, start_end, position, x, y, width, height, status_id, item_type) " &
            " OUTPUT INSERTED.id INTO @ids " &
            " VALUES (@workflow_id, @name, @description, @active, @start_end, @position, @x, @y, @width, @height, @status_id, @item_type) " &
            " SELECT TOP 1 @id=id FROM @ids;"
        Dim updWorkflowItem As String = "UPDATE Workflow_item SET workflow_id=@workflow_id, name=@name, description=@description, active=@active, start_end=@start_end, " &
                                 " position=@position, x=@x, y=@y, width=@width, height=@height, status_id=@status_id, item_type=@item_type " &
                                 " WHERE id = @id"

        Dim insWorkflowItemTrigger As String =
            " DECLARE @ids table(id BIGINT) " &
            " INSERT INTO Workflow_item_trigger (workflow_item_id, name, description, active, position, linked_item_id) " &
            " OUTPUT INSERTED.id INTO @ids " &
            " VALUES (@workflow_item_id, @name, @description, @active, @position, @linked_item_id) " &
            " SELECT TOP 1 @id=id FROM @ids;"
        Dim updWorkflowItemTrigger As String = "UPDATE Workflow_item_trigger SET workflow_item_id=@workflow_item_id, name=@name, description=@description, active=@active, " &
                                 " position=@position, linked_item_id=@linked_item_id " &
                                 " WHERE id = @id"
        Dim delWorkflowItemTrigger As String = "DELETE FROM Workflow_item_trigger WHERE id = @id"
        Dim delWorkflowItem As String = "DELETE FROM Workflow_item WHERE id = @id"


        ' First pass: save each item that is not deleted, so that every item, including new ones,
        ' has an Id before the triggers that reference them are written.
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Deleted Then Continue For
            ' The order of this array matters: index 10 is @id, and it is used below both to pass
            ' the key and to read back the new one.
            Dim workflowItemParams() As DatabaseLayerParameter =
                {
                    New DatabaseLayerParameter("@workflow_id", Types.DatabaseLayerDBType.Number) With {.Value = CInt(TM.PrimaryKeyValue)},
                    New DatabaseLayerParameter("@name", Types.DatabaseLayerDBType.String) With {.Value = item.Name.ToDBParameterValue},
                    New DatabaseLayerParameter("@description", Types.DatabaseLayerDBType.String) With {.Value = item.Description.ToDBParameterValue},
                    New DatabaseLayerParameter("@active", Types.DatabaseLayerDBType.Boolean) With {.Value = item.Active},
                    New DatabaseLayerParameter("@start_end", Types.DatabaseLayerDBType.String) With {.Value = item.StartEnd.ToDBParameterValue},
                    New DatabaseLayerParameter("@position", Types.DatabaseLayerDBType.Number) With {.Value = item.Position},
                    New DatabaseLayerParameter("@x", Types.DatabaseLayerDBType.Number) With {.Value = item.X},
                    New DatabaseLayerParameter("@y", Types.DatabaseLayerDBType.Number) With {.Value = item.Y},
                    New DatabaseLayerParameter("@width", Types.DatabaseLayerDBType.Number) With {.Value = item.Width},
                    New DatabaseLayerParameter("@height", Types.DatabaseLayerDBType.Number) With {.Value = item.Height},
                    New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number),
                    New DatabaseLayerParameter("@status_id", Types.DatabaseLayerDBType.Number) With {.Value = If(item.StatusId.HasValue, CObj(item.StatusId), DBNull.Value)},
                    New DatabaseLayerParameter("@item_type", Types.DatabaseLayerDBType.String) With {.Value = WorkflowItemType2Code(item.ItemType)}
                }
            ' A stored item passes its Id; otherwise @id becomes an output parameter that the
            ' insert fills in.
            If item.Id > 0 Then
                workflowItemParams(10).Value = item.Id
            Else
                workflowItemParams(10).Direction = ParameterDirection.Output
                workflowItemParams(10).Value = Nothing
            End If
            If Not item.Id.HasValue Then
                Common.ExecuteSQL(insWorkflowItem, workflowItemParams)
                ' The new key is written back onto the item so the trigger pass can use it as
                ' workflow_item_id.
                item.Id = CInt(workflowItemParams(10).Value)
            Else
                Common.ExecuteSQL(updWorkflowItem, workflowItemParams)
            End If
        Next

        ' Second pass: save the triggers of live items and delete stored triggers that are flagged
        ' or that belong to a deleted item.
        Dim TargetItemId As Long? = Nothing
        For Each item As Classes.WorkflowItem In Workflow.Items
            For Each trig As Classes.WorkflowItemTrigger In item.Triggers
                If Not trig.Deleted AndAlso Not item.Deleted Then
                    Dim workflowItemTriggerParams(7) As DatabaseLayerParameter
                    workflowItemTriggerParams(0) = New DatabaseLayerParameter("@workflow_item_id", Types.DatabaseLayerDBType.Number) With {.Value = item.Id}
                    workflowItemTriggerParams(1) = New DatabaseLayerParameter("@name", Types.DatabaseLayerDBType.String) With {.Value = trig.Name.ToDBParameterValue}
                    workflowItemTriggerParams(2) = New DatabaseLayerParameter("@description", Types.DatabaseLayerDBType.String) With {.Value = trig.Description.ToDBParameterValue}
                    workflowItemTriggerParams(3) = New DatabaseLayerParameter("@active", Types.DatabaseLayerDBType.Boolean) With {.Value = trig.Active}
                    workflowItemTriggerParams(4) = New DatabaseLayerParameter("@position", Types.DatabaseLayerDBType.Number) With {.Value = trig.Position}
                    workflowItemTriggerParams(5) = New DatabaseLayerParameter("@linked_item_id", Types.DatabaseLayerDBType.Number)
                    ' The link target is found by Guid; a target that is missing or flagged
                    ' Deleted yields Nothing, and the column is stored as NULL.
                    TargetItemId = GetItemIdFromGuid(trig.LinkedItemGuid)
                    If TargetItemId.HasValue Then
                        workflowItemTriggerParams(5).Value = TargetItemId.Value
                    Else
                        workflowItemTriggerParams(5).Value = DBNull.Value
                    End If
                    workflowItemTriggerParams(6) = New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number)
                    ' Same key handling as for items: index 6 is @id, passed as a value for stored
                    ' triggers or used as an output for new ones.
                    If trig.Id > 0 Then
                        workflowItemTriggerParams(6).Value = trig.Id
                    Else
                        workflowItemTriggerParams(6).Direction = ParameterDirection.Output
                        workflowItemTriggerParams(6).Value = Nothing
                    End If
                    If trig.Id Is Nothing Then
                        Common.ExecuteSQL(insWorkflowItemTrigger, workflowItemTriggerParams)
                        trig.Id = CInt(workflowItemTriggerParams(6).Value)
                    Else
                        Common.ExecuteSQL(updWorkflowItemTrigger, workflowItemTriggerParams)
                    End If
                Else
                    ' Only triggers that were already stored need a DELETE; unsaved ones just
                    ' disappear with the in-memory list.
                    If trig.Id IsNot Nothing Then
                        Dim workflowItemTriggerParams() As DatabaseLayerParameter =
                        {
                        New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number) With {.Value = trig.Id}
                        }
                        Common.ExecuteSQL(delWorkflowItemTrigger, workflowItemTriggerParams)
                    End If
                End If

            Next
        Next

        ' Third pass: delete the rows of flagged stored items, after the second pass has removed
        ' their triggers.
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Deleted AndAlso item.Id.HasValue Then
                Dim delItemParams() As DatabaseLayerParameter =
                {
                New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number) With {.Value = item.Id}
                }
                Common.ExecuteSQL(delWorkflowItem, delItemParams)
            End If
        Next

        ' Returns True whenever no exception is thrown; database errors reach the saving handler
        ' as exceptions.
        Return True
    End Function

    ''' <summary>
    ''' Returns Nothing when the Guid is missing or matches no item that is not deleted.
    ''' </summary>
    Private Function GetItemIdFromGuid(g As Guid?) As Long?
        Dim trg As Classes.WorkflowItem = GetItemFromGuid(g)
        If trg Is Nothing OrElse trg.Deleted Then
            Return Nothing
        Else
            Return trg.Id
        End If
    End Function

    Private Function GetItemFromGuid(g As Guid?) As Classes.WorkflowItem
        ' Without a Guid there is nothing to match, so the loop is skipped.
        If Not g.HasValue Then Return Nothing
        For Each item As Classes.WorkflowItem In Workflow.Items
            If item.Guid.Equals(g) Then
                Return item
            End If
        Next
        Return Nothing
    End Function

    Private Function GetItemGuidFromId(id As Long?) As Guid
        ' Without an Id there is nothing to match.
        If Not id.HasValue Then Return Nothing
        For Each item As Classes.WorkflowItem In Workflow.Items
            ' Compares the item's Id with the given value and returns the Guid of the first item
            ' that matches.
            If item.Id.Equals(id) Then
                Return item.Guid
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clears item, trigger and condition ids so that SaveWorkflow treats the whole copy as new
    ''' rows; Guids and LinkedItemGuid stay, so the links between items survive the copy.
    ''' </summary>
    Private Sub ClearForCopy()
        For Each item As Classes.WorkflowItem In Workflow.Items
            item.Id = Nothing
            For Each trg As Classes.WorkflowItemTrigger In item.Triggers
                trg.Id = Nothing
                For Each cond As Classes.WorkflowItemTriggerCondition In trg.Conditions
                    cond.Id = Nothing
                Next
            Next
        Next
    End Sub

    Private Sub LoadDiagram(Optional CopyFromId As Long? = Nothing)

        ' Replaces the whole in-memory model; nothing from an earlier load is kept.
        Workflow.Items.Clear()

        Dim qStringWorkflowItem As String = "SELECT * FROM vwWorkflowItem WHERE workflow_id=@workflow_id"
        Dim qStringWorkflowItemTrigger As String = "SELECT * FROM Workflow_item_trigger WHERE workflow_item_id IN (SELECT id FROM workflow_item WHERE workflow_id=@workflow_id)"
        Dim pars(0) As DatabaseLayerParameter
        pars(0) = New DatabaseLayerParameter("@workflow_id", Types.DatabaseLayerDBType.Number)
        ' A copy loads the source workflow's id. Otherwise the current key is used, and an empty
        ' key becomes NULL, which matches no rows because workflow_id = NULL is never true in SQL.
        If CopyFromId IsNot Nothing Then
            pars(0).Value = CopyFromId.Value
        Else
            If TM.PrimaryKeyValue = "" Then
                pars(0).Value = DBNull.Value
            Else
                pars(0).Value = CInt(TM.PrimaryKeyValue)
            End If
        End If

        Dim itemTable As DataTable = Common.GetDataTable(qStringWorkflowItem, pars)
        ' Both queries share the single @workflow_id parameter; the trigger query selects triggers
        ' through the items that belong to that workflow.
        Dim triggerTable As DataTable = Common.GetDataTable(qStringWorkflowItemTrigger, pars)
        If itemTable IsNot Nothing Then
            Dim itm As Classes.WorkflowItem = Nothing
            Dim trg As Classes.WorkflowItemTrigger = Nothing

            For Each itmRow As DataRow In itemTable.Rows
                itm = New Classes.WorkflowItem With {
                        .Id = CInt(itmRow.Item("id")),
                        .Name = DBNullStr(itmRow.Item("name")),
                        .Description = DBNullStr(itmRow.Item("description")),
                        .Active = DBNullBool(itmRow.Item("active")),
                        .Guid = Guid.NewGuid,
                        .X = DBNullLong(itmRow.Item("x")),
                        .Y = DBNullLong(itmRow.Item("y")),
                        .Width = DBNullLong(itmRow.Item("width")),
                        .Height = DBNullLong(itmRow.Item("height")),
                        .Position = DBNullLong(itmRow.Item("position")),
                        .StartEnd = DBNullStr(itmRow.Item("start_end")),
                        .StatusId = IIf(itmRow.Item("status_id") Is DBNull.Value, Nothing, itmRow.Item("status_id")),
                        .ItemType = WorkflowItemCode2Type(DBNullStr(itmRow.Item("item_type"))),
                        .StatusName = DBNullStr(itmRow.Item("status_name"))
                        }
                ' Start ("S") and end ("E") items are fixed in place; the next line sets Sizeable
                ' again.
                If itm.StartEnd = "S" OrElse itm.StartEnd = "E" Then
                    itm.Moveable = False
                    itm.Sizeable = False
                End If
                itm.Sizeable = True
                Workflow.Items.Add(itm)
                ' Picks this item's triggers from the preloaded table with a DataTable filter such
                ' as "workflow_item_id=42", instead of querying once per item.
                For Each trow As DataRow In triggerTable.Select("workflow_item_id=" & itm.Id.ToString)
                    trg = New Classes.WorkflowItemTrigger With {
                        .Id = CInt(trow.Item("id")),
                        .Name = DBNullStr(trow.Item("name")),
                        .Description = DBNullStr(trow.Item("description")),
                        .Active = DBNullBool(trow.Item("active")),
                        .Guid = Guid.NewGuid,
                        .Position = DBNullLong(trow.Item("position")),
                        .LinkedItemId = IIf(trow.Item("linked_item_id") Is DBNull.Value, Nothing, trow.Item("linked_item_id"))
                        }
                    itm.Triggers.Add(trg)
                Next
            Next
        End If
        ' After all items exist, each trigger's stored linked id is turned into the target item's
        ' Guid, which painting and saving use.
        For Each itm As Classes.WorkflowItem In Workflow.Items
            For Each trg As Classes.WorkflowItemTrigger In itm.Triggers
                trg.LinkedItemGuid = GetItemGuidFromId(trg.LinkedItemId)
            Next
        Next
    End Sub

    Private Sub pb_menu_add_item_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_add_item.ItemClick
        AddNewItem()
    End Sub

    Private Sub pb_menu_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_print.ItemClick
        ' The print command only redraws the connector lines on the panel.
        DrawLines()
    End Sub

    Private Sub PanelDesign_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PanelDesign.MouseWheel
        ' Repaints the panel on wheel input so the connector lines are drawn again.
        PanelDesign.Refresh()
    End Sub
    Private Sub PanelDesign_Paint(sender As Object, e As PaintEventArgs) Handles PanelDesign.Paint
        Dim g As Graphics = e.Graphics
        Dim ix As Integer = 0
        Dim childItem As Classes.WorkflowItem = Nothing
        Dim sx As Integer = 0
        Dim dx As Integer = 0
        Dim sy As Integer = 0
        Dim dy As Integer = 0
        Dim vert_gap As Integer = 15
        Dim activeTrigger As Boolean = True

        Dim p As New PointArray
        Dim gp As Drawing2D.GraphicsPath = Nothing
        Dim trgColor As Color = Color.Gray

        ' For each trigger that has a linked item, draws an orthogonal polyline from the bottom
        ' edge of the source item to the top centre of the target item.
        For Each item As Classes.WorkflowItem In Workflow.Items
            ix = 0
            For Each t As Classes.WorkflowItemTrigger In item.Triggers
                If Not t.Deleted Then
                    If t.LinkedItemGuid IsNot Nothing Then
                        childItem = GetItemFromGuid(t.LinkedItemGuid)
                        If childItem IsNot Nothing Then
                            ' ix counts only the triggers drawn so far, while the divisor below
                            ' counts every trigger on the item, including deleted or unlinked
                            ' ones.
                            ix += 1
                            activeTrigger = t.Active
                            p.Clear()
                            ' Splits the bottom edge into 2×Count slots and starts at the centre
                            ' of slot ix; with X=10, Width=200 and 2 triggers, the first arrow
                            ' starts at 60 and the second at 160.
                            sx = CInt(item.X + (item.Width / (2 * item.Triggers.Count)) * ((2 * ix) - 1))
                            sy = item.Y + item.Height
                            p.Add(New Point(sx, sy))
                            dx = childItem.X + (childItem.Width / 2)
                            dy = childItem.Y
                            ' If the target's top is more than 30 pixels below the source's
                            ' bottom, the line drops 15, runs across to the target's centre, and
                            ' drops in. For example, with sy=110 and dy=200, 125 < 185, so the
                            ' short route is used.
                            If sy + vert_gap < dy - vert_gap Then
                                p.Add(New Point(sx, sy + vert_gap))
                                p.Add(New Point(dx, sy + vert_gap))
                            Else
                                ' Otherwise, for example with sy=110 and dy=50, the line goes down
                                ' 15, across to the midpoint, up or down to 15 above the target,
                                ' across to its centre, and then down onto it.
                                p.Add(New Point(sx, sy + vert_gap))
                                p.Add(New Point((sx + dx) / 2, sy + vert_gap))
                                p.Add(New Point((sx + dx) / 2, dy - vert_gap))
                                p.Add(New Point(dx, dy - vert_gap))
                            End If
                            p.Add(New Point(dx, dy))
                            gp = New Drawing2D.GraphicsPath
                            ' Consecutive points are joined into one path, so the pen's end cap is
                            ' drawn only once, at the target.
                            For i As Integer = 1 To p.Count - 1
                                gp.AddLine(CType(p.Item(i - 1), Point), CType(p.Item(i), Point))
                            Next
                            trgColor = Color.Blue
                            ' Active triggers are drawn in blue and inactive ones in red.
                            If Not activeTrigger Then trgColor = Color.Red
                            Using pn As New Pen(trgColor, 3.0!)
                                pn.StartCap = Drawing2D.LineCap.SquareAnchor
                                pn.EndCap = Drawing2D.LineCap.ArrowAnchor
                                Using cap As New Drawing2D.GraphicsPath
                                    cap.AddLine(-10, 0, 10, 0)
                                    cap.AddLine(-10, 0, 0, 10)
                                    cap.AddLine(0, 10, 10, 0)
                                    Using arrowCap As New Drawing2D.AdjustableArrowCap(3.0!, 3.0!, True)
                                        ' The adjustable arrow cap replaces the ArrowAnchor end
                                        ' cap set above.
                                        pn.CustomEndCap = arrowCap
                                        g.DrawPath(pn, gp)
                                    End Using
                                End Using
                            End Using
                            gp.Dispose()
                        End If
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' List of points used to build the connector paths in PanelDesign_Paint.
    ''' </summary>
    Private Class PointArray
        Inherits List(Of Point)

        Public ReadOnly Property GetPointArray As Point()
            Get
                ' An empty list gives Nothing rather than an empty array.
                If Me.Count <= 0 Then Return Nothing
                ' Copies the points into a new array sized to the current count.
                Dim pts(Me.Count - 1) As Point
                For i As Integer = 0 To Me.Count - 1
                    pts(i) = Me.Item(i)
                Next
                Return pts
            End Get
        End Property

    End Class
End Class
