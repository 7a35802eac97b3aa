Imports ObdaBex.Database.Types

''' <summary>
''' One parameter of a statement or stored procedure: name, kind, value, direction and size (0: taken
''' from the value). After the call an output parameter holds the value the server returned.
''' </summary>
Public Class DatabaseLayerParameter

    Public Property ParameterName As String = ""
    Public Property LayerDBType As DatabaseLayerDBType = DatabaseLayerDBType.String
    Public Property Value As Object = DBNull.Value
    Public Property Direction As ParameterDirection = ParameterDirection.Input
    Public Property Size As Integer

    Public Sub New()
    End Sub

    Public Sub New(ParameterName As String, LayerDBType As DatabaseLayerDBType)
        Me.ParameterName = ParameterName
        Me.LayerDBType = LayerDBType
    End Sub

    Public Sub New(ParameterName As String, LayerDBType As DatabaseLayerDBType, Value As Object)
        Me.New(ParameterName, LayerDBType)
        Me.Value = Value
    End Sub

End Class
