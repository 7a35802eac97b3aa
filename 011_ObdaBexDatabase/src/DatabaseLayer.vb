Imports System.Data.SqlClient
Imports System.Globalization
Imports ObdaBex.Database.Types

<Assembly: Runtime.CompilerServices.InternalsVisibleTo("ObdaBex.Database.Tests")>

''' <summary>
''' Access to Centry's SQL Server database over System.Data.SqlClient: one open connection, an
''' optional open transaction that every statement joins, queries and statements with
''' DatabaseLayerParameter values, stored procedures and the table helpers the forms use. Errors
''' of the server are thrown to the caller.
''' </summary>
Public Class DatabaseLayer

    Public Enum eDatabaseType
        SqlServer = 0
    End Enum

    ''' <summary>
    ''' Where and as whom to connect; without a user name Windows authentication is used.
    ''' </summary>
    Public Class SQLClientConnectionProperties
        Public Property DataSource As String = ""
        Public Property Catalog As String = ""
        Public Property Username As String = ""
        Public Property Password As String = ""
    End Class

    ''' <summary>
    ''' Raised each time the layer opens its connection: on Connect and when a statement finds the
    ''' connection closed and opens it again.
    ''' </summary>
    Public Event OnDatabaseConnect(sender As Object, e As EventArgs)

    Private _Connection As SqlConnection
    Private _Transaction As SqlTransaction

    Public Sub New(DatabaseType As eDatabaseType)
        Me.DatabaseType = DatabaseType
    End Sub

#Region " Connection "

    Public ReadOnly Property DatabaseType As eDatabaseType
    Public ReadOnly Property Server As String = ""
    Public ReadOnly Property Catalog As String = ""
    Public ReadOnly Property Username As String = ""
    Public ReadOnly Property Password As String = ""
    ''' <summary>
    ''' The connection string Connect used, password included, so another layer can connect alike.
    ''' </summary>
    Public ReadOnly Property ConnectionString As String = ""

    Public ReadOnly Property State As ConnectionState
        Get
            If _Connection Is Nothing Then Return ConnectionState.Closed
            Return _Connection.State
        End Get
    End Property

    ''' <summary>
    ''' The open transaction, or Nothing.
    ''' </summary>
    Public ReadOnly Property GetTransaction As SqlTransaction
        Get
            Return _Transaction
        End Get
    End Property

    ''' <summary>
    ''' The connection string for the properties: server, catalog and SQL Server login, or Windows
    ''' authentication when no user name is given.
    ''' </summary>
    Friend Shared Function BuildConnectionString(Properties As SQLClientConnectionProperties) As String
        Dim builder As New SqlConnectionStringBuilder()
        builder.DataSource = Properties.DataSource
        builder.InitialCatalog = Properties.Catalog
        If String.IsNullOrEmpty(Properties.Username) Then
            builder.IntegratedSecurity = True
        Else
            builder.UserID = Properties.Username
            builder.Password = Properties.Password
        End If
        Return builder.ConnectionString
    End Function

    Public Sub Connect(Properties As SQLClientConnectionProperties)
        Connect(BuildConnectionString(Properties))
    End Sub

    ''' <summary>
    ''' Connects with the login; AdditionalSettings (key=value pairs) are added to the connection
    ''' string when given.
    ''' </summary>
    Public Sub Connect(Server As String, Username As String, Password As String, Catalog As String, Optional AdditionalSettings As String = "")
        Dim text As String = BuildConnectionString(New SQLClientConnectionProperties With {.DataSource = Server, .Username = Username, .Password = Password, .Catalog = Catalog})
        If Not String.IsNullOrEmpty(AdditionalSettings) Then text &= ";" & AdditionalSettings
        Connect(text)
    End Sub

    ''' <summary>
    ''' Closes any earlier connection, opens one with the connection string and raises
    ''' OnDatabaseConnect.
    ''' </summary>
    Public Sub Connect(ConnectionString As String)
        Disconnect()
        Dim builder As New SqlConnectionStringBuilder(ConnectionString)
        _ConnectionString = ConnectionString
        _Server = builder.DataSource
        _Catalog = builder.InitialCatalog
        _Username = builder.UserID
        _Password = builder.Password
        _Connection = New SqlConnection(ConnectionString)
        OpenConnection()
    End Sub

    ''' <summary>
    ''' Rolls back an open transaction and closes the connection.
    ''' </summary>
    Public Sub Disconnect()
        RollbackTransaction()
        If _Connection IsNot Nothing Then
            _Connection.Dispose()
            _Connection = Nothing
        End If
    End Sub

    Private Sub OpenConnection()
        _Connection.Open()
        RaiseEvent OnDatabaseConnect(Me, EventArgs.Empty)
    End Sub

#End Region

#Region " Transactions "

    Public Sub BeginTransaction()
        _Transaction = Connection().BeginTransaction()
    End Sub

    Public Sub CommitTransaction()
        If _Transaction Is Nothing Then Exit Sub
        _Transaction.Commit()
        _Transaction = Nothing
    End Sub

    ''' <summary>
    ''' Rolls back the open transaction; without one it does nothing.
    ''' </summary>
    Public Sub RollbackTransaction()
        If _Transaction Is Nothing Then Exit Sub
        Try
            If _Transaction.Connection IsNot Nothing Then _Transaction.Rollback()
        Finally
            _Transaction = Nothing
        End Try
    End Sub

#End Region

#Region " Queries and statements "

    Public Function GetDataTable(SQL As String, ParamArray Parameters() As DatabaseLayerParameter) As DataTable
        Using command As SqlCommand = CreateCommand(SQL, CommandType.Text, Parameters)
            Return Fill(command, Parameters)
        End Using
    End Function

    ''' <summary>
    ''' The first row of the query, or Nothing.
    ''' </summary>
    Public Function GetDataRow(SQL As String, ParamArray Parameters() As DatabaseLayerParameter) As DataRow
        Dim table As DataTable = GetDataTable(SQL, Parameters)
        If table.Rows.Count = 0 Then Return Nothing
        Return table.Rows(0)
    End Function

    ''' <summary>
    ''' The row of the table whose key (PrimaryKey, "id" when empty) is ID, or Nothing.
    ''' </summary>
    Public Function GetDataRow(TableName As String, ID As Object, PrimaryKey As String) As DataRow
        Return GetDataRow("SELECT * FROM " & TableName & " WHERE " & KeyColumn(PrimaryKey) & "=@id", KeyParameter(ID))
    End Function

    ''' <summary>
    ''' The first column of the first row of the query, or Nothing when there is no row.
    ''' </summary>
    Public Function GetSingleValue(SQL As String, ParamArray Parameters() As DatabaseLayerParameter) As Object
        Using command As SqlCommand = CreateCommand(SQL, CommandType.Text, Parameters)
            Dim result As Object = command.ExecuteScalar()
            ReadOutput(command, Parameters)
            Return result
        End Using
    End Function

    ''' <summary>
    ''' Field of the first row of the table whose key (PrimaryKey, "id" when empty) is ID; an empty ID
    ''' leaves the key out. Where, when given, is added as a further condition.
    ''' </summary>
    Public Function GetSingleValue(TableName As String, FieldName As String, ID As Object, Optional Where As String = "", Optional PrimaryKey As String = "") As Object
        Dim conditions As New List(Of String)
        Dim parameters As New List(Of DatabaseLayerParameter)
        If Not (ID Is Nothing OrElse TypeOf ID Is DBNull OrElse ID.ToString() = "") Then
            conditions.Add(KeyColumn(PrimaryKey) & "=@id")
            parameters.Add(KeyParameter(ID))
        End If
        If Not String.IsNullOrEmpty(Where) Then conditions.Add("(" & Where & ")")
        Dim SQL As String = "SELECT TOP 1 " & FieldName & " FROM " & TableName
        If conditions.Count > 0 Then SQL &= " WHERE " & String.Join(" AND ", conditions)
        Return GetSingleValue(SQL, parameters.ToArray())
    End Function

    ''' <summary>
    ''' Runs the statement and returns the number of rows it changed.
    ''' </summary>
    Public Function ExecuteSQL(SQL As String, ParamArray Parameters() As DatabaseLayerParameter) As Integer
        Using command As SqlCommand = CreateCommand(SQL, CommandType.Text, Parameters)
            Dim rows As Integer = command.ExecuteNonQuery()
            ReadOutput(command, Parameters)
            Return rows
        End Using
    End Function

    ''' <summary>
    ''' Runs the stored procedure and returns the rows it selects (an empty table when none); output
    ''' parameters get the values it returned.
    ''' </summary>
    Public Function ExecuteProc(ProcedureName As String, ParamArray Parameters() As DatabaseLayerParameter) As DataTable
        Using command As SqlCommand = CreateCommand(ProcedureName, CommandType.StoredProcedure, Parameters)
            Return Fill(command, Parameters)
        End Using
    End Function

    ''' <summary>
    ''' Number of rows of the table, of those meeting Where when given.
    ''' </summary>
    Public Function GetRowCount(TableName As String, Where As String, ParamArray Parameters() As DatabaseLayerParameter) As Long
        Dim SQL As String = "SELECT COUNT(*) FROM " & TableName
        If Not String.IsNullOrEmpty(Where) Then SQL &= " WHERE " & Where
        Return CLng(GetSingleValue(SQL, Parameters))
    End Function

    ''' <summary>
    ''' Deletes the row whose key (PrimaryKey, "id" when empty) is ID; returns the rows deleted.
    ''' </summary>
    Public Function DeleteDataRow(TableName As String, ID As Object, Optional PrimaryKey As String = "") As Integer
        Return ExecuteSQL("DELETE FROM " & TableName & " WHERE " & KeyColumn(PrimaryKey) & "=@id", KeyParameter(ID))
    End Function

    ''' <summary>
    ''' Deletes the rows meeting Where; returns the rows deleted.
    ''' </summary>
    Public Function DeleteDataRows(TableName As String, Where As String) As Integer
        Return ExecuteSQL("DELETE FROM " & TableName & " WHERE " & Where)
    End Function

    ''' <summary>
    ''' Writes the changes of the DataTable to the database table: added rows are inserted (the new
    ''' identity is stored in the key column), changed rows updated and deleted rows deleted by their
    ''' key (PrimaryKey, "id" when empty); then the changes are accepted. Columns named in
    ''' excludeFieldsOrSql (an array or one text of names separated by commas) are not written;
    ''' when IncludeFields is given only those are. The key is written on insert only with
    ''' InsertPrimaryKey (a key that is no identity).
    ''' </summary>
    Public Function UpdateDataTable(TableName As String, Table As DataTable, Optional PrimaryKey As String = "", Optional excludeFieldsOrSql As Object = Nothing,
                                    Optional IncludeFields As String() = Nothing, Optional InsertPrimaryKey As Boolean = False,
                                    Optional PrimaryKeyType As DatabaseLayerDBType = DatabaseLayerDBType.Number) As Boolean
        Dim key As String = If(String.IsNullOrEmpty(PrimaryKey), "id", PrimaryKey)
        Dim excluded As New List(Of String)
        If TypeOf excludeFieldsOrSql Is String Then
            excluded.AddRange(CStr(excludeFieldsOrSql).Split(","c).Select(Function(s) s.Trim()))
        ElseIf TypeOf excludeFieldsOrSql Is IEnumerable(Of String) Then
            excluded.AddRange(DirectCast(excludeFieldsOrSql, IEnumerable(Of String)))
        End If

        Dim columns As New List(Of DataColumn)
        For Each col As DataColumn In Table.Columns
            If col.Expression <> "" OrElse excluded.Any(Function(s) String.Equals(s, col.ColumnName, StringComparison.OrdinalIgnoreCase)) Then Continue For
            If IncludeFields IsNot Nothing AndAlso Not IncludeFields.Any(Function(s) String.Equals(s, col.ColumnName, StringComparison.OrdinalIgnoreCase)) Then Continue For
            columns.Add(col)
        Next
        Dim keyCol As DataColumn = If(Table.Columns.Contains(key), Table.Columns(key), Nothing)
        Dim valueColumns = columns.Where(Function(c) c IsNot keyCol).ToList()

        For Each row As DataRow In Table.Rows.Cast(Of DataRow)().ToList()
            Select Case row.RowState
                Case DataRowState.Added
                    Dim inserted = If(InsertPrimaryKey AndAlso keyCol IsNot Nothing, valueColumns.Concat({keyCol}).ToList(), valueColumns)
                    Dim parameters = inserted.Select(Function(c, i) ValueParameter("@p" & i, row(c))).ToArray()
                    Dim SQL As String = "INSERT INTO " & TableName & " (" & String.Join(", ", inserted.Select(Function(c) "[" & c.ColumnName & "]")) & ") VALUES (" &
                                        String.Join(", ", parameters.Select(Function(p) p.ParameterName)) & "); SELECT SCOPE_IDENTITY()"
                    If inserted.Count = 0 Then SQL = "INSERT INTO " & TableName & " DEFAULT VALUES; SELECT SCOPE_IDENTITY()"
                    Dim newKey As Object = GetSingleValue(SQL, parameters)
                    If keyCol IsNot Nothing AndAlso Not InsertPrimaryKey AndAlso newKey IsNot Nothing AndAlso Not TypeOf newKey Is DBNull Then
                        Dim wasReadOnly As Boolean = keyCol.ReadOnly
                        keyCol.ReadOnly = False
                        row(keyCol) = Convert.ChangeType(newKey, keyCol.DataType, CultureInfo.InvariantCulture)
                        keyCol.ReadOnly = wasReadOnly
                    End If
                Case DataRowState.Modified
                    Dim parameters = valueColumns.Select(Function(c, i) ValueParameter("@p" & i, row(c))).ToList()
                    If parameters.Count = 0 Then Continue For
                    parameters.Add(New DatabaseLayerParameter("@key", PrimaryKeyType, row(key, DataRowVersion.Original)))
                    ExecuteSQL("UPDATE " & TableName & " SET " & String.Join(", ", valueColumns.Select(Function(c, i) "[" & c.ColumnName & "]=@p" & i)) &
                               " WHERE " & KeyColumn(key) & "=@key", parameters.ToArray())
                Case DataRowState.Deleted
                    ExecuteSQL("DELETE FROM " & TableName & " WHERE " & KeyColumn(key) & "=@key", New DatabaseLayerParameter("@key", PrimaryKeyType, row(key, DataRowVersion.Original)))
            End Select
        Next
        Table.AcceptChanges()
        Return True
    End Function

#End Region

#Region " SqlClient "

    Private Function Connection() As SqlConnection
        If _Connection Is Nothing Then Throw New InvalidOperationException("The database layer is not connected.")
        If _Connection.State <> ConnectionState.Open Then
            _Transaction = Nothing
            _Connection.Close()
            OpenConnection()
        End If
        Return _Connection
    End Function

    ''' <summary>
    ''' The command for the text with the SqlClient form of each parameter, in the open transaction.
    ''' </summary>
    Friend Function CreateCommand(Text As String, Type As CommandType, Parameters() As DatabaseLayerParameter) As SqlCommand
        Dim command As New SqlCommand(Text) With {.CommandType = Type}
        If Parameters IsNot Nothing Then
            For Each p As DatabaseLayerParameter In Parameters
                If p IsNot Nothing Then command.Parameters.Add(ToSqlParameter(p))
            Next
        End If
        If _Connection IsNot Nothing Then
            command.Connection = Connection()
            command.Transaction = _Transaction
        End If
        Return command
    End Function

    Private Function Fill(command As SqlCommand, Parameters() As DatabaseLayerParameter) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(command)
            adapter.Fill(table)
        End Using
        ReadOutput(command, Parameters)
        Return table
    End Function

    Private Shared Sub ReadOutput(command As SqlCommand, Parameters() As DatabaseLayerParameter)
        If Parameters Is Nothing Then Exit Sub
        Dim i As Integer = 0
        For Each p As DatabaseLayerParameter In Parameters
            If p Is Nothing Then Continue For
            If p.Direction <> ParameterDirection.Input Then p.Value = command.Parameters(i).Value
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' The SqlClient parameter: the name gets its "@", Nothing becomes DBNull, blank text is NULL
    ''' for every kind but String and Char, and the kind gives the SQL type (Number by the value:
    ''' Int, BigInt, Decimal or Float; numeric text is read as Decimal).
    ''' </summary>
    Friend Shared Function ToSqlParameter(p As DatabaseLayerParameter) As SqlParameter
        Dim name As String = If(p.ParameterName, "")
        If Not name.StartsWith("@") Then name = "@" & name
        Dim value As Object = If(p.Value, DBNull.Value)
        Dim blank As Boolean = TypeOf value Is String AndAlso CStr(value).Trim() = ""
        Dim sqlType As SqlDbType

        Select Case p.LayerDBType
            Case DatabaseLayerDBType.String, DatabaseLayerDBType.Char
                sqlType = SqlDbType.NVarChar
            Case DatabaseLayerDBType.Boolean
                sqlType = SqlDbType.Bit
                If blank Then
                    value = DBNull.Value
                ElseIf TypeOf value Is String Then
                    value = If(IsNumeric(value), CDec(value) <> 0D, Boolean.Parse(CStr(value).Trim()))
                ElseIf Not TypeOf value Is DBNull Then
                    value = Convert.ToBoolean(value, CultureInfo.InvariantCulture)
                End If
            Case DatabaseLayerDBType.DateTime
                sqlType = SqlDbType.DateTime
                If blank Then
                    value = DBNull.Value
                ElseIf TypeOf value Is String Then
                    value = CDate(value)
                End If
            Case DatabaseLayerDBType.Guid
                sqlType = SqlDbType.UniqueIdentifier
                If blank Then
                    value = DBNull.Value
                ElseIf TypeOf value Is String Then
                    value = New Guid(CStr(value))
                End If
            Case DatabaseLayerDBType.Binary
                sqlType = SqlDbType.VarBinary
            Case Else
                If blank Then
                    value = DBNull.Value
                ElseIf TypeOf value Is String AndAlso IsNumeric(value) Then
                    value = CDec(value)
                End If
                Select Case Type.GetTypeCode(value.GetType())
                    Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32
                        sqlType = SqlDbType.Int
                    Case TypeCode.Decimal
                        sqlType = SqlDbType.Decimal
                    Case TypeCode.Single, TypeCode.Double
                        sqlType = SqlDbType.Float
                    Case TypeCode.Boolean
                        sqlType = SqlDbType.Bit
                    Case TypeCode.String
                        sqlType = SqlDbType.NVarChar
                    Case Else
                        sqlType = SqlDbType.BigInt
                End Select
        End Select

        Dim parameter As New SqlParameter(name, sqlType) With {.Direction = p.Direction, .Value = value}
        If p.Size <> 0 Then
            parameter.Size = p.Size
        ElseIf p.Direction <> ParameterDirection.Input AndAlso sqlType = SqlDbType.NVarChar Then
            parameter.Size = -1
        End If
        Return parameter
    End Function

    ''' <summary>
    ''' The key column in brackets; an empty name is "id".
    ''' </summary>
    Private Shared Function KeyColumn(PrimaryKey As String) As String
        Return "[" & If(String.IsNullOrEmpty(PrimaryKey), "id", PrimaryKey) & "]"
    End Function

    Private Shared Function KeyParameter(ID As Object) As DatabaseLayerParameter
        Return New DatabaseLayerParameter("@id", DatabaseLayerDBType.Number, ID)
    End Function

    ''' <summary>
    ''' A parameter for a field value, its kind taken from the value.
    ''' </summary>
    Friend Shared Function ValueParameter(Name As String, Value As Object) As DatabaseLayerParameter
        Dim kind As DatabaseLayerDBType = DatabaseLayerDBType.String
        If TypeOf Value Is Boolean Then
            kind = DatabaseLayerDBType.Boolean
        ElseIf TypeOf Value Is Date Then
            kind = DatabaseLayerDBType.DateTime
        ElseIf TypeOf Value Is Guid Then
            kind = DatabaseLayerDBType.Guid
        ElseIf TypeOf Value Is Byte() Then
            kind = DatabaseLayerDBType.Binary
        ElseIf Value IsNot Nothing AndAlso Not TypeOf Value Is String AndAlso Not TypeOf Value Is DBNull AndAlso IsNumeric(Value) Then
            kind = DatabaseLayerDBType.Number
        End If
        Return New DatabaseLayerParameter(Name, kind, Value)
    End Function

#End Region

End Class
