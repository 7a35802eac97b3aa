''' <summary>
''' Save button sets an OK dialog result, which ends a ShowDialog call.
''' </summary>
Public Class frmTariffCalculationBody

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
