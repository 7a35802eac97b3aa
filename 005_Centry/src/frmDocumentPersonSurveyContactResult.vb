''' <summary>
''' Saving checks the SurveyContactResult field first; if it fails, the form returns nothing,
''' otherwise it reports DialogResult OK, and any exception goes to Errors.Message.
''' </summary>
Public Class frmDocumentPersonSurveyContactResult

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try

            If Not IsFieldValueValidWithMessage(SurveyContactResult) Then
                Exit Sub
            End If

            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
