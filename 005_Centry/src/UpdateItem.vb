''' <summary>
''' Holds a single command string; the parameterless constructor leaves Command as Nothing.
''' </summary>
Public Class UpdateItem
    Public Sub New()

    End Sub

    Public Sub New(Command As String)
        Me.Command = Command
    End Sub

    Public Property Command As String
End Class
