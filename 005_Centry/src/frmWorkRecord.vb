' Checks the date, employee and hours fields before saving, so the dialog closes with OK only
' after a non-negative Save result; new records take the logged-in user ID as a default.
Imports ObdaBex.Functions
Imports ObdaBex.Database
Public Class frmWorkRecord

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click

        Try
            ' Fields are checked in this order, and the first invalid one gets focus and ends the
            ' save.
            If Not IsFieldValueValidWithMessage(date_work_date) Then
                date_work_date.Focus()
                Exit Sub
            End If

            If Not IsFieldValueValidWithMessage(chooser_employee) Then
                chooser_employee.Focus()
                Exit Sub
            End If

            If Not IsFieldValueValidWithMessage(spin_work_hour) Then
                spin_work_hour.Focus()
                Exit Sub
            End If

            Select Case TM.PrimaryKeyValue
                Case ""
                    'Insert
            End Select

            ' A negative result returns early, leaving DialogResult unset so the form stays open.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub
            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' An empty key value marks an insert, so only new records get the user default.
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(Me.UserId, CStr(LoggedUserID))
        End If
    End Sub

End Class
