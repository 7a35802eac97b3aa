''' <summary>
''' Edits a tax record together with its tax_rate rows. Binding the record loads its rate rows into
''' the grid. Saving writes the record, logs the event, stamps every rate row with the record's id
''' and then writes the rate table.
''' </summary>
Public Class frmTax
    Dim tbStopa As DataTable = Nothing

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(Naziv) Then
            Dim eActionMode As eActionMode
            ' The mode is chosen before Save, because an empty key at this point marks a record
            ' that has not been inserted yet.
            If TM.PrimaryKeyValue <> "" Then
                eActionMode = eActionMode.UPDATE
            Else
                eActionMode = eActionMode.INSERT
            End If
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
                CreateEventLog(mdlEnumerators.DataObjectType.Tax, eActionMode, CType(TM.PrimaryKeyValue, Long), 0, String.Empty)
                ' This runs only after a successful Save, so a newly inserted record already has
                ' the id its rate rows need.
                ObdaBex.Functions.Functions.FillDataColumnWithValue(tbStopa, "tax_id", GetDataId(TM.PrimaryKeyValue))
                Common.UpdateDataTable("tax_rate", tbStopa)
                DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub PrepareTaxRate()
        ' When GetDataId returns nothing, the query falls back to tax_id 0.
        Dim sSQL As String = "SELECT * FROM tax_rate WHERE tax_id=" & If(GetDataId(TM.PrimaryKeyValue), 0).ToString
        tbStopa = Common.GetDataTable(sSQL)
        Grid.DataSource = tbStopa
    End Sub

    Private Sub TM_TM_Post_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        PrepareTaxRate()
    End Sub

End Class
