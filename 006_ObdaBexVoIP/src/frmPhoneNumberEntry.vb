''' <summary>
''' The dialog that asks for a number when the soft phone is to dial without one. OK (Enter) accepts
''' the entry, Cancel (Esc) drops it.
''' </summary>
Friend Class frmPhoneNumberEntry

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>The number as entered; the caller trims it.</summary>
    Public Function GetDialedNumber() As String
        Return PhoneNumber.Text
    End Function

End Class
