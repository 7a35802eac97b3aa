' Pairs a reminder title with its type, and ToString returns the title so list controls show that
' text.
Imports DevExpress.Utils

Public Class ReminderItemClass


    Public Property Title As String = ""
    Public Property ItemType As ReminderType = 0

    Friend Sub New(ByVal Title As String, ByVal ItemType As ReminderType)
        Me.Title = Title
        Me.ItemType = ItemType
    End Sub

    Public Overrides Function ToString() As String
        Return Title
    End Function

End Class
