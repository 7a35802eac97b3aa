''' <summary>
''' Displays a phone number pushed in through the write-only PhoneNumber property, which stores it
''' only in lblPhoneNumber's text; clicking pb_spremi sets DialogResult to OK, which ends a modal
''' ShowDialog call with that result.
''' </summary>
Public Class frmMedialCallStart

    Public WriteOnly Property PhoneNumber As String
        Set(value As String)
            lblPhoneNumber.Text = value
        End Set
    End Property

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        DialogResult = DialogResult.OK
    End Sub

End Class
