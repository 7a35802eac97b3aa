' Lists export templates from Export_template, narrowed by SearchFilter and ordered by name, and
' shows the selected template's rows from export_template_field, ordered by position, in a second
' grid. Load sets the query pieces and calls Trazi to fill the template grid. Load, focus change
' and row click each reload the field grid for the first selected row. Obrisi deletes the selected
' templates, each in its own transaction, and Odaberi stores the chosen template's id and name and
' closes the dialog with OK.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports ObdaBex.Functions.Functions

Public Class frmDocumentExportTemplate

    Private CurrentAlias As String = ""
    Private CurrentTable As String = ""
    ''' <summary>
    ''' CurrentQuery and CurrentOrderBy are set in Load and joined by Trazi around the filter's
    ''' WHERE part.
    ''' </summary>
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    ''' <summary>
    ''' Template_ID and TemplateName are filled only by Odaberi, so a caller reads them after the
    ''' dialog returns OK.
    ''' </summary>
    Private _Template_ID As Long
    Private _TemplateName As String

    Property Template_ID() As Long
        Get
            Return _Template_ID
        End Get
        Set(ByVal value As Long)
            _Template_ID = value
        End Set
    End Property
    Property TemplateName() As String
        Get
            Return _TemplateName
        End Get
        Set(ByVal value As String)
            _TemplateName = value
        End Set
    End Property


    ''' <summary>
    ''' This form-level SQL string is reused by Load, Obrisi and both field-reload handlers, while
    ''' Trazi declares its own local string.
    ''' </summary>
    Dim sSQL As String = ""
    Private Sub frmDocumentExportTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            CurrentTable = "Export_template"
            CurrentQuery = "SELECT * FROM Export_template"
            CurrentOrderBy = "ORDER by name"

            ' If Trazi leaves the grid empty, SelectedRowsCount is 0 and Load returns without
            ' touching the field grid.
            Trazi()

            If (view_templates.SelectedRowsCount = 0) Then
                Return
            End If

            ' The first selected row handle gives the id, which passes through DBNullLong before
            ' it is concatenated into the field query.
            Dim Export_template_id As String = view_templates.GetDataRow(view_templates.GetSelectedRows(0))("id")
            sSQL = "SELECT * FROM export_template_field WHERE export_template_id = " & DBNullLong(Export_template_id) & " ORDER BY position ASC"
            grd_export_template_fields.DataSource = mdlVariables.Common.GetDataTable(sSQL)

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub Trazi()
        Try

            Dim sSQL As String = "{0} {1} {2}"
            ' The placeholders are filled in order: base SELECT, then the filter's WHERE part,
            ' then ORDER BY, so the filter clause always sits between FROM and the ordering.
            sSQL = String.Format(sSQL, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)

            ' The filter's parameters go in separately from the SQL text, so the WHERE part can
            ' refer to them.
            Dim objTable As DataTable = mdlVariables.Common.GetDataTable(sSQL, SearchFilter.GetFilterParameters())

            ' Each search replaces the grid's source with a new DataTable, and Obrisi later casts
            ' that source back to a DataTable.
            grd_export_templates.DataSource = objTable

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    Sub Obrisi()
        Try

            If (view_templates.SelectedRowsCount <= 0) Then
                Return
            End If

            Dim sQuestion As String = "Obrisati predložak?"
            If MessageBox.Show(sQuestion, "Brisanje predloška...", MessageBoxButtons.YesNo) <> DialogResult.Yes Then
                Return
            End If

            ' The ids of every selected template row come back as strings, and one confirmation
            ' covers all of them.
            Dim ids() As String = GetGridViewListArray(view_templates, "id", True)

            Dim template_id As Integer = 0

            For Each item As String In ids
                ' The string id is converted implicitly to Integer here, outside the inner Try, so
                ' a conversion failure goes to the outer handler and ends the loop.
                template_id = item
                Try
                    ' Fields are deleted before the template row, and a failure rolls back only
                    ' the current template, so the loop goes on with the next id.
                    mdlVariables.Common.BeginTransaction()

                    sSQL = "DELETE FROM Export_template_field WHERE export_template_Id = " & template_id
                    mdlVariables.Common.ExecuteSQL(sSQL)
                    CreateEventLog(DataObjectType.ExportTemplate, eActionMode.DELETE, template_id, 0L, "")

                    mdlVariables.Common.DeleteDataRow("Export_template", CStr(template_id), "id")

                    mdlVariables.Common.CommitTransaction()

                    ' Only this template's grid row is removed, after the commit, so a rollback
                    ' leaves it on screen.
                    For Each row As DataRow In CType(grd_export_templates.DataSource, DataTable).Select("id = " & template_id)
                        row.Delete()
                    Next

                Catch ex As Exception
                    mdlVariables.Common.RollbackTransaction()
                    Errors.Message(ex, True)
                End Try
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Sub Odaberi()
        Try

            If (view_templates.SelectedRowsCount <= 0) Then
                Return
            End If

            ' Only the first selected row is returned, even when several rows are selected.
            Dim row As DataRow = Me.view_templates.GetDataRow(view_templates.GetSelectedRows()(0))

            ' Both values are converted implicitly, so a DBNull name throws, gets reported, and
            ' leaves DialogResult unset.
            Template_ID = row("id")
            TemplateName = row("name")

            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub view_templates_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles view_templates.FocusedRowChanged

        ' The field grid is cleared when the template grid is empty or has no selection, so it
        ' never shows a stale template's fields.
        If view_templates.RowCount = 0 Or view_templates.SelectedRowsCount = 0 Then
            grd_export_template_fields.DataSource = Nothing
            Exit Sub
        End If

        Dim Export_template_id As String = view_templates.GetDataRow(view_templates.GetSelectedRows(0))("id")
        sSQL = "SELECT * FROM export_template_field WHERE export_template_id = " & DBNullLong(Export_template_id) & " ORDER BY position ASC"
        grd_export_template_fields.DataSource = mdlVariables.Common.GetDataTable(sSQL)

    End Sub

    Private Sub view_templates_RowClick(sender As Object, e As RowClickEventArgs) Handles view_templates.RowClick
        ' This handler repeats the focus-change query, so clicking the row that already has focus
        ' still reloads its fields.
        Dim Export_template_id As String = view_templates.GetDataRow(view_templates.GetSelectedRows(0))("id")
        sSQL = "SELECT * FROM export_template_field WHERE export_template_id = " & DBNullLong(Export_template_id) & " ORDER BY position ASC"
        grd_export_template_fields.DataSource = mdlVariables.Common.GetDataTable(sSQL)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Obrisi()
    End Sub

    Private Sub pb_odaberi_Click(sender As Object, e As EventArgs) Handles pb_odaberi.Click
        Odaberi()
    End Sub

    Private Sub grd_export_templates_DoubleClick(sender As Object, e As EventArgs) Handles grd_export_templates.DoubleClick

        ' The cursor is mapped to grid coordinates, so only double clicks on a row or cell choose
        ' a template, and clicks on headers or empty space do not.
        Dim pt As Point = view_templates.GridControl.PointToClient(Control.MousePosition)
        Dim info As GridHitInfo = view_templates.CalcHitInfo(pt)
        If info.InRow OrElse info.InRowCell Then
            Odaberi()
            Return
        End If

    End Sub

    Private Sub grd_export_templates_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles grd_export_templates.ProcessGridKey
        Dim grid As DevExpress.XtraGrid.GridControl = TryCast(sender, DevExpress.XtraGrid.GridControl)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(grid.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Delete runs the same confirmed deletion as the button and marks the key handled, so the
        ' grid does not process it further.
        If e.KeyData = Keys.Delete Then
            Obrisi()
            e.Handled = True
        End If
    End Sub

End Class
