''' <summary>
''' A named list of UpdateItem entries. Both constructors create an empty list, and ToString returns
''' Id, so list displays show the group id.
''' </summary>
Public Class UpdateGroup
    Public Sub New()
        Items = New List(Of UpdateItem)
    End Sub

    Public Sub New(Id As String)
        Items = New List(Of UpdateItem)

        Me.Id = Id
    End Sub

    Public Property Id As String

    Public Property Items As List(Of UpdateItem)

    Public Sub AddItem(Item As UpdateItem)
        Items.Add(Item)
    End Sub

    Public Overrides Function ToString() As String
        Return Id
    End Function

End Class
