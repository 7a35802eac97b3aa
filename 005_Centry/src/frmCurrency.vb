''' <summary>
''' Validates the name, saves the currency record through the transaction manager, logs the save as
''' an insert or update, and closes the dialog with OK.
''' </summary>
Public Class frmCurrency

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(Naziv) Then
            Dim actionMode As eActionMode
            ' The mode is decided before saving, because an empty key at this point marks a new
            ' record.
            If TM.PrimaryKeyValue <> "" Then
                actionMode = eActionMode.UPDATE
            Else
                actionMode = eActionMode.INSERT
            End If
            ' A negative result skips the log and leaves the dialog open.
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.SAVE) >= 0 Then
                CreateEventLog(DataObjectType.Currency, actionMode, CLng(TM.PrimaryKeyValue), 0L, "")
                MyBase.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

End Class
