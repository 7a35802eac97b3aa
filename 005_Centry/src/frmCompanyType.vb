''' <summary>
''' Saves a company type after requiring a non-empty name, then logs the save and closes the dialog
''' with OK.
''' </summary>
Public Class frmCompanyType

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If Naziv.Text = "" Then
            MsgBox("Upišite naziv")
            Naziv.Focus()
            Exit Sub
        End If

        ' The mode is fixed before saving: an empty key value means insert.
        Dim eAction As eActionMode
        If TM.PrimaryKeyValue <> "" Then
            eAction = eActionMode.UPDATE
        Else
            eAction = eActionMode.INSERT
        End If

        ' Only a result of zero or more counts as success and triggers the log.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then
            CreateEventLog(DataObjectType.CompanyType, eAction, CLng(TM.PrimaryKeyValue), 0L, "")
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
