Imports ObdaBex.Functions
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmAnalysisProject
    Inherits ObdaBex.Workspace.ElreVexEditForm

    Private sType As String = ""
    Private sStatisticsType As String = ""
    Private Query As String = ""
    Private dtFields As New DataTable
    Private dtFieldsFilter As New DataTable
    Private dtLookupFields As New DataTable
    Private dtExistingFields As New DataTable
    Private dtExistingFilters As New DataTable
    ''' <summary>
    ''' Holds the result of the last query run from memoEditQuery; only its column names are used,
    ''' to build dtLookupFields.
    ''' </summary>
    Private dt As New DataTable
    ''' <summary>
    ''' Id received when an existing record is opened; it stays 0 otherwise, and SetDataGridData
    ''' uses it to load the saved rows for the project.
    ''' </summary>
    Private iID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The Delete key removes every selected row in the fields grid, the same as the delete
    ''' buttons.
    ''' </summary>
    Private Sub viewProjectFields_KeyDown(sender As Object, e As KeyEventArgs) Handles viewProjectFields.KeyDown
        If e.KeyCode = Keys.Delete Then
            viewProjectFields.DeleteSelectedRows()
        End If
    End Sub

    Private Sub viewProjectFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles viewProjectFilter.KeyDown
        If e.KeyCode = Keys.Delete Then
            viewProjectFilter.DeleteSelectedRows()
        End If
    End Sub

    ''' <summary>
    ''' CloseEditors runs first so a cell still being edited is written into its DataRow; without it
    ''' the empty-row check and the save would miss the last edit.
    ''' </summary>
    Private Sub barBtnSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick

        CloseEditors()

        If Not IsFieldValueValid(Me.txtName) Then
            MessageBox.Show("Upišite naziv projekta.")
            Exit Sub
        End If

        ' The mode is chosen before the save runs: an empty primary key means the project has no
        ' stored record yet, so the event is logged as INSERT, otherwise as UPDATE.
        Dim action As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If

        ' Removes rows where every column is DBNull, such as the blank row added after loading, so
        ' they are not written to bi_project_field or bi_project_filter.
        CheckAndDeleteEmptyRows(Me.viewProjectFields, Me.gridProjectFields)
        CheckAndDeleteEmptyRows(Me.viewProjectFilter, Me.gridProjectFilter)
        EditWindowSaveAction(True)

        CreateEventLog(DataObjectType.Analysis, action, TM.PrimaryKeyValue, 0, "")

    End Sub

    ''' <summary>
    ''' Before both tables are written, bi_project_id in every row is set to the current primary
    ''' key, so every row, including those added in this session, points at this project.
    ''' </summary>
    Private Sub frmAnalysisProject_ElreVexOnSavingData(ByVal sender As Object, ByVal e As System.EventArgs, ByRef cancel As Boolean) Handles MyBase.ElreVexOnSavingData
        Functions.FillDataColumnWithValue(Me.dtFields, "bi_project_id", Me.TM.PrimaryKeyValue)
        Common.UpdateDataTable("bi_project_field", Me.dtFields)

        Functions.FillDataColumnWithValue(Me.dtFieldsFilter, "bi_project_id", Me.TM.PrimaryKeyValue)
        Common.UpdateDataTable("bi_project_filter", Me.dtFieldsFilter)

    End Sub

    ''' <summary>
    ''' Both grids get empty tables here: "WHERE 1=2" matches no row, but the returned table still
    ''' carries the columns of each table, so the grids show the right schema with no data.
    ''' </summary>
    Private Sub frmAnalysisProject_ElreVexOnAfterNewData(sender As Object, e As ElreVexEventArgs) Handles MyBase.ElreVexOnAfterNewData
        'prepare grid datasource for new row 
        GenerateFields()

        dtFields = Common.GetDataTable("SELECT * FROM bi_project_field WHERE 1=2")
        Me.gridProjectFields.DataSource = dtFields

        dtFieldsFilter = Common.GetDataTable("SELECT * FROM bi_project_filter WHERE 1=2")
        Me.gridProjectFilter.DataSource = dtFieldsFilter

    End Sub

    ''' <summary>
    ''' id arrives as Object, so the comparison with 0 is late-bound; fields are loaded only for a
    ''' positive id.
    ''' </summary>
    Private Sub frmAnalysisProject_ElreVexOnAfterOpenData(sender As Object, e As ElreVexEventArgs, ByVal id As Object) Handles MyBase.ElreVexOnAfterOpenData
        iID = id
        If id > 0 Then
            GetFieldsFromQuery()
        End If

    End Sub

    ''' <summary>
    ''' Only the keys "type", "statistics_type" and "parent_id" are read; other keys are ignored,
    ''' and a key given twice keeps its last value.
    ''' </summary>
    Private Sub frmAnalysisProject_ElreVexOnSetCustomParameters(sender As Object, e As ElreVexEventArgs, Parameters As ElreVexParameterCollection) Handles MyBase.ElreVexOnSetCustomParameters
        Dim par As ElreVexParameterItem

        For Each par In Parameters

            If par.Key = "type" Then
                Me.sType = par.Value
            ElseIf par.Key = "statistics_type" Then
                Me.sStatisticsType = par.Value
            ElseIf par.Key = "parent_id" Then
                Me.ParentId = par.Value
            End If

        Next
    End Sub

    ''' <summary>
    ''' An OPEN event is logged only when a primary key exists, so opening the form for a new
    ''' project logs nothing here.
    ''' </summary>
    Private Sub frmAnalysisProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If TM.PrimaryKeyValue <> "" Then
            CreateEventLog(DataObjectType.Analysis, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")
        End If

    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The two field groups are made visible before GetFieldsFromQuery, which still returns without
    ''' loading when the text is empty or DBNull.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        If Me.memoEditQuery.EditValue IsNot Nothing Then
            Me.groupProjectFields.Visible = True
            Me.groupProjectFilter.Visible = True
            Me.GetFieldsFromQuery()
        End If

    End Sub

    ''' <summary>
    ''' Reloads both grids for the current query while keeping the user's choices. The current rows
    ''' are copied first, the stored rows for iID are loaded, and when a copy has rows the loaded
    ''' rows are removed and rebuilt from the copy, keeping only fields the new query still returns.
    ''' </summary>
    Private Sub SetDataGridData()

        GenerateFields()

        dtFields = New DataTable
        dtFieldsFilter = New DataTable

        'for update purposes need to check if there are already fields selected in edit mode
        'if so, need to copy that existing data source and after repopulating datagrid refill existing fields if they still exist in dtLookupFields
        If viewProjectFields.DataRowCount > 0 Then
            ' DataTable.Copy keeps each row's RowState, which is why FillSameFields skips rows
            ' marked Deleted.
            dtExistingFields = CType(Me.gridProjectFields.DataSource, DataTable).Copy()
        Else
            dtExistingFields = New DataTable
        End If
        dtFields = Common.GetDataTable("SELECT * FROM bi_project_field WHERE bi_project_id = " & iID.ToString)
        Me.gridProjectFields.DataSource = dtFields
        If dtExistingFields.Rows.Count > 0 Then
            viewProjectFields.SelectAll()
            viewProjectFields.DeleteSelectedRows()
            FillSameFields(Me.viewProjectFields, dtExistingFields, dtLookupFields)
        End If


        'same goes for filters
        If viewProjectFilter.DataRowCount > 0 Then
            dtExistingFilters = CType(Me.gridProjectFilter.DataSource, DataTable).Copy()
        Else
            dtExistingFilters = New DataTable
        End If
        dtFieldsFilter = Common.GetDataTable("SELECT * FROM bi_project_filter WHERE bi_project_id = " & iID.ToString)

        Me.gridProjectFilter.DataSource = dtFieldsFilter
        If dtExistingFilters.Rows.Count > 0 Then
            viewProjectFilter.SelectAll()
            viewProjectFilter.DeleteSelectedRows()
            FillSameFields(Me.viewProjectFilter, dtExistingFilters, dtLookupFields)
        End If

        ' Both grids end with a new row open, ready for the next entry.
        viewProjectFields.AddNewRow()
        viewProjectFilter.AddNewRow()

    End Sub

    ''' <summary>
    ''' For each field name in dtNew that the view does not show yet, each live row of dtCurr with
    ''' the same field_name is added back with its caption, and a DBNull caption becomes "". For
    ''' example, with old rows A and B and a query that now returns B and C, only B is restored.
    ''' Duplicate names in dtCurr are each added, since the check runs once per dtNew row.
    ''' </summary>
    Private Sub FillSameFields(view As GridView, dtCurr As DataTable, dtNew As DataTable)
        For Each r In dtNew.Rows
            If Not CheckRowExists(r, view) Then

                For Each rexist In dtCurr.Rows
                    ' Reading a value from a Deleted row throws, so such rows are passed over.
                    If rexist.RowState = DataRowState.Deleted Then Continue For
                    If Not IsDBNull(rexist("field_name")) AndAlso rexist("field_name") = r("field_name") Then
                        'same field, add row and fill
                        view.AddNewRow()
                        Dim dr = view.GetDataRow(newRowHandle)
                        dr("field_name") = rexist("field_name")
                        dr("caption") = IIf(Not IsDBNull(rexist("caption")), rexist("caption"), "")
                    End If
                Next

            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns "Not allowed" unless the first six characters are "select" in any case; leading
    ''' spaces also fail. Otherwise " TOP 1 " goes after them: "select a from t" gives "select TOP 1
    ''' a from t".
    ''' </summary>
    Private Function FormatQuery(query As String) As String
        If query.Length < 6 Then
            Return "Not allowed"
        End If

        Dim sel As String = query.Substring(0, 6)

        If sel.ToLower <> "select" Then
            Return "Not allowed"
        End If

        Return sel & " TOP 1 " & query.Substring(6)
    End Function

    ''' <summary>
    ''' Returns False for a missing, DBNull or empty query and for one that is not a SELECT, after a
    ''' message. Otherwise it runs the query and turns its column names into dtLookupFields, which
    ''' both lookup editors share, then calls SetDataGridData, which needs dtLookupFields to be
    ''' ready.
    ''' </summary>
    Private Function GetFieldsFromQuery() As Boolean
        dt = New DataTable

        If Me.memoEditQuery.EditValue Is Nothing OrElse IsDBNull(Me.memoEditQuery.EditValue) OrElse Me.memoEditQuery.Text = "" Then
            Return False
        End If

        ' Only the result is compared with "Not allowed"; the statement run below is the query
        ' text as entered.
        If FormatQuery(Me.memoEditQuery.EditValue) = "Not allowed" Then
            MessageBox.Show("Dozvoljen je samo SELECT upit.")
            Return False
        End If

        'formatiranje query-a datog upitom
        dt = Common.GetDataTable(Me.memoEditQuery.EditValue)

        ' A grid whose table has no rows gets a new row to start editing in.
        If dtFields.Rows.Count < 1 Then
            viewProjectFields.AddNewRow()
        End If

        If dtFieldsFilter.Rows.Count < 1 Then
            viewProjectFilter.AddNewRow()
        End If

        dtLookupFields = Nothing
        dtLookupFields = New DataTable

        'formatiranje dt kolona iz query-ja u prikladan lookup DT
        dtLookupFields.Columns.Add("field_name")

        ' For example, a query returning columns id and name gives two lookup rows, "id" and
        ' "name".
        For Each c As DataColumn In dt.Columns
            dtLookupFields.Rows.Add(c.ColumnName)
        Next

        CType(Me.lookupField, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = dtLookupFields
        CType(Me.lookUpEditFieldFilter, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = dtLookupFields
        SetDataGridData()
        Return True
    End Function

    ''' <summary>
    ''' Builds new lookup tables on each call: filter type codes T, N, D, B and C with their display
    ''' text, and chooser codes P and U.
    ''' </summary>
    Private Sub GenerateFields()

        'type
        Dim dtType As New DataTable
        dtType.Columns.Add("id")
        dtType.Columns.Add("type")
        With dtType.Rows
            .Add("T", "Text")
            .Add("N", "Numeric")
            .Add("D", "Date")
            .Add("B", "Bit")
            .Add("C", "Chooser")
        End With

        'lookupType
        CType(Me.lookUpEditFilterType, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = dtType

        'ChooserType
        Dim dtChooser As New DataTable
        With dtChooser.Columns
            .Add("id")
            .Add("type")
        End With

        With dtChooser.Rows
            .Add("P", "Project")
            .Add("U", "User")
        End With
        CType(Me.lookUpEditFilterChooserType, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = dtChooser

    End Sub

    ''' <summary>
    ''' Walks from the last row to the first so a deletion does not shift rows still to be checked.
    ''' A row is deleted when GetDataRow returns Nothing or every value in it is DBNull; IsEmpty is
    ''' reset after each row so one filled row does not keep the next.
    ''' </summary>
    Private Sub CheckAndDeleteEmptyRows(ByRef view As GridView, grid As GridControl)
        Dim IsEmpty As Boolean = True

        If view.DataRowCount > 0 Then
            Dim r As DataRow
            For i As Integer = view.DataRowCount - 1 To 0 Step -1
                r = view.GetDataRow(i)
                If r Is Nothing Then
                    view.DeleteRow(i)
                Else
                    For Each value As Object In r.ItemArray
                        If Not IsDBNull(value) Then
                            IsEmpty = False
                        End If
                    Next

                    If IsEmpty Then
                        view.DeleteRow(i)
                    End If
                    IsEmpty = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Here a row counts as empty when field_name shows no text, whatever the other columns hold,
    ''' which also removes rows that were copied with a DBNull field_name.
    ''' </summary>
    Private Sub DeleteEmptyRows(view As GridView)
        For i As Integer = view.DataRowCount - 1 To 0 Step -1
            If view.GetDataRow(i) Is Nothing OrElse view.GetRowCellDisplayText(i, "field_name") = "" Then
                view.DeleteRow(i)
            End If
        Next
    End Sub
    Private Sub barBtnFieldNewRow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFieldNewRow.ItemClick, barBtnContextFileldNewRow.ItemClick
        Me.viewProjectFields.AddNewRow()
    End Sub

    Private Sub barBtnFilterNewRow_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFilterNewRow.ItemClick, barBtnContextFilterNewRow.ItemClick
        Me.viewProjectFilter.AddNewRow()
    End Sub

    ''' <summary>
    ''' Adds a row for each query column not yet in the fields grid. bFlag is reset on each pass, so
    ''' after the loop it reflects only the last lookup row: when that row was added, one more new
    ''' row is started, and DeleteEmptyRows then removes rows without a field name.
    ''' </summary>
    Private Sub barBtnFieldFillAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFieldFillAll.ItemClick, barBtnContextFieldFillAll.ItemClick
        Dim dr As DataRow
        Dim bFlag As Boolean
        If dtLookupFields IsNot Nothing AndAlso dtLookupFields.Rows.Count > 0 Then
            For i As Integer = 0 To dtLookupFields.Rows.Count - 1
                bFlag = False
                dr = dtLookupFields.Rows(i)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFields) Then
                    bFlag = True
                Else
                    Me.viewProjectFields.AddNewRow()

                    ' newRowHandle is the handle of the row just started by AddNewRow; field_name
                    ' is set on its DataRow.
                    viewProjectFields.GetDataRow(newRowHandle)("field_name") = dtLookupFields.Rows(i)("field_name")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFields.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFields)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the fields version, applied to the filter grid.
    ''' </summary>
    Private Sub barBtnFilterFillAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFilterFillAll.ItemClick, barBtnContextFilterFillAll.ItemClick
        Dim dr As DataRow
        Dim bFlag As Boolean
        If dtLookupFields IsNot Nothing AndAlso dtLookupFields.Rows.Count > 0 Then
            For i As Integer = 0 To dtLookupFields.Rows.Count - 1
                bFlag = False
                dr = dtLookupFields.Rows(i)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFilter) Then
                    bFlag = True
                Else
                    Me.viewProjectFilter.AddNewRow()

                    viewProjectFilter.GetDataRow(newRowHandle)("field_name") = dtLookupFields.Rows(i)("field_name")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFilter.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFilter)
        End If
    End Sub

    ''' <summary>
    ''' Bound to three buttons, all removing the selected rows of the fields grid.
    ''' </summary>
    Private Sub barBtnFieldDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFieldDelete.ItemClick, barBtnContextFieldDelete.ItemClick, barBtnFieldMenuDelete.ItemClick

        Me.viewProjectFields.DeleteSelectedRows()

    End Sub

    Private Sub barBtnFilterDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFilterDelete.ItemClick, barBtnContextFilterDelete.ItemClick, barBtnFilterMenuDelete.ItemClick

        Me.viewProjectFilter.DeleteSelectedRows()

    End Sub

    ''' <summary>
    ''' Selecting all first makes DeleteSelectedRows clear the whole grid.
    ''' </summary>
    Private Sub barBtnFieldDeleteAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextFieldDeleteAll.ItemClick, barBtnFieldMenuDeleteAll.ItemClick
        Me.viewProjectFields.SelectAll()

        Me.viewProjectFields.DeleteSelectedRows()
    End Sub

    Private Sub barBtnFilterDeleteAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextFilterDeleteAll.ItemClick, barBtnFilterMenuDeleteAll.ItemClick

        Me.viewProjectFilter.SelectAll()

        Me.viewProjectFilter.DeleteSelectedRows()

    End Sub

    ''' <summary>
    ''' Copies field_name and caption of each fields-grid row whose name is not yet in the filter
    ''' grid; rows already there are skipped, so running it twice adds nothing new.
    ''' </summary>
    Private Sub barBtnFieldCopyFilterAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextFieldCopyFilterAll.ItemClick, barBtnFieldMenuCopyFilterAll.ItemClick

        Dim dr As DataRow
        Dim bFlag As Boolean
        If Me.viewProjectFields.DataRowCount > 0 Then
            For i As Integer = 0 To Me.viewProjectFields.DataRowCount - 1
                bFlag = False
                dr = Me.viewProjectFields.GetDataRow(i)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFilter) Then
                    bFlag = True
                Else
                    Me.viewProjectFilter.AddNewRow()

                    Dim newRow = Me.viewProjectFilter.GetDataRow(newRowHandle)

                    newRow("field_name") = dr("field_name")
                    newRow("caption") = dr("caption")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFilter.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFilter)
        End If
    End Sub

    ''' <summary>
    ''' The reverse of the copy above, from filter rows into the fields grid.
    ''' </summary>
    Private Sub barBtnFilterCopyFieldAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnContextFilterCopyFieldAll.ItemClick, barBtnFilterMenuCopyFileldAll.ItemClick
        Dim dr As DataRow
        Dim bFlag As Boolean
        If Me.viewProjectFilter.DataRowCount > 0 Then
            For i As Integer = 0 To Me.viewProjectFilter.DataRowCount - 1
                bFlag = False
                dr = Me.viewProjectFilter.GetDataRow(i)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFields) Then
                    bFlag = True
                Else
                    Me.viewProjectFields.AddNewRow()

                    Dim newRow = Me.viewProjectFields.GetDataRow(newRowHandle)

                    newRow("field_name") = dr("field_name")
                    newRow("caption") = dr("caption")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFields.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFields)
        End If
    End Sub

    ''' <summary>
    ''' Works only on the selected rows, by handle; nothing happens when no row is selected.
    ''' </summary>
    Private Sub barBtnFieldCopyFilterSelected_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFieldCopyFilter.ItemClick, barBtnContextFieldCopyFilterSelected.ItemClick, barBtnFieldMenuCopyFilter.ItemClick
        Dim dr As DataRow
        Dim bFlag As Boolean
        If Me.viewProjectFields.DataRowCount > 0 AndAlso Me.viewProjectFields.SelectedRowsCount > 0 Then

            For Each index In Me.viewProjectFields.GetSelectedRows()
                bFlag = False
                dr = Me.viewProjectFields.GetDataRow(index)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFilter) Then
                    bFlag = True
                Else
                    Me.viewProjectFilter.AddNewRow()
                    Dim newRow = Me.viewProjectFilter.GetDataRow(newRowHandle)

                    newRow("field_name") = dr("field_name")
                    newRow("caption") = dr("caption")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFilter.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFilter)
        End If
    End Sub

    ''' <summary>
    ''' Selected filter rows go into the fields grid, with the same duplicate check and clean-up as
    ''' above.
    ''' </summary>
    Private Sub barBtnFilterCopyFieldSelected_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnFilterCopyField.ItemClick, barBtnContextFilterCopyFieldSelected.ItemClick, barBtnFilterMenuCopyField.ItemClick
        Dim dr As DataRow
        Dim bFlag As Boolean
        If Me.viewProjectFilter.DataRowCount > 0 AndAlso Me.viewProjectFilter.SelectedRowsCount > 0 Then

            For Each index In Me.viewProjectFilter.GetSelectedRows()
                bFlag = False
                dr = Me.viewProjectFilter.GetDataRow(index)
                If dr Is Nothing OrElse CheckRowExists(dr, Me.viewProjectFields) Then
                    bFlag = True
                Else
                    Me.viewProjectFields.AddNewRow()
                    Dim newRow = Me.viewProjectFields.GetDataRow(newRowHandle)

                    newRow("field_name") = dr("field_name")
                    newRow("caption") = dr("caption")
                End If
            Next

            If Not bFlag Then
                Me.viewProjectFields.AddNewRow()
            End If

            Me.DeleteEmptyRows(viewProjectFields)
        End If
    End Sub

    ''' <summary>
    ''' Compares field_name with each row in the view; a DBNull on either side never matches, so
    ''' unnamed rows are never seen as duplicates.
    ''' </summary>
    Private Function CheckRowExists(dr As DataRow, view As GridView) As Boolean
        Dim dtCurrent As DataRow

        For i As Integer = 0 To view.DataRowCount - 1
            dtCurrent = view.GetDataRow(i)
            If Not IsDBNull(dtCurrent("field_name")) AndAlso Not IsDBNull(dr("field_name")) AndAlso dr("field_name") = dtCurrent("field_name") Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Each view closes its open editor and commits the current row, so pending edits reach the
    ''' DataTables.
    ''' </summary>
    Private Sub CloseEditors()
        viewProjectFields.CloseEditor()
        viewProjectFields.UpdateCurrentRow()

        viewProjectFilter.CloseEditor()
        viewProjectFilter.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Only a right click with no modifier keys on a data row opens the menu; focusing the clicked
    ''' row lets menu commands act on it.
    ''' </summary>
    Private Sub viewProjectFields_MouseDown(sender As Object, e As MouseEventArgs) Handles viewProjectFields.MouseDown
        Dim view As GridView = CType(sender, GridView)

        If e.Button = MouseButtons.Right AndAlso Control.ModifierKeys = Keys.None Then
            Dim hi As GridHitInfo = view.CalcHitInfo(e.X, e.Y)

            ' Make sure a user clicks a row, not a column header/indicator/empty space, etc 
            If hi.InRow Then

                ' Remember the currently focused row 
                SavedFocused = view.FocusedRowHandle
                Dim SavedTopRow As Integer = view.TopRowIndex

                ' Focus the right-clicked row 
                view.FocusedRowHandle = hi.RowHandle
                ' Specify that a context menu is about to be dropped down 
                NeedRestoreFocused = True

                ' Show the context menu manually 
                popUpContextFields.ShowPopup(MousePosition)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Puts back the row that was focused before the right click.
    ''' </summary>
    Private Sub popUpContextFields_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles popUpContextFields.CloseUp
        ' Restore the focused row 
        If NeedRestoreFocused Then
            viewProjectFields.FocusedRowHandle = SavedFocused
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the fields grid, showing the filter menu.
    ''' </summary>
    Private Sub viewProjectFilter_MouseDown(sender As Object, e As MouseEventArgs) Handles viewProjectFilter.MouseDown
        Dim view As GridView = CType(sender, GridView)

        If e.Button = MouseButtons.Right AndAlso Control.ModifierKeys = Keys.None Then
            Dim hi As GridHitInfo = view.CalcHitInfo(e.X, e.Y)

            ' Make sure a user clicks a row, not a column header/indicator/empty space, etc 
            If hi.InRow Then

                ' Remember the currently focused row 
                SavedFocused = view.FocusedRowHandle
                Dim SavedTopRow As Integer = view.TopRowIndex

                ' Focus the right-clicked row 
                view.FocusedRowHandle = hi.RowHandle
                ' Specify that a context menu is about to be dropped down 
                NeedRestoreFocused = True

                ' Show the context menu manually 
                popUpContextFilter.ShowPopup(MousePosition)

            End If

        End If

    End Sub
    ''' <summary>
    ''' Returns focus in the filter grid to the row saved before the menu opened.
    ''' </summary>
    Private Sub popUpContextFilter_CloseUp(ByVal sender As Object, ByVal e As EventArgs)
        ' Restore the focused row 
        If NeedRestoreFocused Then
            Me.viewProjectFilter.FocusedRowHandle = Me.SavedFocused
        End If
    End Sub

End Class
