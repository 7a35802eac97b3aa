' Saves an interest exception record after checking both date fields, then logs the save as an
' insert or update and closes the form with OK. Before binding a new record, the logged-in user's
' ID is set as the default user ID.
Imports Centry
Public Class frmInterestException

#Region " Form Event "

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click

        Try

            If Not IsFieldValueValidWithMessage(DateFrom) Then Exit Sub
            If Not IsFieldValueValidWithMessage(DateTo) Then Exit Sub

            ' The mode is chosen before saving because an empty primary key marks a new record.
            Dim action As eActionMode
            If TM.PrimaryKeyValue <> "" Then
                action = eActionMode.UPDATE

            Else
                action = eActionMode.INSERT
            End If


            ' A negative save result leaves the form open and writes no log entry.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

            CreateEventLog(DataObjectType.InterestException, action, CLng(TM.PrimaryKeyValue), 0, "")

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As System.Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
        End If
    End Sub


#End Region

End Class
