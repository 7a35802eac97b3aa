''' <summary>
''' A dialog for choosing which property definitions apply to one object, identified by ObjectGuid
''' and ObjectType. On load, Initialize reads every active definition for the object's type code,
''' left-joined with the properties the object already has, and splits the rows into two in-memory
''' tables bound to two grids: unassigned definitions with a checkbox, and assigned properties. The
''' select and unselect buttons move entries between the tables by adding a new row on one side and
''' deleting the source row, so the database is untouched until Save. Save stamps the object guid on
''' the assigned table, passes it to UpdateDataTable and closes with OK only if that succeeds.
''' </summary>
Public Class frmObjectProperty

    Public Property ObjectType As mdlEnumerators.DataObjectType
    Public Property ObjectGuid As Guid

    ''' <summary>
    ''' Definitions not yet assigned to the object, bound to gridObjectPropertyDef; the checked
    ''' column drives SelectCheckedProperties.
    ''' </summary>
    Dim dtObjectPropertyDef As DataTable
    ''' <summary>
    ''' Properties assigned to the object, bound to gridObjectProperty; this is the table Save
    ''' writes to Object_property.
    ''' </summary>
    Dim dtObjectProperty As DataTable

    Private Sub Initialize()
        Try

            ' In Visual Basic, comparing a Guid to Nothing tests for Guid.Empty, so a dialog
            ' opened without both values loads nothing and both tables stay Nothing.
            If Me.ObjectGuid = Nothing OrElse Me.ObjectType = 0 Then Exit Sub

            ' The LEFT JOIN returns one row per active definition; op_id is DBNull when the object
            ' has no Object_property row for that definition, which decides the table each row
            ' goes into below.
            Dim sQuery As String = "SELECT opd.code, opd.name, opd.id as opd_id, op.id as op_id " &
                                    "FROM Object_property_def opd " &
                                    "LEFT JOIN Object_property op ON op.def_id = opd.id AND op.object_guid = @object_guid " &
                                    "WHERE opd.active = 1 AND opd.object_code = @object_code "
            Dim params() As ObdaBex.Database.DatabaseLayerParameter = Nothing
            mdlFunctions.AddDabaseLayerParameter(params, "object_guid", ObdaBex.Database.Types.DatabaseLayerDBType.Guid, Me.ObjectGuid)
            ' The object code is the enum member's name in upper case, not its numeric value.
            mdlFunctions.AddDabaseLayerParameter(params, "object_code", ObdaBex.Database.Types.DatabaseLayerDBType.Char, Me.ObjectType.ToString.ToUpper)

            Dim dtData As DataTable = mdlVariables.Common.GetDataTable(sQuery, params)
            ' With no definitions, InitializeTables is never called and the grids stay unbound.
            If dtData Is Nothing OrElse dtData.Rows.Count = 0 Then Exit Sub

            InitializeTables()

            For Each row As DataRow In dtData.Rows
                If IsDBNull(row("op_id")) Then
                    Dim newRow As DataRow = Me.dtObjectPropertyDef.NewRow
                    newRow.Item("id") = row("opd_id")
                    newRow.Item("name") = row("name")
                    newRow.Item("code") = row("code")
                    newRow.Item("checked") = False
                    Me.dtObjectPropertyDef.Rows.Add(newRow)
                    ' AcceptChanges marks loaded rows Unchanged, so only rows moved later in the
                    ' session carry Added or Deleted states into Save.
                    newRow.AcceptChanges()
                Else
                    Dim newRow As DataRow = Me.dtObjectProperty.NewRow
                    newRow.Item("id") = row("op_id")
                    newRow.Item("def_id") = row("opd_id")
                    newRow.Item("name") = row("name")
                    newRow.Item("code") = row("code")
                    Me.dtObjectProperty.Rows.Add(newRow)
                    newRow.AcceptChanges()
                End If
            Next

            Me.gridObjectPropertyDef.DataSource = Me.dtObjectPropertyDef
            Me.gridObjectProperty.DataSource = Me.dtObjectProperty

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InitializeTables()

        Me.dtObjectPropertyDef = New DataTable
        Me.dtObjectPropertyDef.Columns.Add("id", GetType(Integer))
        Me.dtObjectPropertyDef.Columns.Add("name", GetType(String))
        Me.dtObjectPropertyDef.Columns.Add("code", GetType(String))
        Me.dtObjectPropertyDef.Columns.Add("checked", GetType(Boolean))

        Me.dtObjectProperty = New DataTable
        Me.dtObjectProperty.Columns.Add("id", GetType(Integer))
        Me.dtObjectProperty.Columns.Add("def_id", GetType(Integer))
        Me.dtObjectProperty.Columns.Add("name", GetType(String))
        Me.dtObjectProperty.Columns.Add("code", GetType(String))
        ' Left empty while loading and filled only in Save.
        Me.dtObjectProperty.Columns.Add("object_guid", GetType(Guid))

    End Sub

    Private Sub Save()
        Try

            If Me.dtObjectProperty IsNot Nothing Then
                ObdaBex.Functions.FillDataColumnWithValue(Me.dtObjectProperty, "object_guid", Me.ObjectGuid)
                ' When the update reports failure, the method exits before DialogResult is set, so
                ' the dialog stays open.
                If Not mdlVariables.Common.UpdateDataTable("Object_property", Me.dtObjectProperty, "id", {"name", "code"}) Then
                    Exit Sub
                End If
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub

    Private Sub SelectCheckedProperties()
        Try

            If Me.dtObjectPropertyDef Is Nothing Then Exit Sub

            ' Iterating backwards keeps the remaining indexes valid: deleting a row that was
            ' itself added this session removes it from the collection instead of marking it
            ' Deleted.
            For i As Integer = Me.dtObjectPropertyDef.Rows.Count - 1 To 0 Step -1

                Dim property_def_row As DataRow = Me.dtObjectPropertyDef.Rows(i)

                ' Rows marked Deleted stay in Rows until changes are accepted, and reading their
                ' items would throw, so they are skipped.
                If property_def_row.RowState = DataRowState.Deleted Then Continue For

                If ObdaBex.Functions.Functions.DBNullBool(property_def_row.Item("checked")) Then

                    ' The new assigned row gets no id, only def_id, and has the Added state.
                    Dim createObjectProperty As DataRow = Me.dtObjectProperty.NewRow
                    createObjectProperty.Item("def_id") = property_def_row.Item("id")
                    createObjectProperty.Item("name") = property_def_row.Item("name")
                    createObjectProperty.Item("code") = property_def_row.Item("code")
                    Me.dtObjectProperty.Rows.Add(createObjectProperty)
                    ' A loaded definition row becomes Deleted and drops out of the grid; one that
                    ' was moved back earlier in the session disappears entirely.
                    property_def_row.Delete()

                End If

            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SelectAllProperties()
        Try

            If Me.dtObjectPropertyDef Is Nothing Then Exit Sub

            ' Same backward walk as SelectCheckedProperties but ignoring the checkbox, so every
            ' remaining definition moves.
            For i As Integer = Me.dtObjectPropertyDef.Rows.Count - 1 To 0 Step -1

                Dim property_def_row As DataRow = Me.dtObjectPropertyDef.Rows(i)

                If property_def_row.RowState = DataRowState.Deleted Then Continue For

                Dim createObjectProperty As DataRow = Me.dtObjectProperty.NewRow
                createObjectProperty.Item("def_id") = property_def_row.Item("id")
                createObjectProperty.Item("name") = property_def_row.Item("name")
                createObjectProperty.Item("code") = property_def_row.Item("code")
                Me.dtObjectProperty.Rows.Add(createObjectProperty)
                property_def_row.Delete()

            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub UnselectAllProperties()
        Try

            If Me.dtObjectProperty Is Nothing Then Exit Sub

            For i As Integer = Me.dtObjectProperty.Rows.Count - 1 To 0 Step -1

                Dim object_property_row As DataRow = Me.dtObjectProperty.Rows(i)

                If object_property_row.RowState = DataRowState.Deleted Then Continue For

                ' The definition is rebuilt from the property row with checked reset to False, so
                ' moving it back does not immediately re-select it.
                Dim createDefProperty As DataRow = Me.dtObjectPropertyDef.NewRow
                createDefProperty.Item("id") = object_property_row.Item("def_id")
                createDefProperty.Item("name") = object_property_row.Item("name")
                createDefProperty.Item("code") = object_property_row.Item("code")
                createDefProperty.Item("checked") = False
                Me.dtObjectPropertyDef.Rows.Add(createDefProperty)
                ' A loaded property row becomes Deleted, a change Save passes on, while one added
                ' this session simply vanishes.
                object_property_row.Delete()

            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub UnselectProperty()
        Try

            If Me.ViewObjectProperty.SelectedRowsCount = 0 Then Exit Sub

            ' Only the first selected row is moved, even when several are selected.
            Dim selectedRow As Integer = Me.ViewObjectProperty.GetSelectedRows(0)
            Dim currentRowObjectProperty As DataRow = Me.ViewObjectProperty.GetDataRow(selectedRow)

            Dim createDefProperty As DataRow = Me.dtObjectPropertyDef.NewRow
            createDefProperty.Item("id") = currentRowObjectProperty.Item("def_id")
            createDefProperty.Item("name") = currentRowObjectProperty.Item("name")
            createDefProperty.Item("code") = currentRowObjectProperty.Item("code")
            createDefProperty.Item("checked") = False
            Me.dtObjectPropertyDef.Rows.Add(createDefProperty)
            ' Deleting removes the row from the grid's view, as in UnselectAllProperties.
            currentRowObjectProperty.Delete()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#Region "Event"

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Me.Save()
    End Sub

    Private Sub pb_select_all_Click(sender As Object, e As EventArgs) Handles pb_select_all.Click
        Me.SelectAllProperties()
    End Sub

    Private Sub pb_unselect_all_Click(sender As Object, e As EventArgs) Handles pb_unselect_all.Click
        Me.UnselectAllProperties()
    End Sub

    Private Sub pb_unselect_Click(sender As Object, e As EventArgs) Handles pb_unselect.Click
        Me.UnselectProperty()
    End Sub

    Private Sub pb_select_Click(sender As Object, e As EventArgs) Handles pb_select.Click
        Me.SelectCheckedProperties()
    End Sub

    Private Sub frmObjectProperty_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Initialize()
    End Sub

    Private Sub check_object_property_EditValueChanged(sender As Object, e As EventArgs) Handles check_object_property.EditValueChanged
        ' PostEditor pushes the checkbox value into the row at once, so a tick counts for
        ' SelectCheckedProperties without the user leaving the cell.
        If Me.viewObjectPropertyDef.PostEditor Then
            Me.viewObjectPropertyDef.UpdateCurrentRow()
        End If
    End Sub

#End Region

End Class
