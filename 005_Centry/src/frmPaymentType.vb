Public Class frmPaymentType
        Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
            ' Validation stops at the first empty field and puts the cursor there, so nothing is
            ' saved until both name and code are filled.
            If Naziv.Text = "" Then
                MsgBox("Upišite naziv")
                Naziv.Focus()
                Exit Sub
            End If

            If Code.Text = "" Then
                MsgBox("Upišite oznaku")
                Code.Focus()
                Exit Sub
            End If

        Dim actionMode As eActionMode
        ' An empty primary key marks a new record; the mode is read before saving, so the log
        ' shows the record's state before the save.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative result from Save counts as failure, so the event log is skipped and the
        ' dialog stays open.
        If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) >= 0 Then

            CreateEventLog(DataObjectType.PaymentType, actionMode, CLng(TM.PrimaryKeyValue), 0L, "")

            ' Setting DialogResult closes a form shown modally and returns OK to the caller.
            DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind

    End Sub
End Class
