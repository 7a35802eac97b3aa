Imports ObdaBex.Database

Public Class frmAnalysisBITemplate

    'variable declarations
    Private viewName As String

    'form constructor
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim cbx As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        cbx.Items.AddRange(New String() {"B", "N", "D", "T", "C"})
        grd_template_fields.RepositoryItems.Add(cbx)
        type.ColumnEdit = cbx

    End Sub

    'transaction manager event
    Private Sub TM_TM_Post_Bind(ByVal source As System.Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind

        Dim id As String = TM.PrimaryKeyValue

        If id <> "" Then

            'prepare query
            Dim query As String = ""
            query = "SELECT * FROM Bi_template_field WHERE template_id = " + id

            'get template fields
            Dim dt_template_field As DataTable = Common.GetDataTable(query)

            'bind data
            grd_template_fields.DataSource = dt_template_field

            Me.Text = "Uredi predložak"

        Else

            Me.Text = "Novi predložak"

        End If

    End Sub

    'handles "take fields" operation
    Private Sub pb_get_fields_Click(sender As Object, e As System.EventArgs) Handles pb_get_fields.Click

        Try

            'reset the grid
            grd_template_fields.DataSource = Nothing

            'prepare template fields query
            Dim query As String = "SELECT TOP 0 * FROM Bi_template_field"

            'get template field data
            Dim dt_template_fields As DataTable = Nothing
            dt_template_fields = Common.GetDataTable(query)

            'prepare data query
            Dim tableName As String = Convert.ToString(txt_view_name.EditValue)
            query = "SELECT TOP 0 * FROM " & tableName

            Try

                'make sure the given name resolves to an existing database object
                Dim existsQuery As String = "SELECT CASE WHEN OBJECT_ID(N'" & tableName.Replace("'", "''") & "') IS NULL THEN 0 ELSE 1 END"
                If Common.GetSingleValue(existsQuery) = 0 Then
                    MessageBox.Show("Navedena tablica ne postoji.")
                    Exit Sub
                End If

                'get data
                Dim dt_data As DataTable = Common.GetDataTable(query)

                'prepare query (dynamic template id generator)
                query = "SELECT IDENT_CURRENT ('dbo.Bi_template') AS Current_Identity"
                Dim maxID As Integer = Common.GetSingleValue(query)

                'add fields to template
                Dim template_row As DataRow
                For Each dataCol As DataColumn In dt_data.Columns

                    template_row = dt_template_fields.NewRow
                    template_row("field_name") = dataCol.ColumnName
                    template_row("caption") = dataCol.ColumnName
                    template_row("type") = GetFieldType(dataCol.DataType.ToString)
                    template_row("ranged_value") = False
                    template_row("filter_level") = 0
                    template_row("filter") = False

                    If TM.PrimaryKeyValue <> "" Then
                        template_row("template_id") = TM.PrimaryKeyValue
                    Else
                        template_row("template_id") = maxID + 1
                    End If

                    dt_template_fields.Rows.Add(template_row)

                Next

                'bind new template fields
                grd_template_fields.DataSource = dt_template_fields

                'save view for later savings
                viewName = txt_view_name.EditValue

            Catch ex As Exception

                MessageBox.Show("Navedena tablica ne postoji.")

            End Try

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    'get template field type
    Private Function GetFieldType(ByVal type As String) As Object

        Dim field_type As String = ""

        If type.Equals("System.Boolean") Then
            field_type = "B"
        ElseIf type.Equals("System.Int32") Then
            field_type = "N"
        ElseIf type.Equals("System.Int64") Then
            field_type = "N"
        ElseIf type.Equals("System.Decimal") Then
            field_type = "N"
        ElseIf type.Equals("System.Double") OrElse type.Equals("System.Single") OrElse type.Equals("System.Int16") OrElse type.Equals("System.Byte") Then
            field_type = "N"
        ElseIf type.Equals("System.String") Then
            field_type = "T"
        ElseIf type.Equals("System.DateTime") Then
            field_type = "D"
        End If

        Return field_type

    End Function

    'handles row deletion
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown

        'on CANC press
        If e.KeyCode = Keys.Delete Then

            'get current grid
            Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = sender

            'delete current row
            grid.DeleteRow(grid.FocusedRowHandle)

        End If

    End Sub

    'handles template save operation
    Private Sub pb_save_template_Click(sender As Object, e As EventArgs) Handles pb_save_template.Click

        'template key before the save (empty for a new template), restored when the save is undone
        Dim templateID As String = TM.PrimaryKeyValue

        Try

            'restore the saved view
            txt_view_name.EditValue = viewName

            'id template already exist
            If Common.GetSingleValue("SELECT id FROM Bi_template WHERE name = '" & txt_name.Text.Replace("'", "''") & "'") <> 0 And TM.PrimaryKeyValue = "" Then

                MessageBox.Show("NAZIV PREDLOŠKA VEĆ POSTOJI.")

            ElseIf txt_name.Text = "" Then

                'show error when miss template creation fields
                MessageBox.Show("UPIŠITE NAZIV PREDLOŠKA.")

            ElseIf txt_view_name.Text = "" Then

                'show error when miss template creation fields
                MessageBox.Show("UPIŠITE NAZIV TABLICE")

            ElseIf grd_template_fields.DataSource Is Nothing Then

                'show error when miss template creation fields
                MessageBox.Show("UNESITE POLJA ZA PRIKAZ.")

            Else

                'set the correct action mode
                Dim mode As mdlEnumerators.eActionMode
                If TM.PrimaryKeyValue <> "" Then
                    mode = mdlEnumerators.eActionMode.UPDATE
                Else
                    mode = mdlEnumerators.eActionMode.INSERT
                End If

                'begin transaction (the template record and its fields are saved together)
                Common.BeginTransaction()

                'try to insert/update template record
                If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then
                    Common.RollbackTransaction()
                    Exit Sub
                End If

                'link fields to the saved template
                For Each field_row As DataRow In CType(grd_template_fields.DataSource, DataTable).Rows
                    If field_row.RowState <> DataRowState.Deleted AndAlso Convert.ToString(field_row("template_id")) <> TM.PrimaryKeyValue Then field_row("template_id") = TM.PrimaryKeyValue
                Next

                'update fields data
                Common.UpdateDataTable("Bi_template_field", grd_template_fields.DataSource, "id", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)

                'reset layout (to force specific grid/chart load in template/execution filtering form)
                Dim query As String = "UPDATE Bi_layout SET grid_layout = null, chart_layout = null WHERE template_id = " & TM.PrimaryKeyValue
                Common.ExecuteSQL(query)

                'commit
                Common.CommitTransaction()

                'close window setting dialog result
                DialogResult = DialogResult.OK

                'create event log
                CreateEventLog(mdlEnumerators.DataObjectType.BITemplate, mode, TM.PrimaryKeyValue, 0L, "")

            End If

        Catch ex As Exception

            'undo the template record and its fields; a new template drops the key of its undone row
            Common.RollbackTransaction()
            TM.PrimaryKeyValue = templateID
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    'closes the window with cancel result
    Private Sub pb_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_cancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    'form loading handlers
    Private Sub frmAnalysisBITemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'get the current filter on view
        If IsDBNull(txt_view_name.EditValue) = False Then viewName = txt_view_name.EditValue

        'create event log for UPDATE and OPEN mode
        If TM.PrimaryKeyValue <> "" Then
            CreateEventLog(mdlEnumerators.DataObjectType.BITemplate, mdlEnumerators.eActionMode.OPEN, TM.PrimaryKeyValue, 0L, "")
        End If

    End Sub

End Class
