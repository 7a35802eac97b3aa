' Saves the record only when a name is entered, picks insert or update by whether a primary key
' exists, then logs the action and closes the dialog with OK.
Imports ObdaBex.Workspace
Imports ObdaBex.Database

Public Class frmImplementationActivity

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        ' Mode is captured before saving, while an empty key still marks a new record.
        Dim action As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If

        ' A negative result means failure: nothing is logged and the dialog stays open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.ImplementationActivity, action, CLng(TM.PrimaryKeyValue), 0, "")
            DialogResult = DialogResult.OK
        End If
    End Sub
End Class
