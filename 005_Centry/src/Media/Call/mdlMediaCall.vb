' Shows the phone-number dialog modally and returns its typed number, or an empty string unless it
' is confirmed with OK.
Namespace Media.Call
    Module mdlMediaCall
        Public Function GetPhoneNumberEntry() As String
            Using F As New frmMediaCallEdit()
                If F.ShowDialog() <> DialogResult.OK Then
                    Return String.Empty
                Else
                    Return F.PhoneNumber.Text
                End If
            End Using
        End Function
    End Module
End Namespace
