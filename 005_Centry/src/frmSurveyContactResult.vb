''' <summary>
''' Requires a name, saves the record, logs it as an insert or update and closes the dialog with OK.
''' </summary>
Public Class frmSurveyContactResult
    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then ShowMessage("Odredite naziv.", "") : Naziv.Focus() : Exit Sub
        Dim actionMode As eActionMode
        ' Read before saving: an empty key marks a new record.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If
        ' A negative result leaves the dialog open and unlogged.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.SurveyContactResult, actionMode, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
