''' <summary>
''' Carries optional document, person and communication ids for an event; the parameterless
''' constructor leaves all three as Nothing.
''' </summary>
Public Class CommunicationEventArgs
    Public Property DocumentId As Long?
    Public Property PersonId As Long?
    Public Property CommunicationId As Long?

    Public Sub New()
    End Sub

    Public Sub New(DocumentId As Long?, PersonId As Long?, CommunicationId As Long?)
        Me.DocumentId = DocumentId
        Me.PersonId = PersonId
        Me.CommunicationId = CommunicationId
    End Sub

End Class
