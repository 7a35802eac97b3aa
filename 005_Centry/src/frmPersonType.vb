''' <summary>
''' Saves a person-type record: it validates Naziv, saves through TM, logs an insert or update event
''' with the resulting key, then closes the dialog with OK.
''' </summary>
Public Class frmPersonType

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(Naziv) = False Then
            Naziv.Focus()
            Exit Sub
        End If

        Dim aAzione As eActionMode
        Dim nRet As Long

        ' The mode is decided before saving, because after an insert the key is presumably filled.
        If TM.PrimaryKeyValue <> "" Then
            aAzione = eActionMode.UPDATE
        Else
            aAzione = eActionMode.INSERT
        End If
        nRet = TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save)
        ' A negative result skips logging and leaves the form open.
        If nRet >= 0 Then
            CreateEventLog(DataObjectType.PersonType, aAzione, CLng(TM.PrimaryKeyValue), 0, "")
            DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
    End Sub

End Class
