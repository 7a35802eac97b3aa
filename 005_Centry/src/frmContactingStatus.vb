''' <summary>
''' Edits one contacting status record through the transaction manager TM, where an empty primary
''' key marks a new record. New records get a default before binding and start as active. Saving
''' requires a name, then logs an insert or update event and closes the dialog with OK.
''' </summary>
Public Class frmContactingStatus

    Private Sub frmContactingStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If TM.PrimaryKeyValue = "" Then

            checkActive.EditValue = True

        End If

    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        Try

            If Not IsFieldValueValid(txtName) Then

                MsgBox("Upišite naziv statusa.")

                Exit Sub

            End If

            Dim actMode As eActionMode

            ' The mode is chosen before Save runs, so it reflects whether the key existed
            ' beforehand.
            If TM.PrimaryKeyValue <> "" Then

                actMode = eActionMode.UPDATE

            Else

                actMode = eActionMode.INSERT

            End If

            ' A negative result aborts without logging, and the form stays open.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

            Call CreateEventLog(DataObjectType.ContactingStatus, actMode, CLng(TM.PrimaryKeyValue), 0, "")

            DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception

            Call Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

        If TM.PrimaryKeyValue = "" Then

            ' Only new records receive this default; existing records keep their stored value.
            TM.SettmDefaultValue(UserId, LoggedUserID)

        End If

    End Sub

End Class
