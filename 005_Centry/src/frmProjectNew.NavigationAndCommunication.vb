' Handles user actions on the project form: the survey tree's icons and printing, launching import
' and export windows for the current project, the survey font preview, navigation-bar section
' choice, the project permission dialog, and the communication-definition grid. TM.PrimaryKeyValue
' serves as the project id throughout. The communication handlers share the CurrentComm* fields
' for query, filter, order, alias and table. Keyboard, mouse and toolbar events on that grid all
' funnel into the same New, Edit, Delete and Search methods, so behaviour is defined once.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports ObdaBex.Utilities

Partial Public Class frmProjectNew
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Definicije Komunikacija

#Region "Variables"

    ''' <summary>
    ''' Values stored in SelectedItemType by the navigation-bar link handlers below; None is first,
    ''' so it is the zero default.
    ''' </summary>
    Private Enum ItemType
        None
        Main
        ImportProc
        Action
        Access
        Status
        ExtendedFields
        Survey
        CommunicationDefinition
    End Enum

    ''' <summary>
    ''' Tree-list operation that collects nodes whose "id" column equals the id given to the
    ''' constructor. Execute runs once per visited node, so after a traversal _Col holds every
    ''' match, or nothing when no node matches.
    ''' </summary>
    Public Class TreeListDelete
        Inherits DevExpress.XtraTreeList.Nodes.Operations.TreeListOperation

        Dim iID As Integer
        Dim col As New Collection
        Public Sub New(ByVal id As Integer)
            MyBase.New()
            iID = id
        End Sub
        Public Overrides Sub Execute(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode)
            If node("id") = iID Then
                col.Add(node)
            End If
        End Sub

        ''' <summary>
        ''' Returns the same Collection instance that Execute fills, so callers see all nodes
        ''' gathered during the traversal.
        ''' </summary>
        Public ReadOnly Property _Col() As Collection
            Get
                Return col
            End Get
        End Property
    End Class

#End Region

#Region "SURVEY"
    Private Sub treeList_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles treeList.GetSelectImage
        ' Chooses the node icon from the object_type text. For example, "Group" gets image 4 and
        ' "CheckBox" gets 3. Any other type leaves e.NodeImageIndex unchanged.
        Dim TypeName As String = e.Node.GetDisplayText("object_type")
        Select Case TypeName
            Case "Label"
                e.NodeImageIndex = 0
            Case "TextBox"
                e.NodeImageIndex = 1
            Case "Odabir"  'dropdown
                e.NodeImageIndex = 2
            Case "Group"
                e.NodeImageIndex = 4
            Case "CheckBox"
                e.NodeImageIndex = 3
            Case "Date"
                e.NodeImageIndex = 5
            Case "Numeric"
                e.NodeImageIndex = 6
        End Select
    End Sub
    Private Sub barBtnTreePrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnTreePrint.ItemClick


        ' Only the tree list is passed; the other arguments are Nothing or False, and the title is
        ' the printed caption.
        mdlFunctions.PrintGrid(Nothing, "Upitnik - Struktura", False, Nothing, Nothing, treeList)

    End Sub
    Private Sub barBtnImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnImport.ItemClick

        ' Opens the import window with just the project id, unlike the context-menu import, which
        ' also sets a procedure.
        Dim frmTmp As New frmImport
        frmTmp.ProjectID = TM.PrimaryKeyValue
        mdlFunctions.CreateTabbedWindow(frmTmp, frmTmp.Name.ToString, True)


    End Sub
    Private Sub barBtnExport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnExport.ItemClick

        Dim tmpDT As New DataTable
        ' Val turns the key into a number and CLng makes it whole, so the appended text is always
        ' numeric. For example, a key of "12" gives "project_id = 12".
        Dim sSQL As String = "SELECT id FROM document WHERE project_id = " & CLng(Val(TM.PrimaryKeyValue))

        tmpDT = Common.GetDataTable(sSQL)

        ' Without documents the export window is never opened.
        If tmpDT.Rows.Count <= 0 Then
            MessageBox.Show("Projekt nema dokumenata.")
            Exit Sub
        End If


        ' The export form takes arrays; here there is one project id and one slot per document
        ' row. With 3 rows, aDocIDs covers indexes 0 to 2.
        Dim aProjIDs(0) As String
        Dim aDocIDs(tmpDT.Rows.Count - 1) As String

        aProjIDs(0) = TM.PrimaryKeyValue

        Dim frmTmp As New frmDocumentExport
        frmTmp.ProjectIDs = aProjIDs

        For i = 0 To tmpDT.Rows.Count - 1
            aDocIDs(i) = CStr(tmpDT.Rows(i)("id"))
        Next
        frmTmp.Documents = aDocIDs

        mdlFunctions.CreateTabbedWindow(frmTmp, frmTmp.Name.ToString, True)

    End Sub
    Private Sub contextMenuProcImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuProcImport.ItemClick

        ' With no selection, nothing happens; with more than one, the user is told to pick a
        ' single import procedure.
        If View.SelectedRowsCount > 0 Then
            If View.SelectedRowsCount > 1 Then
                MessageBox.Show("Odaberite samo jednu importnu proceduru.")
                Exit Sub

            End If

            Dim frmTmp As New frmImport
            frmTmp.ProjectID = TM.PrimaryKeyValue
            ' The id comes from the focused row, not from the selection list.
            Dim ID As Object = View.GetRowCellValue(View.FocusedRowHandle, "id")

            ' A missing id or one of zero or less ends the handler without opening a window.
            If ID Is Nothing OrElse ID <= 0 Then
                Exit Sub
            End If

            frmTmp.ProcedureID = ID
            mdlFunctions.CreateTabbedWindow(frmTmp, frmTmp.Name.ToString, True)


        End If

    End Sub
    Private Sub treeList_DoubleClick(sender As Object, e As EventArgs) Handles treeList.DoubleClick
        ' Both checks are needed so that OtvoriSurvey only runs when the tree has nodes and
        ' something is selected.
        If treeList.Nodes.Count > 0 AndAlso treeList.Selection.Count > 0 Then
            OtvoriSurvey()
        End If
    End Sub
    Private Sub fontCalcEdit_EditValueChanged(sender As Object, e As EventArgs) Handles fontEdit.EditValueChanged, calcEditFontSize.EditValueChanged
        ' Shared by both editors. The preview is redrawn only when a font name is present and the
        ' size is positive; a size of 0 leaves the preview as it was.
        If DBNullStr(fontEdit.Text) = "" OrElse DBNullLong(calcEditFontSize.EditValue) <= 0 Then Exit Sub

        SurveyPreview.SurveyFont = fontEdit.Text
        SurveyPreview.SurveyFontSize = calcEditFontSize.EditValue

        ShowSurveyPreview()
    End Sub
    Private Sub calcEditFontSize_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles calcEditFontSize.Validating
        ' Cancelling keeps focus in the editor until the size is above zero, and lblCalcError
        ' shows why.
        If calcEditFontSize.EditValue <= 0 Then
            e.Cancel = True
            lblCalcError.Visible = True
        Else
            lblCalcError.Visible = False
        End If
    End Sub
    Private Sub calcEditFontSize_InvalidValue(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles calcEditFontSize.InvalidValue
        ' NoAction stops the editor from taking its own default action on an invalid value,
        ' leaving lblCalcError from Validating as the visible signal.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
        e.WindowCaption = "Greška!"
        e.ErrorText = "Vrijednost ne smije biti manja ili jednaka nuli."

    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub ItemAccess_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        SelectedItemType = ItemType.Access
    End Sub
    Private Sub ItemAction_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemAction.LinkClicked
        SelectedItemType = ItemType.Action
    End Sub
    Private Sub ItemExtendedFields_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemExtendedFields.LinkClicked
        SelectedItemType = ItemType.ExtendedFields
    End Sub
    Private Sub ItemImportProc_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemImportProc.LinkClicked
        SelectedItemType = ItemType.ImportProc
    End Sub
    Private Sub ItemMain_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemMain.LinkClicked
        SelectedItemType = ItemType.Main
    End Sub
    Private Sub ItemStatus_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemStatus.LinkClicked
        SelectedItemType = ItemType.Status
    End Sub
    Private Sub ItemSurvey_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemSurvey.LinkClicked
        SelectedItemType = ItemType.Survey
    End Sub
    Private Sub ItemCommunicationDefinition_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemCommunicationDefinition.LinkClicked
        SelectedItemType = ItemType.CommunicationDefinition
    End Sub
    Private Sub pb_survey_properties_close_Click(sender As Object, e As EventArgs) Handles pb_survey_properties_close.Click
        SurveyPropertiesPopUp.HidePopup()
    End Sub

#End Region

#Region "Npanosak"
    Private Sub cbSystemActions_CheckedChanged(sender As Object, e As EventArgs) Handles cbSystemActions.CheckedChanged
        ' When system actions are checked, the bottom action panel is locked.
        PanelActionBottom.Enabled = Not cbSystemActions.Checked
    End Sub


#End Region

#Region "Ovlasti nad projektom"

    Private Sub pb_responisble_Click(sender As Object, e As EventArgs) Handles pb_responisble.Click
        Try
            ' The dialog works on a copy, so cancelling leaves ProjectPermissionTB untouched. The
            ' form's table is replaced only when the dialog returns OK.
            Dim CopyPermission = ProjectPermissionTB.Copy

            Dim frmProjectSecurity = New frmProjectSecurity
            frmProjectSecurity.ProjectId = CLng(TM.PrimaryKeyValue)
            frmProjectSecurity.ProjectPermissionTB = CopyPermission

            ' Initialize is called only after ProjectId and the copied table have been assigned.
            frmProjectSecurity.Initialize()

            If frmProjectSecurity.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            ProjectPermissionTB = frmProjectSecurity.ProjectPermissionTB
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub chkCallCenterResponisbleOnly_CheckedChanged(sender As Object, e As EventArgs) Handles chkCallCenterResponisbleOnly.CheckedChanged
        Visiblity()
    End Sub
    Private Sub Visiblity()
        ' Ticking the checkbox disables the responsible-person button, and clearing it re-enables
        ' it.
        pb_responisble.Enabled = Not chkCallCenterResponisbleOnly.Checked
    End Sub

#End Region

#Region "Komunikacije"

    Private Sub CommView_KeyDown(sender As Object, e As KeyEventArgs) Handles CommView.KeyDown
        ' Return and Delete are checked separately, and each maps to the same method as its
        ' toolbar button.
        If e.KeyCode = Keys.Return Then EditCommunicationDefinition()

        If e.KeyCode = Keys.Delete Then DeleteCommunicationDefinition()
    End Sub
    Private Sub CommView_MouseDown(sender As Object, e As MouseEventArgs) Handles CommView.MouseDown
        ' A second left click reported on MouseDown counts as a double click and opens the edit
        ' dialog.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            EditCommunicationDefinition()
        End If
    End Sub
    Private Sub pb_Comm_New_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_Comm_New.ItemClick
        NewCommunicationDefinition()
    End Sub
    Private Sub pb_Comm_Edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_Comm_Edit.ItemClick
        EditCommunicationDefinition()
    End Sub
    Private Sub pb_Comm_Delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_Comm_Delete.ItemClick
        DeleteCommunicationDefinition()
    End Sub
    Private Sub pb_Comm_Refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_Comm_Refresh.ItemClick
        SearchCommunicationDefinition()
    End Sub

    Private Sub SearchCommunicationDefinition()

        Try
            ' Joins query, filter and order. For example, "SELECT * FROM
            ' vwProjectCommunicationDefinition" plus " WHERE project_id = 12" plus the order
            ' clause. CurrentCommQuery is whatever value New or Edit last set.
            Dim sSQL As String = "{0} {1} {2}"
            CurrentCommWhere = " WHERE project_id = " & CLng(Val(TM.PrimaryKeyValue))
            sSQL = String.Format(sSQL, CurrentCommQuery, CurrentCommWhere, CurrentCommOrderBy)

            Dim DT As DataTable = Common.GetDataTable(sSQL)
            ' The grid gets a new table each time rather than being merged with the old data.
            CommGrid.DataSource = DT

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub NewCommunicationDefinition()

        Try
            CurrentCommQuery = "SELECT * FROM vwProjectCommunicationDefinition"
            Dim ID As New Nullable(Of Long)
            ' A null id means a new record, and the extra pair passes project_id as a default.
            ' When a value comes back, it is treated as the saved record's id.
            ID = EditRecord(New frmProjectCommunicationDefinition, Nothing, Me, New String() {"project_id", CStr(CInt(TM.PrimaryKeyValue))})
            If ID.HasValue Then
                CreateGridRow(CommGrid, Nothing, CurrentCommQuery, CInt(ID.Value), eActionMode.INSERT, CurrentCommAlias)
                ' The selection is cleared first so that only the new row ends up selected,
                ' scrolled into view and focused.
                CommView.ClearSelection()
                Dim intRow As Integer = mdlFunctions.GetGridViewRowIndex(CommView, CStr(ID.Value), "id")
                CommView.SelectRow(intRow)
                CommView.MakeRowVisible(intRow, True)
                CommView.Focus()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub EditCommunicationDefinition()

        Try
            CurrentCommQuery = "SELECT * FROM vwProjectCommunicationDefinition"
            If CommView.SelectedRowsCount <= 0 Then Exit Sub

            ' Only the first selected row is edited, even if several are selected.
            Dim ROW As DataRow = CommView.GetDataRow(CommView.GetSelectedRows()(0))
            Dim ID As New Nullable(Of Long)
            ID = CType(ROW("id"), Nullable(Of Long))
            ID = EditRecord(New frmProjectCommunicationDefinition, ID, Me)

            If ID.HasValue Then
                ' UPDATE mode refreshes the existing ROW in place instead of adding a grid row.
                CreateGridRow(CommGrid, ROW, CurrentCommQuery, CInt(ID.Value), eActionMode.UPDATE, CurrentCommAlias)
                CommView.RefreshRow(CommView.GetSelectedRows()(0))
                CommView.SelectRow(CommView.GetSelectedRows()(0))
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Public Sub DeleteCommunicationDefinition()

        Try
            If CommView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE PREDLOŠKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' Ids of the selected rows. Each row index is looked up by id inside the loop because
            ' deleting a row shifts the rows below it. With ids 5 and 7, removing 5's row moves
            ' 7's row up by one.
            Dim aIDX As String() = GetGridViewListArray(CommView, "id", True)
            Dim Row As Integer = 0
            Dim newDocID As Integer = 0
            For Each s As String In aIDX
                newDocID = CInt(s)
                Row = mdlFunctions.GetGridViewRowIndex(CommView, CStr(newDocID), "id")

                ' The event is logged before the delete is attempted, so it is written even if the
                ' delete then fails.
                CreateEventLog(DataObjectType.Project, eActionMode.DELETE, newDocID, 0, "")

                Dim i As Integer = Common.DeleteDataRow(CurrentCommTable, newDocID.ToString(), "")

                ' If a delete reports zero rows, the loop stops; rows already removed stay removed
                ' and later ids are not attempted.
                If i <= 0 Then Exit Sub
                CommView.DeleteRow(Row)

            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try


    End Sub

#End Region


End Class
