' Lets the user pick a stored analysis layout (a BI_Layout row) from one of two lists, editable
' rows with fixed = 0 and fixed rows with fixed = 1, and shows its template's data in a DevExpress
' pivot grid, a plain grid table and a chart bound to the pivot grid. Loading runs LoadLayout,
' then GenerateDataFields, then RestoreLayouts, which applies the stored pivot, table and chart
' layouts and then either queries the template's view through GetData or deserializes a stored
' DataTable for fixed layouts. SaveLayout writes the same pieces back, as an UPDATE of the loaded
' row or, for save-as, an INSERT. Form-level fields carry the loaded layout's id, template, view
' name, splitter settings and the isFormLoaded and isLayoutSaved flags, which the check-box
' handlers and LoadLayout read. Fields must exist before their layouts are restored, and
' isFormLoaded stays False during the restore so the check handlers leave the stored state alone.
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTab
Imports DevExpress.Utils
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraPrinting
Imports System.Xml
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid.Data
Imports System.Text
Imports ObdaBex.Functions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid

Public Class frmAnalysisBI
    Inherits ElreVexEditForm

    ''' <summary>
    ''' True only after LoadLayout has finished restoring a layout; every check-box handler does
    ''' nothing while it is False, and the save prompt in LoadLayout is shown only when it is True.
    ''' </summary>
    Dim isFormLoaded As Boolean
    ''' <summary>
    ''' Set when the filter popup has built its fields for the current template; LoadLayout clears
    ''' it so the next popup rebuilds them for the new template.
    ''' </summary>
    Dim isFilterLoaded As Boolean
    ''' <summary>
    ''' Cleared by every splitter move and check-box change, set after a load or a save; LoadLayout
    ''' offers to save first when it is False.
    ''' </summary>
    Dim isLayoutSaved As Boolean

    Dim CurrentAlias As String = ""
    ''' <summary>
    ''' Table that LayoutDelete removes rows from through Common.DeleteDataRow; CurrentQuery and
    ''' CurrentAlias are handed to CreateGridRow when a list row is added or updated.
    ''' </summary>
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""

    Dim layoutID As Long
    Dim LayoutName As String = ""
    Dim LayoutDescription As String = ""

    ''' <summary>
    ''' Template of the loaded layout; 0 stands for a layout whose template_id is NULL and is
    ''' written back as NULL by SaveLayout.
    ''' </summary>
    Dim TemplateID As Long = 0
    ''' <summary>
    ''' view_name from BI_Template; GetData and FilterData append it directly after "SELECT * FROM",
    ''' so it must be a valid table or view expression.
    ''' </summary>
    Dim TemplateViewName As String

    ''' <summary>
    ''' Rows last fetched from the template view; the pivot grid and the table are both bound to
    ''' this same DataTable, and each fetch replaces it with a new one.
    ''' </summary>
    Dim dtPivotSource As New DataTable

    ''' <summary>
    ''' Splitter position in pixels; filled by splitter moves, by RestoreLayouts and by the check
    ''' handlers, applied by SetSplitContainerLayout only when pivot and chart are both visible, and
    ''' stored with the layout.
    ''' </summary>
    Dim sSplitterPosition As Integer
    ''' <summary>
    ''' "V" pairs with splitContainerAnalysisBI.Horizontal = False and check_orientation checked,
    ''' "H" with the opposite; SetSplitContainerLayout reads it to decide whether Height or Width is
    ''' the far edge.
    ''' </summary>
    Dim sSplitterOrient As String = "V"

    ''' <summary>
    ''' These two mirror the selected page of tabControlLayouts (page 0 editable, page 1 fixed); the
    ''' edit, delete and load actions use whichever is True.
    ''' </summary>
    Dim isEditableLayoutSelected As Boolean = True
    Dim isFixedLayoutSelected As Boolean
    ''' <summary>
    ''' Kind of the layout now loaded; plain saves pass it as the Fixed argument so saving does not
    ''' change the row's fixed column.
    ''' </summary>
    Dim isLayoutFixed As Boolean

    Dim defaultDMLayout As New System.IO.MemoryStream

    ''' <summary>
    ''' Persists the dock panel arrangement under the same key that Load restores it from, so the
    ''' panels reopen where the user left them.
    ''' </summary>
    Private Sub frmAnalysisBI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        SaveLayoutToXML(DockManager1, "DockManagerLayouts")
    End Sub

    ''' <summary>
    ''' Sets the table and query used by the list actions, fills both layout lists and restores the
    ''' dock arrangement; any failure is reported through Errors.Message and the form still opens.
    ''' </summary>
    Private Sub frmAnalysisBI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CurrentTable = "BI_Layout"
            CurrentQuery = "SELECT id, name FROM BI_Layout "
            CurrentOrderBy = "ORDER by name"

            ' The pivot and table pages of tabCtrl are switched only in code, by RestoreLayouts
            ' and the visibility check handlers, so their headers are hidden.
            tabCtrl.ShowTabHeader = DefaultBoolean.False
            grdEditableLayouts.DataSource = GetEditableLayouts()
            grdFixedLayouts.DataSource = GetFixedLayouts()

            RestoreLayoutFromXML(DockManager1, "DockManagerLayouts")

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the layout edit window with no record id; EditRecord returns the new row's id, or
    ''' Nothing when the user cancels, in which case nothing else happens.
    ''' </summary>
    Public Sub LayoutNew()
        Try
            Dim newRecordID As Long?
            Dim frmToOpen As New frmAnalysisBILayout
            frmToOpen.Text = "Novi pregled"

            newRecordID = EditRecord(frmToOpen, Nothing, Nothing, New String() {})

            If newRecordID IsNot Nothing Then
                ' Adds the new record to the editable list's grid before the list is read again
                ' from the database.
                CreateGridRow(grdEditableLayouts, Nothing, CurrentQuery, newRecordID, eActionMode.INSERT, CurrentAlias)

                gridEditableLayouts.ClearSelection()
                ' The row handle is looked up here and applied as the focused row after the list
                ' is reloaded below.
                Dim newRowIndex As Integer = GetGridViewRowIndex(gridEditableLayouts, CStr(newRecordID), "id")

                grdEditableLayouts.DataSource = GetEditableLayouts()
                gridEditableLayouts.FocusedRowHandle = newRowIndex
                gridEditableLayouts.Focus()
                ' Selecting page 0 also runs tabControlLayouts_SelectedPageChanged, which makes
                ' the editable list the active one.
                tabControlLayouts.SelectedTabPageIndex = 0
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Edits the first selected row of the active list in the layout edit window; with no row
    ''' selected, GetSelectedRows()(0) throws and the error is reported through Errors.Message.
    ''' </summary>
    Public Sub LayoutEdit()
        Try
            If isEditableLayoutSelected Then
                Dim EditRow As DataRow = gridEditableLayouts.GetDataRow(gridEditableLayouts.GetSelectedRows()(0))

                Dim EditRecordID As Long? = EditRow.Item("id")
                Dim newRowIndex As Integer

                EditRecordID = EditRecord(New frmAnalysisBILayout With {.Text = "Izmjeni pregled"}, EditRecordID, Nothing, New String() {})

                If EditRecordID IsNot Nothing Then

                    CreateGridRow(grdEditableLayouts, EditRow, CurrentQuery, EditRecordID, eActionMode.UPDATE, CurrentAlias)

                    ' The selected row handle is read after CreateGridRow and reused to refresh
                    ' and reselect that position once the list is rebound.
                    newRowIndex = gridEditableLayouts.GetSelectedRows()(0)

                    grdEditableLayouts.DataSource = GetEditableLayouts()
                    gridEditableLayouts.RefreshRow(newRowIndex)
                    gridEditableLayouts.SelectRow(newRowIndex)
                End If

            ElseIf isFixedLayoutSelected Then
                Dim EditRow As DataRow = gridFixedLayouts.GetDataRow(gridFixedLayouts.GetSelectedRows()(0))

                Dim EditRecordID As Long? = EditRow.Item("id")
                Dim newRowIndex As Integer

                Dim EditLayout As frmAnalysisBILayout = New frmAnalysisBILayout With {.Text = "Izmjeni pregled"}
                ' For a fixed layout the window's TemplateID control is disabled, so the template
                ' cannot be changed there; the control is found by that name in the window's
                ' top-level Controls collection.
                EditLayout.Controls("TemplateID").Enabled = False
                EditRecordID = EditRecord(EditLayout, EditRecordID, Nothing, New String() {})

                If EditRecordID IsNot Nothing Then
                    CreateGridRow(grdFixedLayouts, EditRow, CurrentQuery, EditRecordID, eActionMode.UPDATE, CurrentAlias)

                    newRowIndex = gridFixedLayouts.GetSelectedRows()(0)

                    grdFixedLayouts.DataSource = GetFixedLayouts()
                    gridFixedLayouts.RefreshRow(newRowIndex)
                    gridFixedLayouts.SelectRow(newRowIndex)
                End If
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Asks once, then deletes every selected layout of the active list, one id at a time, writing
    ''' an event log entry for each.
    ''' </summary>
    Public Sub LayoutDelete()
        Try
            If isEditableLayoutSelected Then
                If MsgBox("OBRISATI OZNAČENI PREGLED?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                ' Ids come from the id column of the grid's selected rows, as strings, and are
                ' converted with CInt below.
                Dim layouts() As String = GetGridViewListArray(gridEditableLayouts, "id", True)

                Dim CurrentRowIndex As Integer = 0
                Dim DeleteRowID As Integer = 0

                For Each Item As String In layouts

                    DeleteRowID = CInt(Item)

                    ' The row handle is looked up again for each id because the handles of later
                    ' rows shift after each DeleteRow.
                    CurrentRowIndex = GetGridViewRowIndex(gridEditableLayouts, CStr(DeleteRowID), "id")

                    ' The DELETE log entry is written before the database delete, so it exists
                    ' even when the delete below affects no row.
                    CreateEventLog(DataObjectType.BILayout, eActionMode.DELETE, DeleteRowID, 0, "")

                    ' When the delete reports no affected row the loop stops, leaving that row and
                    ' any later selected rows in the grid and in the table.
                    If Common.DeleteDataRow(CurrentTable, DeleteRowID.ToString, "") <= 0 Then Exit Sub

                    gridEditableLayouts.DeleteRow(CurrentRowIndex)
                Next

            ElseIf isFixedLayoutSelected Then
                If MsgBox("OBRISATI OZNAČENI PREGLED?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
                Dim layouts() As String = GetGridViewListArray(gridFixedLayouts, "id", True)

                Dim CurrentRowIndex As Integer = 0
                Dim DeleteRowID As Integer = 0

                For Each Item As String In layouts

                    DeleteRowID = CInt(Item)

                    CurrentRowIndex = GetGridViewRowIndex(gridFixedLayouts, CStr(DeleteRowID), "id")

                    CreateEventLog(DataObjectType.BILayout, eActionMode.DELETE, DeleteRowID, 0, "")

                    If Common.DeleteDataRow(CurrentTable, DeleteRowID.ToString, "") <= 0 Then Exit Sub

                    gridFixedLayouts.DeleteRow(CurrentRowIndex)
                Next
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Editable layouts are the rows with fixed = 0; the query has no ORDER BY, so the list order
    ''' is whatever the database returns.
    ''' </summary>
    Public Shared Function GetEditableLayouts() As DataTable
        Dim SqlQuery As String = "SELECT id, name, template_id, description FROM BI_Layout where fixed = 0"

        Return Common.GetDataTable(SqlQuery)
    End Function

    ''' <summary>
    ''' Fixed layouts are the rows with fixed = 1, returned with the same columns as the editable
    ''' list.
    ''' </summary>
    Public Shared Function GetFixedLayouts() As DataTable
        Dim SqlQuery As String = "SELECT id, name, template_id, description FROM BI_Layout where Fixed = 1"

        Return Common.GetDataTable(SqlQuery)
    End Function

    ''' <summary>
    ''' The filter control raises OnFilter when the user applies it; the data are then queried again
    ''' with the filter's conditions.
    ''' </summary>
    Private Sub filter_OnFilter(sender As Object, e As EventArgs) Handles Filter.OnFilter
        FilterData()
    End Sub

    ''' <summary>
    ''' Opens the row selected in the active list: offers to save the current layout, reads the
    ''' row's id, name, template and description, builds the fields and columns, restores the stored
    ''' layouts and enables the view's commands.
    ''' </summary>
    Public Sub LoadLayout()
        Try
            Dim LayoutRow As DataRow
            ' The question is asked only when a layout is shown and was changed since its last
            ' load or save.
            If isFormLoaded And Not isLayoutSaved Then
                If MessageBox.Show("Spremiti pregled prije zatvaranja?", "Upozorenje!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' SaveLayout reloads the layout lists and moves the focus. The user's selected
                    ' rows are captured first and refocused afterwards, so the load below still
                    ' picks the row the user chose. A list without a selected row (an empty one)
                    ' captures nothing, so the save and the load still go ahead.
                    Dim currentRowEditable As DataRow
                    Dim editableRowIndex As Integer
                    If gridEditableLayouts.SelectedRowsCount > 0 Then currentRowEditable = gridEditableLayouts.GetDataRow(gridEditableLayouts.GetSelectedRows()(0))

                    Dim currentRowFixed As DataRow
                    Dim fixedRowIndex As Integer
                    If gridFixedLayouts.SelectedRowsCount > 0 Then currentRowFixed = gridFixedLayouts.GetDataRow(gridFixedLayouts.GetSelectedRows()(0))

                    Dim selectedTabIndex As Integer
                    selectedTabIndex = tabControlLayouts.SelectedTabPageIndex
                    ' The current layout's own kind is passed, so the save updates it in place
                    ' without moving it to the other list.
                    If isLayoutFixed Then
                        SaveLayout(False, LayoutName, LayoutDescription, True)
                    Else
                        SaveLayout(False, LayoutName, LayoutDescription, False)
                    End If

                    ' The page index was captured before SaveLayout, which switches to the page of
                    ' the saved layout; the captured page decides which list's row gets the focus
                    ' back.
                    If selectedTabIndex = 1 Then
                        fixedRowIndex = GetGridViewRowIndex(gridFixedLayouts, CStr(currentRowFixed.Item("Id")), "id")

                        gridFixedLayouts.FocusedRowHandle = fixedRowIndex
                        gridFixedLayouts.Focus()
                        tabControlLayouts.SelectedTabPageIndex = selectedTabIndex
                    ElseIf selectedTabIndex = 0 Then
                        editableRowIndex = GetGridViewRowIndex(gridEditableLayouts, CStr(currentRowEditable.Item("Id")), "id")

                        gridEditableLayouts.FocusedRowHandle = editableRowIndex
                        gridEditableLayouts.Focus()
                        tabControlLayouts.SelectedTabPageIndex = selectedTabIndex
                    End If
                End If
            End If

            ' Both flags are cleared before restoring: RestoreLayouts sets the check boxes, and
            ' with isFormLoaded False their handlers skip their work; isFilterLoaded False makes
            ' the next filter popup rebuild its fields.
            isFormLoaded = False
            isFilterLoaded = False

            ' When neither list is active nothing is loaded and the form keeps showing what it
            ' had.
            If isEditableLayoutSelected Then
                LayoutRow = gridEditableLayouts.GetDataRow(gridEditableLayouts.GetSelectedRows()(0))
            ElseIf isFixedLayoutSelected Then
                LayoutRow = gridFixedLayouts.GetDataRow(gridFixedLayouts.GetSelectedRows()(0))
            Else
                Exit Sub
            End If
            Filter.ElreVexDatabaseLayer = Common
            ' DataTable column lookup ignores case, so "Id" reads the id column selected by
            ' GetEditableLayouts and GetFixedLayouts.
            layoutID = LayoutRow.Item("Id")
            LayoutName = DBNullStr(LayoutRow.Item("name"))
            ' A NULL template_id becomes 0, and the BI_Template query below then finds no row and
            ' yields an empty view name.
            TemplateID = IIf(IsDBNull(LayoutRow.Item("template_id")), 0, LayoutRow.Item("template_id"))
            LayoutDescription = DBNullStr(LayoutRow.Item("description"))

            ' TemplateID is numeric, so the text becomes for example "SELECT view_name FROM
            ' BI_Template WHERE Id = 7".
            Dim sql As String = "SELECT view_name FROM BI_Template WHERE Id = " & TemplateID
            TemplateViewName = DBNullStr(Common.GetSingleValue(sql))
            ' Only editable layouts require a view; a fixed layout goes on without one because
            ' RestoreLayouts binds its stored rows instead of querying the view.
            If TemplateViewName = "" And isEditableLayoutSelected Then
                MessageBox.Show("ODABERITE PREDLOŽAK.")
                Exit Sub
            End If

            lbl_LayoutName.Caption = LayoutName

            ' Fields and columns are created before RestoreLayouts so the restored pivot and table
            ' layouts apply to the fields of this template.
            GenerateDataFields(TemplateID)
            lbl_LayoutName.Enabled = True
            pivGridAnalysisBI.Visible = True

            Filter.Visible = True
            chartAnalysisBI.Visible = True

            pb_save_layout.Enabled = True
            pb_save_as.Enabled = True
            pb_Export.Enabled = True

            pb_print.Enabled = True
            pb_chart_wizard.Enabled = True

            check_chart_selection.Enabled = True
            check_orientation.Enabled = True
            check_pivotgrid_visible.Enabled = True

            check_table_visible.Enabled = True
            check_chart_visible.Enabled = True

            v.Enabled = True

            ' Restoring also fetches the data: from the view for editable layouts, from the stored
            ' snapshot for fixed ones.
            RestoreLayouts(layoutID)
            isFormLoaded = True
            isLayoutSaved = True
            CreateEventLog(DataObjectType.BILayout, eActionMode.OPEN, layoutID, 0, "")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the filter control's fields from the template rows that have the filter flag set;
    ''' each gets a caption, a type from the one-letter code, a level, the ranged flag and default
    ''' compare operators.
    ''' </summary>
    Private Sub GenerateFilterControl(ByVal TemplateID As Integer)
        Try
            Filter.ElreVexFilterFields.Clear()
            Dim sql As String
            sql = "SELECT * FROM Bi_template_field WHERE template_id = " & TemplateID
            Dim dt As New DataTable
            dt = Common.GetDataTable(sql)
            ' With no template rows the method leaves after clearing, so the filter shows no
            ' fields.
            If dt.Rows.Count <= 0 Then
                Exit Sub
            End If

            ' BeginUpdate and EndUpdate batch the additions so the filter control redraws once
            ' after the loop.
            Filter.BeginUpdate()
            Dim field As ObdaBex.Workspace.Classes.ElreVexFilterField = Nothing
            For Each row As DataRow In dt.Rows
                If row("filter") Then
                    field = New ObdaBex.Workspace.Classes.ElreVexFilterField
                    field.FieldName = CStr(row("field_name"))
                    ' A NULL caption falls back to the field name.
                    field.Caption = IIf(Not IsDBNull(row("caption")), row("caption"), row("field_name"))
                    SetSurveyFilterField(field, CStr(row("type")))
                    SetFilterLevel(field, row("filter_level"))
                    If row("ranged_value") Then
                        field.RangedValue = True
                    End If

                    ' Numbers and dates compare as a range, Greater for the first value and Less
                    ' for the second; text compares for equality; Boolean fields get neither
                    ' setting.
                    If field.ColumnType = DatabaseLayerDBType.Number Or field.ColumnType = DatabaseLayerDBType.DateTime Then
                        field.Compare1 = Enumerators.ElreVexFilterCompareType.Greater
                        field.Compare2 = Enumerators.ElreVexFilterCompareType.Less
                    ElseIf field.ColumnType = DatabaseLayerDBType.String Then
                        field.Compare1 = Enumerators.ElreVexFilterCompareType.Equal
                    End If

                    Filter.ElreVexFilterFields.Add(field)
                End If
            Next

            Filter.EndUpdate()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the pivot fields and table columns and adds one of each for every row of the
    ''' template, so both show the same set of fields for the loaded template.
    ''' </summary>
    Private Sub GenerateDataFields(ByVal TemplateID As Integer)
        Try
            pivGridAnalysisBI.Fields.Clear()
            viewTable.Columns.Clear()
            Dim sql As String
            sql = "SELECT * FROM Bi_template_field WHERE template_id = " & TemplateID
            Dim dt As New DataTable
            dt = Common.GetDataTable(sql)
            ' With no template rows, the pivot grid and the table are left with no fields at all.
            If dt.Rows.Count <= 0 Then
                Exit Sub
            End If

            For Each row As DataRow In dt.Rows
                ' New fields start in the filter area; the restored pivot layout, or the user,
                ' moves them to rows, columns or data.
                Dim field As New PivotGridField(CStr(row("field_name")), PivotArea.FilterArea)
                ' A NULL caption falls back to the field name, as in the filter fields.
                field.Caption = CStr(IIf(Not IsDBNull(row("caption")), row("caption"), row("field_name")))
                ' Pivot field and table column share the name field_name plus "Column", e.g. field
                ' "amount" gives "amountColumn".
                field.Name = CStr(row("field_name") & "Column")
                pivGridAnalysisBI.Fields.Add(field)
            Next

            For Each row As DataRow In dt.Rows
                Dim col As New DevExpress.XtraGrid.Columns.GridColumn
                col.Caption = CStr(IIf(Not IsDBNull(row("caption")), row("caption"), row("field_name")))
                col.Name = CStr(row("field_name") & "Column")
                col.FieldName = CStr(row("field_name"))
                col.Visible = True
                viewTable.Columns.Add(col)
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Queries the template view again with the filter control's conditions and parameters, and
    ''' binds the result to the pivot grid, the chart through the pivot grid, and the table.
    ''' </summary>
    Private Sub FilterData()
        Try
            dtPivotSource = New DataTable
            Dim sql As String = "SELECT * FROM " & TemplateViewName

            ' The joiner is " AND " only when the text already holds "WHERE" or "where", which can
            ' come only from TemplateViewName; for a view named v_sales the text "SELECT * FROM
            ' v_sales" gets the filter part joined with " WHERE ".
            If sql.Contains("WHERE") OrElse sql.Contains("where") Then
                sql &= Filter.GetFilterWherePart(" AND ")
            Else
                sql &= Filter.GetFilterWherePart(" WHERE ")
            End If

            dtPivotSource = Common.GetDataTable(sql, Filter.GetFilterParameters)
            ' An empty result is bound as well, so the pivot grid, chart and table show that no
            ' rows match instead of the previous data.
            pivGridAnalysisBI.BeginUpdate()
            pivGridAnalysisBI.DataSource = dtPivotSource
            pivGridAnalysisBI.EndUpdate()

            ' The chart is bound to the pivot grid rather than to the rows, so its series follow
            ' the pivot's summarised cells.
            chartAnalysisBI.DataSource = pivGridAnalysisBI

            gridTable.DataSource = dtPivotSource

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches every row of the view without a filter; RestoreLayouts calls it for editable
    ''' layouts, and the result is bound the same way FilterData binds its result.
    ''' </summary>
    Private Sub GetData(ByVal TemplateViewName As String)
        Try
            Dim sql As String = "SELECT * FROM " & TemplateViewName
            dtPivotSource = New DataTable
            dtPivotSource = Common.GetDataTable(sql)

            ' With ProvideDataByColumns set, the chart builds its series from the pivot grid's
            ' columns.
            pivGridAnalysisBI.OptionsChartDataSource.ProvideDataByColumns = True
            pivGridAnalysisBI.BeginUpdate()
            pivGridAnalysisBI.DataSource = dtPivotSource
            pivGridAnalysisBI.EndUpdate()

            chartAnalysisBI.DataSource = pivGridAnalysisBI

            gridTable.DataSource = dtPivotSource


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the stored filter_level number to the filter level enumeration; only 0 to 10 are
    ''' handled, and any other number leaves the field's level as it was.
    ''' </summary>
    Private Sub SetFilterLevel(ByRef field As ObdaBex.Workspace.Classes.ElreVexFilterField, ByVal level As Integer)
        Select Case level
            Case 0
                field.Level = Enumerators.ElreVexFilterLevelType.Level0
            Case 1
                field.Level = Enumerators.ElreVexFilterLevelType.Level1
            Case 2
                field.Level = Enumerators.ElreVexFilterLevelType.Level2
            Case 3
                field.Level = Enumerators.ElreVexFilterLevelType.Level3
            Case 4
                field.Level = Enumerators.ElreVexFilterLevelType.Level4
            Case 5
                field.Level = Enumerators.ElreVexFilterLevelType.Level5
            Case 6
                field.Level = Enumerators.ElreVexFilterLevelType.Level6
            Case 7
                field.Level = Enumerators.ElreVexFilterLevelType.Level7
            Case 8
                field.Level = Enumerators.ElreVexFilterLevelType.Level8
            Case 9
                field.Level = Enumerators.ElreVexFilterLevelType.Level9
            Case 10
                field.Level = Enumerators.ElreVexFilterLevelType.Level10

        End Select
    End Sub

    ''' <summary>
    ''' Maps the template's one-letter type code to the filter and column types; "C" is handled as
    ''' text just like "T", and any other code leaves both properties unchanged.
    ''' </summary>
    Private Sub SetSurveyFilterField(ByRef field As ObdaBex.Workspace.Classes.ElreVexFilterField, ByVal type As String)
        If type = "B" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Boolean
            field.ColumnType = DatabaseLayerDBType.Boolean
        ElseIf type = "N" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Number
            field.ColumnType = DatabaseLayerDBType.Number
        ElseIf type = "T" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Text
            field.ColumnType = DatabaseLayerDBType.String
        ElseIf type = "D" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Date
            field.ColumnType = DatabaseLayerDBType.DateTime
        ElseIf type = "C" Then
            field.FilterType = Enumerators.ElreVexFilterColumnType.Text
            field.ColumnType = DatabaseLayerDBType.String
        End If
    End Sub

    ''' <summary>
    ''' Writes the current pivot, table and chart layouts, the splitter and visibility settings, and
    ''' for fixed layouts a snapshot of the rows, either as a new bi_layout row (saveAs) or over the
    ''' loaded row; then reloads the matching list, focuses the saved row and logs the action.
    ''' </summary>
    Private Sub SaveLayout(Optional ByVal saveAs As Boolean = False, Optional ByVal sLayoutName As String = "", Optional ByVal sLayoutDescription As String = "", Optional ByVal Fixed As Boolean = False)
        Try
            Dim op As eActionMode

            Dim layoutStreamPivot As New XmlDocument
            layoutStreamPivot = SavePivotLayout()

            Dim layoutStreamTable As New XmlDocument
            layoutStreamTable = SaveTableLayout()

            Dim layoutStreamChart As String = SaveChartLayout()

            Dim SQL As String = ""
            ' There are 15 parameters (indexes 0 to 14). @layout_id is used only by the UPDATE and
            ' @name, @template_id and @description only by the INSERT, so a plain save leaves the
            ' stored name, template and description as they are (the layout edit window sets them).
            Dim params(14) As DatabaseLayerParameter

            params(0) = New DatabaseLayerParameter("@name", DatabaseLayerDBType.String)
            ' An empty name argument falls back to the name of the loaded layout.
            params(0).Value = IIf(sLayoutName <> "", sLayoutName, LayoutName)
            params(1) = New DatabaseLayerParameter("@layout_grid", DatabaseLayerDBType.String)
            params(1).Value = layoutStreamPivot.InnerXml
            params(2) = New DatabaseLayerParameter("@layout_chart", DatabaseLayerDBType.String)
            params(2).Value = layoutStreamChart
            params(3) = New DatabaseLayerParameter("@splitter_orientation", DatabaseLayerDBType.String)
            params(3).Value = sSplitterOrient
            params(4) = New DatabaseLayerParameter("@template_id", DatabaseLayerDBType.Number)
            ' TemplateID 0 is stored as NULL, the same value that LoadLayout turns into 0 when
            ' reading.
            params(4).Value = IIf(TemplateID = 0, DBNull.Value, TemplateID)
            params(5) = New DatabaseLayerParameter("@layout_id", DatabaseLayerDBType.Number)
            params(5).Value = layoutID

            params(6) = New DatabaseLayerParameter("@fixed", DatabaseLayerDBType.Boolean)
            params(6).Value = Fixed

            params(7) = New DatabaseLayerParameter("@splitter_position", DatabaseLayerDBType.Number)
            params(7).Value = sSplitterPosition

            params(8) = New DatabaseLayerParameter("@description", DatabaseLayerDBType.String)
            params(8).Value = sLayoutDescription

            params(9) = New DatabaseLayerParameter("@grid_visible", DatabaseLayerDBType.Boolean)
            params(9).Value = check_pivotgrid_visible.Checked

            params(10) = New DatabaseLayerParameter("@chart_visible", DatabaseLayerDBType.Boolean)
            params(10).Value = check_chart_visible.Checked

            params(11) = New DatabaseLayerParameter("@data", DatabaseLayerDBType.Binary)

            params(12) = New DatabaseLayerParameter("@chart_display_selected", DatabaseLayerDBType.Boolean)
            params(12).Value = check_chart_selection.Checked

            params(13) = New DatabaseLayerParameter("@table_visible", DatabaseLayerDBType.Boolean)
            params(13).Value = check_table_visible.Checked

            params(14) = New DatabaseLayerParameter("@layout_table", DatabaseLayerDBType.String)
            params(14).Value = layoutStreamTable.InnerXml

            ' A fixed layout stores its current pivot rows as a BinaryFormatter-serialized
            ' DataTable in the data column, so reopening it shows these rows without querying the
            ' view; editable layouts store NULL.
            If Fixed Then
                Dim stream As New MemoryStream()
                Dim formatter As New BinaryFormatter
                formatter.Serialize(stream, pivGridAnalysisBI.DataSource)

                Dim bytes() As Byte = stream.GetBuffer
                params(11).Size = bytes.Length
                params(11).Value = bytes
            Else
                params(11).Size = 0
                params(11).Value = DBNull.Value
            End If

            ' The INSERT ends with SELECT SCOPE_IDENTITY(), so GetSingleValue below returns the
            ' new row's id.
            If saveAs Then
                op = eActionMode.INSERT
                SQL = "INSERT INTO bi_layout(template_id, name, description, grid_layout, chart_layout, splitter_orientation, fixed, splitter_position, grid_visible, chart_visible, data, chart_display_selected, table_visible, table_layout) VALUES(@template_id, @name, @description, @layout_grid, @layout_chart, @splitter_orientation, " &
                    " @fixed, @splitter_position, @grid_visible, @chart_visible, @data, @chart_display_selected, @table_visible, @layout_table); SELECT SCOPE_IDENTITY()"
            Else
                op = eActionMode.UPDATE
                SQL = "UPDATE bi_layout SET grid_layout = @layout_grid, chart_layout = @layout_chart, " &
                    "splitter_orientation = @splitter_orientation, splitter_position = @splitter_position, fixed = @fixed, grid_visible = @grid_visible, chart_visible = @chart_visible, chart_display_selected = @chart_display_selected, data = @data, table_visible = @table_visible, table_layout = @layout_table WHERE id = @layout_id"

            End If

            If saveAs Then
                ' The new row becomes the loaded layout: the list focus, the log and later plain
                ' saves go to it, with its name, description and kind.
                layoutID = CLng(Common.GetSingleValue(SQL, params))
                LayoutName = params(0).Value
                LayoutDescription = sLayoutDescription
                lbl_LayoutName.Caption = LayoutName
                isLayoutFixed = Fixed
            Else
                Common.ExecuteSQL(SQL, params)
            End If
            ' The list matching the saved kind is reloaded and the saved row focused; selecting
            ' page 1 or 0 also updates the active-list flags through the tab handler.
            If Fixed Then
                grdFixedLayouts.DataSource = GetFixedLayouts()
                Dim RowIndex As Integer = GetGridViewRowIndex(gridFixedLayouts, CStr(layoutID), "id")
                gridFixedLayouts.FocusedRowHandle = RowIndex
                gridFixedLayouts.Focus()
                tabControlLayouts.SelectedTabPageIndex = 1
            Else
                grdEditableLayouts.DataSource = GetEditableLayouts()
                Dim RowIndex As Integer = GetGridViewRowIndex(gridEditableLayouts, CStr(layoutID), "id")
                gridEditableLayouts.FocusedRowHandle = RowIndex
                gridEditableLayouts.Focus()
                tabControlLayouts.SelectedTabPageIndex = 0
            End If

            ' The log uses INSERT for a save-as and UPDATE for a plain save, with the id of the
            ' row written.
            CreateEventLog(DataObjectType.BILayout, op, layoutID, 0, "")
            ShowMessage("PREGLED JE SPREMLJEN.", "")
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The pivot grid writes its full layout as XML into a memory stream, which is rewound and
    ''' parsed into an XmlDocument; SaveLayout stores its InnerXml in grid_layout.
    ''' </summary>
    Private Function SavePivotLayout() As XmlDocument
        Dim controlLayoutStream As Stream = New MemoryStream
        Dim settings As XmlWriterSettings = New XmlWriterSettings
        settings.OmitXmlDeclaration = True
        settings.Encoding = New UTF8Encoding(False)

        Dim writer As XmlWriter = XmlWriter.Create(controlLayoutStream, settings)
        Dim layoutString As New XmlDocument()

        pivGridAnalysisBI.SaveLayoutToStream(controlLayoutStream, OptionsLayoutBase.FullLayout)

        ' Without rewinding, Load would start reading at the end of what the pivot grid just
        ' wrote.
        controlLayoutStream.Position = 0

        layoutString.Load(controlLayoutStream)

        writer.Flush()
        writer.Close()
        controlLayoutStream.Close()

        Return layoutString
    End Function

    ''' <summary>
    ''' Same procedure as SavePivotLayout for the grid table view; the XML goes to the table_layout
    ''' column.
    ''' </summary>
    Private Function SaveTableLayout() As XmlDocument
        Dim controlLayoutStream As Stream = New MemoryStream
        Dim settings As XmlWriterSettings = New XmlWriterSettings
        settings.OmitXmlDeclaration = True
        settings.Encoding = New UTF8Encoding(False)

        Dim writer As XmlWriter = XmlWriter.Create(controlLayoutStream, settings)
        Dim layoutString As New XmlDocument()

        viewTable.SaveLayoutToStream(controlLayoutStream, OptionsLayoutBase.FullLayout)

        controlLayoutStream.Position = 0

        layoutString.Load(controlLayoutStream)

        writer.Flush()
        writer.Close()
        controlLayoutStream.Close()

        Return layoutString
    End Function

    ''' <summary>
    ''' The chart writes its layout to a memory stream, which is rewound and read back as UTF-8 text
    ''' for the chart_layout column; StringToStream turns that text back into a stream on restore.
    ''' </summary>
    Private Function SaveChartLayout() As String
        Dim chartControl As ChartControl
        Dim controlLayoutStream As Stream

        chartControl = chartAnalysisBI
        controlLayoutStream = New MemoryStream
        chartControl.SaveToStream(controlLayoutStream)
        controlLayoutStream.Seek(0, SeekOrigin.Begin)
        Dim chartLayout As New StreamReader(controlLayoutStream, Encoding.UTF8)

        Dim layoutString As String = chartLayout.ReadToEnd
        chartLayout.Close()
        controlLayoutStream.Close()

        Return layoutString
    End Function


    ''' <summary>
    ''' Reads one bi_layout row and applies it: splitter orientation and position, which views are
    ''' visible, the pivot, table and chart layouts, and then either locked views with the stored
    ''' rows (fixed) or open views with fresh rows from the view (editable). Returns quietly when no
    ''' row has this id.
    ''' </summary>
    Private Sub RestoreLayouts(ByVal id As Integer)
        Try
            Dim layoutDoc As New XmlDocument
            Dim layoutRow As DataRow = Common.GetDataRow("SELECT template_id, name, grid_layout, chart_layout, splitter_orientation, splitter_position, fixed, grid_visible, chart_visible, data, chart_display_selected, table_visible, table_layout FROM bi_layout WHERE id = " & id.ToString)
            If layoutRow Is Nothing Then Exit Sub

            ' A NULL orientation gives the vertical split, the same as a stored "V".
            If Not IsDBNull(layoutRow.Item("splitter_orientation")) Then
                SetSplitterOrientation(layoutRow.Item("splitter_orientation"))
            Else
                splitContainerAnalysisBI.Horizontal = False
                check_orientation.Checked = True
            End If
            ' The check handlers are off during the restore, so the orientation that the split
            ' below and a later save use is taken from the split container here.
            sSplitterOrient = IIf(splitContainerAnalysisBI.Horizontal, "H", "V")

            ' A NULL position puts the splitter in the middle of the split's axis, e.g. a vertical
            ' split 600 pixels high gives 600 \ 2 = 300.
            If Not IsDBNull(layoutRow.Item("splitter_position")) Then
                sSplitterPosition = layoutRow.Item("splitter_position")
            ElseIf splitContainerAnalysisBI.Horizontal Then
                sSplitterPosition = splitContainerAnalysisBI.Width \ 2
            Else
                sSplitterPosition = splitContainerAnalysisBI.Height \ 2
            End If

            ' The checks are set while isFormLoaded is False, so their handlers do not reshuffle
            ' the other checks; the layout is applied by the explicit calls that follow.
            check_chart_visible.Checked = CBool(layoutRow.Item("chart_visible"))
            check_pivotgrid_visible.Checked = CBool(layoutRow.Item("grid_visible"))
            check_table_visible.Checked = CBool(layoutRow.Item("table_visible"))

            If check_table_visible.Checked Then
                tabCtrl.SelectedTabPage = tabTable
            Else
                tabCtrl.SelectedTabPage = tabPivot
            End If

            ' Applies the stored visibility and splitter values to the split container before the
            ' layouts of its controls are restored.
            SetSplitContainerLayout()

            If Not IsDBNull(layoutRow.Item("grid_layout")) Then
                ' The stored XML is parsed, saved into a memory stream and rewound, because
                ' RestoreLayoutFromStream reads from a stream.
                layoutDoc.LoadXml(layoutRow.Item("grid_layout"))
                Dim controlLayoutStream As Stream = New MemoryStream()
                Dim reader As XmlReader = XmlReader.Create(controlLayoutStream)
                layoutDoc.Save(controlLayoutStream)
                controlLayoutStream.Position = 0
                pivGridAnalysisBI.RestoreLayoutFromStream(controlLayoutStream, OptionsLayoutBase.FullLayout)
                reader.Close()
                controlLayoutStream.Flush()
                controlLayoutStream.Close()
            End If

            ' The table layout is restored the same way, into the grid table view.
            If Not IsDBNull(layoutRow.Item("table_layout")) Then
                layoutDoc.LoadXml(layoutRow.Item("table_layout"))
                Dim controlLayoutStream As Stream = New MemoryStream()
                Dim reader As XmlReader = XmlReader.Create(controlLayoutStream)
                layoutDoc.Save(controlLayoutStream)
                controlLayoutStream.Position = 0
                viewTable.RestoreLayoutFromStream(controlLayoutStream, OptionsLayoutBase.FullLayout)
                reader.Close()
                controlLayoutStream.Flush()
                controlLayoutStream.Close()
            End If

            If Not IsDBNull(layoutRow.Item("chart_layout")) Then
                Dim layoutStream As Stream
                layoutStream = StringToStream(CStr(layoutRow.Item("chart_layout")))

                ' After the chart layout is loaded the chart is bound to the pivot grid again, so
                ' it draws from this form's pivot data.
                chartAnalysisBI.LoadFromStream(layoutStream)
                layoutStream.Close()
                chartAnalysisBI.DataSource = pivGridAnalysisBI

                ' The check box and the chart option are both set here, because the check's
                ' handler is inactive during the restore.
                check_chart_selection.Checked = CBool(layoutRow.Item("chart_display_selected"))
                chartAnalysisBI.PivotGridDataSourceOptions.SelectionOnly = CBool(layoutRow.Item("chart_display_selected"))
            End If

            ' Fixed layouts lock the views: no filter headers, dragging or customization form in
            ' the pivot, and no filtering or grouping in the table.
            If layoutRow.Item("fixed") = True Then
                pivGridAnalysisBI.OptionsView.ShowFilterHeaders = False
                pivGridAnalysisBI.OptionsCustomization.AllowDrag = False
                pivGridAnalysisBI.OptionsCustomization.AllowCustomizationForm = False
                pivGridAnalysisBI.OptionsCustomization.AllowFilter = True

                viewTable.OptionsCustomization.AllowFilter = False
                viewTable.OptionsCustomization.AllowGroup = False
                viewTable.OptionsFilter.AllowColumnMRUFilterList = False
                viewTable.OptionsFilter.AllowMRUFilterList = False
                viewTable.OptionsFilter.AllowFilterEditor = False
                viewTable.OptionsFilter.AllowFilterIncrementalSearch = False

                v.Enabled = False

                ' The stored rows are deserialized through LayoutDataBinder and bound to the pivot
                ' grid and the table in place of a query; when data is NULL both keep whatever
                ' data source they had.
                If Not IsDBNull(layoutRow.Item("data")) Then
                    Dim formatter As New BinaryFormatter
                    formatter.Binder = New LayoutDataBinder()
                    Dim bytes() As Byte = CType(layoutRow.Item("data"), Byte())
                    Dim layoutStream As New MemoryStream(bytes)
                    Dim dt As DataTable = CType(formatter.Deserialize(layoutStream), DataTable)

                    pivGridAnalysisBI.DataSource = dt
                    gridTable.DataSource = dt
                    layoutStream.Close()
                End If
                isLayoutFixed = True

            Else
                pivGridAnalysisBI.OptionsView.ShowFilterHeaders = True
                pivGridAnalysisBI.OptionsCustomization.AllowDrag = True
                pivGridAnalysisBI.OptionsCustomization.AllowCustomizationForm = True
                pivGridAnalysisBI.OptionsCustomization.AllowFilter = True

                viewTable.OptionsCustomization.AllowFilter = True
                viewTable.OptionsCustomization.AllowGroup = True
                viewTable.OptionsFilter.AllowColumnMRUFilterList = True
                viewTable.OptionsFilter.AllowMRUFilterList = True
                viewTable.OptionsFilter.AllowFilterEditor = True
                viewTable.OptionsFilter.AllowFilterIncrementalSearch = True

                Filter.Enabled = True
                GetData(TemplateViewName)

                isLayoutFixed = False
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Turns text into a readable stream: the writer encodes it as UTF-8 into a new MemoryStream,
    ''' AutoFlush makes sure every byte reaches the stream before it is rewound, and the rewound
    ''' stream is returned for the caller to read and close. Empty or Nothing input returns Nothing.
    ''' </summary>
    Public Function StringToStream(ByVal layoutString As String) As Stream
        If String.IsNullOrEmpty(layoutString) Then
            Return Nothing
        Else
            Dim writer As New StreamWriter(New MemoryStream, Encoding.UTF8)
            writer.AutoFlush = True
            writer.Write(layoutString)
            writer.BaseStream.Seek(0, SeekOrigin.Begin)

            Return writer.BaseStream
        End If
    End Function

    ''' <summary>
    ''' Applies a stored orientation code to the split container and the orientation check box; any
    ''' code other than "V" or "H" leaves both as they were.
    ''' </summary>
    Private Sub SetSplitterOrientation(ByVal orient As String)
        If orient = "V" Then
            splitContainerAnalysisBI.Horizontal = False
            check_orientation.Checked = True
        ElseIf orient = "H" Then
            splitContainerAnalysisBI.Horizontal = True
            check_orientation.Checked = False
        End If
    End Sub

    Private Sub pb_layout_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_layout_add.ItemClick
        LayoutNew()
    End Sub

    Private Sub pb_layout_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_layout_edit.ItemClick
        LayoutEdit()
    End Sub

    Private Sub pb_layout_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_layout_delete.ItemClick
        LayoutDelete()
    End Sub

    ''' <summary>
    ''' The show button and a double-click on a list row both go through LoadLayout.
    ''' </summary>
    Private Sub pb_layout_show_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_layout_show.ItemClick
        LoadLayout()
    End Sub

    ''' <summary>
    ''' Closes with DialogResult Cancel; FormClosing still saves the dock layout.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for a name, description and kind (rg_save_as value 1 editable, 2 fixed) and saves the
    ''' current view as a new layout. The dialog is filled with the loaded layout's name and
    ''' description.
    ''' </summary>
    Private Sub pb_save_as_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_save_as.ItemClick
        Dim f As New frmAnalysisBILayoutSave
        f.Controls("txt_layout_name").Text = LayoutName
        f.Controls("memo_layout_description").Text = LayoutDescription

        If f.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim radioGroupLayoutSave As Object = f.Controls("rg_save_as")
            Dim screenLayoutName As String = f.Controls("txt_layout_name").Text
            Dim screenLayoutDesc As String = f.Controls("memo_layout_description").Text
            ' Single quotes are doubled for the name lookup's string literal, so a name such as
            ' a'b is searched as 'a''b'.
            Dim escapedLayoutName As String = Replace(screenLayoutName, "'", "''")
            Dim nameParams(0) As DatabaseLayerParameter
            nameParams(0) = New DatabaseLayerParameter("@name", DatabaseLayerDBType.String)
            nameParams(0).Value = screenLayoutName
            If radioGroupLayoutSave.EditValue = 1 Then
                ' The name is looked up among all layouts, editable and fixed; if the user
                ' declines to overwrite, nothing is saved.
                Dim layoutWithName As DataRow = Common.GetDataRow("SELECT Id FROM bi_layout WHERE name = '" + escapedLayoutName + "'")
                If layoutWithName IsNot Nothing Then
                    If MessageBox.Show("Postoji layout s tim nazivom. Da li želite prebrisati postojeći layout?", "Upozorenje!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        ' Overwriting deletes every row with that name before the new row is
                        ' inserted, so the replacement gets a new id.
                        Common.ExecuteSQL("DELETE FROM bi_layout WHERE name = @name", nameParams)
                        SaveLayout(True, screenLayoutName, screenLayoutDesc, False)
                    End If
                Else
                    SaveLayout(True, screenLayoutName, screenLayoutDesc, False)
                End If
            ElseIf radioGroupLayoutSave.EditValue = 2 Then
                Dim layoutWithName As DataRow = Common.GetDataRow("SELECT Id FROM bi_layout WHERE name = '" + escapedLayoutName + "'")
                If layoutWithName IsNot Nothing Then
                    If MessageBox.Show("Postoji layout s tim nazivom. Da li želite prebrisati postojeći layout?", "Upozorenje!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        Common.ExecuteSQL("DELETE FROM bi_layout WHERE name = @name", nameParams)
                        SaveLayout(True, screenLayoutName, screenLayoutDesc, True)
                    End If
                Else
                    SaveLayout(True, screenLayoutName, screenLayoutDesc, True)
                End If
            End If
            f.Dispose()
            isLayoutSaved = True
        End If

    End Sub

    ''' <summary>
    ''' A plain save updates the loaded row and keeps its kind, using the name and description it
    ''' was loaded with.
    ''' </summary>
    Private Sub pb_save_layout_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_save_layout.ItemClick
        If isLayoutFixed Then
            SaveLayout(False, LayoutName, LayoutDescription, True)
        Else
            SaveLayout(False, LayoutName, LayoutDescription, False)
        End If

        isLayoutSaved = True
    End Sub


    ''' <summary>
    ''' Records the position and orientation the user dragged to and marks the layout as changed;
    ''' both branches store the same position and differ only in the orientation code.
    ''' </summary>
    Private Sub splitContainerAnalysisBI_SplitterMoved(sender As Object, e As EventArgs) Handles splitContainerAnalysisBI.SplitterMoved
        If splitContainerAnalysisBI.Horizontal Then
            sSplitterPosition = splitContainerAnalysisBI.SplitterPosition
            sSplitterOrient = "H"
        Else
            sSplitterPosition = splitContainerAnalysisBI.SplitterPosition
            sSplitterOrient = "V"
        End If

        isLayoutSaved = False
    End Sub

    ''' <summary>
    ''' Keeps the two active-list flags in step with the selected page; page 0 is the editable list
    ''' and page 1 the fixed list.
    ''' </summary>
    Private Sub tabControlLayouts_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles tabControlLayouts.SelectedPageChanged
        If tabControlLayouts.SelectedTabPageIndex = 0 Then
            isFixedLayoutSelected = False
            isEditableLayoutSelected = True
        ElseIf tabControlLayouts.SelectedTabPageIndex = 1 Then
            isEditableLayoutSelected = False
            isFixedLayoutSelected = True
        End If
    End Sub

    ''' <summary>
    ''' The wizard edits the chart in place; its changes are kept by the next save through
    ''' SaveChartLayout.
    ''' </summary>
    Private Sub pb_chart_wizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_chart_wizard.ItemClick
        Dim wizard = New ChartWizard(chartAnalysisBI)
        wizard.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports the visible pivot grid, or otherwise the table, to a file whose type is chosen by
    ''' the extension of the typed name, e.g. report.CSV is handled as ".csv"; the file is then
    ''' opened with the program registered for it. An unknown extension throws and is reported
    ''' through Errors.Message.
    ''' </summary>
    Private Sub pb_Export_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_Export.ItemClick

        Try
            ' The pivot and table checks are kept mutually exclusive by their handlers, so at most
            ' one of them is on and decides the source below.
            If Not check_pivotgrid_visible.Checked AndAlso Not check_table_visible.Checked Then
                MessageBox.Show("UKLJUČITE TABLICU ZA EXPORT.")
                Exit Sub
            End If

            Dim saveFileDialog As New SaveFileDialog()

            saveFileDialog.Title = "Spremi Excel datoteku"

            saveFileDialog.Filter = "Excel Workbook|*.xlsx|Excel 97-2003 Workbook|*.xls|PDF|*.pdf|Rich Text Format|*.rtf|Plain Text|*.txt|Web Page|*.html|CSV|*.csv|Single File Web Page|*.mht|JPEG Image|*.jpg|XML Data|*.xml"
            If DialogResult.OK = saveFileDialog.ShowDialog Then
                Dim fileExtension As String = System.IO.Path.GetExtension(saveFileDialog.FileName)
                If saveFileDialog.FileName <> "" Then
                    Select Case fileExtension.ToLower
                        Case ".xlsx"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToXlsx(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToXlsx(saveFileDialog.FileName)
                            End If
                        Case ".xls"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToXls(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToXls(saveFileDialog.FileName)
                            End If
                        Case ".pdf"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToPdf(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToPdf(saveFileDialog.FileName)
                            End If
                        Case ".csv"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToCsv(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToCsv(saveFileDialog.FileName)
                            End If
                        Case ".txt"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToText(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToText(saveFileDialog.FileName)
                            End If
                        Case ".rtf"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToRtf(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToRtf(saveFileDialog.FileName)
                            End If
                        ' Image export exists only for the pivot grid; for the table a message is
                        ' shown instead.
                        Case ".jpg"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToImage(saveFileDialog.FileName)
                            Else
                                MessageBox.Show("Tablicu nije moguće expotirati u JPG format.")
                            End If
                        Case ".html"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToHtml(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToHtml(saveFileDialog.FileName)
                            End If
                        Case ".mht"
                            If check_pivotgrid_visible.Checked Then
                                pivGridAnalysisBI.ExportToMht(saveFileDialog.FileName)
                            Else
                                gridTable.ExportToMht(saveFileDialog.FileName)
                            End If
                        Case ".xml"
                            Dim dataSet As New DataSet()
                            If check_pivotgrid_visible.Checked Then
                                ' The pivot's DataSource is the raw DataTable, so XML export
                                ' writes source rows, not the pivot summary. A copy is added:
                                ' the shown table itself would stay in this DataSet, and the
                                ' next export's add would throw.
                                dataSet.Tables.Add(CType(pivGridAnalysisBI.DataSource, DataTable).Copy())
                            Else
                                dataSet.Tables.Add(CType(gridTable.DataSource, DataTable).Copy())
                            End If
                            dataSet.WriteXml(saveFileDialog.FileName)
                        Case Else
                            Throw New ArgumentOutOfRangeException(fileExtension)
                    End Select
                    Process.Start(saveFileDialog.FileName)
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Sends whichever of pivot grid and chart are visible to PrintGrid; the table is printed only
    ''' when neither pivot nor chart is visible; with nothing visible a message is shown.
    ''' </summary>
    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        Try
            Dim chartControl As ChartControl = chartAnalysisBI
            Dim pivotControl As PivotGridControl = pivGridAnalysisBI

            If check_chart_visible.Checked And check_pivotgrid_visible.Checked Then
                PrintGrid(Nothing, "Ispis - Analiza BI", True, pivotControl, chartControl, Nothing)
            ElseIf check_chart_visible.Checked And Not check_pivotgrid_visible.Checked Then
                PrintGrid(Nothing, "Ispis - Analiza BI", True, Nothing, chartControl, Nothing)
            ElseIf Not check_chart_visible.Checked And check_pivotgrid_visible.Checked Then
                PrintGrid(Nothing, "Ispis - Analiza BI", True, pivotControl, Nothing, Nothing)
            ElseIf check_table_visible.Checked And Not check_chart_visible.Checked And Not check_pivotgrid_visible.Checked Then
                PrintGrid(gridTable, "Ispis - Analiza BI", True, Nothing, Nothing, Nothing)
            Else
                MessageBox.Show("UKLJUČITE TABLICU ILI GRAFIKON ZA ISPIS.")
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Applies the visibility checks to the split container: pivot and chart together get a movable
    ''' splitter at sSplitterPosition; pivot or table without the chart get the splitter fixed at
    ''' the far edge; the chart alone gets it fixed at 0; nothing visible hides the container.
    ''' </summary>
    Private Sub SetSplitContainerLayout()
        If check_pivotgrid_visible.Checked And check_chart_visible.Checked Then
            splitContainerAnalysisBI.Visible = True
            splitContainerAnalysisBI.IsSplitterFixed = False
            splitContainerAnalysisBI.SplitterPosition = sSplitterPosition

        ElseIf (check_pivotgrid_visible.Checked Or check_table_visible.Checked) And Not check_chart_visible.Checked Then
            splitContainerAnalysisBI.Visible = True
            splitContainerAnalysisBI.IsSplitterFixed = True

            ' The far edge follows the orientation, e.g. a vertical split 600 pixels high puts the
            ' splitter at 600.
            If sSplitterOrient = "V" Then
                splitContainerAnalysisBI.SplitterPosition = splitContainerAnalysisBI.Height
            ElseIf sSplitterOrient = "H" Then
                splitContainerAnalysisBI.SplitterPosition = splitContainerAnalysisBI.Width
            End If

        ElseIf Not check_pivotgrid_visible.Checked And Not check_table_visible.Checked And check_chart_visible.Checked Then
            splitContainerAnalysisBI.Visible = True
            splitContainerAnalysisBI.IsSplitterFixed = True
            splitContainerAnalysisBI.SplitterPosition = 0
        ElseIf Not check_pivotgrid_visible.Checked And Not check_chart_visible.Checked And Not check_table_visible.Checked Then
            splitContainerAnalysisBI.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Turning the pivot on selects the pivot page, turns the table off and shows the chart-related
    ''' commands again; whenever pivot and chart are both on, the splitter is reset to the middle,
    ''' e.g. Width 800 in a horizontal split gives 400.
    ''' </summary>
    Private Sub check_pivotgrid_visible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles check_pivotgrid_visible.CheckedChanged
        If isFormLoaded Then
            If check_pivotgrid_visible.Checked Then
                tabCtrl.SelectedTabPage = tabPivot
                ' Unchecking the table runs its own handler as well, which only reapplies the
                ' split layout and marks the layout as changed.
                check_table_visible.Checked = False
                check_chart_visible.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                check_orientation.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                check_chart_selection.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                pb_chart_wizard.Enabled = True
            End If

            If check_pivotgrid_visible.Checked And check_chart_visible.Checked Then
                If sSplitterOrient = "V" Then
                    sSplitterPosition = splitContainerAnalysisBI.Height \ 2
                ElseIf sSplitterOrient = "H" Then
                    sSplitterPosition = splitContainerAnalysisBI.Width \ 2
                End If
            End If

            SetSplitContainerLayout()
            isLayoutSaved = False
        End If
    End Sub

    ''' <summary>
    ''' Turning the table on selects the table page and turns the pivot and chart off, which runs
    ''' their handlers too; the chart-related commands are hidden and the wizard disabled, since the
    ''' table has no chart.
    ''' </summary>
    Private Sub check_table_visible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles check_table_visible.CheckedChanged
        If isFormLoaded Then
            If check_table_visible.Checked Then
                tabCtrl.SelectedTabPage = tabTable
                check_pivotgrid_visible.Checked = False
                check_chart_visible.Checked = False
                check_chart_visible.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                check_orientation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                check_chart_selection.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                pb_chart_wizard.Enabled = False
            End If
            SetSplitContainerLayout()
            isLayoutSaved = False
        End If
    End Sub


    ''' <summary>
    ''' Turning the chart on selects the pivot page and turns the table off; with the pivot also on,
    ''' the splitter is reset to the middle of the current axis.
    ''' </summary>
    Private Sub check_chart_visible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles check_chart_visible.CheckedChanged
        If isFormLoaded Then
            If check_chart_visible.Checked Then
                tabCtrl.SelectedTabPage = tabPivot
                check_table_visible.Checked = False
            End If

            If check_pivotgrid_visible.Checked And check_chart_visible.Checked Then

                If sSplitterOrient = "V" Then
                    sSplitterPosition = splitContainerAnalysisBI.Height \ 2
                ElseIf sSplitterOrient = "H" Then
                    sSplitterPosition = splitContainerAnalysisBI.Width \ 2
                End If
            End If

            SetSplitContainerLayout()
            isLayoutSaved = False
        End If
    End Sub

    ''' <summary>
    ''' Unchecked means a horizontal split and checked a vertical one; the splitter is reset to half
    ''' of the new axis, e.g. Height 600 gives 300 for vertical.
    ''' </summary>
    Private Sub check_orientation_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles check_orientation.CheckedChanged
        If isFormLoaded Then
            If Not check_orientation.Checked Then
                splitContainerAnalysisBI.Horizontal = True
                sSplitterOrient = "H"
                sSplitterPosition = splitContainerAnalysisBI.Width \ 2
            Else
                splitContainerAnalysisBI.Horizontal = False
                sSplitterOrient = "V"
                sSplitterPosition = splitContainerAnalysisBI.Height \ 2
            End If

            SetSplitContainerLayout()
            isLayoutSaved = False
        End If
    End Sub

    ''' <summary>
    ''' When checked, the chart plots only the cells selected in the pivot grid instead of all of
    ''' them.
    ''' </summary>
    Private Sub check_chart_selection_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles check_chart_selection.CheckedChanged
        If isFormLoaded Then
            If Not check_chart_selection.Checked Then
                chartAnalysisBI.PivotGridDataSourceOptions.SelectionOnly = False
            Else
                chartAnalysisBI.PivotGridDataSourceOptions.SelectionOnly = True
            End If

            isLayoutSaved = False
        End If
    End Sub

    ''' <summary>
    ''' The filter fields are built on the first popup after a layout is loaded, from the template
    ''' then stored in TemplateID, and not again until LoadLayout clears isFilterLoaded.
    ''' </summary>
    Private Sub FilterPopupContainer_Popup(sender As Object, e As EventArgs) Handles FilterPopupContainer.Popup
        If Not isFilterLoaded Then
            GenerateFilterControl(TemplateID)
            isFilterLoaded = True
        End If
    End Sub

    Private Sub gridEditableLayouts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridEditableLayouts.DoubleClick
        Dim view As GridView = DirectCast(sender, GridView)
        ' The mouse position is converted to the grid control's coordinates so the hit test in
        ' DoRowDoubleClick can tell a row from a header or empty space.
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)

        DoRowDoubleClick(view, pt)
    End Sub

    Private Sub gridFixedLayouts_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridFixedLayouts.DoubleClick
        Dim view As GridView = DirectCast(sender, GridView)
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)

        DoRowDoubleClick(view, pt)
    End Sub

    ''' <summary>
    ''' Loads the layout only when the double-click landed on a row or one of its cells; clicks
    ''' elsewhere in the grid are ignored.
    ''' </summary>
    Private Sub DoRowDoubleClick(view As GridView, pt As Point)
        Dim info As GridHitInfo = view.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            LoadLayout()
        End If
    End Sub

    ''' <summary>
    ''' Restricts what the BinaryFormatter in RestoreLayouts may create while reading stored layout
    ''' data: only DataTable, SerializationFormat and Version are returned, and any other type makes
    ''' the deserialization fail with a SerializationException that RestoreLayouts reports.
    ''' </summary>
    Private NotInheritable Class LayoutDataBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Private Shared ReadOnly AllowedTypes As Type() = {GetType(DataTable), GetType(System.Data.SerializationFormat), GetType(System.Version)}

        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            ' Only the simple assembly name is compared, so version, culture and key parts of the
            ' requested assembly name do not affect the match.
            Dim requestedAssembly As String = New System.Reflection.AssemblyName(assemblyName).Name
            For Each allowedType As Type In AllowedTypes
                ' The type name must match exactly, and the assembly name must match ignoring
                ' case.
                If String.Equals(allowedType.FullName, typeName, StringComparison.Ordinal) AndAlso String.Equals(allowedType.Assembly.GetName().Name, requestedAssembly, StringComparison.OrdinalIgnoreCase) Then
                    Return allowedType
                End If
            Next
            Throw New System.Runtime.Serialization.SerializationException("Unexpected type in layout data: " & typeName)
        End Function
    End Class


End Class
