''' <summary>
''' Validates the name, saves the record, logs the save and closes the dialog with OK.
''' </summary>
Public Class frmCity
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        ' Decided before saving: an empty primary key means a new record, so INSERT.
        Dim mode As eActionMode
        If (TM.PrimaryKeyValue <> "") Then
            mode = eActionMode.UPDATE
        Else
            mode = eActionMode.INSERT
        End If

        ' A negative result means the save failed, so nothing is logged and the dialog stays open.
        If (TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save)) >= 0 Then
            CreateEventLog(DataObjectType.City, mode, TM.PrimaryKeyValue, 0, "")
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
