''' <summary>
''' Saves a contact strategy through TM; on success it logs an insert or update event and closes
''' with OK.
''' </summary>
Public Class frmContactStrategy
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If
        Dim actionMode As eActionMode
        ' The mode is chosen before saving, since an empty key here marks a new record.
        If Not TM.PrimaryKeyValue = "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative result leaves the form open and writes no log entry.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.ContactStrategy, actionMode, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = DialogResult.OK
        End If
  
    End Sub
End Class
