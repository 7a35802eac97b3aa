' Validates and saves a documentation type record through TM, a transaction manager that loads and
' saves the form's data. Saving requires a name and a code, chooses insert or update by whether TM
' already holds a primary key, then logs the event and closes the dialog with OK.
Imports Centry
Imports DevExpress.XtraEditors

Public Class frmDocumentationType

    Private Sub pb_save_Click(sender As System.Object, e As System.EventArgs) Handles pb_save.Click

        If Me.txtName.Text = "" Then
            MsgBox("Upišite naziv")
            Me.txtName.Focus()
            Exit Sub
        End If

        If Me.txtCode.Text = "" Then
            MsgBox("Upišite oznaku")
            Me.txtCode.Focus()
            Exit Sub
        End If

        Dim ActionMode As eActionMode

        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If

        ' A negative result counts as failure, so the form stays open and no event is logged.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.SAVE) >= 0 Then
            mdlFunctions.CreateEventLog(mdlEnumerators.DataObjectType.DocumentationType, ActionMode, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        ' An empty primary key means a new record, so only new records get UserId defaulted to the
        ' logged-in user.
        If TM.PrimaryKeyValue = "" Then
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
        End If

    End Sub

End Class
