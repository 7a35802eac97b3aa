' Requires a name, saves through TM, and on success logs an insert or update event and closes the
' dialog with OK.
Imports ObdaBex.Database

Public Class frmImportanceStatus
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Me.Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Me.Naziv.Focus()
            Exit Sub
        End If

        Dim eAction As eActionMode
        ' The mode is fixed before saving: an empty key means insert.
        If TM.PrimaryKeyValue <> "" Then
            eAction = eActionMode.UPDATE
        Else
            eAction = eActionMode.INSERT
        End If

        ' A negative result skips logging and leaves the dialog open.
        If TM.Command(TransactionManager.CommandType.Save) >= 0 Then

            CreateEventLog(DataObjectType.ImportanceStatus, eAction, CLng(TM.PrimaryKeyValue), 0L, "")

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
