''' <summary>
''' A class with no members, fields or event handlers declared in its body.
''' </summary>
Public Class frmMediaMailMulti

End Class
