''' <summary>
''' Saves a marital status entry: an empty name is refused, the action counts as an update when TM
''' already holds a key value and as an insert otherwise, and only a non-negative save result logs
''' it and returns OK.
''' </summary>
Public Class frmMaritalStatus

#Region "Load & Close"

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If (Naziv.Text = "") Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        Dim iActionMode As eActionMode
        If TM.PrimaryKeyValue <> "" Then iActionMode = eActionMode.UPDATE Else iActionMode = eActionMode.INSERT
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.MaritalStatus, iActionMode, CLng(TM.PrimaryKeyValue), 0, "")
            DialogResult = DialogResult.OK
        End If
    End Sub

#End Region

End Class
