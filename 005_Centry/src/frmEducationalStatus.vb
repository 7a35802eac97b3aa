''' <summary>
''' Validates the name field, saves the educational status record through TM, logs whether it was an
''' insert or an update, and closes the form with OK once the save succeeds.
''' </summary>
Public Class frmEducationalStatus
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim action As eActionMode
        ' The mode is chosen before saving, so an empty key, meaning no existing record, is logged
        ' as an insert.
        If TM.PrimaryKeyValue <> "" Then
            action = eActionMode.UPDATE
        Else
            action = eActionMode.INSERT
        End If

        ' A negative result means the save failed, so no log entry is written and the dialog stays
        ' open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.EducationalStatus, action, CLng(TM.PrimaryKeyValue), 0, "")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
