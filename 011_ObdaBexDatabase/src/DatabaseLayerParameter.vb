Imports ObdaBex.Database.Types

''' <summary>
''' One parameter of a statement or stored procedure: name, kind, value and direction. After the
''' call an output parameter holds the value the server returned.
''' </summary>
Public Class DatabaseLayerParameter

    Public Property ParameterName As String = ""
    Public Property DBType As DatabaseLayerDBType = DatabaseLayerDBType.String
    Public Property Value As Object = DBNull.Value
    Public Property Direction As ParameterDirection = ParameterDirection.Input

    Public Sub New()
    End Sub

    Public Sub New(ParameterName As String, DBType As DatabaseLayerDBType)
        Me.ParameterName = ParameterName
        Me.DBType = DBType
    End Sub

    Public Sub New(ParameterName As String, DBType As DatabaseLayerDBType, Value As Object)
        Me.New(ParameterName, DBType)
        Me.Value = Value
    End Sub

End Class
