' Shows survey answers for a chosen project as a grid with one column per survey node, plus a
' filter panel built from the same nodes. Choosing a project stores its id, clears the old filter
' fields and the grid, then calls GetXML. GetXML reads the node count and a flat list of values
' from the database. FormatGridView builds the columns and filter fields from the first block of
' values, and PopulateData folds all values into rows. Applying a filter reloads through GetXML,
' and FilterData then narrows a copy of the table.
Imports System.ServiceModel.Security.Tokens
Imports DevExpress.Utils.MVVM
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraRichEdit.Model
Imports ObdaBex
Imports ObdaBex.Workspace
Imports Centry.frmStatistics

Public Class frmStatisticsSurvey

    Private dtSurveyNodes As New DataTable
    ''' <summary>
    ''' Flat result of getXMLValues, read in consecutive blocks of iNodeCount rows where each block
    ''' becomes one grid row.
    ''' </summary>
    Private dtSurveyValues As New DataTable
    ''' <summary>
    ''' Pivoted table shown in the grid, replaced by a new instance on every GetXML call.
    ''' </summary>
    Private dtGridSource As New DataTable
    ''' <summary>
    ''' Set from the lookup selection, and a value of 0 or less makes the loading steps exit early.
    ''' </summary>
    Private iProjectId As Integer
    ''' <summary>
    ''' Number of value rows per grid row, and also the number of columns.
    ''' </summary>
    Private iNodeCount As Integer
    ''' <summary>
    ''' Filtered copy of dtGridSource produced by FilterData, so the full table is kept for later
    ''' filters.
    ''' </summary>
    Private dtSurveyCopy As New DataTable
    Private Enum SearchDateType As Short
        Day = 0
        Week = 1
        Month = 2
    End Enum

#Region "Form Events"

    Private Sub frmStatisticsSurvey_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetProjectList()
    End Sub

#End Region

    Private Sub GetProjectList()
        Dim strSQLQuery As String = "SELECT id, name, description FROM project"
        ' ISNULL treats a project whose active flag is null as inactive.
        If cbProjectActive.Checked Then strSQLQuery += " WHERE ISNULL(active,0)=1"
        Me.lookupProject.Properties.DataSource = Common.GetDataTable(strSQLQuery)
        ' Setting EditValue raises lookupProject_EditValueChanged, which stops unless the value
        ' matches a row with a positive id.
        Me.lookupProject.EditValue = 0
    End Sub

    Private Sub cbProjectActive_CheckedChanged(sender As Object, e As EventArgs) Handles cbProjectActive.CheckedChanged
        GetProjectList()
    End Sub

    Private Sub project_date_from_EditValueChanged(sender As Object, e As EventArgs)
        GetSurveyStatistics()
    End Sub

    Private Sub project_date_to_EditValueChanged(sender As Object, e As EventArgs)
        GetSurveyStatistics()
    End Sub

    Private Sub menuActionPrint_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs)
        PrintGrid(SurveyStatisticsGrid, True, False, Nothing, Nothing, Nothing)
    End Sub

    Private Sub GetXML(Optional ByVal sWherePart As String = "")
        Dim strSQL As String
        Dim drNode As DataRow

        ' The project id is an Integer concatenated into the SQL text.
        strSQL = "SELECT dbo.getXMLNodeCount(" & iProjectId & ")"
        drNode = Common.GetDataRow(strSQL)
        iNodeCount = drNode(0)

        strSQL = "SELECT * FROM getXMLValues(" & iProjectId & ", NULL)"
        dtSurveyValues = Common.GetDataTable(strSQL)

        ' Columns must exist before PopulateData writes into rows by column index.
        FormatGridView()

        PopulateData()
        ' Binds the unfiltered table, so FilterData must run afterwards for a filter to show.
        SurveyStatisticsGrid.DataSource = dtGridSource
    End Sub

    Private Sub GenerateSurveyFilterFields(ByVal name As String, ByVal type As String)

        Dim i As Integer = 0 'counts filtres added

        Dim filter As New ObdaBex.Workspace.Classes.ElreVexFilterField 'nose podatke o filteru

        filter.FieldName = name
        filter.Caption = name

        ' Types other than the listed cases leave the filter's type settings at whatever the new
        ' ElreVexFilterField holds.
        Select Case type
            Case "CheckBox"
                filter.FilterType = Enumerators.ElreVexFilterColumnType.Boolean
                filter.ColumnType = Database.Types.DatabaseLayerDBType.Boolean
            Case "Odabir"

                filter.FilterType = Enumerators.ElreVexFilterColumnType.Text
                filter.ColumnType = Database.Types.DatabaseLayerDBType.String
                filter.Compare1 = Enumerators.ElreVexFilterCompareType.Equal
            Case "TextBox"

                filter.FilterType = Enumerators.ElreVexFilterColumnType.Text
                filter.Compare1 = Enumerators.ElreVexFilterCompareType.Equal
                filter.ColumnType = Database.Types.DatabaseLayerDBType.String
            Case "Numeric"
                filter.FilterType = Enumerators.ElreVexFilterColumnType.Number
                filter.ColumnType = Database.Types.DatabaseLayerDBType.Number
            Case "Date"
                filter.FilterType = Enumerators.ElreVexFilterColumnType.Date
                filter.ColumnType = Database.Types.DatabaseLayerDBType.DateTime
            Case "" 'if not added in cms
                filter.FilterType = Enumerators.ElreVexFilterColumnType.Text
                filter.ColumnType = Database.Types.DatabaseLayerDBType.String
                filter.Compare1 = Enumerators.ElreVexFilterCompareType.Equal
        End Select

        filter.Level = Enumerators.ElreVexFilterLevelType.Level0
        ' GetXML runs again on every filter, so this check stops the same node from being added
        ' twice; fields are cleared only when the project changes.
        If Not CheckFilterFieldExists(filter) Then
            Me.FilterControl.ElreVexFilterFields.Add(filter)
            i += 1
        End If

    End Sub

    Private Function CheckFilterFieldExists(ByVal field As ObdaBex.Workspace.Classes.ElreVexFilterField) As Boolean

        ' A match needs both the field name and the caption to be equal, and both are set to the
        ' node name here.
        For Each _field As ObdaBex.Workspace.Classes.ElreVexFilterField In Me.FilterControl.ElreVexFilterFields
            If _field.FieldName = field.FieldName AndAlso _field.Caption = field.Caption Then
                Return True
            End If
        Next
        Return False

    End Function

    Private Sub FormatGridView()

        dtGridSource = New DataTable ' once formated, then populated

        ' The first block of values names the columns. Math.Min stops at the row count when there
        ' are fewer value rows than nodes, for example 5 nodes but 3 rows gives 3 columns.
        For i As Integer = 0 To Math.Min(iNodeCount, dtSurveyValues.Rows.Count) - 1
            GenerateSurveyFilterFields(dtSurveyValues.Rows(i)("value"), ObdaBex.Functions.Functions.DBNullStr(dtSurveyValues.Rows(i)("object_type")))
            ' Column names come from the value column, and duplicate names would make Columns.Add
            ' throw.
            dtGridSource.Columns.Add(dtSurveyValues.Rows(i)("value"), GetColumnType(ObdaBex.Functions.Functions.DBNullStr(dtSurveyValues.Rows(i)("object_type"))))
        Next

    End Sub

    ''' <summary>
    ''' Unknown or empty object types fall back to String, the same as text inputs.
    ''' </summary>
    Private Function GetColumnType(ByVal type As String) As Type

        Select Case type
            Case "CheckBox"
                Return GetType(Boolean)
            Case "TextBox", "Odabir"
                Return GetType(String)
            Case "Numeric"
                Return GetType(Decimal)
            Case "Date"
                Return GetType(DateTime)
            Case "" 'if not added in cms
                Return GetType(String)
            Case Else
                Return GetType(String)
        End Select

    End Function

    Private Sub FilterData()
        dtSurveyCopy = New DataTable
        ' The filter text is later used as a DataView RowFilter, so it must be a valid DataView
        ' expression.
        Dim FilterSq As String = FilterControl.GetFilterSQLQuery(" WHERE ", "")

        ' Copy keeps both the schema and the rows, so dtGridSource stays intact for the next
        ' filter.
        dtSurveyCopy = dtGridSource.Copy()

        'filter dtSurveyCopy by some constraint 
        'create DataView object 
        Dim dv As New DataView(dtSurveyCopy)

        'apply rowfilter 
        dv.RowFilter = FilterSq

        'Create datatable from DataView using ToTable() 
        dtSurveyCopy = dv.ToTable()

        'use copy data as dataSource
        If FilterSq <> "" Then SurveyStatisticsGrid.DataSource = dtSurveyCopy Else SurveyStatisticsGrid.DataSource = dtGridSource

    End Sub
    ''' <summary>
    ''' The node column of each value row fills the next cell. After each full block, the row is
    ''' added and a new row is started. With iNodeCount 3 and 7 value rows, rows 0 to 2 and 3 to 5
    ''' become two grid rows, and row 6 is never added.
    ''' </summary>
    Private Sub PopulateData()

        Dim list As Integer = iNodeCount 'gives info of num of fields filled
        Dim row As DataRow = dtGridSource.NewRow()
        Dim column As Integer = 0 'column of dt value

        For i As Integer = 0 To dtSurveyValues.Rows.Count - 1 'loops throu all data
            row(column) = dtSurveyValues.Rows(i)("node")
            column += 1

            ' list holds the index just after the current block, so at i = 2, 5, 8 (for 3 nodes) a
            ' row is complete.
            If i = list - 1 Then
                column = 0 'reset dt column
                list += iNodeCount 'sets new row info
                dtGridSource.Rows.Add(row) 'adds complete row
                row = dtGridSource.NewRow() 'new row
            End If
        Next

    End Sub

    Private Sub ClearFilterFields()

        Me.FilterControl.ElreVexFilterFields.Clear()

    End Sub

#Region "Methods"

    ''' <summary>
    ''' Only clears the labels and the grid; loading happens in GetXML, which callers call
    ''' separately.
    ''' </summary>
    Private Sub GetSurveyStatistics(Optional ByVal Id As Integer = 0)

        ClearSurveyStatistics()

        If iProjectId <= 0 Then Exit Sub

    End Sub

    Private Sub ClearSurveyStatistics()

        Me.lblSurveyCount.Text = "-"
        Me.lblCountSelected.Text = "-"
        Me.lblColumnCount.Text = "-"

        Me.SurveyStatisticsGrid.DataSource = Nothing

    End Sub

#End Region

#Region "View Event"

    Private Sub SurveyStatisticsView_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles SurveyStatisticsView.SelectionChanged
        GetInfo()
    End Sub

    Private Sub GetInfo()

        ' DataRowCount counts rows after the view's own filtering, so it differs from the table
        ' row count when a view filter is active.
        Me.lblSurveyCount.Text = Me.SurveyStatisticsView.DataRowCount.ToString
        Me.lblCountSelected.Text = Me.SurveyStatisticsView.SelectedRowsCount.ToString
        Me.lblColumnCount.Text = Me.SurveyStatisticsView.Columns.Count.ToString

    End Sub

#End Region

#Region "BarButtons"
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region "Control Events"

    Private Sub FilterControl_OnFilter(sender As Object, e As EventArgs) Handles FilterControl.OnFilter
        ' Reloads from the database first so that FilterData works on fresh values and freshly
        ' built columns.
        Call GetXML()
        FilterData()
    End Sub

#End Region

#Region "Button Events"

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PrintGrid(Me.SurveyStatisticsGrid, "Ispis - Statistika upitnika", False, Nothing, Nothing, Nothing)
    End Sub

#End Region

#Region "LookUpEdit Event"

    Private Sub lookupProject_EditValueChanged(sender As Object, e As EventArgs) Handles lookupProject.EditValueChanged

        If Me.lookupProject Is Nothing OrElse Me.lookupProject.EditValue Is Nothing Then Exit Sub
        Dim drRow As DataRowView = Me.lookupProject.GetSelectedDataRow()
        If drRow Is Nothing Then Exit Sub

        ' The id is read as a long and stored in an Integer field.
        iProjectId = ObdaBex.Functions.Functions.DBNullLong(drRow.Item("id"))
        If iProjectId <= 0 Then Exit Sub

        Me.lblProjectName.Visible = True
        Me.lblProjectName.Text = ObdaBex.Functions.Functions.DBNullStr(Me.lookupProject.Text)
        Me.memoEditDescription.Text = ObdaBex.Functions.Functions.DBNullStr(drRow.Item("description"))

        ' Clearing here, and only here, lets the new project's nodes replace the previous
        ' project's filter fields.
        ClearFilterFields()
        GetSurveyStatistics()

        'generate columns
        Call GetXML()


    End Sub

#End Region


End Class
