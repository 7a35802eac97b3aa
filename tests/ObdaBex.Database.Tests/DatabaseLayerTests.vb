Imports System.Data.SqlClient
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports Xunit

Public Class DatabaseLayerTests

    <Fact>
    Public Sub Number_parameters_take_the_SQL_type_of_their_value()
        ' "id" gets the "@" prefix. A name already starting with "@" is kept as it is, as the next
        ' checks show.
        Dim p = DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("id", DatabaseLayerDBType.Number, 5))
        Assert.Equal("@id", p.ParameterName)
        Assert.Equal(SqlDbType.Int, p.SqlDbType)
        ' The SQL type follows the value's .NET type: an Integer gives Int and a Long gives
        ' BigInt.
        Assert.Equal(SqlDbType.BigInt, DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number, 5L)).SqlDbType)
        Dim text = DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number, "12"))
        ' Text for a Number parameter is parsed and sent as Decimal, so "12" becomes 12D.
        Assert.Equal(SqlDbType.Decimal, text.SqlDbType)
        Assert.Equal(12D, text.Value)
        ' Empty text for a number becomes DBNull.Value, the same instance, rather than 0.
        Assert.Same(DBNull.Value, DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number, "")).Value)
    End Sub

    <Fact>
    Public Sub Text_values_are_read_for_their_kind()
        Dim bit = DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@active", DatabaseLayerDBType.Boolean, "1"))
        Assert.Equal(SqlDbType.Bit, bit.SqlDbType)
        ' "1" for a Boolean parameter is read as True and typed Bit.
        Assert.Equal(True, bit.Value)
        ' The date is written with ToString under the current culture and parsed back to the same
        ' value.
        Dim day = DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@day", DatabaseLayerDBType.DateTime, #3/1/2024#.ToString()))
        Assert.Equal(#3/1/2024#, day.Value)
        Dim name = DatabaseLayer.ToSqlParameter(New DatabaseLayerParameter("@name", DatabaseLayerDBType.String, ""))
        Assert.Equal(SqlDbType.NVarChar, name.SqlDbType)
        ' Unlike a number, an empty String value stays "" and does not become DBNull.
        Assert.Equal("", name.Value)
    End Sub

    <Fact>
    Public Sub Commands_carry_the_parameters_in_order()
        Dim layer As New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
        Dim output As New DatabaseLayerParameter("@param_out", DatabaseLayerDBType.String) With {.Direction = ParameterDirection.Output}
        ' The Nothing entry in the array is skipped, so the output parameter ends up at index 1
        ' rather than 2.
        Using command = layer.CreateCommand("SetUsersLogin", CommandType.StoredProcedure, {New DatabaseLayerParameter("@user_id", 3, 7), Nothing, output})
            Assert.Equal(CommandType.StoredProcedure, command.CommandType)
            Assert.Equal({"@user_id", "@param_out"}, command.Parameters.Cast(Of SqlParameter).Select(Function(p) p.ParameterName))
            Assert.Equal(ParameterDirection.Output, command.Parameters(1).Direction)
            ' In SqlClient, Size -1 means the MAX length, so the output string is not cut short.
            Assert.Equal(-1, command.Parameters(1).Size)
        End Using
    End Sub

    <Fact>
    Public Sub Connect_uses_the_login_or_Windows_authentication()
        ' When a username and password are given, the connection string uses SQL login with
        ' integrated security off.
        Dim login = New SqlConnectionStringBuilder(DatabaseLayer.BuildConnectionString(New DatabaseLayer.SQLClientConnectionProperties With {
            .DataSource = "localhost", .Catalog = "Centry", .Username = "centry", .Password = "pw"}))
        Assert.Equal("localhost", login.DataSource)
        Assert.Equal("Centry", login.InitialCatalog)
        Assert.Equal("centry", login.UserID)
        Assert.Equal("pw", login.Password)
        Assert.False(login.IntegratedSecurity)
        ' With no username, the string switches to Windows (integrated) authentication.
        Dim windows = New SqlConnectionStringBuilder(DatabaseLayer.BuildConnectionString(New DatabaseLayer.SQLClientConnectionProperties With {.DataSource = "localhost"}))
        Assert.True(windows.IntegratedSecurity)
    End Sub

    <Fact>
    Public Sub A_failed_Connect_keeps_the_settings_and_leaves_the_layer_closed()
        Dim layer As New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
        ' The server cannot be reached, and the extra "Connect Timeout=2" option makes the failure
        ' arrive quickly.
        Assert.ThrowsAny(Of Exception)(Sub() layer.Connect("127.0.0.1,1", "centry", "pw", "Centry", "Connect Timeout=2"))
        Assert.Equal("127.0.0.1,1", layer.Server)
        Assert.Equal("Centry", layer.Catalog)
        Assert.Equal("centry", layer.Username)
        Assert.Equal(ConnectionState.Closed, layer.State)
        ' Extra options are appended to the built connection string and kept after the failure.
        Assert.Contains("Connect Timeout=2", layer.ConnectionString)
        ' Rolling back when no transaction was ever started does not throw, and GetTransaction
        ' stays Nothing.
        layer.RollbackTransaction()
        Assert.Null(layer.GetTransaction)
    End Sub

End Class
