Imports System.IO
Imports System.Xml
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

''' <summary>
''' The server list the login offers (kept in servers.xml in the user's data folder, its export and
''' import files) and the logged user's rights: the user's groups and the application functions
''' (AppFunction codes) those groups are granted.
''' </summary>
Module mdlSecurity

#Region "Servers"

    ''' <summary>
    ''' The file the server list is kept in between starts.
    ''' </summary>
    Friend ReadOnly Property ServersFile As String
        Get
            Return Path.Combine(AppConfig.UserDataPath, "servers.xml")
        End Get
    End Property

    ''' <summary>
    ''' An empty server list: guid and name of each connection and its whole connection XML.
    ''' </summary>
    Public Function CreateServersDataTable() As DataTable
        Dim Table As New DataTable("servers")
        Table.Columns.Add("guid", GetType(String))
        Table.Columns.Add("name", GetType(String))
        Table.Columns.Add("xml", GetType(String))
        Return Table
    End Function

    ''' <summary>
    ''' Fills the table with the kept server list; without a kept list the table stays empty. The
    ''' rows stay new (not accepted), so a row the list deletes leaves the table at once.
    ''' </summary>
    Public Sub LoadServers(ByVal ServersTable As DataTable)
        ServersTable.Rows.Clear()
        If File.Exists(ServersFile) Then
            AddConnections(File.ReadAllText(ServersFile), ServersTable)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the server list: XML is a connections element holding one connection per server.
    ''' </summary>
    Public Sub SaveServers(ByVal XML As String)
        SaveConnectionsToFile(ServersFile, XML)
    End Sub

    ''' <summary>
    ''' Writes the connections (a connections element) to the file, indented.
    ''' </summary>
    Public Sub SaveConnectionsToFile(ByVal FileName As String, ByVal XML As String)
        Dim Doc As New XmlDocument
        Doc.LoadXml(XML)
        Dim Folder As String = Path.GetDirectoryName(Path.GetFullPath(FileName))
        If Not Directory.Exists(Folder) Then Directory.CreateDirectory(Folder)
        Doc.Save(FileName)
    End Sub

    ''' <summary>
    ''' Adds the connections of an exported file to the table; a connection whose guid the table
    ''' already holds replaces that row. True when the file held at least one connection.
    ''' </summary>
    Public Function ReadConnectionsFromFile(ByVal FileName As String, ByVal ServersTable As DataTable) As Boolean
        Return AddConnections(File.ReadAllText(FileName), ServersTable) > 0
    End Function

    Private Function AddConnections(ByVal XML As String, ByVal ServersTable As DataTable) As Integer
        Dim Doc As New XmlDocument
        Doc.LoadXml(XML)
        Dim Count As Integer = 0

        For Each Node As XmlNode In Doc.SelectNodes("connections/connection")
            Dim Guid As String = ExtractNodeText(Node, "guid", "")
            Dim Row As DataRow = Nothing
            For Each R As DataRow In ServersTable.Rows
                If R.RowState <> DataRowState.Deleted AndAlso DBNullStr(R.Item("guid")).ToUpper = Guid.ToUpper Then
                    Row = R
                    Exit For
                End If
            Next
            If Row Is Nothing Then
                Row = ServersTable.NewRow
                ServersTable.Rows.Add(Row)
            End If
            Row.Item("guid") = Guid
            Row.Item("name") = ExtractNodeText(Node, "name", "")
            Row.Item("xml") = Node.OuterXml
            Count += 1
        Next

        Return Count
    End Function

    ''' <summary>
    ''' Tries the connection the XML describes and shows the outcome in frmDatabaseConnectionTest.
    ''' </summary>
    Public Sub TestConnection(ByVal XML As String)
        Dim Doc As New XmlDocument
        Doc.LoadXml(XML)
        Dim Node As XmlNode = Doc.SelectSingleNode("connection")

        Using frm As New frmDatabaseConnectionTest
            frm.Server = ExtractNodeText(Node, "server", "")
            frm.Catalog = ExtractNodeText(Node, "catalog", "")
            frm.Username = ExtractNodeText(Node, "username", "")
            frm.Password = ExtractNodeText(Node, "password", "")
            frm.ShowDialog()
        End Using
    End Sub

#End Region

#Region "Application functions"

    ''' <summary>
    ''' The main menus a caller-only user lacks: with none of them and the call centre granted, the
    ''' call centre window replaces the menu.
    ''' </summary>
    Private ReadOnly MainMenuFunctions As String() = {"PROJECT_VISIBLE", "CASE_VISIBLE", "PERSON_VISIBLE", "CALENDAR_VISIBLE", "PHONE_BOOK_VISIBLE", "DATA_VISIBLE", "STATISTICS_VISIBLE", "ADMINISTRATION_VISIBLE"}

    ''' <summary>
    ''' Reads the logged user's groups (AppUsersGoups: id, name) and the codes of the application
    ''' functions those groups are granted (AppFunctionGroup: code).
    ''' </summary>
    Public Sub LoadAppFunctions()
        Dim Parameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)

        AppUsersGoups = Common.GetDataTable("SELECT g.id, g.name FROM UsersGroups ug INNER JOIN Groups g ON g.id = ug.group_id WHERE ug.user_id = @user_id", Parameters)
        AppFunctionGroup = Common.GetDataTable("SELECT DISTINCT af.code FROM AppFunction af INNER JOIN AppFunctionGroup afg ON afg.appfunction_id = af.id " &
                                               "WHERE afg.group_id IN (SELECT group_id FROM UsersGroups WHERE user_id = @user_id)", Parameters)
    End Sub

    ''' <summary>
    ''' True when the user is granted any of the functions (codes compared ignoring case).
    ''' </summary>
    Public Function IsAppFuncEnabled(ByVal ParamArray FunctionCodes() As String) As Boolean
        If AppFunctionGroup Is Nothing OrElse FunctionCodes Is Nothing Then Return False

        For Each Row As DataRow In AppFunctionGroup.Rows
            Dim Code As String = DBNullStr(Row.Item("code"))
            For Each FunctionCode As String In FunctionCodes
                If String.Equals(Code, FunctionCode, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
        Next

        Return False
    End Function

    ''' <summary>
    ''' The visibility of a menu item that the function grants.
    ''' </summary>
    Public Function IsAppFuncEnabledForBar(ByVal FunctionCode As String) As DevExpress.XtraBars.BarItemVisibility
        If IsAppFuncEnabled(FunctionCode) Then
            Return DevExpress.XtraBars.BarItemVisibility.Always
        End If
        Return DevExpress.XtraBars.BarItemVisibility.Never
    End Function

    ''' <summary>
    ''' True for a member of an administrators' group (a group whose name starts with "admin").
    ''' </summary>
    Public Function IsAdministrator() As Boolean
        If AppUsersGoups Is Nothing Then Return False

        For Each Row As DataRow In AppUsersGoups.Rows
            If DBNullStr(Row.Item("name")).StartsWith("admin", StringComparison.OrdinalIgnoreCase) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' True for a user who is granted the call centre and none of the other main menus.
    ''' </summary>
    Public Function IsCallerOnly() As Boolean
        Return Not IsAdministrator() AndAlso IsAppFuncEnabled("CALL_CENTER_VISIBLE") AndAlso Not IsAppFuncEnabled(MainMenuFunctions)
    End Function

    ''' <summary>
    ''' Opens the group's application functions for editing.
    ''' </summary>
    Public Sub OpenAppFunctionGroupEdit(ByVal GroupId As Long)
        Using frm As New frmGroupAppFunction
            frm.GroupId = GroupId
            frm.ShowDialog(AppMainForm)
        End Using
    End Sub

#End Region

End Module
