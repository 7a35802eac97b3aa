''' <summary>
''' The window Updater shows while an update downloads (unless the update is silent). Cancel
''' raises CancelUpdate, on which Updater stops waiting for the download.
''' </summary>
Public Class frmProgress

    Public Event CancelUpdate(ByVal sender As Object, ByVal e As System.EventArgs)

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        btnCancel.Enabled = False
        lblProgress.Text = "Cancelling..."
        RaiseEvent CancelUpdate(Me, e)
    End Sub

End Class
