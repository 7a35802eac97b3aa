''' <summary>
''' Declares PhoneCallControl with no members, fields or behaviour of its own.
''' </summary>
Public Class PhoneCallControl

End Class
