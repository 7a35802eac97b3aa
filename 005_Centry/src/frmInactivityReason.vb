''' <summary>
''' Validates the reason name, saves the record through TM, logs whether it was an insert or an
''' update, and closes with OK on success.
''' </summary>
Public Class frmInactivityReason

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv razloga.")
            Naziv.Focus()
            Exit Sub
        End If

        Dim action As eActionMode
        ' Checked before saving: an empty primary key means a new record (INSERT).
        If Me.TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If
        ' A negative result means the save failed, so nothing is logged and the dialog stays open.
        If Me.TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then
        Else
            CreateEventLog(DataObjectType.InactivityReason, action, Me.TM.PrimaryKeyValue, 0, "")
            Me.DialogResult = DialogResult.OK
        End If


    End Sub
End Class
