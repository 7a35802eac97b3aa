''' <summary>
''' Carries an optional document id and person id for an event; either may be Nothing.
''' </summary>
Public Class DocumentPersonEventArgs
    Public Property DocumentId As Long?
    Public Property PersonId As Long?

    Public Sub New()
    End Sub

    Public Sub New(DocumentId As Long?, PersonId As Long?)
        Me.DocumentId = DocumentId
        Me.PersonId = PersonId
    End Sub

End Class
