''' <summary>
''' The save button sets an OK dialog result, which closes the form when it is shown modally.
''' </summary>
Public Class frmWorkflowTrigger
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        DialogResult = DialogResult.OK
    End Sub
End Class
