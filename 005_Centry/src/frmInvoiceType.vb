' Validates the name, saves through the transaction manager, logs the insert or update and closes
' with OK; new records get the logged-in user as a default.
Imports ObdaBex.Database

Public Class frmInvoiceType

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        If IsFieldValueValidWithMessage(txtName) Then
            Dim action As eActionMode
            ' Mode is read before saving, while an empty key still marks a new record.
            If (TM.PrimaryKeyValue <> "") Then
                action = eActionMode.UPDATE
            Else
                action = eActionMode.INSERT
            End If
            ' A negative Save result leaves the form open without logging.
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then Return

            CreateEventLog(DataObjectType.InvoiceType, action, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        If (TM.PrimaryKeyValue = "") Then
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
        End If
    End Sub
End Class
