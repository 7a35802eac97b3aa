' Checks that a holiday date and name are entered, saves through the form's transaction manager,
' and closes the dialog with OK only after a successful save.
Imports Centry.Errors

Public Class frmHoliday

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click

        Try
            'kontrola podataka
            If Me.dpHolidayDate.EditValue Is Nothing OrElse String.IsNullOrEmpty(Me.dpHolidayDate.EditValue.ToString) Then
                MsgBox("Odredite datum praznika.", MsgBoxStyle.Critical)
                Return
            End If

            If String.IsNullOrWhiteSpace(Me.txtHolidayName.Text) Then
                MsgBox("Odredite naziv praznika.", MsgBoxStyle.Critical)
                Return
            End If

            ' A negative save result leaves the handler without setting DialogResult, so the form
            ' stays open.
            If Me.TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

End Class
