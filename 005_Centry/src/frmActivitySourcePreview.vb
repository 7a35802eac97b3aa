''' <summary>
''' Closes the preview form when its cancel button is clicked.
''' </summary>
Public Class frmActivitySourcePreview

    Private Sub pb_cancel_Click(sender As Object, e As EventArgs) Handles pb_cancel.Click
        Close()
    End Sub
End Class
