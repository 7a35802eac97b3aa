''' <summary>
''' Event arguments carrying one item (the line or call whose state changed).
''' </summary>
Public Class GEventArgs(Of T)
    Inherits EventArgs

    Public Sub New(Item As T)
        Me.Item = Item
    End Sub

    Public ReadOnly Property Item As T

End Class
