''' <summary>
''' Sets an OK dialog result only once an inactivity reason has been chosen; otherwise it shows a
''' prompt and keeps the form open.
''' </summary>
Public Class frmDocumentPersonDeactivate
    Private Sub pb_spremi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_spremi.Click
        If Not InactivityReason.IdExists Then
            ShowMessage("Odredite razlog neaktivnosti.", "")
        Else
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
