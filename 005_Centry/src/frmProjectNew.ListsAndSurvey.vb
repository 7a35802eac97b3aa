' Manages the project form's sub-lists: import procedures in the main grid View, actions in
' gvActions, statuses in gvStatus and a survey tree in treeList. Open and new operations pass a
' child form to EditRecord, and a non-Nothing id coming back means the record was saved. The code
' then reloads that grid row or tree node through CreateGridRow or CreateTreeNode. Each procedure
' sets CurrentQuery before the edit, because those helpers read the row back through it. Lists
' load through TraziAction, TraziStatus and TraziSurvey, filtered by project_id =
' TM.PrimaryKeyValue, and every survey change ends with ShowSurveyPreview so the embedded preview
' follows treeList's data.
Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

#Region "Imports"
#End Region

#Region "Main controls"

#Region "Import procedures"
    ''' <summary>
    ''' Edits the first selected import procedure in frmImportProc and, if it was saved, re-reads
    ''' that same grid row from vwProject_import_definition. CurrentQuery is assigned before the
    ''' selection check, so it changes even when nothing is selected.
    ''' </summary>
    Public Sub Otvori()
        Try
            CurrentQuery = "SELECT * FROM vwProject_import_definition"
            ' With no selected row there is nothing to open, so the procedure returns quietly.
            If Not View.SelectedRowsCount > 0 Then Exit Sub
            Dim drw As DataRow = View.GetDataRow(View.GetSelectedRows()(0))
            Dim n As Long? = drw.Item("id")
            ' EditRecord returns Nothing when the edit is not saved; the "editFromProject" flag is
            ' passed through to the edit form.
            n = EditRecord(New frmImportProc("e"), n, Nothing, {"editFromProject"})
            If n Is Nothing Then Exit Sub
            ' Passing the existing DataRow with UPDATE mode lets CreateGridRow refresh the row in
            ' place instead of adding a new one.
            CreateGridRow(Grid, drw, CurrentQuery, n, mdlEnumerators.eActionMode.UPDATE, CurrentAlias)
            ' The row is repainted first and then reselected, so the user's selection stays on the
            ' edited procedure.
            View.RefreshRow(View.GetSelectedRows()(0))
            View.SelectRow(View.GetSelectedRows()(0))
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every selected import procedure from CurrentTable and from the grid, one id at a
    ''' time, after a yes/no confirmation.
    ''' </summary>
    Public Sub Obrisi()
        Try
            If Not View.SelectedRowsCount > 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> vbYes Then Exit Sub
            ' Collects the id column of the selected rows up front, because row handles change as
            ' rows are removed.
            Dim ar() As String = GetGridViewListArray(View, "id", True)

            Dim i As Integer = 0
            Dim n As Integer = 0

            For Each Item In ar

                ' The id string is implicitly converted to Integer; a non-numeric id throws and is
                ' reported by the Catch block.
                n = Item
                ' The row index is looked up again for each id, after the earlier deletions, so it
                ' always points at the current position of that row.
                i = GetGridViewRowIndex(View, n, "id")

                ' If the database delete reports zero rows affected, the loop stops; rows deleted
                ' before that point stay deleted in both the table and the grid.
                If Not Common.DeleteDataRow(CurrentTable, n.ToString(), "") > 0 Then Exit Sub
                View.DeleteRow(i)
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "Project actions"
    ''' <summary>
    ''' Loads the current project's Project_action rows (id, action_id, project_id, priority) into
    ''' gcActions.
    ''' </summary>
    Private Sub TraziAction()
        Try

            ' CLng on TM.PrimaryKeyValue throws on a non-numeric key, and that error reaches
            ' Errors.Message below.
            Dim strSQL As String = " SELECT pa.id, pa.action_id, " &
                                        "pa.project_id, " &
                                        "pa.priority " &
                                        "FROM " & "Project_action" & " pa " &
                                        "LEFT JOIN action a ON(a.id = pa.project_id) " &
                                        " WHERE project_id = " & CLng(TM.PrimaryKeyValue)

            Dim dt As DataTable = Common.GetDataTable(strSQL)
            ' Assigning a new DataTable rebinds gvActions, so any unsaved grid edits are replaced
            ' by the freshly read rows.
            gcActions.DataSource = dt

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Creates an action in frmAction and then appends a grid row that holds the new action's id
    ''' and priority.
    ''' </summary>
    Public Sub NoviAction()
        Try
            CurrentQuery = "SELECT * FROM vwProjectAction"
            Dim n As Long? = Nothing
            n = EditRecord(New frmAction(), Nothing, Me)
            If n Is Nothing Then Exit Sub

            ' Reads back the saved action so the grid cells get the values as stored, including
            ' priority.
            Dim dr As DataRow = Common.GetDataRow("SELECT id, priority FROM action WHERE id = " & n)

            ' AddNewRow moves gvActions onto the new-item row, so the following calls can address
            ' it through NewItemRowHandle.
            gvActions.AddNewRow()

            gvActions.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gcActionName, dr("id"))
            gvActions.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gcActionPriority, dr("priority"))
            ' UpdateCurrentRow commits the new-item row into the bound DataTable; without it the
            ' values would stay pending in the editor row.
            gvActions.UpdateCurrentRow()

            ' The committed row is found again by action_id, because its handle differs from
            ' NewItemRowHandle.
            Dim h As Integer = GetGridViewRowIndex(gvActions, n, "action_id")
            gvActions.FocusedRowHandle = h

            gvActions.Focus()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' NoviAction is a Sub, so LoadActionData(False) runs even when the action form was cancelled.
    ''' </summary>
    Private Sub barBtnActionNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnActionNew.ItemClick
        NoviAction()
        LoadActionData(False)
    End Sub

    Private Sub barBtnActionRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnActionRefresh.ItemClick
        LoadActionData(False)
    End Sub

    ''' <summary>
    ''' Removes the selected rows through the grid's DeleteSelectedRows, which acts on the bound
    ''' DataTable instead of calling Common.DeleteDataRow as Obrisi does.
    ''' </summary>
    Public Sub ObrisiAction()
        Try
            If gvActions.SelectedRowsCount > 0 Then
                If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> vbYes Then
                    Exit Sub
                End If
                gvActions.DeleteSelectedRows()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "Project status"
    ''' <summary>
    ''' Loads the current project's Project_status rows (id, status_id, status_type, project_id)
    ''' into gcStatus, in the same way TraziAction fills gcActions.
    ''' </summary>
    Private Sub TraziStatus()
        Try

            Dim strSQL As String = " SELECT ps.id, ps.status_id, ps.status_type, ps.project_id " &
                                        "FROM " & "Project_status" & " ps " &
                                        "LEFT JOIN status s ON(s.id = ps.status_id) " &
                                        "WHERE project_id = " & CLng(TM.PrimaryKeyValue)

            Dim dt As DataTable = Common.GetDataTable(strSQL)
            gcStatus.DataSource = dt

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Works like NoviAction: it creates a status in frmStatus, appends its id and status_type as a
    ''' committed grid row, and focuses that row by status_id.
    ''' </summary>
    Public Sub NoviStatus()
        Try
            CurrentQuery = "SELECT * FROM vwProjectStatus"
            Dim n As Long? = Nothing
            n = EditRecord(New frmStatus(), Nothing, Me)
            If n Is Nothing Then Exit Sub

            Dim dr As DataRow = Common.GetDataRow("SELECT id, status_type FROM status WHERE id = " & n)

            gvStatus.AddNewRow()

            gvStatus.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gcStatusName, dr("id"))
            gvStatus.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gcStatusType, dr("status_type"))
            ' Commits the new-item row so GetGridViewRowIndex can find it by status_id.
            gvStatus.UpdateCurrentRow()

            Dim h As Integer = GetGridViewRowIndex(gvStatus, n, "status_id")
            gvStatus.FocusedRowHandle = h

            gvStatus.Focus()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' LoadStatusData(False) runs whether or not a status was actually created.
    ''' </summary>
    Private Sub barBtnStatusNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnStatusNew.ItemClick
        NoviStatus()
        LoadStatusData(False)
    End Sub
    Private Sub barBtnStatusRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnStatusRefresh.ItemClick
        LoadStatusData(False)
    End Sub

    ''' <summary>
    ''' Grid-only removal of the selected status rows, confirmed first, mirroring ObrisiAction.
    ''' </summary>
    Public Sub ObrisiStatus()
        Try
            If gvStatus.SelectedRowsCount > 0 Then
                If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> vbYes Then
                    Exit Sub
                End If
                gvStatus.DeleteSelectedRows()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#End Region

#Region "View controls"

#Region "Events"
    ''' <summary>
    ''' Enter and Delete are tested separately, so each key triggers exactly one of Otvori or
    ''' Obrisi.
    ''' </summary>
    Private Sub View_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        ' Only a left-button double click opens the procedure; single clicks keep normal grid
        ' selection.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub
#End Region

#Region "Context menu and barrs"
    ''' <summary>
    ''' The toolbar item and the context-menu item share this handler, so both start Novi.
    ''' </summary>
    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectNewProc.ItemClick, contextMenuNewProc.ItemClick
        Novi()
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectUpdateProc.ItemClick, contextMenuUpdateProc.ItemClick
        Otvori()
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectDeleteProc.ItemClick
        Obrisi()
    End Sub

    Private Sub barBtnProjectPrintProc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectPrintProc.ItemClick, contextMenuProcPrint.ItemClick
        ' Prints the whole import-procedure grid with a title built from sProjectName.
        PrintGrid(Grid, "Ispis - " & sProjectName & "- Importne procedure", True, Nothing, Nothing, Nothing)
    End Sub
#End Region

#Region "Status and action context meniu item"
    ''' <summary>
    ''' Delete on the status grid removes the selected statuses after confirmation.
    ''' </summary>
    Private Sub gvStatus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gvStatus.KeyDown
        If e.KeyCode = Keys.Delete Then
            ObrisiStatus()
        End If
    End Sub

    ''' <summary>
    ''' Delete on the action grid removes the selected actions after confirmation.
    ''' </summary>
    Private Sub gvActions_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gvActions.KeyDown
        If e.KeyCode = Keys.Delete Then
            ObrisiAction()
        End If
    End Sub
#End Region

#Region "Inplace Edding"
    Private Sub repStatusItemLookUp_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles repStatusItemLookUp.EditValueChanged
        Dim lueStatus As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
        ' The chosen key's row in the lookup's data source supplies the status_type that is
        ' copied into the focused grid row; with no matching row the cell is cleared.
        Dim drvStatus As DataRowView = CType(lueStatus.Properties.GetDataSourceRowByKeyValue(lueStatus.EditValue), DataRowView)
        ' DBNull.Value is used instead of Nothing so the bound DataTable cell becomes a database
        ' null.
        Dim lueValueStatus As Object = If(drvStatus Is Nothing, DBNull.Value, drvStatus("status_type"))
        ' FocusedRowHandle is the row whose lookup cell is being edited in place, so the companion
        ' column changes together with it.
        gvStatus.SetRowCellValue(gvStatus.FocusedRowHandle, "status_type", lueValueStatus)
    End Sub

    Private Sub repActionItemLookUp_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles repActionItemLookUp.EditValueChanged
        Dim lueAction As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
        ' The chosen key's row in the lookup's data source supplies the priority that is
        ' copied into the focused grid row; with no matching row the cell is cleared.
        Dim drvAction As DataRowView = CType(lueAction.Properties.GetDataSourceRowByKeyValue(lueAction.EditValue), DataRowView)
        ' Same pattern as the status lookup, for the action's priority column.
        Dim lueValueAction As Object = If(drvAction Is Nothing, DBNull.Value, drvAction("priority"))
        gvActions.SetRowCellValue(gvActions.FocusedRowHandle, "priority", lueValueAction)
    End Sub
#End Region

#End Region

#Region "Admin controls"

#Region "Survey"

    Private Sub barBtnSurveyUpdate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyUpdate.ItemClick
        OtvoriSurvey()
    End Sub

    Private Sub barBtnSurveyDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyDelete.ItemClick
        ObrisiSurvey()
    End Sub

    ''' <summary>
    ''' Builds two popup menus from the same seven control-type names, and each button's caption
    ''' later serves as the object type of the new survey node. The root menu leaves out "Group",
    ''' while the child menu gets all seven.
    ''' </summary>
    Private Sub GenerateSurveyButtonControls()
        ' Clears popUpRoot's existing links before the buttons are added again.
        popUpRoot.ClearLinks()
        Dim barbutton As DevExpress.XtraBars.BarButtonItem = Nothing
        Dim dt As New DataTable
        dt.Columns.Add("control")
        With dt.Rows
            .Add("Label")
            .Add("TextBox")
            .Add("Odabir")
            .Add("Group")
            .Add("CheckBox")
            .Add("Date")
            .Add("Numeric")
        End With
        For Each c As DataRow In dt.Rows
            barbutton = New DevExpress.XtraBars.BarButtonItem
            barbutton.Caption = c("control").ToString
            ' The button image is chosen from the control name, the same value that becomes the
            ' caption.
            SetDropDownBtnImages(barbutton, c("control"))
            AddHandler barbutton.ItemClick, AddressOf AddRootNode_ItemClick
            ' The Group button is still created and wired, but it is not added to the root menu,
            ' so groups can only be created under an existing node.
            If c("control").ToString <> "Group" Then popUpRoot.AddItem(barbutton)
        Next
        For Each c As DataRow In dt.Rows
            barbutton = New DevExpress.XtraBars.BarButtonItem
            barbutton.Caption = c("control").ToString
            SetDropDownBtnImages(barbutton, c("control"))
            AddHandler barbutton.ItemClick, AddressOf AddChildNode_ItemClick
            popUpChild.AddItem(barbutton)
        Next
    End Sub

    Private Sub AddRootNode_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim item As String = e.Item.Caption
        Select Case item
            ' In VB string comparison Nothing equals "", so both cases catch a button with an
            ' empty caption.
            Case Is = Nothing, ""
                Return
            Case Else
                NewRootNode(item)
        End Select
    End Sub

    Private Sub AddChildNode_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim item As String = e.Item.Caption
        Select Case item
            Case Is = Nothing, ""
                Return
            Case Else
                If Not Controls Is Nothing Then
                    ' The caption becomes the objectType of the new child under the focused node.
                    NewChildNode(item)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Loads the project's survey items, each row joined with the project's survey_print_template,
    ''' into treeList, then refreshes the embedded preview.
    ''' </summary>
    Private Sub TraziSurvey()
        Try
            Dim strSQL As String = "SELECT ps.id, ps.name, ps.position, ps.text, ps.unformated_text, ps.font_name, ps.font_size, ps.object_type, ps.text_length, ps.parent_object_id, ps.parent_object_value, ps.default_value, ps.date_min, ps.date_max, ps.date_format, ps.numeric_min, ps.numeric_max, ps.numeric_decimals, ps.field_length, ps.add_empty_row, ps.radio_group, p.survey_print_template FROM project_survey ps LEFT JOIN project p ON (p.id = ps.project_id) WHERE project_id = " & CLng(TM.PrimaryKeyValue)
            Dim dt As DataTable = Common.GetDataTable(strSQL)
            treeList.DataSource = dt
            ' The position column's sort order is cleared inside BeginSort/EndSort, so nodes
            ' appear in data-source order rather than being re-sorted by position.
            treeList.BeginSort()
            treeList.Columns("position").SortOrder = SortOrder.None
            treeList.EndSort()
            treeList.BestFitColumns(True)
            ' Nodes are expanded only when there is more than one row.
            If dt.Rows.Count > 1 Then treeList.ExpandAll()
            ShowSurveyPreview()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a top-level survey item of the given type and places it after the existing root
    ''' nodes.
    ''' </summary>
    Public Sub NewRootNode(ByVal objectType As String)
        Try
            If objectType Is Nothing Then Exit Sub

            CurrentQuery = "SELECT * FROM project_survey"
            Dim iPosition As Integer = 0
            Dim n As Long? = Nothing
            iPosition = SetRootNodePosition()
            ' Defaults go to frmSurvey as name/value pairs in a String array, so the numbers are
            ' converted to strings, and the font comes from the form's current font settings.
            n = EditRecord(New frmSurvey(), Nothing, Me, New String() {"project_id", CInt(TM.PrimaryKeyValue), "object", objectType, "position", iPosition, "font", fontEdit.Text, "font_size", calcEditFontSize.EditValue})
            If n Is Nothing Then Exit Sub

            ' A Nothing DataRow with INSERT mode makes CreateTreeNode add a new node for the saved
            ' id.
            CreateTreeNode(treeList, Nothing, CurrentQuery, n, mdlEnumerators.eActionMode.INSERT, CurrentAlias)
            ShowSurveyPreview()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a survey item of the given type under the focused node.
    ''' </summary>
    Public Sub NewChildNode(ByVal objectType As String)
        Try

            ' A missing focused node throws here and the Catch reports it; an empty id text fails
            ' in CInt below.
            If treeList.FocusedNode.GetDisplayText("id") Is Nothing Then Exit Sub

            CurrentQuery = "SELECT * FROM project_survey"
            Dim iParent As Integer = CInt(treeList.FocusedNode.GetDisplayText("id"))
            Dim iPosition As Integer = 0
            ' A parent id of zero or less is treated as no valid parent, and nothing is created.
            If iParent <= 0 Then Exit Sub
            Dim iParentGroup As Integer = 0
            Dim sParentControl As String = ""
            Dim n As Long? = Nothing

            ' Only Group children record the parent as their group parent, along with its
            ' object_type; other types send 0 and "".
            If objectType = "Group" Then
                iParentGroup = iParent
                sParentControl = treeList.FocusedNode.GetDisplayText("object_type")
            End If

            iPosition = SetChildNodePosition()
            n = EditRecord(New frmSurvey(), Nothing, Me, New String() {"project_id", CInt(TM.PrimaryKeyValue), "object", objectType, "parent_id", iParent, "group_parent_id", iParentGroup, "group_parent_control", sParentControl, "position", iPosition, "font", fontEdit.Text, "font_size", calcEditFontSize.EditValue})
            If n Is Nothing Then Exit Sub

            CreateTreeNode(treeList, Nothing, CurrentQuery, n, mdlEnumerators.eActionMode.INSERT, CurrentAlias)
            ShowSurveyPreview()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the focused node's child count plus one. For example, 0 children gives 1 and 3
    ''' children gives 4, because both branches add one.
    ''' </summary>
    Private Function SetChildNodePosition() As Integer
        Dim iPosition As Integer = 0

        iPosition = treeList.FocusedNode.Nodes.Count

        If iPosition = 0 Then
            iPosition = 1
        Else
            iPosition = iPosition + 1
        End If
        Return iPosition
    End Function

    ''' <summary>
    ''' Returns the root node count plus one, in the same way. For example, an empty tree gives 1
    ''' and two roots give 3.
    ''' </summary>
    Private Function SetRootNodePosition() As Integer
        Dim iPosition As Integer = 0

        iPosition = treeList.Nodes.Count

        If iPosition = 0 Then
            iPosition = 1
        Else
            iPosition = iPosition + 1
        End If
        Return iPosition
    End Function

    ''' <summary>
    ''' Edits the focused survey item and refreshes its node, keeping the node's original position.
    ''' </summary>
    Public Sub OtvoriSurvey()
        Try
            CurrentQuery = "SELECT * FROM project_survey"

            If treeList.Nodes.TreeList.Selection.Count <= 0 Then Exit Sub
            ' The DataRow is captured before the edit so that CreateTreeNode in UPDATE mode
            ' rewrites this same row.
            Dim dr As DataRow = CType(treeList.GetDataRecordByNode(treeList.FocusedNode), DataRowView).Row
            Dim n As Long? = CLng(treeList.FocusedNode.GetDisplayText("id"))
            ' The position is remembered before editing and written back after the refresh at the
            ' end, so the node keeps the position it had before the edit, whatever the refreshed
            ' row holds.
            Dim iPosition As Integer = CInt(treeList.FocusedNode.GetDisplayText("position"))
            n = EditRecord(New frmSurvey(), n, Me)
            If n Is Nothing Then Exit Sub
            CreateTreeNode(treeList, dr, CurrentQuery, n, mdlEnumerators.eActionMode.UPDATE, CurrentAlias)
            treeList.RefreshNode(treeList.FocusedNode)

            treeList.FocusedNode.SetValue("position", iPosition)
            ShowSurveyPreview()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' After a yes/no confirmation, deletes the selected tree nodes through DeleteNodes and then
    ''' refreshes the embedded preview.
    ''' </summary>
    Public Sub ObrisiSurvey()
        Try
            If treeList.Nodes.TreeList.Selection.Count <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> vbYes Then Exit Sub

            DeleteNodes()
            ShowSurveyPreview()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub barBtnPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPreview.ItemClick
        ' The dialog renders the same data source that treeList shows, using the current font name
        ' and size, and Using disposes it after ShowDialog returns.
        Using frm As New frmGeneratedSurvey(treeList.DataSource)
            frm.SurveyFont = fontEdit.Text
            frm.SurveyFontSize = calcEditFontSize.EditValue
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub ShowSurveyPreview()
        ' Pushes treeList's current DataTable into the embedded preview; every survey change calls
        ' this so the preview follows the tree.
        SurveyPreview.SetDataTableData(treeList.DataSource)
    End Sub

    Private Sub treeList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles treeList.KeyDown
        If e.KeyCode = Keys.Delete Then
            ObrisiSurvey()
        End If
        If e.KeyCode = Keys.Enter Then
            OtvoriSurvey()
        End If
    End Sub

    Private Sub treeList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles treeList.MouseDown
        Dim clickedTree As DevExpress.XtraTreeList.TreeList = CType(sender, DevExpress.XtraTreeList.TreeList)
        ' Only a plain right click, with no modifier keys and no active editing or dragging, opens
        ' the context menu.
        If e.Button = MouseButtons.Right AndAlso Control.ModifierKeys = Keys.None Then
            If clickedTree.State = DevExpress.XtraTreeList.TreeListState.Regular Then
                Dim position As Point = clickedTree.PointToClient(Control.MousePosition)
                Dim hi As DevExpress.XtraTreeList.TreeListHitInfo = clickedTree.CalcHitInfo(position)
                Dim _enabled As Boolean = False
                ' A right click on a cell focuses that node first, so Child, Update and Delete act
                ' on the node under the mouse; anywhere else they are disabled.
                If hi.HitInfoType = DevExpress.XtraTreeList.HitInfoType.Cell Then
                    _enabled = True
                    Dim _top As Integer = clickedTree.TopVisibleNodeIndex
                    clickedTree.FocusedNode = hi.Node
                Else
                    _enabled = False
                End If
                barBtnContextChild.Enabled = _enabled
                barBtnContextUpdate.Enabled = _enabled
                barBtnContextDelete.Enabled = _enabled
                barBtnContextExpand.Enabled = _enabled
                barBtnContextCollapse.Enabled = _enabled
                barBtnContextDelete.Enabled = _enabled
                ' Expand All and Collapse All are enabled only while the tree has at least one
                ' root node.
                If treeList.Nodes.Count <= 0 Then
                    barBtnContextExpandAll.Enabled = False
                    barBtnContextCollapseAll.Enabled = False
                Else
                    barBtnContextExpandAll.Enabled = True
                    barBtnContextCollapseAll.Enabled = True
                End If
                ' Control.MousePosition is in screen coordinates, which is what ShowPopup expects.
                popUpContextTreeList.ShowPopup(Control.MousePosition)
            End If
        End If
    End Sub
#End Region

#End Region

End Class
