''' <summary>
''' Dialog form whose save button closes it with an OK result.
''' </summary>
Public Class frmSurveyResetCanceled

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub


End Class
