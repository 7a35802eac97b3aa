' Shows the import status of one external import record and lets the user import it into a chosen
' project or deactivate it. When the transaction manager binds a record, the form reads
' vwExternalImport into labels and two flags. Visiblity derives button states and the project
' picker's lock from those flags, and runs again whenever the picked project changes. Deactivating
' sets active to 0 instead of deleting the row. Importing calls the ImportFromExternal procedure
' inside a transaction, and both actions close the form with OK on success.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Functions
Imports DevExpress.XtraEditors

Public Class frmImportLegalProfessionalEdit

    ''' <summary>
    ''' Until a record binds, these defaults make the controls behave as for an active record that
    ''' has not been imported.
    ''' </summary>
    Dim bImported As Boolean = False
    Dim bActive As Boolean = True

    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        Try
            Dim params() As DatabaseLayerParameter = Nothing
            Dim sql As String = ""
            AddDabaseLayerParameter(params, "id", Types.DatabaseLayerDBType.Number, CLng(TM.PrimaryKeyValue))
            sql = "SELECT * FROM vwExternalImport WHERE id=@id"

            Dim dr As DataRow = Common.GetDataRow(sql, params)
            ' With no matching row, the labels and flags keep their previous values and Visiblity
            ' is not called.
            If (dr Is Nothing) Then Return

            bImported = DBNullBool(dr("imported"))
            bActive = DBNullBool(dr("active"))

            LabelImported.Text = IIf(bImported, "Da", "Ne")

            If TypeOf dr("import_date") Is DBNull Then
                LabelImportDate.Text = ""
            Else
                LabelImportDate.Text = Format(dr("import_date"), "dd.MM.yyyy")
            End If
            LabelImportUser.Text = DBNullStr(dr("user_name"))


            LabelActive.Text = IIf(bActive, "Da", "Ne")

            Visiblity()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub Visiblity()
        Try
            pb_import.Visible = bActive
            ' Example: an active record that is not imported shows both buttons, and import is
            ' enabled only once a project is picked. An imported record hides delete and shows
            ' import disabled.
            pb_delete.Visible = (Not bImported) And bActive
            pb_import.Enabled = (Not bImported) And bActive And ImportProject.ID.HasValue
            ' Only this code locks the picker, and nothing here unlocks it again.
            If Not bActive OrElse bImported Then
                ImportProject.CentryReadOnly = True
                ImportProject.CentryReadOnlyShowLabel = True
                ImportProject.CentryEnabledEntry = False
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ImportProject_OnIdChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportProject.OnIdChanged
        Visiblity()
    End Sub

    Private Sub pb_delete_Click(sender As Object, e As EventArgs) Handles pb_delete.Click
        Try
            ' Any answer other than Yes leaves the record unchanged.
            If XtraMessageBox.Show("Obrisati importni predložak?", "Brisanje", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Return

            Dim params() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(params, "id", Types.DatabaseLayerDBType.Number, CLng(TM.PrimaryKeyValue))
            Dim sql As String = "UPDATE External_import_head SET active=0 WHERE id=@id"
            Common.ExecuteSQL(sql, params)

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_import_Click(sender As Object, e As EventArgs) Handles pb_import.Click
        If (Import()) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Function Import() As Boolean
        Try
            Dim id As Long? = CLng(TM.PrimaryKeyValue)
            ' CLng always yields a value, so this check in effect requires a picked project.
            ' Returning False keeps the form open.
            If (Not id.HasValue OrElse Not ImportProject.ID.HasValue) Then Return False

            Dim params() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(params, "id", Types.DatabaseLayerDBType.Number, id)
            AddDabaseLayerParameter(params, "project_id", Types.DatabaseLayerDBType.Number, ImportProject.ID)

            Common.BeginTransaction()

            Common.ExecuteProc("ImportFromExternal", params)

            Common.CommitTransaction()
            Return True

        Catch ex As Exception
            ' Rolls back whatever the procedure wrote before failing. The error is shown and the
            ' form stays open.
            Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return False
        End Try
    End Function

End Class
