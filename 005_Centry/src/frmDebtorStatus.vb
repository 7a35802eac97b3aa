' Checks that a name is entered, saves the debtor status through TM, logs whether it was inserted
' or updated, then closes the dialog with OK.
Imports ObdaBex.Workspace
Imports ObdaBex.Database

Public Class frmDebtorStatus

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        'Provjere integriteta
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim ActionMode As eActionMode

        ' Chosen before saving, since an empty key beforehand marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            ActionMode = eActionMode.UPDATE
        Else
            ActionMode = eActionMode.INSERT
        End If

        ' A negative result stops here, so nothing is logged and the dialog stays open.
        If TM.Command(TransactionManager.CommandType.SAVE) < 0 Then Exit Sub

        'Insert u eventlog
        CreateEventLog(DataObjectType.DebtorStatus, ActionMode, CLng(TM.PrimaryKeyValue), 0, "")

        Me.DialogResult = DialogResult.OK
    End Sub

End Class
