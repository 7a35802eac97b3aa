' Edits one payment device record through the TM transaction manager: while the primary key is
' empty, load and pre-bind fill in defaults, and save checks the name and code, saves, then closes
' the dialog with OK.
Imports ObdaBex.Workspace
Public Class frmPaymentDevice

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Try
            If Not IsFieldValueValidWithMessage(txtName, txtCode) Then Exit Sub

            If TM.PrimaryKeyValue = "" Then

            End If

            ' A negative result exits here, so the form stays open and DialogResult is not set.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(UserId, LoggedUserID)
        End If
    End Sub

    Private Sub frmPaymentDevice_Load(sender As Object, e As EventArgs) Handles Me.Load
        If TM.PrimaryKeyValue = "" Then
            check_active.EditValue = True
        End If
    End Sub

End Class
