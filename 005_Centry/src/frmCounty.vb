''' <summary>
''' Saves a county record through TM once a non-empty name is entered, logs the action as an insert
''' or update event, and closes the dialog with OK on success.
''' </summary>
Public Class frmCounty
    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            ShowMessage("Upišite naziv", "")
            Naziv.Focus()
            Exit Sub
        End If
        Dim action As eActionMode
        ' An empty key marks a new record, so the mode is decided before the save.
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If
        ' A negative save result skips logging and leaves the dialog open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.County, action, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
