''' <summary>
''' Clicking pb_download_update hands off starting the update to AppMainForm.ExecuteStartUpdate.
''' </summary>
Public Class frmUpdate

    Private Sub pb_download_update_Click(sender As Object, e As EventArgs) Handles pb_download_update.Click
        AppMainForm.ExecuteStartUpdate()
    End Sub
End Class
