' Validates Naziv, then sends a Save command through TM and closes the dialog with OK when the
' result is zero or more.
Imports ObdaBex.Database
Public Class frmCalendarAction

    Private Sub pb_spremi_Click(sender As System.Object, e As System.EventArgs) Handles pb_spremi.Click
        If IsFieldValueValidWithMessage(Naziv) = True Then
            Select Case TM.Command(TransactionManager.CommandType.Save)
                ' A negative result matches no case, so the form stays open.
                Case Is >= 0
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End Select
        End If
    End Sub
End Class
