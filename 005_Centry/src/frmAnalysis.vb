' Manages a tree of analysis folders and projects stored in bi_project, the saved statistics
' layouts attached to each project or survey, and a grid of survey answers. On load, Trazi binds
' the whole table to the tree. Focusing a project node caches its name, id and SQL query, which
' later layout actions read. Each create, open or layout action first assigns
' ElreVexEditFormReference and then calls NewItem, NewModalItem or TabbedWindowItemOpen with a
' parameter collection, so that assignment must come first. On the survey tab, picking a project
' loads its layouts and rebuilds dtGridSource through GetXML. ProjectName is written by both tabs.
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTab.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Base


Public Class frmAnalysis
    ''' <summary>
    ''' Passed to CreateTreeNode when an edit form reports a saved item. It matches the column list
    ''' Trazi selects, so inserted and updated nodes carry the same fields as loaded ones.
    ''' </summary>
    Private CurrentQuery As String = "SELECT id, parent_id, name, description, sql_query, type FROM bi_project"
    Private CurrentTable As String = ""
    Private CurrentAlias As String = ""
    Public Type As String = ""  'Postavljamo vrijednost prilikom stvaranja novog zapisa (F=folder, P=projekt)
    Public StatisticsType As String = ""
    Dim ProjectName As String = ""
    ''' <summary>
    ''' BiProjectID is the focused tree project, written by treeList_FocusedNodeChanged. ProjectID
    ''' is the survey project picked on the survey tab. iNodeCount is the number of grid columns per
    ''' survey response, set by GetXML.
    ''' </summary>
    Dim BiProjectID As Integer = 0, ProjectID As Integer = 0, iNodeCount As Integer
    ''' <summary>
    ''' dtGridSource is rebuilt by FormatGridView and PopulateData. Both survey layout actions hand
    ''' it to the layout form, and NewSurveyLayout refuses to open while it has no rows.
    ''' </summary>
    Dim dtSurveyNodes As New DataTable, dtSurveyValues As New DataTable, dtGridSource As New DataTable
    ''' <summary>
    ''' Set together with ProjectID from the same list row. GetXML builds its SQL from this value.
    ''' </summary>
    Dim surveyProjectID As Integer
    Dim Query As String
    ''' <summary>
    ''' Node that had focus before a right-click moved focus to the clicked node.
    ''' popUpMenuContextTreeList_CloseUp puts focus back on it.
    ''' </summary>
    Dim SavedFocused As DevExpress.XtraTreeList.Nodes.TreeListNode
    Dim NeedRestoreFocused As Boolean, SavedFocusedGrid As Integer
    Private dtTreeSource As New DataTable
    ''' <summary>
    ''' Receives the match collection of each TreeListDelete pass during DeleteNodes. Item 1 is the
    ''' node that gets removed.
    ''' </summary>
    Dim hasTab As Collection
    ''' <summary>
    ''' Ids of every descendant of the node being deleted, with columns added in frmAnalysis_Load.
    ''' It is cleared at the start of each DeleteNodes call.
    ''' </summary>
    Dim dtDelNodes As New DataTable
    Public col As Collection


    ''' <summary>
    ''' A true newdata flag means the edit form saved a new record, so a node for that id is
    ''' inserted. Otherwise the row behind the focused node is updated. The update path therefore
    ''' expects focus to still be on the node that was opened.
    ''' </summary>
    Private Sub frmAnalysis_ElreVexOnItemChanged(sender As Object, e As EventArgs, id As Object, newdata As Boolean) Handles Me.ElreVexOnItemChanged
        If newdata Then

            CreateTreeNode(treeList, Nothing, CurrentQuery, CInt(id), eActionMode.INSERT, CurrentAlias)
        Else
            Dim dr As DataRow = CType(treeList.GetDataRecordByNode(treeList.FocusedNode), System.Data.DataRowView).Row
            CreateTreeNode(treeList, dr, CurrentQuery, CInt(id), eActionMode.UPDATE, CurrentAlias)
        End If
    End Sub

    ''' <summary>
    ''' Set-up order: the database layer and the delete buffer columns come first, a project form is
    ''' the default edit form, and Trazi loads the tree last. Because the tree is still unbound when
    ''' EnableDisableProjectBtn runs, the new-project buttons start out disabled.
    ''' </summary>
    Private Sub frmAnalysis_Load(sender As Object, e As EventArgs) Handles Me.Load
        DatabaseLayer = Common
        With dtDelNodes.Columns
            .Add("id")
            .Add("object_type")
        End With
        Me.ElreVexEditFormReference = New frmAnalysisProject()

        EnableDisableProjectBtn()

        If treeList Is Nothing OrElse treeList.DataSource Is Nothing Then
            groupLayout.Visible = False
        Else
            groupLayout.Visible = True
        End If

        Trazi()


    End Sub
    ''' <summary>
    ''' FOrmatiranje postojeceg stat layouta za projekt
    ''' </summary>
    Private Sub TraziProjectLayout(id As Integer)
        Try

            ' Reads the layouts owned by one analysis project. The extra IS NOT NULL test excludes
            ' layouts that belong to a survey.
            Dim strSQL As String = "SELECT id, name, description, bi_project_id, project_id FROM Bi_project_layout WHERE bi_project_id = " & id & " AND bi_project_id IS NOT NULL"
            Dim dt As DataTable = Common.GetDataTable(strSQL)
            gridProjectStatLayout.DataSource = dt

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TraziSurveyLayout(id As Integer)
        Try

            ' Same lookup as TraziProjectLayout, but keyed on the survey project column. The
            ' result is bound to the survey layout grid instead.
            Dim strSQL As String = "SELECT id, name, description, bi_project_id, project_id FROM Bi_project_layout WHERE project_id = " & id & " AND project_id IS NOT NULL"
            Dim dt As DataTable = Common.GetDataTable(strSQL)
            gridSurveyStatLayout.DataSource = dt

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Public Sub GetValue(sType As String, statType As String)
        sType = Me.Type
        statType = Me.StatisticsType
    End Sub


    Private Sub LoadTreeImageCollection()

        Dim collection As DevExpress.Utils.ImageCollection = New DevExpress.Utils.ImageCollection()
        collection.AddImage(DevExpress.Utils.ImageCollection.ImageFromFile("folder.ico"))
        treeList.SelectImageList = collection

    End Sub

    Private Sub Trazi()
        Try
            ' Replaces the table rather than clearing it, so the tree is rebound to a fresh source
            ' on every reload.
            dtTreeSource = New DataTable()

            Dim sqlQuery As String = "SELECT id, parent_id, name, description, sql_query, type FROM bi_project"
            dtTreeSource = Common.GetDataTable(sqlQuery)
            ' Adds an empty image column to the loaded table. Node images come from
            ' treeList_GetSelectImage.
            dtTreeSource.Columns.Add("image")

            treeList.DataSource = Me.dtTreeSource
            treeList.BestFitColumns(True)

            ' Expands all nodes only when more than one row exists. An empty or single-row tree is
            ' left as it is.
            If dtTreeSource.Rows.Count > 1 Then
                treeList.ExpandAll()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' The edit form and the parent id both depend on Type, which the calling button handler sets
    ''' just before. When the tree is empty or a root folder is requested, a folder form is used and
    ''' the parent is DBNull. Folders open through NewModalItem and projects through NewItem. With
    ''' any other Type, no form is opened.
    ''' </summary>
    Private Sub NewNode(rootNode As Boolean)
        Dim ParentId As Object = Nothing, parameters As New ElreVexParameterCollection
        If treeList.Nodes.Count <= 0 OrElse rootNode Then
            Me.ElreVexEditFormReference = New frmAnalysisFolder()
            ParentId = DBNull.Value
        Else

            ParentId = GetParentId()

            If Type = "F" Then
                Me.ElreVexEditFormReference = New frmAnalysisFolder()
            ElseIf Type = "P" Then
                Me.ElreVexEditFormReference = New frmAnalysisProject()
            End If

        End If

        With parameters
            .Add("type", Type)
            .Add("statistics_type", StatisticsType)
            .Add("parent_id", ParentId)
        End With

        If Type = "F" Then
            NewModalItem(parameters)
        ElseIf Type = "P" Then
            NewItem(parameters)
        End If

    End Sub
    ''' <summary>
    ''' The parent depends on what is being created and what has focus. A new project goes under the
    ''' focused folder, or next to the focused project under that project's parent. For example,
    ''' focus on project 7 inside folder 3 gives 3. A new subfolder always uses the focused node's
    ''' id. Any other Type returns 0.
    ''' </summary>
    Private Function GetParentId() As Integer
        Dim p_id As Integer, Id As Integer = 0
        If Type = "P" Then
            If treeList.FocusedNode.GetDisplayText("type") = "F" Then
                Id = CInt(treeList.FocusedNode.GetDisplayText("id"))
            End If

            If treeList.FocusedNode.GetDisplayText("type") = "P" Then
                Id = CInt(treeList.FocusedNode.ParentNode.GetDisplayText("id"))
            End If

            p_id = Id
        ElseIf Type = "F" Then
            Id = CInt(treeList.FocusedNode.GetDisplayText("id"))
            p_id = Id
        End If

        Return p_id

    End Function
    Private Sub frmAnalysis_ElreVexOnEditWindowPositioning(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef EditForm As ObdaBex.Workspace.ElreVexEditForm, ID As Object) Handles Me.ElreVexOnEditWindowPositioning

        ' A null ID gives an empty tag, so new items get an untagged tab. Existing items are
        ' tagged with their id text.
        Dim FormTag As String = ""
        If ID IsNot Nothing Then
            FormTag = ID.ToString()
        End If

        CreateTabbedWindow(EditForm, FormTag, False)

    End Sub
    ''' <summary>
    ''' Chooses the edit form from the focused node's type, writes an open event and opens the item
    ''' by id. Ids of zero or less are ignored. Any exception, such as having no focused node, is
    ''' reported instead of being thrown.
    ''' </summary>
    Public Sub Otvori()
        Try
            Dim id As Integer = CInt(treeList.FocusedNode.GetDisplayText("id"))
            Dim nodeType As String = treeList.FocusedNode.GetDisplayText("type")

            If id > 0 Then
                If nodeType = "P" Then
                    Me.ElreVexEditFormReference = New frmAnalysisProject()

                ElseIf nodeType = "F" Then
                    Me.ElreVexEditFormReference = New frmAnalysisFolder()
                End If

                CreateEventLog(DataObjectType.Analysis, eActionMode.OPEN, id, 0L, "")
                TabbedWindowItemOpen(Nothing, New EventArgs, id, Nothing)

            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Public Sub Obrisi()
        Try

            ' Only checks that something is selected. DeleteNodes then works from the focused node
            ' alone.
            If treeList.Nodes.TreeList.Selection.Count <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            DeleteNodes()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the focused node's subtree from the tree and from the database.
    ''' GetChildNodesToDelete lists descendants deepest first, so each child's rows go before its
    ''' parent's. For each id, the bi_project_field and bi_project_filter rows are removed before
    ''' the bi_project row. A failed bi_project delete stops the loop, and the Finally block still
    ''' unlocks node reloading.
    ''' </summary>
    Private Sub DeleteNodes()
        hasTab = New Collection
        dtDelNodes.Clear()
        Dim treeNode As TreeListDelete = Nothing
        Dim folderID As Integer = CInt(treeList.FocusedNode("id")), text As String = CStr(treeList.FocusedNode("type"))
        Dim nodeIndex As Integer = treeList.GetNodeIndex(treeList.FocusedNode), countID As Integer

        If treeList.FocusedNode.HasChildren Then
            GetChildNodesToDelete(treeList.FocusedNode)
            ' Suspends node reloading while nodes are deleted one by one. UnlockReloadNodes in the
            ' Finally block ends it.
            treeList.LockReloadNodes()
            Try
                For index As Integer = 0 To dtDelNodes.Rows.Count - 1
                    If dtDelNodes.Rows.Count <= 0 Then Exit For
                    countID = CInt(dtDelNodes.Rows(index)("id"))

                    ' Node objects are looked up again by id on every pass, because earlier
                    ' deletions change the tree. TreeListDelete collects matching nodes, and
                    ' element 1 of the 1-based Collection is the first match.
                    treeNode = New TreeListDelete(countID)
                    treeList.NodesIterator.DoOperation(treeNode)
                    hasTab = treeNode._Col

                    treeList.DeleteNode(CType(hasTab(1), DevExpress.XtraTreeList.Nodes.TreeListNode))

                    Common.ExecuteSQL("DELETE FROM bi_project_field WHERE bi_project_id = " & dtDelNodes.Rows(index)("id"))
                    Common.ExecuteSQL("DELETE FROM bi_project_filter WHERE bi_project_id = " & dtDelNodes.Rows(index)("id"))
                    If Common.DeleteDataRow("bi_project", CStr(dtDelNodes.Rows(index)("id")), "") <= 0 Then
                        Exit Sub
                    End If
                Next

                ' After the descendants are gone, focus is set through nodeIndex, read before any
                ' deletion. The original node is then found again by folderID and removed the same
                ' way.
                treeList.FocusedNode = treeList.Nodes.Item(nodeIndex)
                treeNode = New TreeListDelete(folderID)
                treeList.NodesIterator.DoOperation(treeNode)
                hasTab = treeNode._Col

                treeList.DeleteNode(CType(hasTab(1), DevExpress.XtraTreeList.Nodes.TreeListNode))

                Common.ExecuteSQL("DELETE FROM bi_project_field WHERE bi_project_id = " & folderID)
                Common.ExecuteSQL("DELETE FROM bi_project_filter WHERE bi_project_id = " & folderID)
                Common.DeleteDataRow("bi_project", folderID.ToString(), "")
            Finally
                treeList.UnlockReloadNodes()
            End Try
        Else
            ' Leaf branch: the focused node is removed directly. Only this branch writes a delete
            ' event, and only when the bi_project row was deleted.
            treeList.DeleteNode(treeList.FocusedNode)

            Common.ExecuteSQL("DELETE FROM bi_project_field WHERE bi_project_id = " & folderID)
            Common.ExecuteSQL("DELETE FROM bi_project_filter WHERE bi_project_id = " & folderID)

            If Common.DeleteDataRow("bi_project", folderID.ToString(), "") > 0 Then
                CreateEventLog(DataObjectType.Analysis, eActionMode.DELETE, folderID, 0L, "")
            End If
        End If

    End Sub

    Private Sub treeList_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles treeList.FocusedNodeChanged
        EnableDisableProjectBtn()

        If treeList IsNot Nothing AndAlso e.Node IsNot Nothing Then


            ' Only project nodes fill ProjectName, BiProjectID and Query and show the layout
            ' group. Focusing a folder hides the group but keeps the last project's values in
            ' those fields.
            If e.Node.GetDisplayText("type") = "P" Then
                ProjectName = e.Node.GetDisplayText("name")
                BiProjectID = CInt(e.Node.GetDisplayText("id"))
                Query = e.Node.GetDisplayText("sql_query")
                GetProjectLayoutList(BiProjectID)
                groupLayout.Visible = True
            Else
                groupLayout.Visible = False
            End If
        End If

    End Sub

    Private Sub barBtnNewProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNewProject.ItemClick, barBtnContextProject.ItemClick
        ' A new project needs a folder to go under, so nothing happens on an empty tree. The same
        ' guard applies to child folders below.
        If treeList.Nodes.Count > 0 Then
            Me.Type = "P"
            NewNode(False)
        End If

    End Sub

    Private Sub barBtnNewFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnRootFolder.ItemClick, barBtnContextRootFolder.ItemClick
        ' A root folder needs no parent, so it is allowed even when the tree is empty.
        Me.Type = "F"
        NewNode(True)

    End Sub

    Private Sub barBtnChildFolder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnChildFolder.ItemClick, barBtnContextSubFolder.ItemClick
        If treeList.Nodes.Count > 0 Then
            Me.Type = "F"
            NewNode(False)
        End If

    End Sub

    Private Sub barBtnProjectUpdate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectUpdate.ItemClick, barBtnContextUpdate.ItemClick
        Otvori()

    End Sub

    Private Sub barBtnProjectDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectDelete.ItemClick, barBtnContextDelete.ItemClick
        Obrisi()

    End Sub
    ''' <summary>
    ''' Collects descendants into dtDelNodes, deepest level first. Each child is descended into
    ''' before the node's direct children are added. For folder A with child B, and B with child C,
    ''' the rows come out as C then B. The starting node itself is not added.
    ''' </summary>
    Public Sub GetChildNodesToDelete(Optional node As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing)
        For i As Integer = 0 To node.Nodes.Count - 1
            If node.HasChildren Then
                Me.GetChildNodesToDelete(node.Nodes(i))
            End If
        Next

        For i As Integer = 0 To node.Nodes.Count - 1
            Me.dtDelNodes.Rows.Add(node.Nodes(i)("id"), node.Nodes(i)("type"))
        Next
    End Sub
    Private Sub treeList_MouseDown(sender As Object, e As MouseEventArgs) Handles treeList.MouseDown

        If treeList.Nodes.Count <= 0 Then Exit Sub

        ' A double-click on a project opens a new layout for it, while a double-click on a folder
        ' opens the folder for editing.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            If treeList.FocusedNode.GetDisplayText("type") = "P" Then
                NewProjectLayout()
            Else
                Otvori()
            End If
        End If
    End Sub

    Private Sub treeList_KeyDown(sender As Object, e As KeyEventArgs) Handles treeList.KeyDown
        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If

        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
    End Sub

    Private Sub barBtnNewLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNewLayout.ItemClick, barBtnContextNewLayout.ItemClick, barBtnContextProjectNewLayout.ItemClick
        NewProjectLayout()

    End Sub

    ''' <summary>
    ''' A layout is built from the project's query, so an empty cached Query stops here with a
    ''' message. The project grid is passed along with the name, id and query.
    ''' </summary>
    Private Sub NewProjectLayout()
        If Query = "" Then
            MessageBox.Show("Definirajte SQL upit prije izrade izvještaja.")
            Exit Sub
        End If

        Me.ElreVexEditFormReference = New frmAnalysisLayout()

        Dim params As New ElreVexParameterCollection
        params.Add("project_name", ProjectName)
        params.Add("project_id", BiProjectID)
        params.Add("query", Query)
        params.Add("gridP", gridProjectStatLayout)
        NewItem(params)
    End Sub

    Public Sub GetProjectLayoutList(id As Integer)
        Dim sqlQuery As String = "SELECT id, name, description FROM bi_project_layout WHERE bi_project_id = " & id
        Dim dt As New DataTable
        dt = Common.GetDataTable(sqlQuery)
        gridProjectStatLayout.DataSource = dt
    End Sub
    Private Sub barBtnUpdateLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnLoadLayout.ItemClick, barBtnContextProjectLoadLayout.ItemClick
        LoadProjectLayout()

    End Sub

    Private Sub LoadProjectLayout()


        ' Opens the focused layout row for editing. With no rows, or an id of zero or less,
        ' nothing happens. Unlike NewProjectLayout, it passes layout_id, which marks an existing
        ' layout.
        If viewProjectStatLayout.DataRowCount > 0 Then
            Me.ElreVexEditFormReference = New frmAnalysisLayout()
            Dim params As New ElreVexParameterCollection
            Dim layoutId As Integer = CInt(viewProjectStatLayout.GetRowCellDisplayText(viewProjectStatLayout.FocusedRowHandle, "id"))

            If layoutId > 0 Then
                params.Add("project_name", ProjectName)
                params.Add("project_id", BiProjectID)
                params.Add("query", Query)
                params.Add("layout_id", layoutId)
                params.Add("gridP", gridProjectStatLayout)
                NewItem(params)
            End If

        End If

    End Sub

    Private Sub barBtnSurveyLoadLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyLoadLayout.ItemClick, barBtnContextSurveyUpdateLayout.ItemClick
        LoadSurveyLayout()
    End Sub


    ''' <summary>
    ''' Survey counterpart of LoadProjectLayout. It sends projectID and the current dtGridSource
    ''' instead of a SQL query, along with the survey layout grid.
    ''' </summary>
    Private Sub LoadSurveyLayout()

        If viewSurveyStatLayout.DataRowCount > 0 Then
            Me.ElreVexEditFormReference = New frmAnalysisLayout()
            Dim params As New ElreVexParameterCollection
            Dim layoutId As Integer = CInt(viewSurveyStatLayout.GetRowCellDisplayText(viewSurveyStatLayout.FocusedRowHandle, "id"))

            If layoutId > 0 Then
                params.Add("project_name", ProjectName)
                params.Add("projectID", ProjectID)
                params.Add("survey_dt", dtGridSource)
                params.Add("layout_id", layoutId)
                params.Add("gridS", gridSurveyStatLayout)
                NewItem(params)
            End If

        End If

    End Sub

    Private Sub EnableDisableProjectBtn()
        ' The new-project buttons follow the node count, because NewNode needs a folder to hang a
        ' project under.
        If treeList.Nodes.Count <= 0 Then
            barBtnNewProject.Enabled = False
            barBtnContextProject.Enabled = False
        Else
            barBtnNewProject.Enabled = True
            barBtnContextProject.Enabled = True

        End If
    End Sub

    Private Sub xtraTabAnalysis_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtraTabAnalysis.SelectedPageChanged
        ' The survey tab is recognised by its caption text, so renaming the page stops the project
        ' list from loading.
        If xtraTabAnalysis.SelectedTabPage.Text = "Analiza upitnika" Then
            LoadAnalysisSurveyData()
        End If
    End Sub

    Private Sub LoadAnalysisSurveyData()

        GetProjectList()

    End Sub

    Private Sub GetProjectList()
        Dim sqlQuery As String = "SELECT id, name FROM project"
        ' ISNULL(active,0)=1 treats a NULL active flag as inactive, so such projects are hidden
        ' while the box is checked.
        If cbProjectActive.Checked Then sqlQuery &= " WHERE ISNULL(active,0)=1"

        ProjectList.DataSource = Common.GetDataTable(sqlQuery)
    End Sub

    Private Sub cbProjectActive_CheckedChanged(sender As Object, e As EventArgs) Handles cbProjectActive.CheckedChanged
        GetProjectList()
    End Sub

    Public Sub GetSurveyLayoutList(id As Integer)
        Dim sqlQuery As String = "SELECT id, name, description FROM bi_project_layout WHERE project_id = " & id
        Dim dt As New DataTable
        dt = Common.GetDataTable(sqlQuery)
        gridSurveyStatLayout.DataSource = dt
    End Sub
    ''' <summary>
    ''' Only the survey layout grid is refreshed. Bi_ProjectID is not used, and a Project_ID of zero
    ''' or less changes nothing.
    ''' </summary>
    Public Sub RefreshLayoutGrid(Optional ByVal Bi_ProjectID As Integer = 0, Optional ByVal Project_ID As Integer = 0)
        If Project_ID > 0 Then
            GetSurveyLayoutList(Project_ID)
        End If
    End Sub
    Private Sub GetXML(Optional sWherePart As String = "")
        dtSurveyValues = New DataTable

        ' The node count must be read first because FormatGridView and PopulateData both depend on
        ' it. The grid is bound only after dtGridSource has been rebuilt. Values that do not fit
        ' the nodes (fewer values than nodes, a repeated question) are reported, and the grid then
        ' shows what was built before the fault instead of the previous survey's rows.
        Dim strSql As String = "SELECT dbo.getXMLNodeCount(" & surveyProjectID & ")"
        Dim dr As DataRow = Common.GetDataRow(strSql)
        iNodeCount = CInt(dr(0))

        strSql = "SELECT * FROM getXMLValues(" & surveyProjectID & ", NULL)"
        dtSurveyValues = Common.GetDataTable(strSql)


        Try
            FormatGridView()
            PopulateData()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

        gridSurveyStatistics.DataSource = dtGridSource
    End Sub
    ''' <summary>
    ''' Builds one column for each of the first iNodeCount value rows. The column name comes from
    ''' the value column and the type from object_type through GetColumnType. The rows returned by
    ''' getXMLValues must therefore begin with one full block that defines the question order.
    ''' </summary>
    Private Sub FormatGridView()
        dtGridSource = New DataTable

        For i As Integer = 0 To iNodeCount - 1
            dtGridSource.Columns.Add(CStr(dtSurveyValues.Rows(i)("value")), GetColumnType(CStr(dtSurveyValues.Rows(i)("object_type"))))
        Next
    End Sub
    Private Function GetColumnType(objectType As String) As System.Type
        ' Unknown object types fall back to String, so a new control type still produces a text
        ' column.
        Select Case objectType
            Case "CheckBox"
                Return GetType(Boolean)
            Case "TextBox"
                Return GetType(String)
            Case "Odabir"
                Return GetType(String)
            Case "Numeric"
                Return GetType(Decimal)
            Case "Date"
                Return GetType(DateTime)
            Case Else
                Return GetType(String)
        End Select
    End Function
    ''' <summary>
    ''' Walks all value rows and fills the node column into a pending row, one cell per position.
    ''' Each time iNodeCount values have been placed, the row is added and a new one begun. With 3
    ''' nodes and 7 values, values 0–2 and 3–5 make two grid rows, and value 6 is left in an unadded
    ''' row. With 0 nodes and any values, writing cell 0 fails.
    ''' </summary>
    Private Sub PopulateData()
        Dim rowCount As Integer = iNodeCount
        Dim dr As DataRow = dtGridSource.NewRow
        Dim count As Integer = 0
        For index As Integer = 0 To dtSurveyValues.Rows.Count - 1
            dr(count) = dtSurveyValues.Rows(index)("node")
            count += 1
            If index = rowCount - 1 Then
                count = 0
                rowCount = rowCount + iNodeCount
                dtGridSource.Rows.Add(dr)
                dr = dtGridSource.NewRow
            End If
        Next

    End Sub

    Private Sub ProjectList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProjectList.SelectedIndexChanged
        Dim Selek As Integer
        Dim dr As DataRow

        Selek = ProjectList.SelectedIndex
        If Selek >= 0 Then

            ' SelectedIndex is used as a row index into the bound table, so the list must show
            ' rows in table order.
            dr = CType(ProjectList.DataSource, System.Data.DataTable).Rows(Selek)

            If viewSurveyStatLayout.Columns.Count > 0 Then
                viewSurveyStatistics.Columns.Clear()
            End If
            ' Both survey fields get the same id. ProjectName is overwritten too, and the project
            ' tree's layout actions also read it.
            surveyProjectID = CInt(dr("id"))
            ProjectID = CInt(dr("id"))

            ProjectName = CStr(dr("name"))
            GetSurveyLayoutList(ProjectID)


            ' The answer grid is rebuilt only for a positive id. The layout list above is loaded
            ' regardless.
            If surveyProjectID > 0 Then
                GetXML("")
            End If

        End If
    End Sub

    Private Sub viewSurveyStatistics_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles viewSurveyStatistics.SelectionChanged
        GetInfo()
    End Sub

    Private Sub GetInfo()
        lblSurveyCount.Text = viewSurveyStatistics.DataRowCount.ToString()

    End Sub

    Private Sub ClearSurveyStatistics()
        lblSurveyCount.Text = "-"

        gridSurveyStatistics.DataSource = Nothing
    End Sub

    Private Sub barBtnSurveyNewLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyNewLayout.ItemClick, barBtnContextSurveyNewLayout.ItemClick
        NewSurveyLayout()

    End Sub

    Private Sub NewSurveyLayout()
        ' A layout needs survey data, so an empty dtGridSource stops here. ProjectList
        ' double-clicks call this too.
        If dtGridSource.Rows.Count <= 0 Then
            MessageBox.Show("Ne postoje podaci za odabrani upitnik.")
            Exit Sub
        End If

        Me.ElreVexEditFormReference = New frmAnalysisLayout()

        Dim params As New ElreVexParameterCollection
        params.Add("project_name", ProjectName)
        params.Add("projectID", ProjectID)
        params.Add("survey_dt", dtGridSource)
        params.Add("gridS", gridSurveyStatLayout)
        NewItem(params)

    End Sub


    ''' <summary>
    ''' Deletes each selected layout by id, first in the database and then in the view. Row handles
    ''' shift after each deletion, so each one is looked up again by id. A failed database delete
    ''' stops the loop, and earlier deletions remain.
    ''' </summary>
    Private Sub DeleteLayout(view As GridView)
        Try


            If view.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim listArray() As String = GetGridViewListArray(view, "id", True)
            Dim rowHandle As Integer = 0, id As Integer = 0

            For Each item As String In listArray
                id = CInt(item)
                rowHandle = GetGridViewRowIndex(view, id.ToString, "id")
                If Common.DeleteDataRow("bi_project_layout", id.ToString, "") > 0 Then
                    view.DeleteRow(rowHandle)
                Else
                    Exit Sub
                End If
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub viewProjectStatLayout_MouseDown(sender As Object, e As MouseEventArgs) Handles viewProjectStatLayout.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            LoadProjectLayout()
        End If
    End Sub

    Private Sub viewSurveyStatLayout_MouseDown(sender As Object, e As MouseEventArgs) Handles viewSurveyStatLayout.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            LoadSurveyLayout()
        End If
    End Sub

    Private Sub viewProjectStatLayout_KeyDown(sender As Object, e As KeyEventArgs) Handles viewProjectStatLayout.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadProjectLayout()
        End If
        If e.KeyCode = Keys.Delete Then
            DeleteLayout(viewProjectStatLayout)
        End If

    End Sub

    Private Sub viewSurveyStatLayout_KeyDown(sender As Object, e As KeyEventArgs) Handles viewSurveyStatLayout.KeyDown
        If e.KeyCode = Keys.Enter Then
            LoadSurveyLayout()
        End If
        If e.KeyCode = Keys.Delete Then
            DeleteLayout(viewSurveyStatLayout)
        End If
    End Sub

    Private Sub barBtnDeleteLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnDeleteLayout.ItemClick, barBtnContextProjectDeleteLayout.ItemClick
        DeleteLayout(viewProjectStatLayout)
    End Sub

    Private Sub barBtnSurveyDeleteLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyDeleteLayout.ItemClick, barBtnContextSurveyDeleteLayout.ItemClick
        DeleteLayout(viewSurveyStatLayout)
    End Sub

    Private Sub treeList_MouseUp(sender As Object, e As MouseEventArgs) Handles treeList.MouseUp
        Dim treeList As TreeList = CType(sender, TreeList)
        ' The context menu opens only for a plain right-click while the tree is not editing or
        ' dragging. A click on a cell first moves focus to that node, so menu actions apply to it,
        ' and records the previous node so it can be restored on close.
        If (e.Button = MouseButtons.Right AndAlso Control.ModifierKeys = Keys.None AndAlso treeList.State = DevExpress.XtraTreeList.TreeListState.Regular) Then
            Dim p As Point = treeList.PointToClient(Control.MousePosition)
            Dim hitInfo As TreeListHitInfo = treeList.CalcHitInfo(p)
            Dim allowShowMenu As Boolean = False
            If (hitInfo.HitInfoType = DevExpress.XtraTreeList.HitInfoType.Cell) Then
                allowShowMenu = True
                Me.SavedFocused = treeList.FocusedNode
                Dim _SavedFocusedScroll As Integer = treeList.TopVisibleNodeIndex
                treeList.FocusedNode = hitInfo.Node
                Me.NeedRestoreFocused = True
            Else
                allowShowMenu = False
            End If

            barBtnContextSubFolder.Enabled = allowShowMenu
            barBtnContextProject.Enabled = allowShowMenu
            barBtnContextDelete.Enabled = allowShowMenu
            barBtnContextUpdate.Enabled = allowShowMenu
            barBtnContextCollapse.Enabled = allowShowMenu
            barBtnContextExpand.Enabled = allowShowMenu
            barBtnContextNewLayout.Enabled = allowShowMenu

            ' Expand-all and collapse-all depend only on whether the tree has nodes, not on where
            ' the click landed.
            If treeList.Nodes.Count <= 0 Then
                barBtnContextExpandAll.Enabled = False
                barBtnContextCollapseAll.Enabled = False
            Else
                barBtnContextExpandAll.Enabled = True
                barBtnContextCollapseAll.Enabled = True
            End If

            popUpMenuContextTreeList.ShowPopup(Control.MousePosition)

        End If
    End Sub

    Private Sub popUpMenuContextTreeList_CloseUp(sender As Object, e As EventArgs) Handles popUpMenuContextTreeList.CloseUp
        ' Puts back the focus saved in treeList_MouseUp once the context menu closes.
        If Me.NeedRestoreFocused Then
            treeList.FocusedNode = Me.SavedFocused
        End If
    End Sub

    Private Sub barBtnContextExpand_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextExpand.ItemClick
        If treeList.FocusedNode.HasChildren Then
            ' Expands the focused node's whole subtree, whereas the collapse handler below closes
            ' only the node itself.
            treeList.FocusedNode.ExpandAll()
        End If
    End Sub

    Private Sub barBtnContextCollapse_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextCollapse.ItemClick
        If treeList.FocusedNode.HasChildren Then
            treeList.FocusedNode.Expanded = False
        End If
    End Sub

    Private Sub barBtnContextExpandAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextExpandAll.ItemClick
        treeList.ExpandAll()
    End Sub

    Private Sub barBtnContextCollapseAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextCollapseAll.ItemClick
        treeList.CollapseAll()
    End Sub

    Private Sub ProjectList_MouseDown(sender As Object, e As MouseEventArgs) Handles ProjectList.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            NewSurveyLayout()
        End If
    End Sub

    Private Sub viewProjectStatLayout_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles viewProjectStatLayout.PopupMenuShowing
        Dim allowShowMenu As Boolean

        ' Row-specific menu items are enabled only when the right-click landed on a row. The menu
        ' opens either way.
        allowShowMenu = e.HitInfo.InRow

        barBtnContextProjectLoadLayout.Enabled = allowShowMenu
        barBtnContextProjectDeleteLayout.Enabled = allowShowMenu

        popUpContextProjectLayout.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub viewSurveyStatLayout_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles viewSurveyStatLayout.PopupMenuShowing
        Dim allowShowMenu As Boolean

        allowShowMenu = e.HitInfo.InRow

        barBtnContextSurveyUpdateLayout.Enabled = allowShowMenu
        barBtnContextSurveyDeleteLayout.Enabled = allowShowMenu

        popUpContextSurveyLayout.ShowPopup(Control.MousePosition)


    End Sub

    Private Sub barBtnPrintLayout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPrintLayout.ItemClick, barBtnContextProjectLayoutPrint.ItemClick
        PrintGrid(gridProjectStatLayout, "Ispis - Analiza projekata", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub barBtnSurveyLayoutPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSurveyLayoutPrint.ItemClick, barBtnContextSurveyLayoutPrint.ItemClick
        PrintGrid(gridSurveyStatLayout, "Ispis - Analiza upitnika", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub treeList_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles treeList.GetSelectImage
        ' Index 0 is used for folders and 1 for projects. Other types leave the default image.
        If e.Node.GetDisplayText("type") = "F" Then
            e.NodeImageIndex = 0

        ElseIf e.Node.GetDisplayText("type") = "P" Then
            e.NodeImageIndex = 1

        End If


    End Sub

    Private Sub barBtnProjectPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnProjectPrint.ItemClick
        PrintGrid(Nothing, "Analiza - Struktura", False, Nothing, Nothing, treeList)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    ''' <summary>
    ''' A tree operation that NodesIterator.DoOperation applies to nodes. It gathers every node
    ''' whose id equals the one given to the constructor, so DeleteNodes can find a node object from
    ''' its id.
    ''' </summary>
    Public Class TreeListDelete
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation

        Public Sub New(ByVal id As Integer)
            iID = id
        End Sub

        Private iID As Integer
        Private col As New Collection
        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            ' The comparison is made late-bound against the node's id value. Several matching
            ' nodes would all be collected, in visiting order.
            If node("id") = iID Then
                col.Add(node)
            End If
        End Sub
        Public ReadOnly Property _Col As Collection
            Get
                Return col
            End Get
        End Property
    End Class

End Class
