' Drives a document list form with two grids: the main view that shows documents from vwDocument,
' and a side list (dtSelected) where the user collects documents to export or turn into a project.
' The Load handler chooses the main grid's first contents: an explicit ID list, a project, or an
' empty query result. Each time, it resets CurrentQuery to the unfiltered view so later row
' refreshes work. Bulk actions read the selected IDs from the main view, call a shared helper or
' stored procedure, and then pass each affected ID through ItemChanged. ItemChanged re-reads that
' row in place, so the grid stays current without a full reload.
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports Centry.Classes


Partial Public Class frmDocumentList
    Inherits ElreVexSearchForm

    ''' <summary>
    ''' Document IDs as strings, to be set before the form loads. When set, the main grid opens
    ''' showing only these documents, and entries that do not parse as Long are skipped.
    ''' </summary>
    Public Property Documents As String()

    Private Sub viewSelectedDocuments_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles viewSelectedDocuments.SelectionChanged
        GetSelectedInfo()
    End Sub
    ''' <summary>
    ''' Fills the two info labels from the main view: rows currently in the grid and rows currently
    ''' selected.
    ''' </summary>
    Private Sub GetInfo()
        Me.InfoDocumentTotal.Text = Me.View.DataRowCount.ToString
        Me.InfoDocumentSelected.Text = Me.View.SelectedRowsCount.ToString
    End Sub
    ''' <summary>
    ''' Shows how many rows the side list of chosen documents holds. It is called after rows are
    ''' added so the label follows dtSelected.
    ''' </summary>
    Private Sub GetSelectedInfo()
        lblChosenDocs.Text = viewSelectedDocuments.DataRowCount.ToString
    End Sub
    ''' <summary>
    ''' Copies the rows selected in the main view into dtSelected, skipping any whose name is
    ''' already there. ImportRow keeps only the columns dtSelected defines (name, id, project_id),
    ''' so the other vwDocument columns are dropped.
    ''' </summary>
    Private Sub LoadSelectedDocuments()
        Dim drOriginal As DataRow
        Dim drSelected() As Integer

        drSelected = Me.View.GetSelectedRows()

        For Each row In drSelected
            drOriginal = Me.View.GetDataRow(row)
            If CheckRowExists(drOriginal) = False Then
                dtSelected.ImportRow(drOriginal)
            End If

        Next
        GetSelectedInfo()
    End Sub
    ''' <summary>
    ''' Returns True when dtSelected already has a non-deleted row with the same name as dr. Rows
    ''' are matched on name, not id, so two different documents with equal names count as one. Rows
    ''' in the Deleted state are ignored because their current values cannot be read.
    ''' </summary>
    Private Function CheckRowExists(ByVal dr) As Boolean
        For Each row As DataRow In dtSelected.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row.Item("name") = dr("name") Then
                    Return True
                End If
            End If
        Next
        Return False

    End Function
    ''' <summary>
    ''' F11 opens the advanced search dialog from anywhere on the form.
    ''' </summary>
    Private Sub frmDocumentList_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F11 Then
            SearchCase()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the project chooser's accept button is clicked. It searches with the current field
    ''' values and then moves focus forward to the next tab stop, wrapping at the end.
    ''' </summary>
    Private Sub ChooserSearchOnAccept()
        Trazi(Nothing)
        SearchProject.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
    Private Sub frmDocumentList_Load(sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler SearchProject.OnAcceptClick, AddressOf ChooserSearchOnAccept
        Dim drConfig As DataRow
        Dim sSql As String = ""
        ' An ID list given through Documents takes priority. The IDs go into a temporary table,
        ' and vwDocument is joined against it instead of building a long IN list.
        If Not Documents Is Nothing Then
            'create temp table with documents
            Dim sTempTable As String = "##tempDocuments_" & Guid.NewGuid().ToString("N")
            sSql = "create table " & sTempTable & "(id bigint)"
            Common.ExecuteSQL(sSql)
            Try
                sSql = ""
                ' Builds one batch of INSERT statements. For example, Documents {"12","abc","7"}
                ' yields two inserts, with values 12 and 7, and "abc" fails TryParse and is
                ' skipped.
                For Each sDoc As String In Documents
                    Dim lDocID As Long = 0
                    If Long.TryParse(sDoc, lDocID) Then
                        sSql = sSql & "INSERT INTO " & sTempTable & " VALUES(" & lDocID & ") "
                    End If
                Next
                Common.ExecuteSQL(sSql)

                CurrentQuery = "SELECT * FROM vwDocument INNER JOIN " & sTempTable & " ON vwDocument.id = " & sTempTable & ".id"
                Dim dtDocuments As DataTable
                dtDocuments = Common.GetDataTable(CurrentQuery)
                Grid.DataSource = dtDocuments
                ' The join query is used only for this first load. CurrentQuery goes back to the
                ' plain view so later calls such as CreateGridRow in ItemChanged select single
                ' rows from vwDocument without the temp table, which is dropped next.
                CurrentQuery = "SELECT * FROM vwDocument"
            Finally
                ' In Finally, so the global temp table is dropped even if the inserts or the
                ' select throw.
                Common.ExecuteSQL("DROP TABLE " & sTempTable)
            End Try
        Else
            CurrentQuery = "SELECT * FROM vwDocument"
        End If




        CurrentTable = "document"
        CurrentOrderBy = "ORDER by name"

        ' The delete button appears only when the application config allows deleting cases. The
        ' Obrisi shortcuts (Delete key) stay wired regardless.
        Me.barBtnDeleteDocument.Visibility = IIf(AppConfig.DeleteCase, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Me.ElreVexEditFormReference = New frmDocument

        ' The side list's schema is created here, before any LoadSelectedDocuments call, because
        ' ImportRow copies values only into columns that already exist. Columns added by name
        ' alone are String columns.
        dtSelected.Columns.Add("name")
        dtSelected.Columns.Add("id")
        dtSelected.Columns.Add("project_id")
        gridSelectedDocuments.DataSource = dtSelected

        ' A positive project ID overrides the grid contents with that project's documents and sets
        ' the project chooser and window title. As with the ID list, CurrentQuery is then reset to
        ' the unfiltered view.
        If iProjectID > 0 Then
            SearchProjectDocuments()
            Me.Text = "Dokumenti" & " - " & sProjectName
            CurrentQuery = "SELECT * FROM vwDocument WHERE project_id = " & iProjectID
            Dim dtProjectDocuments As DataTable
            dtProjectDocuments = Common.GetDataTable(CurrentQuery)
            Grid.DataSource = dtProjectDocuments
            CurrentQuery = "SELECT * FROM vwDocument"
        End If
        ' Reads the first Config row to decide whether the invoiced and uninvoiced amount columns
        ' are shown. With no Config row, both columns keep their designer visibility. DBNullBool
        ' turns a NULL in either field into a Boolean.
        sSql = "SELECT TOP 1 show_case_invoiced_amount, show_case_uninvoiced_amount FROM Config"
        drConfig = Common.GetDataRow(sSql)
        If drConfig IsNot Nothing Then
            Me.View.Columns("invoiced_amount").Visible = ObdaBex.Functions.Functions.DBNullBool(drConfig.Item("show_case_invoiced_amount"))
            Me.View.Columns("uninvoiced_amount").Visible = ObdaBex.Functions.Functions.DBNullBool(drConfig.Item("show_case_uninvoiced_amount"))
        End If
    End Sub

    Private Sub SearchProjectDocuments()

        SearchProject.ID = iProjectID

    End Sub


    ''' <summary>
    ''' Sends the id values of the main view to the new-project dialog. Nothing in the grid is
    ''' refreshed after the dialog closes, whatever its result.
    ''' </summary>
    Private Sub barBtnNewProject_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNewProject.ItemClick
        Dim frm As New frmNewProjectFromDocument
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
        frm.Documents = arrValues
        If frm.ShowDialog(Me) = DialogResult.OK Then
        End If

    End Sub

    Public Sub Novi()
        SearchWindowNewItemAction()
    End Sub
    ''' <summary>
    ''' Opens only the first selected row, even when several are selected. An OPEN event is logged
    ''' before the tabbed edit window is shown.
    ''' </summary>
    Public Sub Otvori()
        Dim iID As String

        If Me.View.SelectedRowsCount > 0 Then
            iID = View.GetDataRow(Me.View.GetSelectedRows(0)).Item("id")
            CreateEventLog(DataObjectType.Document, eActionMode.OPEN, CLng(iID), 0, "")

            TabbedWindowItemOpen(Nothing, New System.EventArgs, iID, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected documents one by one through the DeleteCase procedure, after a
    ''' confirmation dialog.
    ''' </summary>
    Public Sub Obrisi()

        Try

            Dim iCaseID As Integer
            Dim DatabaseLayerParameter() As DatabaseLayerParameter

            If Me.View.SelectedRowsCount <= 0 Then Exit Sub

            If ModalDelete("Brisanjem predmeta biti će obrisani svi podaci povezani s tim predmetom (dokumenti, itd..)", ProgramItemType.CASE) = False Then Exit Sub

            ' IDs are collected before any row is removed, because deleting grid rows changes the
            ' selection and row handles as the loop proceeds.
            Dim CaseIDs() As String = GetGridViewListArray(Me.View, "id", True)
            Dim newRow As Integer = 0
            Dim iRow As Integer = 0

            Call ShowWaitForm("Brisanje u tijeku", "", Me)

            ' Each ID gets its own transaction, so a failure rolls back only the current one. For
            ' example, with IDs 5, 9 and 11 and a failure on 9: 5 stays deleted, 9 is rolled back,
            ' and 11 is never attempted, because the handler exits.
            For Each CaseID As String In CaseIDs
                iCaseID = CInt(CaseID)
                ' The row handle is looked up before the delete and is used to drop the row from
                ' the grid only after the commit succeeds.
                iRow = GetGridViewRowIndex(Me.View, iCaseID, "id")
                Try
                    DatabaseLayerParameter = Nothing
                    AddDabaseLayerParameter(DatabaseLayerParameter, "CaseId", DatabaseLayerDBType.Number, iCaseID)

                    ' The DELETE event is logged before the procedure runs, so it is written even
                    ' when the delete then fails.
                    CreateEventLog(DataObjectType.Document, eActionMode.DELETE, CLng(CaseID), 0, "")

                    Common.BeginTransaction()
                    Common.ExecuteProc("DeleteCase", DatabaseLayerParameter)
                    Common.CommitTransaction()

                    'brisanje redova
                    View.DeleteRow(iRow)

                Catch ex As Exception
                    ' The wait form is closed before the error message box so the message is not
                    ' hidden behind it.
                    KillWaitForm()
                    Common.RollbackTransaction()
                    Errors.Message(ex, True)
                    Exit Sub
                End Try
            Next

            KillWaitForm()

        Catch ex As Exception

            KillWaitForm()

            Errors.Message(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Enter opens the focused selection, and Delete runs the same confirmed bulk delete as the
    ''' toolbar button.
    ''' </summary>
    Private Sub View_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If

        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    ''' <summary>
    ''' A left double-click anywhere in the view opens the first selected row.
    ''' </summary>
    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown

        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If

    End Sub

    Private Sub barBtnNewDocument_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnNewDocument.ItemClick
        Novi()
    End Sub

    Private Sub barBtnEditDocument_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnEditDocument.ItemClick
        Otvori()
    End Sub

    Private Sub barBtnDeleteDocument_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnDeleteDocument.ItemClick
        Obrisi()
    End Sub

    'refresh forme kad su u tabbed modu
    Private Sub frmDocumentList_ElreVexOnItemChanged(ByVal sender As Object, ByVal e As System.EventArgs, ByVal id As Object, ByVal newdata As Boolean) Handles Me.ElreVexOnItemChanged
        ' Raised when an edit window opened from this list saves an item. This is how tabbed edit
        ' forms push their changes back into the grid.
        ItemChanged(id, newdata)
    End Sub

    ''' <summary>
    ''' Brings one grid row in line with the database. A new ID is inserted and focused. An existing
    ''' ID is re-read into its current row and refreshed.
    ''' </summary>
    Private Sub ItemChanged(ByVal id As Object, ByVal newdata As Boolean)
        Dim row, selrow As Integer
        Dim rw As DataRow

        ' The change event can arrive after this list form has been closed, so a disposed form is
        ' left alone.
        If Me.IsDisposed Then Exit Sub

        If Not id Is Nothing Then

            ' CInt accepts the boxed Integer, Long or numeric string that callers pass. IDs of
            ' zero or less, or Nothing, do nothing.
            Dim iID As Integer = CInt(id)

            If iID > 0 Then

                If newdata Then
                    ' Inserts a row for the new ID through CurrentQuery, which is why Load always
                    ' leaves CurrentQuery as the unfiltered view. The selection is then cleared so
                    ' only the new row is focused.
                    CreateGridRow(Me.Grid, Nothing, CurrentQuery, iID, eActionMode.INSERT, CurrentAlias)

                    Me.View.ClearSelection()

                    row = GetGridViewRowIndex(Me.View, iID, "id")
                    Me.View.FocusedRowHandle = row

                    Me.View.Focus()
                Else
                    ' The row is focused first so GetDataRow reads the very row that CreateGridRow
                    ' will overwrite. Focus is set again after RefreshRow, which is meant to keep
                    ' the cursor on that row.
                    selrow = GetGridViewRowIndex(Me.View, iID, "id")

                    Me.View.FocusedRowHandle = selrow

                    rw = Me.View.GetDataRow(Me.View.FocusedRowHandle)

                    CreateGridRow(Me.Grid, rw, CurrentQuery, iID, eActionMode.UPDATE, CurrentAlias)

                    Me.View.RefreshRow(Me.View.FocusedRowHandle)
                    Me.View.FocusedRowHandle = selrow

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the export window for the main view's selected rows. It passes project and document
    ''' IDs and also a copy of the rows themselves.
    ''' </summary>
    Private Sub barBtnExportData_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnExportData.ItemClick, barBtnContextExport.ItemClick
        If Me.View.SelectedRowsCount > 0 Then
            Dim projectids() As String
            projectids = mdlFunctions.GetGridViewListArray(Me.View, "project_id", True)

            Dim documentids() As String
            documentids = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

            Dim frm As New frmDocumentExport
            frm.ProjectIDs = projectids
            frm.Documents = documentids

            ' The export table gets every column of the main grid's DataTable by name before the
            ' rows are imported, so ImportRow has columns to copy into.
            For Each dc As DataColumn In CType(Grid.DataSource, DataTable).Columns
                frm.dtDocuments.Columns.Add(dc.ColumnName)
            Next

            Dim drSelected() As Integer
            drSelected = Me.View.GetSelectedRows()

            For Each row In drSelected
                frm.dtDocuments.ImportRow(Me.View.GetDataRow(row))
            Next

            mdlFunctions.CreateTabbedWindow(frm, frm.Name.ToString, True)
        End If

    End Sub

    ''' <summary>
    ''' Exports from the side list. Only the ID arrays are passed here; no row data is copied into
    ''' the export form's table.
    ''' </summary>
    Private Sub barBtnExport_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles barBtnExport.ItemClick, barBtnContextExportSel.ItemClick
        If Me.viewSelectedDocuments.DataRowCount > 0 Then
            Dim projectids() As String
            projectids = mdlFunctions.GetGridViewListArray(Me.viewSelectedDocuments, "project_id", False)

            Dim documentids() As String
            documentids = mdlFunctions.GetGridViewListArray(Me.viewSelectedDocuments, "id", False)

            Dim frm As New frmDocumentExport
            frm.ProjectIDs = projectids
            frm.Documents = documentids

            mdlFunctions.CreateTabbedWindow(frm, frm.Name.ToString, True)
        End If

    End Sub
    ''' <summary>
    ''' Empties the side list. GetSelectedInfo is not called, so the count label keeps its old value
    ''' until the next selection change.
    ''' </summary>
    Private Sub barBtnSelectedClear_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barBtnSelectedClear.ItemClick
        dtSelected.Clear()
    End Sub

    Private Sub barBtnSelectedNewProject_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles barBtnSelectedNewProject.ItemClick
        Dim frm As New frmNewProjectFromDocument
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.viewSelectedDocuments, "id", False)
        frm.Documents = arrValues
        If frm.ShowDialog(Me) = DialogResult.OK Then
        End If
    End Sub

    ''' <summary>
    ''' Delete in the side list removes only the selected rows from dtSelected. The documents
    ''' themselves are not touched.
    ''' </summary>
    Private Sub viewSelectedDocuments_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles viewSelectedDocuments.KeyDown
        If e.KeyCode = Keys.Delete Then
            Me.viewSelectedDocuments.DeleteSelectedRows()
        End If
    End Sub

    Private Sub barBtnContextSelectDoc_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextSelectDoc.ItemClick
        LoadSelectedDocuments()
    End Sub

    Private Sub barBtnContextRemoveSel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextRemoveSel.ItemClick
        Me.viewSelectedDocuments.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Row-specific menu items are enabled only when the right-click hit a data row. The menu is
    ''' then shown at the mouse position in both cases.
    ''' </summary>
    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim bEnabled As Boolean
        bEnabled = e.HitInfo.InRow

        barBtnContextSelectDoc.Enabled = bEnabled
        barBtnContextExport.Enabled = bEnabled
        barSubItemPosition.Enabled = bEnabled
        viewPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub viewSelectedDocuments_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles viewSelectedDocuments.PopupMenuShowing
        Dim bEnabled As Boolean
        bEnabled = e.HitInfo.InRow

        Me.barBtnContextRemoveSel.Enabled = bEnabled
        Me.barBtnContextExportSel.Enabled = bEnabled
        viewPopUpMenuSelected.ShowPopup(MousePosition)
    End Sub

    Private Function CheckDuplicateText(ByVal dt As DataTable, ByVal field As String, ByVal caption As String) As Boolean
        For Each dr As Object In dt.Rows
            If dr("field") = field Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' DialogResult is set before Close so a caller that opened this form modally sees Cancel.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Callback for the phone search. It opens the document it returns in a tabbed edit window, the
    ''' same way Otvori does.
    ''' </summary>
    Private Sub CallbackPhoneSearch(ByVal DocumentId As Integer, e As System.EventArgs)
        TabbedWindowItemOpen(Nothing, New System.EventArgs, DocumentId, Nothing)
    End Sub

    Private Sub BarFindPhone_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarFindPhone.ItemClick
        OpenPhoneSearch(AddressOf CallbackPhoneSearch, False)

    End Sub

    Private Sub barBtnPrintCase_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnPrintCase.ItemClick, barBtnContextPrintCase.ItemClick
        PrintCase()
    End Sub
    ''' <summary>
    ''' Prints the selected documents as a case group. Errors from the print helper are reported,
    ''' not rethrown.
    ''' </summary>
    Public Sub PrintCase()
        Dim DocumentIDs As String()
        Try
            If Me.View.SelectedRowsCount <= 0 Then Exit Sub

            DocumentIDs = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
            If Not DocumentIDs Is Nothing Then
                PrintSystem.mdlPrint.DocumentPrint(DocumentIDs, DocumentGrupaType.CASE, True, Nothing)
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user move the selected documents to another workflow position. Only the IDs
    ''' returned by CaseWorkflowPositionChange are refreshed, and Nothing means the change was
    ''' cancelled.
    ''' </summary>
    Public Sub ChangeWorkflowPosition()
        Dim DocumentIDs As String()
        Dim returnValue As Long() = Nothing

        Try
            If Me.View.SelectedRowsCount <= 0 Then
                Exit Sub
            End If

            DocumentIDs = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
            If Not DocumentIDs Is Nothing Then
                returnValue = CaseWorkflowPositionChange(DocumentIDs)
                If returnValue Is Nothing Then
                    Exit Sub
                End If

                For Each id In returnValue
                    ItemChanged(id, False)
                Next
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Private Sub barBtnContextWorkflowItem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextWorkflowItem.ItemClick
        ChangeWorkflowPosition()

    End Sub


    ''' <summary>
    ''' Runs the field search and then updates export-related controls to match the new results.
    ''' </summary>
    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi(Nothing)
        DocumentExportVisibility()

    End Sub

    ''' <summary>
    ''' Clears every search field and chooser but does not re-run the search. The grid keeps its
    ''' current rows until the next search.
    ''' </summary>
    Private Sub pb_search_clear_Click(sender As Object, e As EventArgs) Handles pb_search_clear.Click
        SearchProject.Clear()
        SearchPersonName.Text = ""
        SearchCaseNumber.Text = ""
        SearchWorkflowItem.ID = Nothing
        SearchStatus.ID = Nothing
        SearchMidfielderNumber.Text = ""
        SearchUser.ID = Nothing
        SearchDocumentType.ID = Nothing
    End Sub

    Private Sub pb_menu_search_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_search.ItemClick
        SearchCase()
    End Sub

    ''' <summary>
    ''' Opens the advanced search dialog with a fresh search object. Only on OK is the edited object
    ''' stored as LastDocumentSearch and used for the search. Cancel leaves the previous search and
    ''' grid unchanged.
    ''' </summary>
    Private Sub SearchCase()
        Try
            Dim frm As New frmDocumentSearch
            Dim srch As DocumentSearchClass

            srch = New Classes.DocumentSearchClass
            frm.DocumentSearch = srch
            Dim result As DialogResult
            result = frm.ShowDialog(Me)

            If result <> DialogResult.OK Then Exit Sub
            Me.LastDocumentSearch = frm.DocumentSearch
            Trazi(LastDocumentSearch)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in any of the three text search fields runs the same search as the search button.
    ''' </summary>
    Private Sub SearchPersonName_KeyDown(ByVal s As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchCaseNumber.KeyDown, SearchPersonName.KeyDown, SearchMidfielderNumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            Trazi(Nothing)
        End If
    End Sub

    Private Sub barBtnContextResponsible_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextResponsible.ItemClick
        SetResponsibility()
    End Sub


    ''' <summary>
    ''' SetCaseResponsibility gets the selected IDs and returns True only when it applied a change.
    ''' Each ID is then passed to ItemChanged as an update so the grid shows the new values.
    ''' SetStatus, SetAction, SetContactResult, SetProject, SetImplementationActivity and
    ''' SetContactStrategy follow this same pattern.
    ''' </summary>
    Private Sub SetResponsibility()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseResponsibility(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub SetStatus()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseStatus(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub SetAction()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseAction(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub
    Private Sub SetContactResult()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseContactResult(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub SetProject()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseProject(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub barBtnContextStatus_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextStatus.ItemClick
        SetStatus()
    End Sub

    ''' <summary>
    ''' Sends one multi-document SMS. The ID strings are converted to Long because the SMS helper
    ''' takes Long IDs.
    ''' </summary>
    Private Sub barBtnContextSendSMS_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextSendSMS.ItemClick
        If (Me.View.SelectedRowsCount > 0) Then
            Dim values() As String
            Dim valuesLongConverted() As Long
            Dim SMS As frmMediaSMSMulti = Nothing

            Dim returnValue As Boolean

            values = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
            valuesLongConverted = mdlFunctions.Array2Long(values)
            returnValue = Media.SMS.mdlMediaSMS.SendMultiDocumentSMS(valuesLongConverted, SMS)
        End If
    End Sub

    Private Sub barBtnContextAction_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextAction.ItemClick
        SetAction()
    End Sub

    Private Sub barBtnContextContactResult_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextContactResult.ItemClick
        SetContactResult()
    End Sub

    Private Sub barBtnContextChangeProject_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextChangeProject.ItemClick
        SetProject()
    End Sub


    ''' <summary>
    ''' Stavlja u prvotno stanje sve otkazane predmete
    ''' Radi ih onda ponovno vidljivim-dostupnim za kontaktiranje
    ''' 1.Korak dohvatiti sve predmete koju spadaju pod grupu "ProgramGroup.SURVEY"
    ''' Iterirati kroz te predmete i poziciju statusa postaviti na prvotno stanje (iz table ProgramWorkflowItemList)
    ''' </summary>
    Private Sub barBtnContextSurveyResetCanceled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextSurveyResetCanceled.ItemClick
        ' Nothing happens unless rows are selected and the confirmation dialog returns OK. The
        ' dialog is opened with no owner form.
        Try
            If Me.View.SelectedRowsCount <= 0 Then Exit Sub
            Dim sfrmSurveyResetCanceled As New frmSurveyResetCanceled
            Dim result As DialogResult = sfrmSurveyResetCanceled.ShowDialog()
            If result <> DialogResult.OK Then Exit Sub
            Dim CaseIDs() As String = GetGridViewListArray(Me.View, "id", True)
            ' Each document is reset by its own ResetDocumentSurvey call, outside any transaction.
            ' If one call throws, the loop stops, the documents already reset stay reset, and an
            ' error is shown. After each call, an UPDATE event is logged and the row is refreshed.
            For Each CaseID As String In CaseIDs
                Dim DatabaseLayerParameter() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(DatabaseLayerParameter, "document_id", DatabaseLayerDBType.Number, CInt(CaseID))
                Common.ExecuteProc("ResetDocumentSurvey", DatabaseLayerParameter)
                CreateEventLog(DataObjectType.DocumentPerson, eActionMode.UPDATE, CInt(CaseID), 0, "")
                ItemChanged(CInt(CaseID), False)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one email covering all selected documents, using Long IDs as the mail helper requires.
    ''' </summary>
    Private Sub barBtnContextSendEmail_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextSendEmail.ItemClick
        If (Me.View.SelectedRowsCount > 0) Then
            Dim values() As String
            Dim ids() As Long
            values = mdlFunctions.GetGridViewListArray(Me.View, "id", True)
            ids = mdlFunctions.Array2Long(values)
            Dim returnValue As Boolean
            returnValue = Media.Mail.mdlMediaMail.SendMultiDocumentEmail(ids)
        End If
    End Sub

    Private Sub BarBtnImplementationActivity_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnImplementationActivity.ItemClick
        SetImplementationActivity()
    End Sub

    Private Sub SetImplementationActivity()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseImplementationActivity(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub BarBtnContactStrategy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnContactStrategy.ItemClick
        SetContactStrategy()
    End Sub

    Private Sub SetContactStrategy()
        Dim arrValues() As String
        arrValues = mdlFunctions.GetGridViewListArray(Me.View, "id", True)

        If SetCaseContactStrategy(arrValues) = True Then
            For Each sString In arrValues
                ItemChanged(CInt(sString), False)
            Next
        End If
    End Sub

    Private Sub SearchPersonName_EditValueChanged(sender As Object, e As EventArgs) Handles SearchPersonName.EditValueChanged

    End Sub
End Class
