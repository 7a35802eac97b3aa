''' <summary>
''' Checks that the name is filled in, then saves the record through TM; only a non-negative save
''' result logs the event as an insert or update and closes the dialog with OK.
''' </summary>
Public Class frmRealEstateType
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click

        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim ACTION As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            ACTION = eActionMode.UPDATE
        Else
            ACTION = eActionMode.INSERT
        End If

        ' A negative result leaves the form open and writes no log entry.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.RealEstateType, ACTION, TM.PrimaryKeyValue, 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
