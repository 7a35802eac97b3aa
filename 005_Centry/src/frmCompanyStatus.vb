' Checks that a name is entered, saves, and picks insert or update by whether TM.PrimaryKeyValue
' is empty. On success it logs the event and closes the dialog with OK.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmCompanyStatus

    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim actionMode As eActionMode

        ' The mode is chosen before saving, so the log records the key as it stood beforehand.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative result skips logging and leaves the dialog open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.CompanyStatus, actionMode, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
