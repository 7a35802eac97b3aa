' Edits a contact result record through TM, together with its outcome names shown in a grid. After
' each bind, the current record's outcomes are loaded into OutcomeTB. Delete actions remove
' selected grid rows from that table. Save checks the name, saves through TM, logs the event, then
' writes OutcomeTB linked to the saved id.
Imports ObdaBex.Database

Public Class frmContactResult
    Private OutcomeTB As DataTable = Nothing

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            ShowMessage("Odredite naziv.", "")
            Naziv.Focus()
            Exit Sub
        End If

        ' Chosen before saving, because an insert gives TM a primary key and would otherwise be
        ' logged as an update.
        Dim ActionMode As eActionMode = IIf(TM.PrimaryKeyValue <> "", eActionMode.UPDATE, eActionMode.INSERT)

        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.ContactResult, ActionMode, CLng(TM.PrimaryKeyValue), 0, "")

            Dim tmpTable As DataTable = Nothing
            tmpTable = OutcomeTB
            ' Sets contact_result_id on every outcome row, so rows added while the record was new
            ' get linked to the new id.
            ObdaBex.Functions.Functions.FillDataColumnWithValue(tmpTable, "contact_result_id", CInt(TM.PrimaryKeyValue))
            Common.UpdateDataTable("contact_result_outcome", tmpTable, "", Nothing, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)

            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        'ucitaj ishode
        Dim q As String = "SELECT id, contact_result_id, name " &
                        "FROM contact_result_outcome " &
                        "WHERE contact_result_id=" & If(TM.PrimaryKeyValue = "", "NULL", CLng(TM.PrimaryKeyValue).ToString())

        OutcomeTB = Common.GetDataTable(q)
        gridOutcome.DataSource = OutcomeTB
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        DeleteOutcome()
    End Sub

    Private Sub DeleteOutcome()
        If viewOutcome.SelectedRowsCount > 0 Then
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Changes only the bound OutcomeTB; the database sees it when Save passes the
                ' table on.
                viewOutcome.DeleteSelectedRows()
            End If
        End If
    End Sub

    Private Sub ViewOutcome_KeyDown(sender As Object, e As KeyEventArgs) Handles viewOutcome.KeyDown
        If e.KeyCode = Keys.Delete Then
            DeleteOutcome()
        End If
    End Sub
End Class
