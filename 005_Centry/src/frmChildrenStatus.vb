''' <summary>
''' Saves a children-status record only after checking that its name is filled in, logs the save as
''' an insert or an update, and closes the dialog with OK when it succeeds.
''' </summary>
Public Class frmChildrenStatus

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        ' The mode is chosen before saving, because an empty key marks a new record.
        Dim actmode As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            actmode = eActionMode.UPDATE
        Else
            actmode = eActionMode.INSERT
        End If

        ' Any negative result leaves the dialog open and writes no log.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.ChildrenStatus, actmode, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

End Class
