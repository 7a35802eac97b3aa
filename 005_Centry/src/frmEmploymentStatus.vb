' Saves an employment status entered in this dialog: a blank name is refused, then TM saves and,
' on success, the insert or update is logged and the dialog returns OK.
Imports ObdaBex.Workspace
Imports ObdaBex.Database

Public Class frmEmploymentStatus

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        ' A name made only of spaces counts as empty.
        If Naziv.Text.Trim() = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        ' Chosen before the save, since the key is read again afterwards for the log.
        Dim ActionMode As eActionMode
        'ovo će biti UPDATE ako se edita
        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If
        ' A negative result means the save failed, so nothing is logged and the dialog stays open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.EmploymentStatus, ActionMode, TM.PrimaryKeyValue, 0, "")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
