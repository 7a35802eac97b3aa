' Requires a name, saves the settlement type through TM, then logs it as an insert or update and
' closes the dialog with OK.
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Public Class frmSettlementType

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv", MsgBoxStyle.OkOnly)
            Naziv.Focus()
            Exit Sub
        End If
        Dim action As eActionMode
        ' The mode is set before saving: an empty primary key marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If
        ' A negative Save result writes no log entry and leaves the dialog open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.SettlementType, action, CLng(TM.PrimaryKeyValue), 0, "")
            DialogResult = DialogResult.OK
        End If
    End Sub


End Class
