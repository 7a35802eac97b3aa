''' <summary>
''' Edits one tariff calculation type through TM: new records default to the logged user and start
''' active, and saving requires a valid name.
''' </summary>
Public Class frmTariffCalculationType
    Private Sub pb_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_save.Click
        Try
            If IsFieldValueValidWithMessage(Me.txtName) = False Then
                Me.txtName.Focus()
                Exit Sub
            End If

            ' A negative save result leaves the dialog open without returning OK.
            If Me.TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As System.Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' An empty primary key means a new record, so only new records get the logged user as
        ' default.
        If Me.TM.PrimaryKeyValue = "" Then
            Me.TM.SettmDefaultValue(Me.UserId, LoggedUserID)
        End If
    End Sub

    Private Sub TM_TM_Post_Bind(ByVal source As System.Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        If Me.TM.PrimaryKeyValue = "" Then
            Me.check_active.EditValue = True
        End If
    End Sub
End Class
