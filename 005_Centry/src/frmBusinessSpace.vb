' Form that validates and saves a record, closing with OK on success; load and pre-bind handlers
' set defaults while the primary key value is empty.
Imports ObdaBex.Database
Imports ObdaBex.Workspace

Public Class frmBusinessSpace

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Try
            If IsFieldValueValidWithMessage(txtName, txtCode) = False Then
                Exit Sub
            End If

            If TM.PrimaryKeyValue = "" Then
            End If

            ' A negative result stops here without setting DialogResult, so the form stays open.
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then
                Exit Sub
            End If

            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As System.Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        If TM.PrimaryKeyValue = "" Then
            ' Sets the logged-in user's ID as the UserId default before binding.
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
        End If
    End Sub

    Private Sub frmBusinessSpace_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If TM.PrimaryKeyValue = "" Then
            ' The active check box starts ticked when the primary key value is empty.
            check_active.EditValue = True
        End If
    End Sub

End Class
