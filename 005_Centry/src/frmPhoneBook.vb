' Validates the name field, saves the phone book record, logs the save as an insert or update, and
' closes the dialog with OK on success.
Imports ObdaBex.Database

Public Class frmPhoneBook

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(Naziv) = False Then Exit Sub

        Dim mode As eActionMode

        ' The mode is chosen before saving, while an empty primary key still marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            mode = eActionMode.UPDATE
        Else
            mode = eActionMode.INSERT
        End If
        ' A negative save result skips logging and leaves the dialog open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.PhoneBook, mode, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
