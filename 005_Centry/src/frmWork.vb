' Handles the save button: requires a name, saves through TM, then logs the insert or update and
' closes the dialog with OK.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports ObdaBex.Database
Imports DevExpress.XtraEditors

Public Class frmWork
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim Action As eActionMode
        Dim lr As Long
        ' The mode is chosen before saving; an empty primary key means a new record.
        If TM.PrimaryKeyValue <> "" Then
            Action = eActionMode.UPDATE
        Else
            Action = eActionMode.INSERT
        End If

        lr = TM.Command(TransactionManager.CommandType.Save)
        ' On a negative result nothing is logged and the dialog stays open.
        If lr >= 0 Then
            CreateEventLog(DataObjectType.Work, Action, TM.PrimaryKeyValue, 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
