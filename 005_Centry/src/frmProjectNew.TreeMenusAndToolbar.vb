' Builds and handles the survey tree's context menus and the form's toolbar buttons. Menu items
' are created from caption lists, and every click goes to a handler that picks its action by
' caption: adding root or child nodes, opening or deleting survey items, or expanding and
' collapsing the tree. Moving a node up or down swaps the "position" values of that node and its
' neighbour among its siblings, then refreshes the survey preview. Deleting a node gathers its
' descendants into dtDelNodes, then removes each one from the tree and from project_survey and
' logs the deletion. For "Odabir" items it also clears their project_survey_list rows.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Reporting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports ObdaBex.Functions
Imports DMS.Helpers.NET40
Imports ObdaBex.Utilities
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList.Nodes


Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    ''' <summary>
    ''' Builds popUpContextTreeList at run time. The "Dodaj" caption becomes a submenu with one
    ''' button per object type, and every other action except "Dodaj pod element" becomes a
    ''' top-level button. All generated buttons are wired to contextTreeList_itemClick, which picks
    ''' its action by caption, so these captions must match its Case labels exactly.
    ''' </summary>
    Private Sub GenerateTreeListContextButtons()
        Dim actionList As DataTable = New DataTable()
        actionList.Columns.Add("name")
        With actionList.Rows
            .Add("Dodaj")
            .Add("Ažuriraj")
            .Add("Obriši")
            .Add("Dodaj pod element")
            .Add("Obriši pod element")
            .Add("Raširi element")
            .Add("Skupi element")
            .Add("Raširi sve elemente")
            .Add("Skupi sve elemente")
        End With

        Dim objectTypeList As DataTable = New DataTable()
        objectTypeList.Columns.Add("name")
        With objectTypeList.Rows
            .Add("Label")
            .Add("TextBox")
            .Add("Odabir")
            .Add("Group")
            .Add("CheckBox")
            .Add("Date")
            .Add("Numeric")
        End With

        Dim popUpMenu As BarButtonItem
        Dim popUpAddMenu As BarSubItem
        popUpAddMenu = New BarSubItem
        ' The outer loop only acts on the "Dodaj" row. The object-type buttons are nested under
        ' that submenu, and the True argument starts each link as a new group.
        For Each dr As Object In actionList.Rows
            If dr("name") = "Dodaj" Then
                popUpAddMenu.Caption = dr("name").ToString
                For Each odr As DataRow In objectTypeList.Rows
                    popUpMenu = New BarButtonItem
                    popUpMenu.Caption = odr("name").ToString
                    AddHandler popUpMenu.ItemClick, AddressOf Me.contextTreeList_itemClick
                    popUpAddMenu.ItemLinks.Add(popUpMenu, True)
                Next
            End If
        Next
        ' The submenu is added before the other actions, so it appears at the top of the popup.
        popUpContextTreeList.ItemLinks.Add(popUpAddMenu)

        ' Both "Dodaj" and "Dodaj pod element" are skipped here. The first already exists as the
        ' submenu, and the second gets no button in this menu.
        For Each item As DataRow In actionList.Rows
            If (item("name") <> "Dodaj") Then
                If (item("name") <> "Dodaj pod element") Then
                    popUpMenu = New BarButtonItem
                    popUpMenu.Caption = item("name").ToString
                    AddHandler popUpMenu.ItemClick, AddressOf Me.contextTreeList_itemClick
                    popUpContextTreeList.ItemLinks.Add(popUpMenu)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Assigns the glyph resource that matches an object-type caption. Any caption not listed
    ''' leaves the button's current glyph unchanged.
    ''' </summary>
    Private Sub SetDropDownBtnImages(ByRef btn As BarButtonItem, caption As String)
        Select Case caption
            Case "Label"
                btn.Glyph = My.Resources.label_16
            Case "TextBox"
                btn.Glyph = My.Resources.text_box_16
            Case "Odabir"
                btn.Glyph = My.Resources.drop_down_16
            Case "Group"
                btn.Glyph = My.Resources.group_box_16
            Case "CheckBox"
                btn.Glyph = My.Resources.check_box_16
            Case "Date"
                btn.Glyph = My.Resources.date_picker_16
            Case "Numeric"
                btn.Glyph = My.Resources.numeric_16
        End Select
    End Sub

    ''' <summary>
    ''' Handles the designer-made child-menu buttons. Each of the seven object-type captions is
    ''' passed unchanged to NewChildNode, and a caption matching none of them does nothing.
    ''' </summary>
    Private Sub contextTreeListChild_itemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextChildLabel.ItemClick, barBtnContextChildTextBox.ItemClick, barBtnContextChildOdabir.ItemClick, barBtnContextChildCheckBox.ItemClick, barBtnContextChildGroup.ItemClick, barBtnContextChildDate.ItemClick, barBtnContextChildNumeric.ItemClick
        Select Case e.Item.Caption
            Case "Label"
                NewChildNode(e.Item.Caption)
            Case "TextBox"
                NewChildNode(e.Item.Caption)
            Case "Odabir"
                NewChildNode(e.Item.Caption)
            Case "CheckBox"
                NewChildNode(e.Item.Caption)
            Case "Group"
                NewChildNode(e.Item.Caption)
            Case "Date"
                NewChildNode(e.Item.Caption)
            Case "Numeric"
                NewChildNode(e.Item.Caption)
        End Select
    End Sub

    ' Button click event handlers for the context menus
    Private Sub contextTreeList_itemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextDelete.ItemClick, barBtnContextUpdate.ItemClick, barBtnContextLabel.ItemClick, barBtnContextTextBox.ItemClick, barBtnContextOdabir.ItemClick, barBtnContextCheckBox.ItemClick, barBtnContextDate.ItemClick, barBtnContextExpand.ItemClick, barBtnContextCollapse.ItemClick, barBtnContextExpandAll.ItemClick, barBtnContextCollapseAll.ItemClick, barBtnContextNumeric.ItemClick
        ' Chooses the action only from the clicked item's caption. This lets the run-time buttons
        ' from GenerateTreeListContextButtons and the designer buttons in the Handles list share
        ' one handler. Object-type captions create a root node through NewRootNode, and both
        ' delete captions go to ObrisiSurvey.
        Select Case e.Item.Caption
            Case "Dodaj"
                NewRootNode(e.Item.Caption)
            Case "Ažuriraj"
                OtvoriSurvey()
            Case "Obriši"
                ObrisiSurvey()
            Case "Dodaj pod element"
                NewChildNode(e.Item.Caption)
            Case "Obriši pod element"
                ObrisiSurvey()
            Case "Raširi element"
                ' ExpandAll opens the focused node's whole subtree. "Skupi element" below only
                ' collapses the node itself, leaving its descendants' expanded state unchanged.
                If treeList.FocusedNode.HasChildren Then
                    treeList.FocusedNode.ExpandAll()
                End If
            Case "Skupi element"
                If treeList.FocusedNode.HasChildren Then
                    treeList.FocusedNode.Expanded = False
                End If
            Case "Raširi sve elemente"
                treeList.ExpandAll()
            Case "Skupi sve elemente"
                treeList.CollapseAll()
            Case "Label"
                NewRootNode(e.Item.Caption)
            Case "TextBox"
                NewRootNode(e.Item.Caption)
            Case "Odabir"
                NewRootNode(e.Item.Caption)
            Case "CheckBox"
                NewRootNode(e.Item.Caption)
            Case "Date"
                NewRootNode(e.Item.Caption)
            Case "Numeric"
                NewRootNode(e.Item.Caption)
        End Select
    End Sub


    ''' <summary>
    ''' Runs before either tree popup opens and sets which child-type links are visible, based on
    ''' the focused node's object_type. Under a "Group" node every link except "Group" is shown;
    ''' under any other type only the "Group" link is shown. Both popUpChild and barBtnContextChild
    ''' get the same settings, so the two menus offer the same choices. With no focused node,
    ''' visibility stays as it was.
    ''' </summary>
    Private Sub popUpCheck_Popup(sender As System.Object, e As System.EventArgs) Handles popUpChild.Popup, popUpContextTreeList.Popup
        If treeList.FocusedNode Is Nothing Then Exit Sub
        If treeList.FocusedNode.GetDisplayText("object_type") Is Nothing Then Exit Sub
        If treeList.FocusedNode.GetDisplayText("object_type") = "Group" Then
            For Each lnk As BarBaseButtonItemLink In popUpChild.ItemLinks
                If lnk.Caption = "Group" Then
                    lnk.Visible = False
                Else
                    lnk.Visible = True
                End If
            Next
            For Each lnk As BarBaseButtonItemLink In barBtnContextChild.ItemLinks
                If lnk.Caption = "Group" Then
                    lnk.Visible = False
                Else
                    lnk.Visible = True
                End If
            Next
        Else
            For Each lnk As BarBaseButtonItemLink In popUpChild.ItemLinks
                If lnk.Caption = "Group" Then
                    lnk.Visible = True
                Else
                    lnk.Visible = False
                End If
            Next
            For Each lnk As BarBaseButtonItemLink In barBtnContextChild.ItemLinks
                If lnk.Caption = "Group" Then
                    lnk.Visible = True
                Else
                    lnk.Visible = False
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moves the focused node one place up among its siblings. The node and the one above it swap
    ''' their "position" texts so the stored order matches, then SetNodeIndex moves the node itself.
    ''' Example: a focused node at index 2 with position "3", below a node with "2", ends at index 1
    ''' with position "2", and its neighbour gets "3".
    ''' </summary>
    Private Sub barBtnPlus_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPlus.ItemClick
        Dim tree As TreeList = Me.treeList
        Dim childPos, childPos2 As String
        Dim iNodeIndex As Integer

        tree.Focus()
        ' The swap below addresses the focused node's sibling collection at this index. An index of
        ' 0 (already first) or -1 (no node) stops here.
        iNodeIndex = tree.GetNodeIndex(tree.FocusedNode)
        If iNodeIndex <= 0 Then Exit Sub
        ' Root nodes have no parent, so the tree's own Nodes collection serves as their sibling
        ' list.
        Dim siblings As TreeListNodes = If(tree.FocusedNode.ParentNode Is Nothing, treeList.Nodes, tree.FocusedNode.ParentNode.Nodes)
        childPos = siblings(iNodeIndex).GetDisplayText("position")
        childPos2 = siblings(iNodeIndex - 1).GetDisplayText("position")
        siblings(iNodeIndex).SetValue("position", childPos2)
        siblings(iNodeIndex - 1).SetValue("position", childPos)
        ' The positions are swapped before the node moves, so both indexes used above still point
        ' at the original pair.
        treeList.SetNodeIndex(treeList.FocusedNode, iNodeIndex - 1)
        ShowSurveyPreview()
    End Sub


    ''' <summary>
    ''' Deletes the focused node and, if it has children, all its descendants, from both the tree
    ''' and the database. For each collected descendant, a TreeListDelete operation is run over all
    ''' nodes. The first item of the collection it exposes as _Col is the tree node that gets
    ''' deleted. If deleting a descendant's project_survey row reports zero or fewer rows, the
    ''' method unlocks the tree and returns, so the parent and any later descendants are not
    ''' deleted.
    ''' </summary>
    Private Sub DeleteNodes()
        Dim myTreeListDelete As TreeListDelete = Nothing
        Dim i As Integer
        ' hasTab and dtDelNodes are reset here so that nothing from an earlier delete is carried
        ' into this one.
        hasTab = New Collection()
        dtDelNodes.Clear()
        Dim id As Integer = CInt(treeList.FocusedNode("id"))
        Dim object_type As String = CStr(treeList.FocusedNode("object_type"))
        ' Read before anything is deleted. This index is used later to refocus a node in the
        ' tree's root Nodes collection.
        Dim iParentNodeIndex As Integer = treeList.GetNodeIndex(treeList.FocusedNode)
        If treeList.FocusedNode.HasChildren Then
            GetChildNodesToDelete(treeList.FocusedNode)
            ' Each exit from the block below is paired with UnlockReloadNodes, so node reloads are
            ' held off only while the rows are being removed.
            treeList.LockReloadNodes()
            Dim nodeId As Integer
            For i = 0 To dtDelNodes.Rows.Count - 1
                If dtDelNodes.Rows.Count > 0 Then
                    nodeId = CInt(dtDelNodes.Rows(i)("id"))
                    myTreeListDelete = New TreeListDelete(nodeId)
                    treeList.NodesIterator.DoOperation(myTreeListDelete)
                    hasTab = myTreeListDelete._Col
                    treeList.DeleteNode(CType(hasTab.Item(1), DevExpress.XtraTreeList.Nodes.TreeListNode))
                    ' "Odabir" items have rows in project_survey_list keyed by project_survey_id.
                    ' These are removed before the item's event is logged and its project_survey
                    ' row is deleted.
                    If dtDelNodes.Rows(i)("object_type") = "Odabir" Then Common.ExecuteSQL("DELETE FROM project_survey_list WHERE project_survey_id = " & CInt(dtDelNodes.Rows(i)("id")))

                    CreateEventLog(DataObjectType.ProjectSurvey, eActionMode.DELETE, CLng(dtDelNodes.Rows(i)("id")), Nothing, "")
                    If Common.DeleteDataRow("project_survey", CStr(dtDelNodes.Rows(i)("id")), "") <= 0 Then treeList.UnlockReloadNodes() : Exit Sub
                Else
                    Exit For
                End If
            Next
            ' Looks up the saved index among the root nodes and focuses that node before the
            ' parent node itself is found and deleted.
            treeList.FocusedNode = treeList.Nodes(iParentNodeIndex)
            myTreeListDelete = New TreeListDelete(id)
            treeList.NodesIterator.DoOperation(myTreeListDelete)
            hasTab = myTreeListDelete._Col
            treeList.DeleteNode(CType(hasTab.Item(1), DevExpress.XtraTreeList.Nodes.TreeListNode))
            If object_type = "Odabir" Then Common.ExecuteSQL("DELETE FROM project_survey_list WHERE project_survey_id = " & id)
            CreateEventLog(DataObjectType.ProjectSurvey, eActionMode.DELETE, id, Nothing, "")
            Common.DeleteDataRow("project_survey", id.ToString, "")
            treeList.UnlockReloadNodes()
        Else
            ' A node without children is removed through DeleteSelectedNodes. Its database rows
            ' are then deleted using the id read before the removal.
            treeList.DeleteSelectedNodes()
            If object_type = "Odabir" Then Common.ExecuteSQL("DELETE FROM project_survey_list WHERE project_survey_id = @id", {New DatabaseLayerParameter("@id", Types.DatabaseLayerDBType.Number) With {.Value = id}})
            CreateEventLog(DataObjectType.ProjectSurvey, eActionMode.DELETE, id, Nothing, "")
            Common.DeleteDataRow("project_survey", id.ToString, "")
        End If
    End Sub

    ''' <summary>
    ''' Adds the node's descendants to dtDelNodes as (id, object_type) rows, deepest first. Each
    ''' child's subtree is added by recursion before the node's direct children are appended.
    ''' Example: A with child B, and B with child C, gives rows C then B. The node passed in is not
    ''' added; DeleteNodes deletes it separately. The parameter is Optional, but node.Nodes is read
    ''' at once, so a node must be supplied.
    ''' </summary>
    Public Sub GetChildNodesToDelete(Optional node As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing)
        For i As Integer = 0 To node.Nodes.Count - 1
            If node.HasChildren Then GetChildNodesToDelete(node.Nodes(i))
        Next
        For i As Integer = 0 To node.Nodes.Count - 1
            dtDelNodes.Rows.Add(node.Nodes(i)("id"), node.Nodes(i)("object_type"))
        Next
    End Sub

    ''' <summary>
    ''' The action mode is decided before saving and the key is read again after saving. A record
    ''' without a key before the save is logged as INSERT under whatever key it has afterwards.
    ''' Nothing is logged if the key is still empty.
    ''' </summary>
    Private Sub barBtnSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        Dim dbAction As eActionMode
        If TM.PrimaryKeyValue = "" Then
            dbAction = eActionMode.INSERT
        Else
            dbAction = eActionMode.UPDATE
        End If
        EditWindowSaveAction(True)
        If TM.PrimaryKeyValue <> "" Then CreateEventLog(DataObjectType.Project, dbAction, CLng(TM.PrimaryKeyValue), Nothing, "")
    End Sub

    ''' <summary>
    ''' Follows barBtnSave but passes False to EditWindowSaveAction. It also sets the window caption
    ''' to the name from txtName, which is read before the save.
    ''' </summary>
    Private Sub barBtnSaveAndContinue_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSaveAndContinue.ItemClick
        sProjectName = txtName.Text
        Dim dbAction As eActionMode
        If TM.PrimaryKeyValue = "" Then
            dbAction = eActionMode.INSERT
        Else
            dbAction = eActionMode.UPDATE
        End If
        EditWindowSaveAction(False)
        If TM.PrimaryKeyValue <> "" Then CreateEventLog(DataObjectType.Project, dbAction, CLng(TM.PrimaryKeyValue), Nothing, "")
        Me.Text = sProjectName
    End Sub

    Private Sub barBtnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables the update and import items only when the right-click landed on a grid row, then
    ''' shows viewProcPopUpMenu at the mouse position.
    ''' </summary>
    Private Sub View_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing

        Dim inRow As Boolean = e.HitInfo.InRow
        contextMenuUpdateProc.Enabled = inRow
        contextMenuProcImport.Enabled = inRow

        viewProcPopUpMenu.ShowPopup(MousePosition)

    End Sub


    ' kopiraj postupak
    Private Sub barBtnProjectCopyProc_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectCopyProc.ItemClick
        ' Sets CurrentQuery to this project's import-definition rows before the modal copy dialog
        ' opens. Trazi runs once the dialog closes. CInt requires the primary key value to be
        ' numeric.
        CurrentQuery = "SELECT * FROM vwProject_import_definition WHERE project_id = " & CInt(TM.PrimaryKeyValue)
        With New frmCopyProc(CInt(TM.PrimaryKeyValue))
            .ShowDialog()
        End With
        Me.Trazi()
    End Sub

    ''' <summary>
    ''' Moves the focused node up by editing the bound DataTable instead of the nodes. Sibling rows
    ''' are selected by parent_object_id, or IS NULL for root rows, and sorted by position, so the
    ''' node's index is used as its row index in drOne. The position values of that row and the row
    ''' before it are swapped, and RefreshDataSource reorders the tree to match.
    ''' </summary>
    Private Sub btnPlus_Click(sender As System.Object, e As System.EventArgs) Handles btnPlus.Click
        Dim drOne() As DataRow
        Dim tsPlus As Object
        Dim tsMinus As Object
        Dim dt As DataTable
        dt = treeList.DataSource
        Dim tree As TreeList = Me.treeList
        Dim drv As DataRowView
        drv = DirectCast(treeList.GetDataRecordByNode(treeList.FocusedNode), DataRowView)
        Dim iNodeIndex As Integer
        iNodeIndex = tree.GetNodeIndex(tree.FocusedNode)
        If Not treeList.FocusedNode.ParentNode Is Nothing Then
            drOne = dt.Select("parent_object_id = '" & treeList.FocusedNode.ParentNode.GetDisplayText("id") & "'", "position")

            tsPlus = drOne(iNodeIndex)("position")

            ' A node at index 0 is already first, so nothing is swapped.
            If iNodeIndex <= 0 Then Exit Sub

            tsMinus = drOne(iNodeIndex - 1)("position")
            drOne(iNodeIndex)("position") = tsMinus
            drOne(iNodeIndex - 1)("position") = tsPlus

            treeList.RefreshDataSource()
        Else
            drOne = dt.Select("parent_object_id IS NULL", "position")

            tsPlus = drOne(iNodeIndex)("position")

            If iNodeIndex <= 0 Then Exit Sub

            tsMinus = drOne(iNodeIndex - 1)("position")
            drOne(iNodeIndex)("position") = tsMinus
            drOne(iNodeIndex - 1)("position") = tsPlus

            treeList.RefreshDataSource()
        End If
        ShowSurveyPreview()
    End Sub
    ''' <summary>
    ''' Works like btnPlus_Click but moves the node down by swapping it with the next row. The last
    ''' sibling, at index drOne.Length - 1, stays where it is. Example: three siblings at positions
    ''' 1, 2, 3 with index 0 focused become 2, 1, 3 in row order before the refresh reorders them.
    ''' </summary>
    Private Sub btnMinus_Click(sender As System.Object, e As System.EventArgs) Handles btnMinus.Click
        Dim drOne() As DataRow
        Dim tsPlus As Object
        Dim tsMinus As Object
        Dim dt As DataTable
        dt = treeList.DataSource
        Dim tree As TreeList = Me.treeList
        Dim drv As DataRowView
        drv = DirectCast(treeList.GetDataRecordByNode(treeList.FocusedNode), DataRowView)
        Dim iNodeIndex As Integer
        iNodeIndex = tree.GetNodeIndex(tree.FocusedNode)
        If Not treeList.FocusedNode.ParentNode Is Nothing Then
            drOne = dt.Select("parent_object_id = '" & treeList.FocusedNode.ParentNode.GetDisplayText("id") & "'", "position")

            tsPlus = drOne(iNodeIndex)("position")

            If iNodeIndex >= drOne.Length - 1 Then Exit Sub

            tsMinus = drOne(iNodeIndex + 1)("position")
            drOne(iNodeIndex)("position") = tsMinus
            drOne(iNodeIndex + 1)("position") = tsPlus

            treeList.RefreshDataSource()
        Else
            drOne = dt.Select("parent_object_id IS NULL", "position")

            tsPlus = drOne(iNodeIndex)("position")

            If iNodeIndex >= drOne.Length - 1 Then Exit Sub

            tsMinus = drOne(iNodeIndex + 1)("position")
            drOne(iNodeIndex)("position") = tsMinus
            drOne(iNodeIndex + 1)("position") = tsPlus

            treeList.RefreshDataSource()
        End If
        ShowSurveyPreview()
    End Sub

    ''' <summary>
    ''' Deletes every selected row in gvActions.
    ''' </summary>
    Private Sub repItemBtnActionDelete_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles repItemBtnActionDelete.ButtonClick
        gvActions.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Deletes every selected row in gvStatus.
    ''' </summary>
    Private Sub repItemBtnStatusDelete_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles repItemBtnStatusDelete.ButtonClick
        gvStatus.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Opens the project's document list as a tabbed window. The form name with "1" appended is
    ''' passed as the window name.
    ''' </summary>
    Private Sub barBtnDocuments_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnDocuments.ItemClick
        Dim form As New frmDocumentList
        form.iProjectID = CInt(TM.PrimaryKeyValue)
        form.sProjectName = Me.sProjectName
        CreateTabbedWindow(form, form.Name & 1, False)
    End Sub

    ''' <summary>
    ''' Opens a new-entity editor and, if EditRecord returns an id, assigns it to Partner. A Nothing
    ''' result leaves Partner unchanged. Any exception is reported through Errors.Message so it does
    ''' not leave the event handler.
    ''' </summary>
    Private Sub Partner_OnNewDataClick(source As Object, e As EventArgs, ByRef Handled As Boolean)
        Try
            Dim entityID As Long? = Nothing
            entityID = EditRecord(New frmEntity, Nothing, Nothing)
            If entityID IsNot Nothing Then Partner.ID = entityID
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
