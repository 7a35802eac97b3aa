''' <summary>
''' Form whose save button demands a non-empty name, saves through TM, logs the event and closes
''' with OK.
''' </summary>
Public Class frmAssetsType

	Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
		If Naziv.Text = "" Then
			MsgBox("Upišite naziv")
            Naziv.Focus()
            Return
        End If

		' The mode is taken before saving: an empty key means INSERT, otherwise UPDATE.
		Dim ActionMode As eActionMode
		If TM.PrimaryKeyValue <> "" Then
			ActionMode = eActionMode.UPDATE
		Else
			ActionMode = eActionMode.INSERT
		End If

        ' A negative result skips the log entry and leaves the form open.
        If (TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0) Then
            CreateEventLog(DataObjectType.AssetsType, ActionMode, TM.PrimaryKeyValue, 0, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
	End Sub

End Class
