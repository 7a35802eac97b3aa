' Shows one communication's log entries in a grid, newest first, by querying communication_log
' with the constructor's id when the control loads.
Imports ObdaBex.Database
Public Class CommunicationLogControl
    Public Property Id As Int64
    Public Sub New(ByVal Id As Int64)

        InitializeComponent()
        Me.Id = Id
    End Sub

    Private Sub CommunicationLogControl_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim sql As String = "SELECT * FROM communication_log WHERE communication_id=@id ORDER BY time_stamp DESC"
        Dim params() As DatabaseLayerParameter = Nothing
        ' The id is passed as the @id query parameter rather than written into the SQL text.
        AddDabaseLayerParameter(params, "id", Types.DatabaseLayerDBType.Number, Id)
        Dim dt As DataTable = Common.GetDataTable(sql, params)
        grid_communication_log.DataSource = dt
    End Sub
End Class
