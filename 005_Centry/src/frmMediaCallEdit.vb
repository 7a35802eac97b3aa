''' <summary>
''' Asks for the phone number to call when none is chosen (GetPhoneNumberEntry): Pozovi (Enter)
''' accepts the entry, Izlaz (Esc) drops it.
''' </summary>
Public Class frmMediaCallEdit

End Class
