''' <summary>
''' Declares the form class with an empty body, adding no behavior of its own here.
''' </summary>
Public Class frmMessage


End Class
