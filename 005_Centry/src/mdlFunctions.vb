' Provides the application's shared startup, login, window, data and report helpers. Main reads
' name=value command-line arguments, then creates frmMain and runs it. UserLogin picks a server
' entry, opens the shared Common database layer, loads the config row into AppConfig and checks
' the user; the database helpers below go through Common, so they depend on a successful login.
' Window helpers place forms as tabs of AppMainForm.MDI and recognise an open tab by the "TYPE#ID"
' tag that CreateTabbedWindow writes. Edit helpers load a form's TM transaction manager or an
' ElreVexEditForm with Common and an id, open or create the record, and return the saved id. The
' rest builds grid columns, date masks and print previews, writes event and communication logs,
' reads tariff and tax definitions, builds survey report data with chart images, and stores
' uploaded documents in numbered CONTENT subfolders.
Imports ObdaBex.Functions
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Xpo
Imports DevExpress.XtraGrid.Views.Grid
Imports Centry.mdlVariables
Imports System.IO
Imports Centry.mdlEnumerators
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.Utils
Imports ObdaBex.Database
Imports Centry.FileSystem.mdlFileSystem
Imports Centry.mdlSecurity
Imports ObdaBex.Workspace
Imports DevExpress.XtraCharts
Imports DevExpress.XtraRichEdit

Module mdlFunctions
    ''' <summary>
    ''' An IMessageFilter whose PreFilterMessage returns False for every message. Under the
    ''' IMessageFilter contract, a False result lets the message go on to its control as usual, so
    ''' installing this filter leaves message handling unchanged.
    ''' </summary>
    Public Class CentryMessageFilter
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Return False
        End Function
    End Class
    ''' <summary>
    ''' The main form, created in Main just before Application.Run. The tab, wait, print and audio
    ''' helpers below reach the MDI container and the media controls through this field, so they
    ''' depend on Main having set it first.
    ''' </summary>
    Friend AppMainForm As frmMain

    ''' <summary>
    ''' These fields are filled by Main from the command line. CommandLineLogin becomes True only
    ''' when both a username and a password were given. The server value is optional and may stay
    ''' empty.
    ''' </summary>
    Friend CommandLineLogin As Boolean = False
    Friend CommandLineUsername As String = ""
    Friend CommandLinePassword As String = ""
    Friend CommandLineServer As String = ""

    ''' <summary>
    ''' This is the single wait form that the helpers share. ShowWaitForm closes any earlier
    ''' instance before it creates a new one. KillWaitForm closes the form but leaves the closed
    ''' instance in this field.
    ''' </summary>
    Friend WaitForm As frmWait = Nothing

    Sub Main()
        Dim ComLine() As String
        Dim CParam() As String = Nothing

        ' GetCommandLineArgs also returns the executable path as its first element. That element
        ' matches no key in the Select, so it is skipped without effect.
        ComLine = Environment.GetCommandLineArgs()
        For Each ComL As String In ComLine
            If ComL = "" Then Continue For

            ' Each argument is split at '='. Only the key is trimmed and upper-cased, so " user
            ' =admin" selects USER, while the value "admin" is stored exactly as typed. A known
            ' key needs an '=' so that CParam(1) exists; unknown keys are ignored.
            CParam = ComL.Split("="c)
            Select Case UCase(Trim(CParam(0)))
                Case "USER", "USERNAME"
                    CommandLineUsername = CParam(1)
                Case "PASS", "PASSWORD"
                    CommandLinePassword = CParam(1)
                Case "SERVER"
                    CommandLineServer = CParam(1)
            End Select
        Next

        ' An automatic login needs both a username and a password. A server alone, or a username
        ' alone, leaves CommandLineLogin False.
        If CommandLineUsername <> "" AndAlso CommandLinePassword <> "" Then
            CommandLineLogin = True
        End If

        Call ErrorHandling.SetErrorExceptionHandlers()

        AppMainForm = New frmMain()
        ' Application.Run blocks until the main form closes, so Main, and with it the process,
        ' ends when AppMainForm is closed.
        Application.Run(AppMainForm)
    End Sub

    ''' <summary>
    ''' Returns True only after three steps succeed: a server entry matches, Common connects, and an
    ''' active user row matches the credentials. Otherwise it sets LoginError and returns False. If
    ''' any step throws, the Catch puts the exception message and source, separated by a line feed,
    ''' into LoginError, and the function then falls through to the Boolean default, False.
    ''' </summary>
    Friend Function UserLogin(ByVal Username As String, ByVal Password As String, ByVal Server As String, ByVal ServerGuid As String, Optional ByRef LoginError As String = "") As Boolean
        Dim LocalCatalog As String = "centry"
        Dim Server_username As String = ""
        Dim Server_password As String = ""
        Dim Server_name As String = ""
        Dim ConnectionDefined As Boolean = False
        Dim Server_folder As String = ""

        Dim ServersList As DataTable = CreateServersDataTable()
        LoadServers(ServersList)
        For Each dr As DataRow In ServersList.Rows
            ' Server is compared with the row's name and ServerGuid with its guid, both
            ' case-insensitively, and the first row that matches either wins. An empty argument
            ' never matches, so a caller can identify the server by name alone or by guid alone.
            If (Server <> "" AndAlso DBNullStr(dr("name")).ToString.ToUpper = Server.ToUpper) _
                OrElse (ServerGuid <> "" AndAlso DBNullStr(dr("guid")).ToString.ToUpper = ServerGuid.ToUpper) Then
                Dim tXml As New Xml.XmlDocument
                ' The row's xml column must hold a document whose root element is <connection>.
                ' Its server, username, password, catalog and folder children supply the
                ' connection values, with "" as the fallback passed to ExtractNodeText for any
                ' that are missing.
                tXml.LoadXml(dr("xml"))

                Dim xmlConn As Xml.XmlNode = tXml.SelectSingleNode("connection")

                Server_name = ExtractNodeText(xmlConn, "server", "")
                Server_username = ExtractNodeText(xmlConn, "username", "")
                Server_password = ExtractNodeText(xmlConn, "password", "")
                LocalCatalog = ExtractNodeText(xmlConn, "catalog", "")
                Server_folder = ExtractNodeText(xmlConn, "folder", "")

                ' AppConfig records the entered name and password in upper case, plus the server's
                ' guid and name, before the credentials are checked. These values therefore stay
                ' set even when the user query later rejects the login.
                With AppConfig
                    .LastUserName = UCase(Username)
                    .UserPassword = UCase(Password)
                    .LastServer = dr("guid").ToString
                    .LastServerName = Server_name
                End With

                ConnectionDefined = True
                Exit For
            End If
        Next

        ' When no server entry matched, the function returns before Common is replaced, so the
        ' earlier database layer, if any, is still in place.
        If Not ConnectionDefined Then
            LoginError = "Server nije definiran."
            Return False
        End If

        Try
            ' Common is replaced by a new SQL Server layer on every login attempt that reaches
            ' this point. Everything after this line, GetSystemConfiguration included, works
            ' against the new connection.
            Common = New DatabaseLayer(DatabaseLayer.eDatabaseType.SqlServer)
            Dim cProperties As New DatabaseLayer.SQLClientConnectionProperties
            With cProperties
                .Catalog = LocalCatalog
                .DataSource = Server_name
                .Username = Server_username
                .Password = Server_password
            End With
            Common.Connect(cProperties)
            LastDatabaseProperties = cProperties
            ' The VoIP database and the system configuration are loaded right after connecting and
            ' before the user check. Both need the new Common, and AppConfig is refreshed even
            ' when the credentials then turn out to be wrong.
            ReinitializeVoIPDatabase()

            Call GetSystemConfiguration()

            ' The credentials go in as parameters and must match exactly. A NULL active column
            ' counts as 0, so only users explicitly flagged active can log in.
            Dim SqlString As String = "SELECT id, name, surname FROM users " &
                " WHERE username=@username AND password=@password AND ISNULL(active,0)=1"
            Dim Parameters(1) As DatabaseLayerParameter
            Parameters(0) = New DatabaseLayerParameter("@username", Types.DatabaseLayerDBType.String)
            Parameters(0).Value = Username
            Parameters(1) = New DatabaseLayerParameter("@password", Types.DatabaseLayerDBType.String)
            Parameters(1).Value = Password

            Dim UserData As DataRow = Common.GetDataRow(SqlString, Parameters)

            If UserData Is Nothing Then
                LoginError = "Pogrešan korisnik / lozinka"
                Return False
            Else
                ' The logged-in identity and DocumentFolder change only when the user row was
                ' found. A failed check keeps the previous user's values.
                LoggedUserID = UserData("id")
                LoggedUserName = UserData("name").ToString
                LoggedUserSurname = UserData("surname").ToString
                DocumentFolder = Server_folder
            End If

            ' SetUsersLogin runs once now and is then attached to OnDatabaseConnect, so each later
            ' connect event of this layer calls the procedure again. Because Common is new on each
            ' login, the handler is added to the fresh layer, not to the earlier one.
            Call SetUsersLogin(Nothing, Nothing)
            AddHandler Common.OnDatabaseConnect, AddressOf SetUsersLogin

            UserLoggedIn = True
            Return True
        Catch ex As Exception
            LoginError = ex.Message + vbLf + ex.Source
        End Try
    End Function

    ''' <summary>
    ''' Calls the SetUsersLogin stored procedure with LoggedUserID. Its signature matches an event
    ''' handler so that it can serve as the OnDatabaseConnect handler; sender and e are ignored.
    ''' </summary>
    Private Sub SetUsersLogin(sender As Object, e As EventArgs)
        Dim Parameters(0) As DatabaseLayerParameter

        Parameters(0) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
        Parameters(0).Value = LoggedUserID

        Call Common.ExecuteProc("SetUsersLogin", Parameters)
    End Sub

    ''' <summary>
    ''' Copies the config row returned by GetDataRow into AppConfig. If the config table returns no
    ''' row, the method exits and AppConfig keeps the values it already had. It needs a connected
    ''' Common, which is why UserLogin calls it only after Connect.
    ''' </summary>
    Public Sub GetSystemConfiguration()
        Dim SqlString As String
        SqlString = "SELECT * FROM config "
        Dim ccfg As DataRow = Common.GetDataRow(SqlString)

        If ccfg Is Nothing Then Exit Sub

        With AppConfig
            .OfficeName = DBNullStr(ccfg("office_name"))
            .AutomaticUpdateDownload = DBNullBool(ccfg("automatic_update_download"))

            .DeleteProject = DBNullBool(ccfg("delete_project"))
            .DeleteCase = DBNullBool(ccfg("delete_case"))

            ' DBNullNothing is used for the working-hour bounds, where the other fields use string
            ' or Boolean converters.
            .WorkingHourStart = DBNullNothing(ccfg("working_hour_start"))
            .WorkingHourEnd = DBNullNothing(ccfg("working_hour_end"))

            .HistoryFollowOpen = DBNullBool(ccfg("history_follow_open"))
            .HistoryFollowInsert = DBNullBool(ccfg("history_follow_insert"))
            .HistoryFollowUpdate = DBNullBool(ccfg("history_follow_update"))
            .HistoryFollowDelete = DBNullBool(ccfg("history_follow_delete"))
            .HistoryFollowOpenData = DBNullBool(ccfg("history_follow_open_data"))
            .HistoryFollowInsertData = DBNullBool(ccfg("history_follow_insert_data"))
            .HistoryFollowUpdateData = DBNullBool(ccfg("history_follow_update_data"))
            .HistoryFollowDeleteData = DBNullBool(ccfg("history_follow_delete_data"))

            .UseOrganization = DBNullBool(ccfg("use_organization"))
            ' Only the code "D" selects the DMS model. Any other value, including an empty or NULL
            ' column, selects FILESYSTEM.
            .FileSystemModel = IIf(DBNullStr(ccfg("document_save_type")) = "D", FileSystemModelType.DMS, FileSystemModelType.FILESYSTEM)
            .DMSServer = DBNullStr(ccfg("dms_url"))
            .DMSApplicationId = DBNullStr(ccfg("dms_app_id"))
            .DMSUsername = DBNullStr(ccfg("dms_username"))
            .DMSPassword = DBNullStr(ccfg("dms_password"))
        End With
    End Sub

    Public Sub ShowApplicationCaption()
        ' The caption is "ApplicationCaption - OfficeName". OfficeName is filled by
        ' GetSystemConfiguration, so before login the office part is whatever AppConfig held.
        AppMainForm.Text = AppConfig.ApplicationCaption + " - " + AppConfig.OfficeName
    End Sub


    ''' <summary>
    ''' Runs SQL for one record and pushes the result into the TreeList's DataTable. In INSERT mode
    ''' the first row is appended to the tree's table, and the new row is returned. In any other
    ''' mode, each column found in both CurrentRow's table and the result is copied into CurrentRow,
    ''' and the row from the query result is returned, not CurrentRow. When the query returns no
    ''' rows, the method returns Nothing and leaves the tree untouched.
    ''' </summary>
    Public Function CreateTreeNode(ByVal Tree As TreeList, ByVal CurrentRow As DataRow, ByVal SQL As String, ByVal Rec_ID As Integer, Optional ByVal ActionMode As eActionMode = eActionMode.INSERT, Optional ByVal id_alias As String = "") As DataRow
        Dim tmpSQL As String = SQL
        Dim tidAlias As String = id_alias
        Dim dTable As DataTable
        Dim dRow As DataRow = Nothing

        If tidAlias <> "" Then
            tidAlias = tidAlias & "."
        End If

        ' The id filter is appended as a WHERE clause, so SQL must not contain its own WHERE. With
        ' alias "p" and Rec_ID 15, the text " WHERE p.id=15" is added. A Rec_ID of 0 or below adds
        ' nothing, and only the first row of the full query is used.
        If Rec_ID > 0 Then
            tmpSQL = tmpSQL + " WHERE " & tidAlias & "id=" & Rec_ID.ToString
        End If


        dTable = Common.GetDataTable(tmpSQL)
        If dTable.Rows.Count <= 0 Then Return Nothing

        ' On the first call the tree gets an empty clone of the result's schema, so that ImportRow
        ' below has matching columns. The assignment at the next step also requires an existing
        ' DataSource to be a DataTable.
        If Tree.DataSource Is Nothing Then
            Tree.DataSource = dTable.Clone
        End If

        Dim TreeTable As DataTable = Tree.DataSource
        If ActionMode = eActionMode.INSERT Then
            TreeTable.ImportRow(dTable.Rows(0))
            dRow = TreeTable.Rows(TreeTable.Rows.Count - 1)
        Else
            ' CurrentRow must not be Nothing outside INSERT mode. Columns of CurrentRow that the
            ' query did not return are skipped, so the select list sets which fields are
            ' refreshed.
            For Each col As DataColumn In CurrentRow.Table.Columns
                If dTable.Columns.Item(col.ColumnName) Is Nothing Then Continue For
                CurrentRow(col.ColumnName) = dTable.Rows(0)(col.ColumnName)
            Next
            dRow = dTable.Rows(0)
        End If

        Return dRow
    End Function

    ''' <summary>
    ''' Does the same job as CreateTreeNode, but for a GridControl's DataSource, with the same WHERE
    ''' rule and the same INSERT/update split. It returns Nothing when the query finds no row.
    ''' </summary>
    Public Function CreateGridRow(ByVal Grid As GridControl, ByVal CurrentRow As DataRow, ByVal SQL As String, ByVal Rec_ID As Integer, Optional ByVal ActionMode As eActionMode = eActionMode.INSERT, Optional ByVal id_alias As String = "") As DataRow
        Dim tmpSQL As String = SQL
        Dim tidAlias As String = id_alias
        Dim dTable As DataTable
        Dim dRow As DataRow

        If tidAlias <> "" Then
            tidAlias = tidAlias & "."
        End If

        If Rec_ID > 0 Then
            tmpSQL = tmpSQL + " WHERE " & tidAlias & "id=" & Rec_ID.ToString
        End If

        dTable = Common.GetDataTable(tmpSQL)
        If dTable.Rows.Count <= 0 Then Return Nothing

        If Grid.DataSource Is Nothing Then
            Grid.DataSource = dTable.Clone
        End If

        Dim tmpTable As DataTable = Grid.DataSource
        If ActionMode = eActionMode.INSERT Then
            tmpTable.ImportRow(dTable.Rows(0))
            dRow = tmpTable.Rows(tmpTable.Rows.Count - 1)
        Else
            For Each col As DataColumn In CurrentRow.Table.Columns
                If dTable.Columns.Item(col.ColumnName) Is Nothing Then Continue For
                CurrentRow(col.ColumnName) = dTable.Rows(0)(col.ColumnName)
            Next
            dRow = dTable.Rows(0)
        End If

        Return dRow
    End Function

    ' Callers that open a record without a parent form (frmMain.OpenCase, PersonControl) give two arguments, a new record (mdlData, mdlFinancial) only the form.
    Friend Function EditRecord(ByVal tForm As Object, Optional ByVal ID As Long? = Nothing) As Long?
        ' Forwards with no parent form and an empty tObject array, so a new record opened this way
        ' gets no default values.
        Return EditRecord(tForm, ID, Nothing)
    End Function

    ''' <summary>
    ''' Opens tForm modally for the record ID, or for a new record when ID is Nothing or 0 or below,
    ''' and returns the saved primary key. tForm is late-bound and must expose a TM transaction
    ''' manager and ShowDialog. Cancelling, or closing without OK, returns Nothing.
    ''' </summary>
    Friend Function EditRecord(ByVal tForm As Object, ByVal ID As Long?, ByVal ParentForm As Form, ByVal ParamArray tObject() As String) As Long?
        With tForm
            .TM.Common = Common
            .TM.PrimaryKey = "id"
            If ID.HasValue AndAlso ID.Value > 0 Then
                .TM.PrimaryKeyValue = ID.Value.ToString
            Else
                .TM.PrimaryKeyValue = ""
            End If

            ' With ID Nothing, the lifted comparison ID > 0 yields Nothing, which If treats as
            ' False, so Nothing takes the new-record branch just as 0 does.
            If ID > 0 Then
                .TM.Command(TransactionManager.CommandType.Open)
            Else
                ' tObject holds alternating name/value pairs. ("project_id", "12", "status", "A")
                ' becomes defaults {project_id=12, status=A}. The array needs an even length,
                ' because an odd one indexes past its end at Ind + 1, and a repeated name makes
                ' SortedList.Add throw.
                Dim defVals As New SortedList
                For Ind As Integer = 0 To tObject.Length - 1 Step 2
                    defVals.Add(tObject(Ind).ToString, tObject(Ind + 1))
                Next
                .TM.DefaultValues = defVals
                .TM.Command(TransactionManager.CommandType.[New])
            End If
        End With

        If tForm.ShowDialog(ParentForm) = DialogResult.OK Then
            ' The form reports the stored key as text. A saved new record with key "57" comes back
            ' as 57, and an empty key gives Nothing even after OK.
            If tForm.TM.PrimaryKeyValue <> "" Then
                ID = CLng(tForm.TM.PrimaryKeyValue)
            Else
                ID = Nothing
            End If
        Else
            ID = Nothing
        End If

        Return ID
    End Function

    ''' <summary>
    ''' Prepares EditForm exactly as EditRecord does, with the same tObject default-value pairs, but
    ''' does not show it and returns nothing. The caller must display the form, and any result has
    ''' to be read from the form later.
    ''' </summary>
    Friend Sub EditRecordModeless(ByVal EditForm As Object, ByVal ID As Integer, ByVal ParamArray tObject() As String)
        With EditForm
            .TM.Common = Common
            .TM.PrimaryKey = "id"
            .TM.PrimaryKeyValue = IIf(ID <= 0, "", ID.ToString)

            If ID > 0 Then
                .TM.Command(TransactionManager.CommandType.Open)
            Else
                Dim defVals As New SortedList
                For Ind As Integer = 0 To tObject.Length - 1 Step 2
                    defVals.Add(tObject(Ind).ToString, tObject(Ind + 1))
                Next
                .TM.DefaultValues = defVals
                .TM.Command(TransactionManager.CommandType.[New])
            End If
        End With
    End Sub

    ''' <summary>
    ''' oForm must be a ElreVexEditForm. Any ID value, 0 included, opens that record; only Nothing
    ''' creates a new one.
    ''' </summary>
    Friend Function EditFormEditRecord(ByVal oForm As Object, ByVal ID As Long?, ByVal ParentForm As Form, Optional ByVal Parameters As ElreVexParameterCollection = Nothing) As Long?
        ' Any object that is not an ElreVexEditForm makes this assignment throw an
        ' InvalidCastException.
        Dim tForm As ElreVexEditForm = oForm
        With tForm
            .ElreVexDatabaseLayer = Common
            ' A Long? without a value converts to "", so a new record starts with an empty DataID.
            .DataID = ID.ToString

            If ID.HasValue Then
                ' SetCustomParameters is called only on the open path. For a new record the
                ' parameters go straight to NewData.
                .SetCustomParameters(Parameters)
                .OpenData(ID.Value)
            Else
                .NewData(Parameters)
            End If
        End With

        ' The form must be closed with OK and must hold a DataID for an id to come back. For
        ' example, DataID "57" returns 57.
        If tForm.ShowDialog(ParentForm) = DialogResult.OK AndAlso tForm.DataID <> "" Then
            Return CLng(tForm.DataID)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' The active tab must hold a ElreVexSearchForm. A new instance of its edit form's type is created
    ''' through the parameterless constructor and opened as a new record.
    ''' </summary>
    Public Function SearchWindowNewItemAction() As ElreVexEditForm
        ' The selected tab's child is cast to ElreVexSearchForm. Any other window type makes this
        ' line throw.
        Dim SearchWindow As ElreVexSearchForm = AppMainForm.MDI.SelectedPage.MdiChild
        Dim NewDataForm As ElreVexEditForm = Nothing

        If Not SearchWindow.ElreVexEditFormReference Is Nothing Then
            ' Only the runtime type of ElreVexEditFormReference is used. Activator builds a fresh
            ' instance through the parameterless constructor, so the referenced form itself is
            ' never shown.
            NewDataForm = Activator.CreateInstance(SearchWindow.ElreVexEditFormReference.GetType)
            With NewDataForm
                ' The callback points back at the search window, so the new edit form can report
                ' data changes to the list that opened it.
                .DataCallbackProc = AddressOf SearchWindow.DataItemChangedCallbackProc
            End With

            ' An empty ID gives a tag ending in "#". An open tab with the same edit form type and
            ' that tag is selected instead, and CreateTabbedWindow's result is not checked here.
            Call CreateTabbedWindow(NewDataForm, "")
            NewDataForm.ElreVexDatabaseLayer = Common
            NewDataForm.NewData()
        End If

        ' The event is raised whether or not an edit form was created. With no
        ' ElreVexEditFormReference, it is raised with Nothing.
        SearchWindow.RaiseNewItemClick(NewDataForm)

        Return NewDataForm
    End Function

    ''' <summary>
    ''' Opens the record id in a new tab of the sender's edit form type. sender is late-bound and
    ''' must expose ElreVexEditFormReference and DataItemChangedCallbackProc. A Nothing sender means
    ''' the child of the selected tab.
    ''' </summary>
    Public Sub TabbedWindowItemOpen(ByVal sender As Object, ByVal e As EventArgs, ByVal id As Object, Optional ByVal Parameters As ElreVexParameterCollection = Nothing)
        If sender Is Nothing Then sender = AppMainForm.MDI.SelectedPage.MdiChild
        ' The reflection check turns a missing property into a message instead of a late-binding
        ' exception. A property that exists but holds Nothing simply does nothing.
        If sender.GetType.GetProperty("ElreVexEditFormReference") Is Nothing Then
            ShowMessage("Source is missing property ElreVexEditFormReference.")
            Exit Sub
        End If

        If Not sender.ElreVexEditFormReference Is Nothing Then
            Dim EditForm As ElreVexEditForm = Activator.CreateInstance(sender.ElreVexEditFormReference.GetType)

            Dim Ident As String = ""
            If Not id Is Nothing Then
                Ident = id.ToString
            End If

            ' Data is loaded only when a new tab was created. If a tab for the same form type and
            ' id is already open, CreateTabbedWindow selects it, and the freshly built instance is
            ' dropped unloaded.
            If CreateTabbedWindow(EditForm, Ident) Then
                With EditForm
                    .ElreVexDatabaseLayer = Common
                    .DataCallbackProc = AddressOf sender.DataItemChangedCallbackProc
                    .DataID = Ident
                    ' Parameters must be in place before OpenData, which is why
                    ' SetCustomParameters comes first.
                    .SetCustomParameters(Parameters)
                    .OpenData(Ident)
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Window must be a ElreVexEditForm. Unlike TabbedWindowItemOpen, this loads the data whatever
    ''' CreateTabbedWindow returns.
    ''' </summary>
    Public Sub TabbedWindowItemOpenExt(ByVal Window As Object, ByVal id As Long, Optional ByVal Parameters As ElreVexParameterCollection = Nothing)
        ' A Nothing window is reported with a message, and no tab is touched.
        If Window Is Nothing Then
            ShowMessage("Window is not defined.")
            Exit Sub
        End If

        Dim EditForm As ElreVexEditForm = Window
        ' id is a Long, so it always gives a tag and DataID; 0 becomes "0".
        Dim Ident As String = id.ToString
        Call CreateTabbedWindow(EditForm, Ident)

        With EditForm
            .ElreVexDatabaseLayer = Common
            .DataID = Ident
            .SetCustomParameters(Parameters)
            .OpenData(Ident)
        End With
    End Sub

    ''' <summary>
    ''' Shows Window as an MDI tab of AppMainForm and tags it with an upper-cased "TYPE#ID" key.
    ''' Unless CanHaveDuplicate is set, an existing tab with the same key is selected instead, and
    ''' the method returns False. It returns True once the form is shown. Any exception, such as a
    ''' non-Form window or an ID of Nothing, is reported through Message and gives False.
    ''' </summary>
    Public Function CreateTabbedWindow(ByVal Window As Object, ByVal ID As String, Optional ByVal CanHaveDuplicate As Boolean = False) As Boolean

        Try
            ' For a form of type Centry.frmCase and ID "12", the tag is "CENTRY.FRMCASE#12". The
            ' whole key is upper-cased, so IDs differing only in case share one tab.
            Dim TagString As String = (Window.GetType.ToString + "#" + ID.ToUpper).ToUpper

            ' With CanHaveDuplicate set, the search is skipped and the tag is still written. Later
            ' windows with the same key then match whichever tagged tab the loop meets first.
            If Not CanHaveDuplicate Then
                For Each Page As DevExpress.XtraTabbedMdi.XtraMdiTabPage In AppMainForm.MDI.Pages
                    If Not Page.MdiChild Is Nothing AndAlso Not Page.MdiChild.Tag Is Nothing _
                        AndAlso DBNullStr(Page.MdiChild.Tag).ToString.ToUpper = TagString Then
                        AppMainForm.MDI.SelectedPage = Page
                        Return False
                    End If
                Next
            End If

            ' The implicit conversion requires a Form. Anything else throws here and ends in the
            ' Catch.
            Dim FormWin As Form = Window
            If TypeOf Window Is ElreVexEditForm Then
                ' Only ElreVexEditForm windows get the save-changes prompt when closing.
                AddHandler CType(Window, ElreVexEditForm).ElreVexOnBeforeFormClosing, AddressOf TabbedWindowEditClosing
            End If

            ' MdiParent is set before Show, so the form opens as a page of the tabbed MDI
            ' container rather than as a free window. The tag must be set before other calls
            ' search for it.
            FormWin.MdiParent = AppMainForm
            FormWin.Tag = TagString
            FormWin.Show()
            Return True
        Catch ex As Exception
            Message(ex, True)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' ID must be a full tag as written by CreateTabbedWindow, such as "CENTRY.FRMCASE#12", and is
    ''' compared case-insensitively. The loop reads Tag from every page's child, so it expects each
    ''' open page to carry a tag. When no page matches, the selection does not change.
    ''' </summary>
    Public Sub ShowTabbedWindow(ByVal ID As String)
        For Each Page As DevExpress.XtraTabbedMdi.XtraMdiTabPage In AppMainForm.MDI.Pages
            If Page.MdiChild.Tag.ToString.ToUpper = ID.ToUpper Then
                AppMainForm.MDI.SelectedPage = Page
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Handles ElreVexOnBeforeFormClosing for edit tabs. Setting the ByRef cancel to True keeps the
    ''' form open. Unchanged data closes without a prompt. When data changed: Yes saves, and keeps
    ''' the tab open if SaveData fails. No closes without saving. Cancel keeps the tab.
    ''' </summary>
    Public Sub TabbedWindowEditClosing(sender As Object, e As EventArgs, ByRef cancel As Boolean)
        Dim EditForm As ElreVexEditForm = CType(sender, ElreVexEditForm)
        If EditForm.IsDataChanged Then
            Select Case MsgBox("Spremiti promjene?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, Nothing)
                Case MsgBoxResult.Yes
                    If Not EditForm.SaveData(True) Then cancel = True
                    Exit Sub
                Case MsgBoxResult.Cancel
                    cancel = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The active tab must hold a ElreVexEditForm. Returns True whatever SaveData reports.
    ''' </summary>
    Public Function EditWindowSaveAction(ByVal SaveAndExit As Boolean) As Boolean
        ' The selected tab's child is cast to ElreVexEditForm, and SaveAndExit is passed through,
        ' so SaveData decides whether the tab closes after saving.
        Dim EditForm As ElreVexEditForm = CType(AppMainForm.MDI.SelectedPage.MdiChild, ElreVexEditForm)
        EditForm.SaveData(SaveAndExit)

        Return True
    End Function

    ''' <summary>
    ''' Only asks for confirmation; it deletes nothing. The config row decides whether deleting this
    ''' item type is allowed, and whether a password is required. It returns True only when deletion
    ''' is enabled for the type and frmDelete closes with OK. Disabled types, and types other than
    ''' PROJECT, CASE and PERSON, return False without showing the dialog.
    ''' </summary>
    Public Function ModalDelete(ByVal warningText As String, ByVal ItemType As ProgramItemType) As Boolean
        Dim Sql As String = "SELECT delete_project, delete_project_pass_protected, delete_project_password, " _
                             + " delete_case, delete_case_pass_protected, delete_case_password, " _
                             + " delete_person, delete_person_pass_protected, delete_person_password " _
                             + " FROM config"
        Dim Caption As String = ""
        Dim UsePassword As Boolean = False
        Dim DeletePassword As String = ""

        ' The config table is expected to return a row, since every branch below reads from
        ' ConfigDelete without a Nothing check.
        Dim ConfigDelete As DataRow = Common.GetDataRow(Sql)
        Select Case ItemType
            Case ProgramItemType.PROJECT
                If Not DBNullBool(ConfigDelete("delete_project")) Then Return False
                Caption = "Brisanje projekta..."
                UsePassword = DBNullBool(ConfigDelete("delete_project_pass_protected"))
                DeletePassword = DBNullStr(ConfigDelete("delete_project_password"))

            Case ProgramItemType.CASE
                If Not DBNullBool(ConfigDelete("delete_case")) Then Return False
                Caption = "Brisanje predmeta..."
                UsePassword = DBNullBool(ConfigDelete("delete_case_pass_protected"))
                DeletePassword = DBNullStr(ConfigDelete("delete_case_password"))

            Case ProgramItemType.PERSON
                If Not DBNullBool(ConfigDelete("delete_person")) Then Return False
                Caption = "Brisanje osoba..."
                UsePassword = DBNullBool(ConfigDelete("delete_person_pass_protected"))
                DeletePassword = DBNullStr(ConfigDelete("delete_person_password"))

            Case Else
                Return False
        End Select
        ' frmDelete receives the stored password together with the flag saying whether to ask for
        ' it.
        Dim DeleteForm As New frmDelete
        With DeleteForm
            .Caption = Caption
            .WarningText = warningText
            .UsePassword = UsePassword
            .DeletePassword = DeletePassword
        End With

        If DeleteForm.ShowDialog() <> DialogResult.OK Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function DeleteDataObject(ByVal ItemType As ProgramItemType, ByVal Id As Long) As Boolean
        Select Case ItemType
            Case ProgramItemType.PROJECT
                Dim Parameters() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(Parameters, "projectId", Types.DatabaseLayerDBType.Number, Id)
                Call Common.ExecuteProc("DeleteProject", Parameters)

                Return True

            Case ProgramItemType.CASE
                Dim Parameters() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(Parameters, "CaseId", Types.DatabaseLayerDBType.Number, Id)
                Call Common.ExecuteProc("DeleteCase", Parameters)

                Return True

            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Searches the view's visible rows for the first data row whose FieldName value equals Key,
    ''' ignoring case, and returns that row's handle. A view with rows 0 = group row, 1 = id "7" and
    ''' Key "7" returns 1. Exceptions are reported through Message.
    ''' </summary>
    Friend Function GetGridViewRowIndex(ByVal View As GridView, ByVal Key As String, Optional ByVal FieldName As String = "id") As Integer
        Dim drA1 As DataRow = Nothing

        Try
            For Ind As Integer = 0 To View.RowCount - 1
                ' Group rows have no DataRow, so they are skipped before GetDataRow is called.
                If Not View.IsDataRow(Ind) Then Continue For

                drA1 = View.GetDataRow(Ind)

                ' DBNull cells are skipped, so an empty Key never matches a NULL value.
                If Not TypeOf drA1(FieldName) Is DBNull AndAlso drA1(FieldName).ToString.ToUpper = Key.ToUpper Then
                    Return Ind
                End If
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Function

    ''' <summary>
    ''' Collects FieldName from each data row, or only from the selected rows, as text in row order,
    ''' with DBNull giving "". The array grows by one slot per row with ReDim Preserve. No rows, or
    ''' no selection, returns Nothing rather than an empty array.
    ''' </summary>
    Friend Function GetGridViewListArray(ByVal View As GridView, ByVal FieldName As String, Optional ByVal JustSelected As Boolean = False) As String()
        Dim FieldListArray() As String = Nothing
        Dim CurPos As Integer = 0
        Dim CurIndex As Integer = 0
        Dim dr As DataRow = Nothing

        If JustSelected Then
            For Each CurPos In View.GetSelectedRows
                dr = View.GetDataRow(CurPos)
                ReDim Preserve FieldListArray(CurIndex)
                FieldListArray(CurIndex) = dr(FieldName).ToString
                CurIndex += 1
            Next
        Else
            ' Handles 0 to DataRowCount - 1 address the data rows in their current sorted and
            ' filtered order.
            For CurPos = 0 To View.DataRowCount - 1
                dr = View.GetDataRow(CurPos)
                ReDim Preserve FieldListArray(CurIndex)
                FieldListArray(CurIndex) = dr(FieldName).ToString
                CurIndex += 1
            Next
        End If

        Return FieldListArray
    End Function

    ''' <summary>
    ''' Keeps only the entries that IsNumeric accepts. {"5", "x", "7"} becomes {5, 7}. A decimal
    ''' text is rounded by CLng, so "1.5" becomes 2.
    ''' </summary>
    Friend Function Array2Long(ByVal Arr As String()) As Long()
        Dim LongList As New List(Of Long)
        For Each s As String In Arr
            If IsNumeric(s) Then LongList.Add(CLng(s))
        Next

        Return LongList.ToArray
    End Function

    Friend Function IsFieldValueValid(ByVal ParamArray o() As Object) As Boolean
        ' The ParamArray is passed on as the same array, so the controls reach CheckRequired in
        ' their original order.
        Return CheckRequired(o)
    End Function

    ''' <summary>
    ''' Works like IsFieldValueValid, but also shows a fixed prompt when a required value is
    ''' missing. The first empty control has already been given focus by CheckRequired.
    ''' </summary>
    Friend Function IsFieldValueValidWithMessage(ByVal ParamArray o() As Object) As Boolean
        Dim DataOK As Boolean = CheckRequired(o)
        If Not DataOK Then
            ShowMessage("Popunite sve potrebne podatke")
        End If
        Return DataOK
    End Function

    ''' <summary>
    ''' Returns True only when every enabled control holds a value. An empty or missing list returns
    ''' True. Disabled controls are never checked. At the first enabled empty control, that control
    ''' gets focus and False is returned, so the order of the arguments decides which field the user
    ''' is taken to.
    ''' </summary>
    Friend Function CheckRequired(ByVal ParamArray Controls() As Object) As Boolean
        Dim value As Boolean = False

        If Controls Is Nothing OrElse Controls.Length <= 0 Then Return True
        For Each ControlData As Object In Controls
            If TypeOf ControlData Is RichEditControl Then
                ' A RichEditControl counts as empty when its text is Nothing or only whitespace.
                If ControlData.Enabled AndAlso (CType(ControlData, RichEditControl).Text Is Nothing OrElse Trim(DBNullStr(CType(ControlData, RichEditControl).Text)) = "") Then
                    value = True
                End If

            ElseIf TypeOf ControlData Is ChooserControl Then
                ' A ChooserControl counts as empty when IdExists is False, whatever text it
                ' displays.
                If ControlData.Enabled AndAlso Not CType(ControlData, ChooserControl).IdExists Then
                    value = True
                End If
            Else

                ' Every other control is late-bound and must expose Enabled, EditValue and Focus.
                ' Nothing, DBNull, or whitespace-only text counts as empty.
                If ControlData.Enabled Then
                    If ControlData.EditValue Is Nothing OrElse TypeOf (ControlData.EditValue) Is DBNull _
                    OrElse Trim(DBNullStr(ControlData.EditValue)) = "" Then value = True
                End If
            End If
            If value Then
                ControlData.Focus()
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Replaces any current wait form with a new frmWait, sets only the caption and description
    ''' that are non-empty, and shows it owned by owner when one is given.
    ''' </summary>
    Friend Sub ShowWaitForm(Optional ByVal Caption As String = "", Optional ByVal Description As String = "", Optional ByVal owner As IWin32Window = Nothing)
        If Not WaitForm Is Nothing Then
            WaitForm.Close()
        End If

        WaitForm = New frmWait
        ' ObsoleteAboveParent is the DevExpress on-top mode chosen for the wait form.
        WaitForm.ShowOnTopMode = DevExpress.XtraWaitForm.ShowFormOnTopMode.ObsoleteAboveParent
        If Caption <> "" Then
            WaitForm.SetCaption(Caption)
        End If

        If Description <> "" Then
            WaitForm.SetDescription(Description)
        End If

        If owner Is Nothing Then
            WaitForm.Show()
        Else
            WaitForm.Show(owner)
        End If

        ' DoEvents lets the wait form paint before control returns to the caller, which typically
        ' starts blocking work next.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Closes the shared wait form. The field is not cleared, so it keeps the closed instance until
    ''' the next ShowWaitForm replaces it.
    ''' </summary>
    Friend Sub KillWaitForm()
        If Not WaitForm Is Nothing Then
            WaitForm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds one printable link per component supplied and adds each to a single frmPrintPreview,
    ''' which opens as a new tab. Each link has its own PrintingSystem, so the tree, grid, pivot and
    ''' chart pages stay separate entries titled "gridSender - Tree", "- Grid" and so on. A
    ''' component of Nothing is left out. All A4; the tree prints portrait, the others landscape.
    ''' </summary>
    Friend Sub PrintGrid(ByVal Grid As GridControl, ByVal gridSender As String, Optional ByVal Preview As Boolean = False, Optional ByVal pivot As DevExpress.XtraPivotGrid.PivotGridControl = Nothing, Optional ByVal chart As ChartControl = Nothing, Optional ByVal tree As TreeList = Nothing)
        Dim PrintableLinkPivot As New PrintableComponentLink(New PrintingSystem)
        Dim PrintableLinkChart As New PrintableComponentLink(New PrintingSystem)
        Dim PrintableLinkGrid As New PrintableComponentLink(New PrintingSystem)
        Dim PrintableLinkTree As New PrintableComponentLink(New PrintingSystem)


        Dim sys As frmPrintPreview.clsPrinterSystem
        Dim printPreviewForm As New frmPrintPreview()

        If tree IsNot Nothing Then
            PrintableLinkTree.Component = tree
            PrintableLinkTree.PaperKind = System.Drawing.Printing.PaperKind.A4
            sys = New frmPrintPreview.clsPrinterSystem(PrintableLinkTree.PrintingSystem, PrintableLinkTree, gridSender + " - Tree")
            printPreviewForm.printingSystemCollection.Add(sys)
        End If

        If Grid IsNot Nothing Then
            PrintableLinkGrid.Component = Grid
            PrintableLinkGrid.PaperKind = System.Drawing.Printing.PaperKind.A4
            PrintableLinkGrid.Landscape = True
            sys = New frmPrintPreview.clsPrinterSystem(PrintableLinkGrid.PrintingSystem, PrintableLinkGrid, gridSender + " - Grid")
            printPreviewForm.printingSystemCollection.Add(sys)
        End If

        If pivot IsNot Nothing Then
            PrintableLinkPivot.Component = pivot
            PrintableLinkPivot.PaperKind = System.Drawing.Printing.PaperKind.A4
            PrintableLinkPivot.Landscape = True

            sys = New frmPrintPreview.clsPrinterSystem(PrintableLinkPivot.PrintingSystem, PrintableLinkPivot, gridSender + " - Pivot")
            printPreviewForm.printingSystemCollection.Add(sys)
        End If

        If chart IsNot Nothing Then
            PrintableLinkChart.Component = chart
            PrintableLinkChart.PaperKind = System.Drawing.Printing.PaperKind.A4
            PrintableLinkChart.Landscape = True
            ' The chart's document is created first, so that AutoFitToPagesWidth = 1 can scale the
            ' generated pages to a single page width. The other links are left for the preview
            ' form to build.
            PrintableLinkChart.CreateDocument(False)
            PrintableLinkChart.PrintingSystem.Document.AutoFitToPagesWidth = 1
            sys = New frmPrintPreview.clsPrinterSystem(PrintableLinkChart.PrintingSystem, PrintableLinkChart, gridSender + " - Chart")
            printPreviewForm.printingSystemCollection.Add(sys)
        End If

        ' CanHaveDuplicate is True, so each print call opens its own preview tab even though every
        ' call produces the same tag.
        CreateTabbedWindow(printPreviewForm, printPreviewForm.Name + "o", True)
    End Sub

    ''' <summary>
    ''' Opens the report in its own frmReportPreview tab, with the report's DisplayName in the
    ''' title. A Nothing report does nothing, and repeat calls open extra tabs, because duplicates
    ''' are allowed.
    ''' </summary>
    Friend Sub PreviewReport(ByVal Report As DevExpress.XtraReports.UI.XtraReport)
        If Report IsNot Nothing Then
            Dim ReportPreview As New frmReportPreview(Report, "Izvještaj - " + Report.DisplayName)
            CreateTabbedWindow(ReportPreview, ReportPreview.Name + "report", True)

        End If
    End Sub
    ''' <summary>
    ''' Prints a scheduler like PrintGrid does: one A4 link titled Title, in a new preview tab that
    ''' is allowed to duplicate earlier ones.
    ''' </summary>
    Friend Sub PrintCalendar(ByVal Scheduler As DevExpress.XtraScheduler.SchedulerControl, ByVal Title As String, Optional ByVal Preview As Boolean = False)
        Dim PrintableLink As New PrintableComponentLink(New PrintingSystem)
        Dim sys As frmPrintPreview.clsPrinterSystem
        Dim printPreviewForm As New frmPrintPreview()

        If PrintableLink IsNot Nothing Then
            PrintableLink.Component = Scheduler
            PrintableLink.PaperKind = System.Drawing.Printing.PaperKind.A4

            sys = New frmPrintPreview.clsPrinterSystem(PrintableLink.PrintingSystem, PrintableLink, Title)
            printPreviewForm.printingSystemCollection.Add(sys)
        End If

        CreateTabbedWindow(printPreviewForm, printPreviewForm.Name + "calendar", True)
    End Sub

    ''' <summary>
    ''' Asks for a date through frmDateEnter, prefilled with ProposedDate. Cancelling returns
    ''' #12:00:00 AM#, the same value as Date.MinValue, so callers tell a cancel from a real date by
    ''' comparing with that value.
    ''' </summary>
    Friend Function GetUserDate(Optional ByVal Caption As String = "", Optional ByVal Description As String = "", Optional ByVal DateTimeOption As DateTimeOptionType = DateTimeOptionType.OnlyDate, Optional ByVal ProposedDate As Date = #12:00:00 AM#) As DateTime
        Dim dateEnter As New frmDateEnter

        With dateEnter
            .Caption = Caption
            .Description = Description
            .DateTimeOption = DateTimeOption
            .SetDate(ProposedDate)
        End With

        If dateEnter.ShowDialog() <> DialogResult.OK Then
            Return #12:00:00 AM#
        Else
            Return dateEnter.EnteredDate
        End If

    End Function

    ''' <summary>
    ''' Returns the regular expression used as the date edit mask: day, dot, month, dot, then a two-
    ''' or four-digit year. "07.03.2024" matches as day "07", month "03", year "2024". The DateTime
    ''' option appends a space plus hour and minute, as in "07.03.2024 14:30".
    ''' </summary>
    Public Function GetDateRegex(Optional ByVal DateTimeOption As DateTimeOptionType = DateTimeOptionType.OnlyDate) As String
        Dim Result As String

        Result = "(0[1-9]|[4-9]|[1-2][0-9]|3[0-1])[.]([2-9]|0[1-9]|1[0-2])[.](\d{2}|\d{4})"

        If DateTimeOption = DateTimeOptionType.DateTime Then
            Result += " ([0-1]?[0-9]|2[0-4]):([0-5][0-9])"
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Turns the date editor into a regex-masked field, with "_" placeholders and display and edit
    ''' formats that match the mask. Text such as "07.03.2024" then parses with "dd.MM.yyyy", or
    ''' with "dd.MM.yyyy HH:mm" when DateTime is chosen.
    ''' </summary>
    Public Sub SetDateEditRegex(ByVal C As ElreVexDateEdit, Optional ByVal DateTimeOption As DateTimeOptionType = DateTimeOptionType.OnlyDate)
        With C.Properties
            With .Mask
                .MaskType = MaskType.RegEx
                .EditMask = GetDateRegex(DateTimeOption)
                .PlaceHolder = "_"c
                .ShowPlaceHolders = True
            End With

            .DisplayFormat.FormatType = FormatType.DateTime
            .EditFormat.FormatType = FormatType.DateTime

            ' Only OnlyDate and DateTime set a format string. Any other option keeps the mask
            ' built above but leaves the format strings as they were.
            Select Case DateTimeOption
                Case DateTimeOptionType.OnlyDate
                    .EditMask = GetDateRegex(DateTimeOptionType.OnlyDate)
                    .DisplayFormat.FormatString = "dd.MM.yyyy"
                    .EditFormat.FormatString = "dd.MM.yyyy"
                Case DateTimeOptionType.DateTime
                    .EditMask = GetDateRegex(DateTimeOptionType.DateTime)
                    .DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
                    .EditFormat.FormatString = "dd.MM.yyyy HH:mm"
            End Select

        End With
    End Sub

    ''' <summary>
    ''' The grid repository-item version is date-only, with the same "_" placeholder and the
    ''' "dd.MM.yyyy" display and edit format.
    ''' </summary>
    Public Sub SetDateEditRegex(ByVal C As RepositoryItemDateEdit)
        With C
            With .Mask
                .MaskType = MaskType.RegEx
                .EditMask = GetDateRegex(DateTimeOptionType.OnlyDate)
                .PlaceHolder = "_"c
                .ShowPlaceHolders = True
            End With

            .EditMask = GetDateRegex(DateTimeOptionType.OnlyDate)
            .DisplayFormat.FormatType = FormatType.DateTime
            .DisplayFormat.FormatString = "dd.MM.yyyy"
            .EditFormat.FormatType = FormatType.DateTime
            .EditFormat.FormatString = "dd.MM.yyyy"
        End With
    End Sub

    ''' <summary>
    ''' Builds a one-column "date_format" table for picking a format string. For each separator and
    ''' ordering (day-first or year-first, dots or dashes) it lists a four-digit and a two-digit
    ''' year form, each as date only, with 24-hour "HH" time, and with 12-hour "hh" time. That gives
    ''' 24 rows.
    ''' </summary>
    Public Function GetDateTimeFormat() As DataTable
        Dim dt As DataTable = New DataTable()
        dt.Columns.Add("date_format")
        With dt.Rows
            .Add("dd.MM.yyyy")
            .Add("dd.MM.yyyy HH:mm:ss")
            .Add("dd.MM.yyyy hh:mm:ss")
            .Add("dd.MM.yy")
            .Add("dd.MM.yy HH:mm:ss")
            .Add("dd.MM.yy hh:mm:ss")

            .Add("dd-MM-yyyy")
            .Add("dd-MM-yyyy HH:mm:ss")
            .Add("dd-MM-yyyy hh:mm:ss")
            .Add("dd-MM-yy")
            .Add("dd-MM-yy HH:mm:ss")
            .Add("dd-MM-yy hh:mm:ss")

            .Add("yyyy.MM.dd")
            .Add("yyyy.MM.dd HH:mm:ss")
            .Add("yyyy.MM.dd hh:mm:ss")
            .Add("yy.MM.dd")
            .Add("yy.MM.dd HH:mm:ss")
            .Add("yy.MM.dd hh:mm:ss")

            .Add("yyyy-MM-dd")
            .Add("yyyy-MM-dd HH:mm:ss")
            .Add("yyyy-MM-dd hh:mm:ss")
            .Add("yy-MM-dd")
            .Add("yy-MM-dd HH:mm:ss")
            .Add("yy-MM-dd hh:mm:ss")
        End With

        Return dt
    End Function

    ''' <summary>
    ''' Builds a one-column "num_format" table with four fixed numeric format strings to choose
    ''' from.
    ''' </summary>
    Public Function GetNumericFormat() As DataTable
        Dim dt As DataTable = New DataTable()
        dt.Columns.Add("num_format")
        With dt.Rows
            .Add("#.#0")
            .Add("#.##0")
            .Add("#.##0,00")
            .Add("#,#,##0.00")
        End With

        Return dt
    End Function

    ''' <summary>
    ''' Stores the survey XML for one document, once. It acts only when the root's first child has
    ''' child nodes. If document_survey already holds a row for documentId, it raises an error, and
    ''' that error, like any other failure, is shown in a MessageBox instead of being passed to the
    ''' caller.
    ''' </summary>
    Public Sub SaveSurveyXml(ByVal documentId As Integer, ByVal xmlDocument As Xml.XmlDocument)
        If xmlDocument IsNot Nothing AndAlso xmlDocument.DocumentElement.FirstChild.HasChildNodes Then
            Try
                Dim dt As DataTable = New DataTable()
                ' The count query builds documentId into the SQL text, while the insert below uses
                ' parameters.
                dt = Common.GetDataTable("SELECT COUNT(*) FROM document_survey WHERE document_id = " & documentId)
                Dim rowCount As Integer
                If dt.Rows.Count > 0 Then
                    rowCount = dt.Rows(0)(0)
                End If

                If rowCount > 0 Then
                    Throw New Exception("Za trenutni dokument već postoji zapis.")
                End If

                ' The whole XML document is stored as its InnerXml text in survey_content.
                Dim sqlString As String = "INSERT INTO document_survey(survey_content, document_id) VALUES (@survey_content, @document_id)"
                Dim Parameters(2) As DatabaseLayerParameter
                Parameters(0) = New DatabaseLayerParameter("@survey_content", Types.DatabaseLayerDBType.String)
                Parameters(0).Value = xmlDocument.InnerXml
                Parameters(1) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
                Parameters(1).Value = documentId

                Common.ExecuteSQL(sqlString, Parameters)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns True at the first data row whose fieldName cell, cast to String, equals value
    ''' exactly, and moves the focus to that row. When nothing matches, it returns False and leaves
    ''' the focus where it was.
    ''' </summary>
    Public Function CheckItemExistsInGrid(ByVal view As GridView, ByVal value As String, ByVal fieldName As String) As Boolean
        For i As Integer = 0 To view.DataRowCount - 1
            If CType(view.GetRowCellValue(i, fieldName), String) = value Then
                view.FocusedRowHandle = i
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' This is the callback type that OpenPhoneSearch hands to frmPhoneEntry. It receives a
    ''' document id and event arguments.
    ''' </summary>
    Delegate Sub PhoneSearchDelegate(ByVal DocumentId As Integer, ByVal e As EventArgs)

    ''' <summary>
    ''' Opens the phone search modally, so the call returns only after frmPhoneEntry closes.
    ''' Callback and the active-projects filter are passed to Initialize before the form is shown.
    ''' </summary>
    Public Sub OpenPhoneSearch(Optional ByVal Callback As PhoneSearchDelegate = Nothing, Optional ByVal OnlyActiveProjects As Boolean = False)
        Dim pes As New frmPhoneEntry
        pes.Initialize(Callback, OnlyActiveProjects)
        pes.ShowDialog()
    End Sub


    ''' <summary>
    ''' Draw specified column in designated table 
    ''' </summary>
    ''' <remarks>Call function after setting Table datasource for each time you add column.</remarks>
    Public Sub AddViewColumn(ByRef tList As GridView, ByVal tText As String, ByVal tFieldName As String, ByVal tWidth As Integer,
                            Optional ByVal tVisible As Boolean = True, Optional ByVal tColumnType As GridViewColumnType = GridViewColumnType.Text, Optional ByVal tFormat As String = "", Optional ByVal tName As String = "", Optional ByVal tSortMode As DevExpress.XtraGrid.ColumnSortMode = DevExpress.XtraGrid.ColumnSortMode.Default, Optional ByRef VisibleIndex As Integer = 0)
        ' Each call adds one read-only, fixed-width, unfilterable column to tList.
        Dim col As New DevExpress.XtraGrid.Columns.GridColumn()

        With col
            .Caption = tText
            .Name = tName
            .FieldName = tFieldName
            .Width = tWidth
            .Visible = tVisible

            ' Hidden columns get VisibleIndex -1, are left out of the customization form, and do
            ' not advance the counter.
            If Not tVisible Then
                .VisibleIndex = -1
                .OptionsColumn.ShowInCustomizationForm = False
            Else
                ' VisibleIndex is a shared ByRef counter that is raised before it is used.
                ' Starting from 0, three visible calls get indices 1, 2 and 3, and a hidden call
                ' in between leaves the numbering unchanged.
                VisibleIndex += 1
                .VisibleIndex = VisibleIndex
            End If

            .OptionsColumn.AllowEdit = False
            .OptionsColumn.FixedWidth = True
            .OptionsColumn.ReadOnly = True
            .OptionsFilter.AllowAutoFilter = False
            .OptionsFilter.AllowFilter = False

            .SortMode = tSortMode

            Select Case tColumnType
                Case GridViewColumnType.Date
                    .DisplayFormat.FormatType = FormatType.DateTime
                    .DisplayFormat.FormatString = tFormat
                Case GridViewColumnType.Number
                    .DisplayFormat.FormatType = FormatType.Numeric
                    .DisplayFormat.FormatString = tFormat
                    ' Number columns get a footer Sum with the same format wrapped as "{0:" +
                    ' tFormat + "}". For example, "n2" becomes "{0:n2}". Cells and headers are
                    ' right-aligned.
                    .SummaryItem.SetSummary(DevExpress.Data.SummaryItemType.Sum, "{0:" + tFormat + "}")
                    .SummaryItem.FieldName = tFieldName
                    .AppearanceCell.Options.UseTextOptions = True
                    .AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                    .AppearanceHeader.Options.UseTextOptions = True
                    .AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far

                Case GridViewColumnType.Image
                    .Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                    Dim PictureEdit As New RepositoryItemPictureEdit
                    With PictureEdit
                        .Name = "PictureEdit"
                        .NullText = " "
                        .PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
                        .ReadOnly = True
                        .ShowMenu = False
                        .UseParentBackground = True
                    End With

                    ' Each image column gets its own picture editor for byte-array images. The
                    ' editor is registered in the GridControl's RepositoryItems, so the grid owns
                    ' it, and it is then assigned as the column's in-place editor.
                    tList.GridControl.RepositoryItems.Add(PictureEdit)
                    .ColumnEdit = PictureEdit

                Case Else
            End Select
        End With

        tList.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Looks up the guid column of one record in the table mapped by GetDataObjectTypeTable. Type
    ''' None, an Id of 0, or a type with no mapped table returns Nothing, which in a Guid function
    ''' is the default Guid.
    ''' </summary>
    Public Function GetDataObjectGuid(ByVal ObjectType As DataObjectType, ByVal Id As Integer) As Guid
        If ObjectType = DataObjectType.None OrElse Id = 0 Then Return Nothing
        Dim ObjectTable As String = GetDataObjectTypeTable(ObjectType)
        If String.IsNullOrEmpty(ObjectTable) Then Return Nothing
        ' The table name comes only from the fixed map below. The numeric Id is built into the
        ' text, and TOP 1 limits the result to a single value.
        Dim SqlString As String = "SELECT TOP 1 guid FROM " + ObjectTable + " WHERE id = " & Id
        Dim ObjGuid As Object = Common.GetSingleValue(SqlString)

        Return If(ObjGuid Is Nothing, Nothing, ObjGuid)
    End Function

    ''' <summary>
    ''' Maps an object type to the table or view name that GetDataObjectGuid queries. Types without
    ''' a Case here return "", which GetDataObjectGuid treats as "no table".
    ''' </summary>
    Public Function GetDataObjectTypeTable(ByVal ObjectType As DataObjectType) As String
        Dim o As String = ""

        Select Case ObjectType
            Case DataObjectType.Action : o = "action"
            Case DataObjectType.AssetsType : o = "assets_type"
            Case DataObjectType.BidRejectionReason : o = "BidRejectionReason"
            Case DataObjectType.BidRejectionStrategy : o = "BidRejectionStrategy"
            Case DataObjectType.BusinessSpace : o = "Business_space"
            Case DataObjectType.CalendarAction : o = "calendar_action"
            Case DataObjectType.ChildrenStatus : o = "children_status"
            Case DataObjectType.City : o = "city"
            Case DataObjectType.CompanyStatus : o = "company_status"
            Case DataObjectType.CompanyType : o = "company_type"
            Case DataObjectType.Contacting : o = "contacting"
            Case DataObjectType.ContactingStatus : o = "contacting_status"
            Case DataObjectType.ContactResult : o = "contact_result"
            Case DataObjectType.ContentType : o = "content_type"
            Case DataObjectType.ContactStrategy : o = "contact_strategy"
            Case DataObjectType.Country : o = "country"
            Case DataObjectType.County : o = "county"
            Case DataObjectType.Currency : o = "currency"
            Case DataObjectType.DebtorPosition : o = "debtor_position"
            Case DataObjectType.DebtorStatus : o = "debtor_status"
            Case DataObjectType.DocumentPerson : o = "vwDocumentPerson"
            Case DataObjectType.DocumentationType : o = "Documentation_type"
            Case DataObjectType.DocumentDocumentation : o = "Document_documentation"
            Case DataObjectType.DocumentType : o = "Document_type"
            Case DataObjectType.EducationalStatus : o = "educational_Status"
            Case DataObjectType.EmploymentStatus : o = "employment_status"
            Case DataObjectType.Entity : o = "entity"
            Case DataObjectType.Group : o = "groups"
            Case DataObjectType.ImportanceStatus : o = "importance_status"
            Case DataObjectType.ImplementationActivity : o = "implementation_activity"
            Case DataObjectType.InactivityReason : o = "inactivity_reason"
            Case DataObjectType.InputInvoiceHead : o = "input_invoice_head"
            Case DataObjectType.Interest : o = "interest_head"
            Case DataObjectType.InvoiceType : o = "invoice_type"
            Case DataObjectType.MaritalStatus : o = "marital_status"
            Case DataObjectType.MeasurementUnit : o = "measurement_unit"
            Case DataObjectType.Organization : o = "vwOrganization"
            Case DataObjectType.PaymentDevice : o = "Payment_device"
            Case DataObjectType.PaymentType : o = "payment_type"
            Case DataObjectType.Person : o = "person"
            Case DataObjectType.PersonBehavior : o = "person_behavior"
            Case DataObjectType.PersonType : o = "person_type"
            Case DataObjectType.PhoneBook : o = "phone_book"
            Case DataObjectType.Project : o = "project"
            Case DataObjectType.RealEstateType : o = "real_estate_type"
            Case DataObjectType.SettlementType : o = "SettlementType"
            Case DataObjectType.SIPAccount : o = "sip_account"
            Case DataObjectType.StatisticsAnalysisTemplate : o = "Bi_template"
            Case DataObjectType.Status : o = "status"
            Case DataObjectType.SurveyContactResult : o = "survey_contact_result"
            Case DataObjectType.Tariff : o = "Tariff"
            Case DataObjectType.TariffCalculationHead : o = "Tariff_calculation_head"
            Case DataObjectType.TariffCalculationType : o = "Tariff_calculation_type"
            Case DataObjectType.Tax : o = "vwTax"
            Case DataObjectType.User : o = "vwUsers"
            Case DataObjectType.UserStatus : o = "UserStatus"
            Case DataObjectType.VehicleType : o = "vehicle_type"
            Case DataObjectType.Work : o = "work"
            Case DataObjectType.Workflow : o = "workflow"
            Case DataObjectType.WorkflowItem : o = "workflow_item"
        End Select

        Return o
    End Function

    ''' <summary>
    ''' This is the user32 DestroyIcon import that IconFromBitmap uses to free the handle GetHicon
    ''' creates.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")> Private Function DestroyIcon(hIcon As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' A window icon made from the bitmap. The icon handle GetHicon makes for it is destroyed once
    ''' the icon is copied (on Windows; Mono has no user32).
    ''' </summary>
    Public Function IconFromBitmap(ByVal Image As Bitmap) As Icon
        Dim hIcon As IntPtr = Image.GetHicon()
        Using tmpIcon As Icon = Icon.FromHandle(hIcon)
            IconFromBitmap = CType(tmpIcon.Clone(), Icon)
        End Using
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then DestroyIcon(hIcon)
    End Function

    ''' <summary>
    ''' Picks a 16 or 32 pixel resource image for an object type. In VB a Case with an empty body
    ''' does not fall through, so types such as MaritalStatus, Organization, Project, Status, Tariff
    ''' and Tax get no image here and take the workflow fallback below.
    ''' </summary>
    Public Function GetDataObjectTypeImage(ByVal ObjectType As DataObjectType, Optional ByVal ImageSize As ImageSizeType = ImageSizeType.Image32) As Bitmap
        Dim o As Bitmap = Nothing

        Select Case ObjectType
            Case DataObjectType.Action
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.transform_16
                    Case ImageSizeType.Image32
                        o = My.Resources.transform_32

                End Select
            Case DataObjectType.AssetsType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.assets_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.assets_type_32

                End Select
            Case DataObjectType.BidRejectionReason
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.assets_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.assets_type_32

                End Select
            Case DataObjectType.BidRejectionStrategy
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.assets_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.assets_type_32

                End Select
            Case DataObjectType.CalendarAction
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.calendar_16
                    Case ImageSizeType.Image32
                        o = My.Resources.calendar_32

                End Select
            Case DataObjectType.City
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.territory_location_16
                    Case ImageSizeType.Image32
                        o = My.Resources.territory_location_32

                End Select
            Case DataObjectType.Country
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.territory_16
                    Case ImageSizeType.Image32
                        o = My.Resources.territory_32

                End Select
            Case DataObjectType.County
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.territory_16
                    Case ImageSizeType.Image32
                        o = My.Resources.territory_32

                End Select
            Case DataObjectType.CompanyType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.company_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.company_type_32

                End Select
            Case DataObjectType.ContactResult
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.user_16
                    Case ImageSizeType.Image32
                        o = My.Resources.user_32

                End Select
            Case DataObjectType.ContactStrategy
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.user_16
                    Case ImageSizeType.Image32
                        o = My.Resources.user_32

                End Select
            Case DataObjectType.DebtorPosition
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.person_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.person_type_32

                End Select
            Case DataObjectType.Entity
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.businessmen_16
                    Case ImageSizeType.Image32
                        o = My.Resources.businessmen_32

                End Select
            Case DataObjectType.Group
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.group_16
                    Case ImageSizeType.Image32
                        o = My.Resources.group_32

                End Select
            Case DataObjectType.ImplementationActivity
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.star_yellow_16
                    Case ImageSizeType.Image32
                        o = My.Resources.star_yellow_32

                End Select
            Case DataObjectType.Interest
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.Interest_16
                    Case ImageSizeType.Image32
                        o = My.Resources.Interest_32

                End Select
            Case DataObjectType.MaritalStatus
            Case DataObjectType.MeasurementUnit
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.star_yellow_16
                    Case ImageSizeType.Image32
                        o = My.Resources.star_yellow_32

                End Select
            Case DataObjectType.Organization
            Case DataObjectType.PaymentDevice
            Case DataObjectType.PaymentType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.company_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.payment_type_32

                End Select
            Case DataObjectType.Person
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.person_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.person_type_32

                End Select
            Case DataObjectType.PersonBehavior
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.person_behavior_16
                    Case ImageSizeType.Image32
                        o = My.Resources.person_behavior_32

                End Select
            Case DataObjectType.PersonType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.person_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.person_type_32

                End Select
            Case DataObjectType.PhoneBook
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.ios_phone_book_16
                    Case ImageSizeType.Image32
                        o = My.Resources.ios_phone_book_32

                End Select
            Case DataObjectType.Project
            Case DataObjectType.RealEstateType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.star_yellow_16
                    Case ImageSizeType.Image32
                        o = My.Resources.star_yellow_32

                End Select
            Case DataObjectType.SettlementType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.assets_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.assets_type_32

                End Select
            Case DataObjectType.SIPAccount
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.phone_16
                    Case ImageSizeType.Image32
                        o = My.Resources.phone_32

                End Select
            Case DataObjectType.StatisticsAnalysisTemplate
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.branch_16
                    Case ImageSizeType.Image32
                        o = My.Resources.branch_32

                End Select
            Case DataObjectType.Status
            Case DataObjectType.SurveyContactResult
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.star_yellow_16
                    Case ImageSizeType.Image32
                        o = My.Resources.star_yellow_32

                End Select
            Case DataObjectType.Tariff
            Case DataObjectType.TariffCalculationHead
            Case DataObjectType.TariffCalculationType
            Case DataObjectType.Tax
            Case DataObjectType.User
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.user_16
                    Case ImageSizeType.Image32
                        o = My.Resources.user_32

                End Select
            Case DataObjectType.VehicleType
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.vehicle_type_16
                    Case ImageSizeType.Image32
                        o = My.Resources.vehicle_type_32

                End Select
            Case DataObjectType.Work
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.workplace_16
                    Case ImageSizeType.Image32
                        o = My.Resources.workplace_32

                End Select
            Case DataObjectType.Workflow
                Select Case ImageSize
                    Case ImageSizeType.Image16
                        o = My.Resources.workflow_16
                    Case ImageSizeType.Image32
                        o = My.Resources.workflow_32

                End Select
        End Select

        ' When no image was picked, the workflow image of the requested size is used. A size other
        ' than Image16 or Image32 matches neither Select and returns Nothing.
        If o Is Nothing Then
            Select Case ImageSize
                Case ImageSizeType.Image16 : o = My.Resources.workflow_16
                Case ImageSizeType.Image32 : o = My.Resources.workflow_32
            End Select

        End If

        Return o
    End Function

    ''' <summary>
    ''' Asks the database function dbo.GetDocumentCurrency for the document's currency id. Any
    ''' result that DBNullLong turns into 0 or less comes back as Nothing, so callers see "no
    ''' currency" rather than 0.
    ''' </summary>
    Public Function GetDocumentCurrency(ByVal DocumentId As Integer) As Integer?
        Dim Parameters(0) As DatabaseLayerParameter

        Parameters(0) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        Parameters(0).Value = DocumentId

        Dim SqlString As String = "SELECT dbo.GetDocumentCurrency(@document_id)"
        Dim Result As Integer = DBNullLong(Common.GetSingleValue(SqlString, Parameters))
        If Result <= 0 Then
            Return Nothing
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Nothing clears the chooser. Any other value must convert to Long: an Integer 5 or the string
    ''' "5" sets ID 5, while DBNull throws, so callers map database NULLs to Nothing first.
    ''' </summary>
    Public Sub SetChooserValue(ByVal obj As ChooserControl, ByVal value As Object)
        If value Is Nothing Then
            obj.ID = Nothing
            Return
        End If

        obj.ID = CType(value, Long)
    End Sub

    ''' <summary>
    ''' Lets the user pick a case and a person through frmDocumentListPopup, starting from
    ''' defaultDocumentPersonId. On OK the dictionary holds document_id, person_id and
    ''' document_person_id. On cancel it is empty, so callers should check Count or ContainsKey
    ''' before reading it.
    ''' </summary>
    Public Function GetDocumentPerson(Optional ByVal defaultDocumentPersonId As Long = 0) As Dictionary(Of String, Long)
        Dim result = New Dictionary(Of String, Long)
        Dim dF As New frmDocumentListPopup
        dF.DocumentPersonId = defaultDocumentPersonId

        If dF.ShowDialog() = DialogResult.OK Then
            result.Add("document_id", dF.DocumentId)
            result.Add("person_id", dF.PersonId)
            result.Add("document_person_id", dF.DocumentPersonId)
        End If

        Return result
    End Function

    Public Sub AddUserAction(ByVal UserAction As UserActionType, ByVal ActionName As String, Optional ByVal DocumentId As Long? = Nothing, Optional ByVal DocumentPersonId As Long? = Nothing, Optional ByVal ParentId As Long? = Nothing)
        Dim Parameters(3) As DatabaseLayerParameter

        Parameters(0) = New DatabaseLayerParameter("@action_type", Types.DatabaseLayerDBType.String)
        Parameters(0).Value = UserAction.ToString
        Parameters(1) = New DatabaseLayerParameter("@action_name", Types.DatabaseLayerDBType.String)
        Parameters(1).Value = ActionName

        ' A DocumentPersonId takes precedence: the document id is read from that document_person
        ' row and replaces any DocumentId the caller passed.
        If Not DocumentPersonId Is Nothing Then
            DocumentId = Common.GetSingleValue("document_person", "document_id", DocumentPersonId.ToString)
        End If

        Parameters(2) = New DatabaseLayerParameter("@document_id", Types.DatabaseLayerDBType.Number)
        If Not DocumentId Is Nothing Then
            Parameters(2).Value = DocumentId
        Else
            Parameters(2).Value = DBNull.Value
        End If

        Parameters(3) = New DatabaseLayerParameter("@parent_id", Types.DatabaseLayerDBType.Number)
        If Not ParentId Is Nothing Then
            Parameters(3).Value = ParentId
        Else
            Parameters(3).Value = DBNull.Value
        End If

        Common.ExecuteProc("AddUsersAction", Parameters)
    End Sub

    ''' <summary>
    ''' Shows Message in a modal frmMessage and returns the dialog result.
    ''' </summary>
    Public Function ShowMessage(ByVal Message As String, Optional ByVal Title As String = "") As DialogResult
        Dim FormMessage As New frmMessage
        FormMessage.MessageText.Text = Message

        Return FormMessage.ShowDialog()
    End Function
#Region "Common Functions"

    Public Function AddDabaseLayerParameter(ByRef ParameterArray() As DatabaseLayerParameter, ByVal ParameterName As String, ByVal ParameterType As Types.DatabaseLayerDBType, Optional ByVal Value As Object = Nothing) As DatabaseLayerParameter
        Dim ArrSize As Integer = 0

        ParameterName = Trim(ParameterName)
        If Mid(ParameterName, 1, 1) <> "@" Then ParameterName = "@" + ParameterName

        If Not ParameterArray Is Nothing Then
            ArrSize = ParameterArray.Length
        End If

        ' ReDim Preserve grows the array by one slot, and the new parameter goes into that last
        ' slot.
        ReDim Preserve ParameterArray(ArrSize)

        Dim Parameter As New DatabaseLayerParameter(ParameterName, ParameterType)
        If Value Is Nothing Then
            Parameter.Value = DBNull.Value
        Else
            Parameter.Value = Value
        End If

        ParameterArray(ArrSize) = Parameter

        Return Parameter
    End Function

    ''' <summary>
    ''' Returns the value of the first parameter whose name equals ParameterName, after adding "@"
    ''' if it is missing. An empty array, or no match, returns DBNull. Unlike the add routine, the
    ''' name is not trimmed, so surrounding spaces prevent a match.
    ''' </summary>
    Public Function GetDabaseLayerParameterValue(ByRef ParameterArray() As DatabaseLayerParameter, ByVal ParameterName As String) As Object
        If ParameterArray Is Nothing OrElse ParameterArray.Length <= 0 Then
            Return DBNull.Value
        End If

        If Mid(ParameterName, 1, 1) <> "@" Then ParameterName = "@" + ParameterName
        For Each CurParameter As DatabaseLayerParameter In ParameterArray
            If CurParameter.ParameterName = ParameterName Then
                Return CurParameter.Value
            End If
        Next

        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Turns an edit form's DataID text into an id. Nothing, "" and "0" give Nothing; "42" gives
    ''' 42. Text that is not numeric makes CLng throw.
    ''' </summary>
    Public Function GetDataId(ByVal DataId As String) As Long?
        If DataId = "" OrElse DataId = "0" Then Return Nothing

        Return CLng(DataId)
    End Function

    ''' <summary>
    ''' Appends Value to SourceArray, growing it by one and creating it when it is Nothing. The
    ''' default value appends a Nothing entry.
    ''' </summary>
    Public Sub AddToArray(ByRef SourceArray() As String, Optional ByVal Value As String = Nothing)
        Dim ArrSize As Integer = 0

        If Not SourceArray Is Nothing Then
            ArrSize = SourceArray.Length
        End If

        ReDim Preserve SourceArray(ArrSize)

        SourceArray(ArrSize) = Value
    End Sub

    ''' <summary>
    ''' Returns the "id" of the first row, or Nothing for a missing or empty table. Any further rows
    ''' are ignored.
    ''' </summary>
    Public Function GetIdFromTable(ByVal SourceTable As DataTable) As Long?
        If SourceTable Is Nothing OrElse SourceTable.Rows.Count <= 0 Then Return Nothing
        Return SourceTable.Rows(0)("id")
    End Function

    ''' <summary>
    ''' Shows the media panel and plays either a local file by path or a stream that GetFileStream
    ''' opens from the document store. LocalPath selects between the two.
    ''' </summary>
    Public Sub PlayAudioFile(ByVal FileName As String, Optional ByVal LocalPath As Boolean = False)
        AppMainForm.VoIPMediaPanel.Visible = True

        AppMainForm.VoIPMediaPanel.Visible = True
        If LocalPath Then
            AppMainForm.AudioCtrl.AudioFileName = FileName
        Else
            AppMainForm.AudioCtrl.AudioFileStream = GetFileStream("", FileName)
        End If

        AppMainForm.AudioCtrl.Play()
    End Sub

    ''' <summary>
    ''' Walks the list from the end and removes only the last entry whose Code matches, then stops.
    ''' A Nothing list is ignored.
    ''' </summary>
    Public Sub RemoveMediaCommunicationForm(ByVal Code As Guid)
        If MediaCommunicationFormsList Is Nothing Then Exit Sub

        For i As Integer = MediaCommunicationFormsList.Count - 1 To 0 Step -1
            If MediaCommunicationFormsList(i).Code.Equals(Code) Then
                MediaCommunicationFormsList.Remove(MediaCommunicationFormsList(i))
                Exit For
            End If
        Next
    End Sub

    Public Sub CloseAllMediaCommunicationForms()
        If MediaCommunicationFormsList Is Nothing Then Exit Sub

        ' The walk runs from the end, so the loop stays valid even if closing a form takes its
        ' entry out of the list. Each Source that is set must be a frmMediaCallManagement.
        For i As Integer = MediaCommunicationFormsList.Count - 1 To 0 Step -1
            If Not MediaCommunicationFormsList(i).Source Is Nothing Then
                CType(MediaCommunicationFormsList(i).Source, frmMediaCallManagement).CloseForm()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens a second connection with Common's type, server, catalog and credentials, and returns
    ''' Nothing before login. The clone has no OnDatabaseConnect handler from UserLogin, so
    ''' connecting it does not call SetUsersLogin.
    ''' </summary>
    Public Function CloneDatabaseLayer() As ObdaBex.Database.DatabaseLayer
        If Common Is Nothing Then Return Nothing

        Dim CloneCommon As New ObdaBex.Database.DatabaseLayer(Common.DatabaseType)
        Dim cProperties As New ObdaBex.Database.DatabaseLayer.SQLClientConnectionProperties
        cProperties.Username = Common.Username
        cProperties.Password = Common.Password
        cProperties.DataSource = Common.Server
        cProperties.Catalog = Common.Catalog
        CloneCommon.Connect(cProperties)

        Return CloneCommon
    End Function

    ''' <summary>
    ''' Deletes a communication through the DeleteCommunication procedure inside a transaction on
    ''' Common. It returns True after the commit. A Nothing id rolls back the transaction it just
    ''' opened and returns False. Any exception also rolls back and returns False, and the error
    ''' itself is not reported.
    ''' </summary>
    Public Function DeleteCommunicationItem(ByVal Id As Long?) As Boolean
        Dim Parameters() As DatabaseLayerParameter = Nothing
        Try
            Common.BeginTransaction()

            If Id Is Nothing Then
                Common.RollbackTransaction()
                Return False
            End If

            AddDabaseLayerParameter(Parameters, "id", Types.DatabaseLayerDBType.Number, Id.Value)
            Call Common.ExecuteProc("DeleteCommunication", Parameters)

            Common.CommitTransaction()

            Return True
        Catch ex As Exception
            Common.RollbackTransaction()

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Finds the interest definition for a case person. It uses the person columns when the person
    ''' type mark is "P", and the company columns otherwise. It takes the first id above 0 from the
    ''' case, then the project, then the config row. For a "P" person with case 0, project 7 and
    ''' config 3, it returns 7. It returns Nothing when DocumentPersonId is 0, when no row matches,
    ''' or when all three ids are unset.
    ''' </summary>
    Public Function GetInterestId(ByVal DocumentPersonId As Long) As Long?
        If DocumentPersonId = 0 Then Return Nothing

        Dim Sql As String = ""

        Sql = " SELECT pt.mark AS person_type, d.person_interest_id AS case_person_interest_id, d.company_interest_id AS case_company_interest_id, pr.person_interest_id AS project_person_interest_id, pr.company_interest_id AS project_company_interest_id, c.finance_person_interest_id AS config_person_interest_id, c.finance_company_interest_id AS config_company_interest_id FROM document_person dp" + _
             " INNER JOIN person p ON dp.person_id = p.id " + _
             " INNER JOIN Person_type pt ON p.person_type_id = pt.id " + _
             " INNER JOIN document d ON d.id = dp.document_id " + _
             " INNER JOIN Project pr ON d.project_id = pr.id " + _
             " CROSS JOIN config c " + _
             " WHERE dp.id=@DocumentPersonId "
        Dim Parameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Parameters, "DocumentPersonId", Types.DatabaseLayerDBType.Number, DocumentPersonId)
        Dim dr As DataRow = Common.GetDataRow(Sql, Parameters)

        If dr Is Nothing Then Return Nothing

        If DBNullStr(dr("person_type")) = "P" Then
            If DBNullLong(dr("case_person_interest_id")) > 0 Then Return dr("case_person_interest_id")
            If DBNullLong(dr("project_person_interest_id")) > 0 Then Return dr("project_person_interest_id")
            If DBNullLong(dr("config_person_interest_id")) > 0 Then Return dr("config_person_interest_id")
        Else
            If DBNullLong(dr("case_company_interest_id")) > 0 Then Return dr("case_company_interest_id")
            If DBNullLong(dr("project_company_interest_id")) > 0 Then Return dr("project_company_interest_id")
            If DBNullLong(dr("config_company_interest_id")) > 0 Then Return dr("config_company_interest_id")
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Writes one EventLog row describing an action on an object. The row holds a text built from
    ''' the user's name, a verb, the object's label and an optional parent, plus the object's
    ''' current data as XML when data tracking is on. An ObjectID of 0 writes nothing. Everything
    ''' after that check runs inside Try, so no failure reaches the caller; a failure simply skips
    ''' the row.
    ''' </summary>
    Public Sub CreateEventLog(ByVal EventObject As DataObjectType, ByVal EventType As eActionMode, ByVal ObjectID As Long, Optional ByVal ParentID As Long = 0, Optional ByVal ParentType As String = "")
        If ObjectID = 0 Then Exit Sub

        Dim SqlString As String = ""
        Dim EventText As String = ""
        Dim ParentName As String = ""
        Dim SourceWindow As String = ""

        Try

            ' Events of a type whose tracking flag is off are not logged at all. LOGIN and LOGOUT
            ' have no flag here, so they always pass this check.
            If (Not AppConfig.HistoryFollowOpen And EventType = eActionMode.OPEN) Or
                (Not AppConfig.HistoryFollowUpdate And EventType = eActionMode.UPDATE) Or
                (Not AppConfig.HistoryFollowInsert And EventType = eActionMode.INSERT) Or
                (Not AppConfig.HistoryFollowDelete And EventType = eActionMode.DELETE) Then
                Exit Sub
            End If

            'Event text
            EventText = EventText + LoggedUserName + " " + LoggedUserSurname
            ' The verb is added to the user's full name. The object label and the parent are added
            ' below, and a closing "." ends the text.
            Select Case EventType
                Case eActionMode.INSERT : EventText = EventText + " je dodao/la"
                Case eActionMode.UPDATE : EventText = EventText + " je izmjenio/la"
                Case eActionMode.DELETE : EventText = EventText + " je obrisao/la"
                Case eActionMode.OPEN : EventText = EventText + " je otvorio/la"
                Case eActionMode.LOGIN : EventText = EventText + " se prijavio/la na sustav"
                Case eActionMode.LOGOUT : EventText = EventText + " se odjavio/la iz sustava"
            End Select

            Dim dataParameters(0) As DatabaseLayerParameter
            ' @xmlData is an output string parameter with size -1, which allows an unbounded
            ' length, so the whole FOR XML result of the record fits into it.
            dataParameters(0) = New DatabaseLayerParameter("@xmlData", Types.DatabaseLayerDBType.String, -1)
            dataParameters(0).Direction = System.Data.ParameterDirection.Output

            'SQL XML DATA
            SqlString = SqlString + "set @xmldata = ("
            ' The statement becomes "set @xmldata = (SELECT * FROM Table WHERE id = n FOR XML
            ' AUTO)". Each EventObject needs a Case here. Without one the subquery is left empty,
            ' the statement fails, and the Catch drops the event, so adding a new object type
            ' means adding a case.
            Select Case EventObject
                Case DataObjectType.Action
                    SqlString = SqlString + "SELECT * FROM Action WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " radnju"

                Case DataObjectType.AssetsType
                    SqlString = SqlString + "SELECT * FROM Assets_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu imovine "

                Case DataObjectType.BidRejectionReason
                    SqlString = SqlString + "SELECT * FROM BidRejectionReason WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " razlog odbijanja ponude"

                Case DataObjectType.BidRejectionStrategy
                    SqlString = SqlString + "SELECT * FROM BidRejectionStrategy WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " strategiju odbijene ponude"

                Case DataObjectType.CalendarAction
                    SqlString = SqlString + "SELECT * FROM Calendar_action WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " radnju kalendara"

                Case DataObjectType.Calendar
                    SqlString = SqlString + "SELECT * FROM Calendar WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " kalendar"

                Case DataObjectType.ChildrenStatus
                    SqlString = SqlString + "SELECT * FROM Children_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status djece"

                Case DataObjectType.City
                    SqlString = SqlString + "SELECT * FROM City WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " mjesto"

                Case DataObjectType.CompanyStatus
                    SqlString = SqlString + "SELECT * FROM Company_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status tvrtke"

                Case DataObjectType.CompanyType
                    SqlString = SqlString + "SELECT * FROM Company_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu tvrtke"

                Case DataObjectType.ContactResult
                    SqlString = SqlString + "SELECT * FROM Contact_result WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " rezultat kontakta"

                Case DataObjectType.ContactStrategy
                    SqlString = SqlString + "SELECT * FROM Contact_strategy WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " strategiju kontaktiranja"

                Case DataObjectType.Country
                    SqlString = SqlString + "SELECT * FROM Country WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " državu"

                Case DataObjectType.County
                    SqlString = SqlString + "SELECT * FROM County WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " regiju"

                Case DataObjectType.Currency
                    SqlString = SqlString + "SELECT * FROM Currency WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " valutu"

                Case DataObjectType.DebtorPosition
                    SqlString = SqlString + "SELECT * FROM Debtor_position WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " poziciju dužnika"

                Case DataObjectType.DebtorStatus
                    SqlString = SqlString + "SELECT * FROM Debtor_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status dužnika"

                Case DataObjectType.EducationalStatus
                    SqlString = SqlString + "SELECT * FROM Educational_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " obrazovni status"

                Case DataObjectType.EmploymentStatus
                    SqlString = SqlString + "SELECT * FROM Employment_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status zaposlenja"

                Case DataObjectType.Entity
                    SqlString = SqlString + "SELECT * FROM Entity WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " partnera"

                Case DataObjectType.ImplementationActivity
                    SqlString = SqlString + "SELECT * FROM Implementation_activity WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " realizaciju aktivnosti"

                Case DataObjectType.ImportanceStatus
                    SqlString = SqlString + "SELECT * FROM Importance_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status važnosti"

                Case DataObjectType.InactivityReason
                    SqlString = SqlString + "SELECT * FROM Inactivity_reason WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " razlog neaktivnosti"

                Case DataObjectType.MaritalStatus
                    SqlString = SqlString + "SELECT * FROM Marital_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vjenčani status"

                Case DataObjectType.MeasurementUnit
                    SqlString = SqlString + "SELECT * FROM Measurement_unit WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " jedinicu mjere"

                Case DataObjectType.PaymentType
                    SqlString = SqlString + "SELECT * FROM Payment_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " način otplate"

                Case DataObjectType.PersonBehavior
                    SqlString = SqlString + "SELECT * FROM Person_behavior WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " ponašanje osobe"

                Case DataObjectType.PersonType
                    SqlString = SqlString + "SELECT * FROM Person_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu osobe"

                Case DataObjectType.PhoneBook
                    SqlString = SqlString + "SELECT * FROM Phone_book WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " imenik"

                Case DataObjectType.RealEstateType
                    SqlString = SqlString + "SELECT * FROM Real_estate_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu nekretnine"

                Case DataObjectType.SettlementType
                    SqlString = SqlString + "SELECT * FROM Settlement_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu nagodbe"

                Case DataObjectType.Status
                    SqlString = SqlString + "SELECT * FROM Status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status"

                Case DataObjectType.SurveyContactResult
                    SqlString = SqlString + "SELECT * FROM Survey_contact_result WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " rezultat kontakta ankete"

                Case DataObjectType.Tax
                    SqlString = SqlString + "SELECT * FROM Tax WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " porez"

                Case DataObjectType.VehicleType
                    SqlString = SqlString + "SELECT * FROM Vehicle_type WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vrstu vozila"

                Case DataObjectType.Work
                    SqlString = SqlString + "SELECT * FROM Work WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " radno mjesto"

                Case DataObjectType.Config
                    SqlString = SqlString + "SELECT * FROM Config WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " administraciju sustava"

                Case DataObjectType.SystemError
                    SqlString = SqlString + "SELECT * FROM SystemError WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " grešku (administracija)"

                Case DataObjectType.Group
                    SqlString = SqlString + "SELECT * FROM Groups WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " grupu (administracija)"

                Case DataObjectType.SIPAccount
                    SqlString = SqlString + "SELECT * FROM sip_account WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " voip SIP račun (administracija)"

                Case DataObjectType.User
                    SqlString = SqlString + "SELECT * FROM Users WHERE id = " & ObjectID & " FOR XML AUTO"
                    ' For login and logout, the User case adds no object label, so the text stays
                    ' "name surname" plus the login or logout verb.
                    If (EventType <> eActionMode.LOGIN And EventType <> eActionMode.LOGOUT) Then
                        EventText = EventText + " korisnika (administracija)"
                    End If

                Case DataObjectType.Document
                    SqlString = SqlString + "SELECT * FROM Document WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " predmet"

                Case DataObjectType.PersonAccount
                    SqlString = SqlString + "SELECT * FROM Person_account WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " račun"

                Case DataObjectType.DocumentAction
                    SqlString = SqlString + "SELECT * FROM Document_action WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " radnju"

                Case DataObjectType.PersonAdditionalEarnings
                    SqlString = SqlString + "SELECT * FROM Person_additional_earnings WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " dodatno primanje"

                Case DataObjectType.PersonAssets
                    SqlString = SqlString + "SELECT * FROM Person_assets WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " imovinu"

                Case DataObjectType.DocumentPersonContactResult
                    SqlString = SqlString + "SELECT * FROM Document_person_contact_result WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " rezultat kontakta"

                Case DataObjectType.PersonData
                    SqlString = SqlString + "SELECT * FROM Person_data WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " kontaktni podatak"

                Case DataObjectType.DocumentTransaction
                    SqlString = SqlString + "SELECT * FROM Document_transaction WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " glavnicu/trošak"

                Case DataObjectType.DocumentTariff
                    SqlString = SqlString + "SELECT * FROM Document_tariff WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " trošak"

                Case DataObjectType.PersonEmployer
                    SqlString = SqlString + "SELECT * FROM Person_employer WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " poslodavca"

                Case DataObjectType.ExportTemplate
                    SqlString = SqlString + "SELECT * FROM Export_template WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " predložak za export dokumenta"

                Case DataObjectType.PersonLeadership
                    SqlString = SqlString + "SELECT * FROM Person_leadership WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vlasnika/direktora"

                Case DataObjectType.PersonMovableProperty
                    SqlString = SqlString + "SELECT * FROM Person_movable_property WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " vozilo"

                Case DataObjectType.DocumentPayment
                    SqlString = SqlString + "SELECT * FROM Document_payment WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " uplatu"

                Case DataObjectType.PersonRealEstate
                    SqlString = SqlString + "SELECT * FROM Person_real_estate WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " nekretninu"

                Case DataObjectType.DocumentResponsible
                    SqlString = SqlString + "SELECT * FROM Document_responsible WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " rješavatelja"

                Case DataObjectType.DocumentStatus
                    SqlString = SqlString + "SELECT * FROM Document_status WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " status"

                Case DataObjectType.DocumentWorkflow
                    SqlString = SqlString + "SELECT * FROM Document_workflow WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " tijek predmeta"

                Case DataObjectType.DocumentPerson
                    SqlString = SqlString + "SELECT * FROM Document_person WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " poveznicu osoba/predmet"

                Case DataObjectType.Person
                    SqlString = SqlString + "SELECT * FROM Person WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " osobu"

                Case DataObjectType.BILayout
                    SqlString = SqlString + "SELECT * FROM Bi_layout WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " pregled (statistika)"

                Case DataObjectType.BITemplate
                    SqlString = SqlString + "SELECT * FROM Bi_template WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " predložak (statistika)"

                Case DataObjectType.Analysis
                    SqlString = SqlString + "SELECT * FROM bi_project WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " projekt (statistika)"

                Case DataObjectType.Workflow
                    SqlString = SqlString + "SELECT * FROM workflow WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " dijagram rada"

                Case DataObjectType.WorkflowItem
                    SqlString = SqlString + "SELECT * FROM workflow_item WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " stavka dijagrama"

                Case DataObjectType.Project
                    SqlString = SqlString + "SELECT * FROM project WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " projekt"

                Case DataObjectType.ProjectSurvey
                    SqlString = SqlString + "SELECT * FROM project_survey WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " upitnik (projekt)"

                Case DataObjectType.ProjectCommunicationDefinition
                    SqlString = SqlString + "SELECT * FROM project_communication_definition WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " predložak (projekt)"

                Case DataObjectType.ImportDefinition
                    SqlString = SqlString + "SELECT * FROM import_definition WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " importnu proceduru"

                Case DataObjectType.Organization
                    SqlString = SqlString + "SELECT * FROM Organization WHERE id = " & ObjectID & " FOR XML AUTO"
                    EventText = EventText + " organizacijsku jedinicu"
            End Select
            SqlString = SqlString + ")"

            ' The statement only fills the output parameter, and its text becomes SourceWindow,
            ' which is stored when data tracking is on.
            Common.ExecuteSQL(SqlString, dataParameters)
            SourceWindow = dataParameters(0).Value.ToString

            'Parent text
            Select Case ParentType
                Case "case"
                    EventText = EventText + " u predmetu"
                Case "person"
                    EventText = EventText + " u osobi"
            End Select
            ' With a non-zero ParentID, the parent's case_number, or the person's name, is looked
            ' up and appended. ParentType "case" with ParentID 12 therefore adds the case phrase
            ' followed by that case's number.
            If ParentID <> 0 Then
                Select Case ParentType
                    Case "case"
                        SqlString = "SELECT case_number FROM Document WHERE id = " & ParentID
                    Case "person"
                        SqlString = "SELECT name FROM Person WHERE id = " & ParentID
                End Select
                ParentName = Common.GetSingleValue(SqlString)
                EventText = EventText + " " + ParentName
            End If
            EventText = EventText + "."


            'SQL Command
            Dim Parameters(10) As DatabaseLayerParameter
            ' The event is stamped with the logged-in user and the local clock. A zero parent id
            ' and an empty parent type are stored as NULL.
            Parameters(0) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
            Parameters(0).Value = LoggedUserID

            Parameters(1) = New DatabaseLayerParameter("@time_stamp", Types.DatabaseLayerDBType.DateTime)
            Parameters(1).Value = Date.Now

            Parameters(2) = New DatabaseLayerParameter("@event_object", Types.DatabaseLayerDBType.String)
            Parameters(2).Value = EventObject.ToString

            Parameters(3) = New DatabaseLayerParameter("@event_type", Types.DatabaseLayerDBType.String)
            Parameters(3).Value = EventType.ToString

            Parameters(4) = New DatabaseLayerParameter("@event_text", Types.DatabaseLayerDBType.String)
            Parameters(4).Value = EventText

            Parameters(5) = New DatabaseLayerParameter("@event_object_id", Types.DatabaseLayerDBType.Number)
            Parameters(5).Value = ObjectID

            Parameters(6) = New DatabaseLayerParameter("@event_parent_id", Types.DatabaseLayerDBType.Number)
            Parameters(6).Value = IIf(ParentID <> 0, ParentID, DBNull.Value)

            Parameters(7) = New DatabaseLayerParameter("@event_parent_type", Types.DatabaseLayerDBType.String)
            Parameters(7).Value = IIf(Not ParentType = "", ParentType, DBNull.Value)

            Parameters(8) = New DatabaseLayerParameter("@source", Types.DatabaseLayerDBType.String)
            Parameters(8).Value = SourceWindow

            ' When data tracking for this event type is off, the source column is left out of the
            ' insert, so the XML read above is discarded.
            If (Not AppConfig.HistoryFollowOpenData And EventType = eActionMode.OPEN) Or
                (Not AppConfig.HistoryFollowUpdateData And EventType = eActionMode.UPDATE) Or
                (Not AppConfig.HistoryFollowInsertData And EventType = eActionMode.INSERT) Or
                (Not AppConfig.HistoryFollowDeleteData And EventType = eActionMode.DELETE) Then
                SqlString = "INSERT INTO EventLog(user_id, time_stamp, event_object, event_type, event_text, event_object_id, event_parent_id, event_parent_type) VALUES(@user_id, @time_stamp, @event_object, @event_type, @event_text, @event_object_id, @event_parent_id, @event_parent_type)"
            Else
                SqlString = "INSERT INTO EventLog(user_id, time_stamp, event_object, event_type, event_text, event_object_id, event_parent_id, event_parent_type, source) VALUES(@user_id, @time_stamp, @event_object, @event_type, @event_text, @event_object_id, @event_parent_id, @event_parent_type, @source)"
            End If
            Common.ExecuteSQL(SqlString, Parameters)

        Catch ex As Exception

            SqlString = "blabla"

        End Try
    End Sub

    ''' <summary>
    ''' Only the survey report has a template path; every other type gets "".
    ''' </summary>
    Public Function GetReportPath(ByVal RepType As ReportType) As String
        Dim ReportPath As String = ""

        If RepType = ReportType.Survey Then ReportPath = "TEMPLATE\SURVEY"

        Return ReportPath
    End Function

    ''' <summary>
    ''' Only the survey report has a data source; every other type gets Nothing.
    ''' </summary>
    Public Function GetReportDataSource(ByVal RepType As ReportType, Optional ByVal ProjectID As Long = 0) As DataTable
        Dim RepTable As DataTable = Nothing

        If RepType = ReportType.Survey Then RepTable = GetSurveyReportData(ProjectID)

        Return RepTable
    End Function

    ''' <summary>
    ''' Builds the "Survey" table the survey report binds to. It has one row per question and answer
    ''' option, with count, percentage, the project name, a sequential question number, and a JPEG
    ''' chart image shared by all rows of a question. Answers come from the project's stored survey
    ''' replies. ProjectID 0 instead produces random sample data under the project name "Test".
    ''' </summary>
    Private Function GetSurveyReportData(ByVal ProjectID As Long)
        Dim Answers As DataTable = New DataTable()
        Answers.Columns.Add("Id", GetType(Int64))
        Answers.Columns.Add("Grupa")
        Answers.Columns.Add("Pitanje")
        Answers.Columns.Add("Odgovor")
        Answers.Columns.Add("Grafikon")

        ' The sample data repeats ten times, each adding one random gender answer for question 1
        ' (Pie) and one random product answer for question 2 (Bar), which gives 20 answer rows.
        If DBNullLong(ProjectID) = 0 Then
            Dim Genders As List(Of String) = New List(Of String)
            Dim ProjectNames As List(Of String) = New List(Of String)
            Genders.Add("M")
            Genders.Add("Ž")
            ProjectNames.Add("Bosch")
            ProjectNames.Add("Electrolux")
            ProjectNames.Add("Gorenje")
            ProjectNames.Add("Phillips")

            Dim oRandom = New Random
            Dim Gender As String = ""
            Dim ProjectName As String = ""
            For Ind As Integer = 1 To 10
                Dim dr As DataRow = Answers.NewRow
                Gender = Genders(oRandom.Next(0, Genders.Count))
                ProjectName = ProjectNames(oRandom.Next(0, ProjectNames.Count))
                dr("Id") = 1
                dr("Grupa") = "Gender"
                dr("Pitanje") = "Spol"
                dr("Odgovor") = Gender
                dr("Grafikon") = "Pie"
                Answers.Rows.Add(dr)

                dr = Answers.NewRow()
                dr("Id") = 2
                dr("Grupa") = "Vacuum_cleaner"
                dr("Pitanje") = "Usisavač"
                dr("Odgovor") = ProjectName
                dr("Grafikon") = "Bar"
                Answers.Rows.Add(dr)
            Next

        Else

            ' Each reply is matched to its question through Project_survey by name, taking the
            ' first matching question for id, text and chart type. Replies with NULL text are
            ' skipped, and the rows are ordered by question id.
            Dim SqlString As String = "select p.name, " +
                                      "(select top 1 id from Project_survey where name = dps.name) as Id, " +
                                      "(select top 1 name from Project_survey where name = dps.name) as Grupa, " +
                                      "(select top 1 unformated_text from Project_survey where name = dps.name) as Pitanje, " +
                                      "dps.txt as Odgovor, " +
                                      "(select top 1 chart_type from Project_survey where name = dps.name) as Grafikon " +
                                      "from document_person_survey dps inner join document_person dp on dp.id = dps.document_person_id " +
                                      "inner join document d on d.id = dp.document_id " +
                                      "inner join project p on p.id = d.project_id " +
                                      "where p.id = " & ProjectID & " and dps.txt IS NOT NULL " +
                                      "order by Id"

            Answers = Common.GetDataTable(SqlString)
        End If

        Dim SurveyTable As DataTable = New DataTable("Survey")
        SurveyTable.Columns.Add("Question_Id")
        SurveyTable.Columns.Add("Question_name")
        SurveyTable.Columns.Add("Question_text")
        SurveyTable.Columns.Add("Answer")
        SurveyTable.Columns.Add("Count")
        SurveyTable.Columns.Add("Percentage")
        SurveyTable.Columns.Add("Chart", GetType(Object))


        Dim answerOptions As List(Of SurveyItem) = New List(Of SurveyItem)
        ' Identical replies to one question are grouped. Percentage is the group's count divided
        ' by all replies to that question, times 100, rounded by CInt: 4 of 10 gives 40, and 1 of
        ' 3 gives 33.
        answerOptions = (From values In Answers.AsEnumerable()
                         Group By Id = values.Field(Of Long)("Id"), Grupa = values.Field(Of String)("Grupa"), Pitanje = values.Field(Of String)("Pitanje"), Odgovor = values.Field(Of String)("Odgovor"), Grafikon = values.Field(Of String)("Grafikon") Into Group
                         Select New SurveyItem() With {.Id = Id, .Group = Grupa, .Question = Pitanje, .Answer = Odgovor, .ChartType = Grafikon, .Count = Group.Count(), .Percentage = CInt(Group.Count() / (From aa In Answers.AsEnumerable() Where aa("Id").ToString() = Id).ToList().Count * 100)}).ToList()

        ' loopOptions lists each question id once, in the order the grouping first produced it,
        ' and sets the order of questions in the output.
        Dim loopOptions As List(Of String) = answerOptions.Select(Function(g) g.Id).Distinct.ToList
        If DBNullLong(ProjectID) <> 0 Then
            For Each lo As String In loopOptions
                Dim SqlString As String =
                    "SELECT ps.id as Id, " +
                    "ps.name as Grupa, " +
                    "ps.unformated_text as Pitanje, " +
                    "psl.name as Odgovor, " +
                    "ps.chart_type as Grafikon " +
                    "FROM Project_survey ps inner join Project_survey_list psl on psl.project_survey_id = ps.id " +
                    "WHERE ps.project_id = " & ProjectID & " AND ps.id = " & lo & " order by Id"

                Dim Questions As DataTable = Common.GetDataTable(SqlString)
                For Each rq As DataRow In Questions.Rows
                    ' For real projects, every listed answer option that nobody chose is added
                    ' with Count 0 and Percentage 0, so the report and the chart also show
                    ' unchosen options.
                    If (answerOptions.Find(Function(y) y.Id = lo _
                                           And y.Answer = rq("Odgovor").ToString()) Is Nothing) Then
                        answerOptions.Add(New SurveyItem() With {.Id = rq("Id"), .Group = rq("Grupa").ToString(), .Question = rq("Pitanje").ToString(), .Answer = rq("Odgovor").ToString(), .ChartType = rq("Grafikon").ToString(), .Count = 0, .Percentage = 0})
                    End If
                Next
            Next
        End If

        ' AnswerStats is refilled for each question and cleared after it, and it feeds that
        ' question's chart.
        Dim AnswerStats As DataTable = New DataTable()
        AnswerStats.Columns.Add("Answer")
        AnswerStats.Columns.Add("Count", GetType(Integer))

        For Each lo As String In loopOptions
            For Each li In answerOptions.Where(Function(x) x.Id = lo)
                Dim ansRow As DataRow = AnswerStats.NewRow()
                ansRow("Answer") = li.Answer
                ansRow("Count") = li.Count
                AnswerStats.Rows.Add(ansRow)
            Next

            Dim chart As ChartControl = New ChartControl()
            Dim ChartType As String = answerOptions.Find(Function(y) y.Id = lo).ChartType
            Dim SeriesViewType As DevExpress.XtraCharts.ViewType
            ' The stored chart type name, such as "Pie" or "Bar", is resolved by
            ' SeriesViewFactory.GetViewType. An empty name falls back to Bar.
            If DBNullStr(ChartType) <> "" Then
                SeriesViewType = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType(ChartType)
            Else
                SeriesViewType = DevExpress.XtraCharts.Native.SeriesViewFactory.GetViewType("Bar")
            End If

            Dim ChartSeries As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Series", SeriesViewType)
            ChartSeries.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
            ChartSeries.ValueScaleType = DevExpress.XtraCharts.ScaleType.Numerical
            ChartSeries.DataSource = AnswerStats
            ChartSeries.ArgumentDataMember = AnswerStats.Columns(0).ColumnName
            ChartSeries.ValueDataMembers.AddRange(New String() {AnswerStats.Columns(1).ColumnName})
            chart.Series.Add(ChartSeries)
            chart.Size = New Size(400, 200)
            ' The chart is rendered off screen at 400 by 200 pixels into memory as a JPEG. The
            ' stream is left open, because an image loaded with Image.FromStream needs its stream
            ' for as long as the image is used.
            Dim MS As MemoryStream = New MemoryStream()
            chart.ExportToImage(MS, System.Drawing.Imaging.ImageFormat.Jpeg)
            Dim im As Image = Image.FromStream(MS)
            ' All rows of one question share the same image object, and rows are added one
            ' question at a time, so each question's rows are contiguous.
            For Each lt As SurveyItem In answerOptions.Where(Function(x) x.Id = lo)
                lt.Chart = im
                Dim DR As DataRow = SurveyTable.NewRow()
                DR("Question_id") = lt.Id
                DR("Question_name") = lt.Group
                DR("Question_text") = lt.Question
                DR("Answer") = lt.Answer
                DR("Count") = lt.Count
                DR("Percentage") = lt.Percentage
                DR("Chart") = lt.Chart
                SurveyTable.Rows.Add(DR)
            Next
            AnswerStats.Clear()
        Next

        Dim ProjName As String = ""
        ' Nothing converts to 0 for a Long, so this test means a non-zero ProjectID. The name is
        ' then read from the Project table; otherwise it is "Test".
        If DBNullLong(ProjectID) <> Nothing Then
            ProjName = Common.GetSingleValue("Project", "Name", ProjectID.ToString).ToString
        Else
            ProjName = "Test"
        End If

        SurveyTable.Columns.Add("Project")
        FillDataColumnWithValue(SurveyTable, "Project", ProjName)

        SurveyTable.Columns.Add("Id")

        ' Numbers the questions 1, 2, 3 in table order, starting a new number whenever Question_id
        ' changes. Question_ids 7, 7, 9, 9, 9, 12 become 1, 1, 2, 2, 2, 3.
        If SurveyTable.Rows.Count > 0 Then
            Dim questionCount As Integer = 1
            Dim tmp As Integer = SurveyTable.Rows(0).Item("Question_id")
            For Ind As Integer = 0 To SurveyTable.Rows.Count - 1
                If tmp <> SurveyTable.Rows(Ind).Item("Question_id") Then
                    questionCount = questionCount + 1
                End If
                SurveyTable.Rows(Ind).Item("Id") = questionCount
                tmp = SurveyTable.Rows(Ind).Item("Question_id")
            Next
        End If

        Return SurveyTable
    End Function
    ''' <summary>
    ''' correctionFactor is expected between -1 and 1, and alpha is kept. A negative factor scales
    ''' each channel by 1 + factor, so R 100 at -0.5 becomes 50. A positive factor moves each
    ''' channel toward 255, so R 100 at 0.5 becomes 177.5, which CInt rounds to 178. Factors outside
    ''' that range give channels outside 0 to 255, and Color.FromArgb rejects those.
    ''' </summary>
    Public Function ChangeColorBrightness(ByVal originalColor As Color, ByVal correctionFactor As Single) As Color
        Dim red As Single = originalColor.R
        Dim green As Single = originalColor.G
        Dim blue As Single = originalColor.B

        If correctionFactor < 0 Then
            correctionFactor = 1 + correctionFactor
            red *= correctionFactor
            green *= correctionFactor
            blue *= correctionFactor
        Else
            red = (255 - red) * correctionFactor + red
            green = (255 - green) * correctionFactor + green
            blue = (255 - blue) * correctionFactor + blue
        End If

        Return Color.FromArgb(originalColor.A, CInt(red), CInt(green), CInt(blue))
    End Function

    Public Function GetNotifications(ByVal userId As Long) As Dictionary(Of String, List(Of Long))
        Dim SqlString = ""
        Dim Parameters As DatabaseLayerParameter() = Nothing
        Dim IncomingMessagesIds As List(Of Long) = New List(Of Long)
        Dim ResultDict As Dictionary(Of String, List(Of Long)) = New Dictionary(Of String, List(Of Long))

        Dim IncMessages As DataTable
        AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, userId)

        If IsAdministrator() Then
            SqlString = "select id from communication c where c.unread = 1"
        Else
            SqlString = "select id from communication c where c.unread = 1 and c.document_id in (select document_id from Document_responsible where active = 1 and user_id = @user_id)"
        End If

        IncMessages = Common.GetDataTable(SqlString, Parameters)
        If IncMessages IsNot Nothing Then
            ' Each first-column value is cast to Long. When the table is Nothing, the list stays
            ' empty and the key is still present.
            IncomingMessagesIds = (From dr As DataRow In IncMessages.Rows Select CType(dr(0), Long)).ToList()
        End If

        ResultDict.Add("incoming_messages", IncomingMessagesIds)

        Return ResultDict
    End Function

    ''' <summary>
    ''' Adds one Communication_log row. A Nothing CommunicationId reaches the database as NULL,
    ''' because AddDabaseLayerParameter turns a missing value into DBNull.
    ''' </summary>
    Public Sub CreateCommunicationLog(ByVal Type As String, ByVal LogMessage As String, ByVal CommunicationId As Long?)
        Dim SqlString As String = ""
        Dim Parameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Parameters, "CommunicationId", Types.DatabaseLayerDBType.Number, CommunicationId)
        AddDabaseLayerParameter(Parameters, "Message", Types.DatabaseLayerDBType.String, LogMessage)
        AddDabaseLayerParameter(Parameters, "Type", Types.DatabaseLayerDBType.String, Type)

        SqlString = "INSERT INTO Communication_log (communication_id, message, type) VALUES (@CommunicationId, @Message, @Type)"

        Common.ExecuteSQL(SqlString, Parameters)
    End Sub

    ''' <summary>
    ''' Clears the lock flag and the next-attempt date of one communication.
    ''' </summary>
    Public Sub UnlockCommunication(ByVal Id As Long)
        Dim Parameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Parameters, "Id", Types.DatabaseLayerDBType.Number, Id)
        Dim SqlString As String = "UPDATE Communication SET attempt_locked = 0, attempt_next_date = NULL WHERE id = @Id"
        Common.ExecuteSQL(SqlString, Parameters)
    End Sub

    ''' <summary>
    ''' Sets the lock flag and clears the next-attempt date, just as UnlockCommunication does, so
    ''' both leave no scheduled attempt.
    ''' </summary>
    Public Sub LockCommunication(ByVal Id As Long)
        Dim Parameters As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Parameters, "Id", Types.DatabaseLayerDBType.Number, Id)
        Dim SqlString As String = "UPDATE Communication SET attempt_locked = 1, attempt_next_date = NULL WHERE id = @Id"
        Common.ExecuteSQL(SqlString, Parameters)
    End Sub

    ''' <summary>
    ''' Cuts value to at most maxLength characters: "abcdef" with 4 gives "abcd". Nothing, "", a
    ''' value already short enough, and maxLength 0 are returned unchanged. A negative maxLength is
    ''' outside the accepted range and makes Substring throw.
    ''' </summary>
    Public Function Truncate(ByVal value As String, ByVal maxLength As Integer) As String
        If String.IsNullOrEmpty(value) OrElse maxLength = 0 Then Return value
        If value.Length <= maxLength Then Return value

        Return value.Substring(0, maxLength)
    End Function

    ''' <summary>
    ''' Uses today's date as the tariff date.
    ''' </summary>
    Public Function GetTariffDefinition(ByVal TariffId As Integer, ByVal DebtAmount As Decimal) As TariffViewModel
        Return GetTariffDefinition(TariffId, Now.Date, DebtAmount)
    End Function

    ''' <summary>
    ''' Loads a Tariff row into a TariffViewModel and returns Nothing for an unknown id. Price
    ''' tariffs keep the stored amount. Calculation tariffs take their amount from the band table in
    ''' force on TariffDate that covers DebtAmount.
    ''' </summary>
    Public Function GetTariffDefinition(ByVal TariffId As Integer, ByVal TariffDate As Date, ByVal DebtAmount As Decimal) As TariffViewModel
        Dim Parameters() As DatabaseLayerParameter = Nothing
        Dim SQLString As String
        AddDabaseLayerParameter(Parameters, "id", Types.DatabaseLayerDBType.Number, TariffId)

        SQLString = "SELECT * FROM Tariff WHERE id = @id"
        Dim dr As DataRow = Common.GetDataRow(SQLString, Parameters)
        If dr Is Nothing Then Return Nothing

        Dim Result As New TariffViewModel
        With Result
            .Id = DBNullLong(dr("id"))
            .Name = DBNullStr(dr("name"))
            .AdditionalName = DBNullStr(dr("additional_name"))
            .Code = DBNullStr(dr("code"))
            .Description = DBNullStr(dr("description"))
            .CurrencyId = DBNullableInt(dr("currency_id"))
            .TaxId = DBNullableInt(dr("tax_id"))
            ' Type "A" means Price and "C" means Calculation, ignoring case. Any other code, empty
            ' included, is treated as Price.
            Select Case DBNullStr(dr("tariff_type")).ToString.ToUpper
                Case "A"
                    .TariffType = TariffType.Price
                Case "C"
                    .TariffType = TariffType.Calculation
                Case Else
                    .TariffType = TariffType.Price
            End Select

            .Amount = DBNullLong(dr("amount"))
            .CalculationTypeId = DBNullableInt(dr("tariff_calculation_type_id"))
        End With

        ' A calculation tariff starts from 0. It stays 0 when it has no calculation type, or when
        ' no calculation head has started by TariffDate.
        If Result.TariffType = TariffType.Calculation Then
            If Result.CalculationTypeId.HasValue Then
                Result.Amount = 0

                Parameters = Nothing
                AddDabaseLayerParameter(Parameters, "type_id", Types.DatabaseLayerDBType.Number, Result.CalculationTypeId.Value)
                AddDabaseLayerParameter(Parameters, "start_date", Types.DatabaseLayerDBType.DateTime, TariffDate)
                ' The head in force is the latest one whose start_date is on or before TariffDate.
                ' Heads starting 2020-01-01 and 2023-01-01, with TariffDate 2024-05-01, give the
                ' 2023 head.
                SQLString = "SELECT TOP 1 id FROM Tariff_calculation_head WHERE tariff_calculation_type_id=@type_id AND start_date<=@start_date ORDER BY start_date DESC "
                Dim CalcHeadId As Integer = DBNullLong(Common.GetSingleValue(SQLString, Parameters))

                If CalcHeadId > 0 Then
                    Parameters = Nothing
                    AddDabaseLayerParameter(Parameters, "tariff_calculation_head_id", Types.DatabaseLayerDBType.Number, CalcHeadId)
                    AddDabaseLayerParameter(Parameters, "value", Types.DatabaseLayerDBType.Number, DebtAmount)
                    ' The band whose value_from to value_to range, inclusive, holds the debt
                    ' supplies the amount. A debt of 1500 with bands 0–1000 → 50 and 1001–5000 →
                    ' 80 gives 80.
                    SQLString = "SELECT amount FROM Tariff_calculation_body WHERE tariff_calculation_head_id=@tariff_calculation_head_id AND value_from<=@value AND value_to>=@value"
                    Result.Amount = DBNullLong(Common.GetSingleValue(SQLString, Parameters))
                End If
            End If
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Loads a Tax row into a TaxViewModel, and returns Nothing when TaxId is missing or unknown.
    ''' Rate comes from the Tax_rate row valid on TaxDate. If no rate row applies, Rate keeps the
    ''' view model's default.
    ''' </summary>
    Public Function GetTaxDefinition(ByVal TaxId As Long?, ByVal TaxDate As Date) As TaxViewModel
        If Not TaxId.HasValue OrElse TaxId Is Nothing Then Return Nothing

        Dim Parameters() As DatabaseLayerParameter = Nothing
        Dim SQLString As String
        AddDabaseLayerParameter(Parameters, "id", Types.DatabaseLayerDBType.Number, TaxId)

        SQLString = "SELECT * FROM Tax WHERE id = @id"
        Dim dr As DataRow = Common.GetDataRow(SQLString, Parameters)
        If dr Is Nothing Then Return Nothing

        Dim Result As New TaxViewModel
        With Result
            .Id = DBNullLong(dr("id"))
            .Name = DBNullStr(dr("name"))
            .Code = DBNullStr(dr("code"))
            .Description = DBNullStr(dr("description"))
        End With

        Parameters = Nothing
        AddDabaseLayerParameter(Parameters, "tax_id", Types.DatabaseLayerDBType.Number, TaxId)
        AddDabaseLayerParameter(Parameters, "tax_date", Types.DatabaseLayerDBType.DateTime, TaxDate)
        ' A NULL date_to counts as open-ended, because it is replaced by a date 1000 days after
        ' the server's current date. A rate from 2020 with no end date therefore matches any
        ' TaxDate from 2020 on.
        SQLString = "SELECT * FROM Tax_rate WHERE tax_id = @tax_id AND date_from<=@tax_date AND ISNULL(date_to, GETDATE()+1000)>=@tax_date"
        Dim TaxRate As DataRow = Common.GetDataRow(SQLString, Parameters)
        If Not TaxRate Is Nothing Then
            Result.Rate = DBNullLong(TaxRate("tax_rate"))
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Stores the bytes in the highest-numbered CONTENT subfolder. It moves to the next number once
    ''' that subfolder holds 1000 or more entries, creates the subfolder when it is missing, and
    ''' returns the stored file's information. A missing name or missing content returns Nothing.
    ''' </summary>
    Public Function SaveContentDocument(ByVal DocumentName As String, ByVal DocumentContent() As Byte) As Centry.FileInformation
        If String.IsNullOrEmpty(DocumentName) Or DocumentContent Is Nothing Then Return Nothing

        Dim ContentFolder As Integer = 0
        Dim ContentSubFolders As New List(Of Integer)
        Dim BC As FileInformation = FileSystem.mdlFileSystem.BrowseDirectory("CONTENT", False, "")
        If Not BC Is Nothing Then
            For Each fi As FileInformation In BC
                ' Subfolder names that do not parse as numbers make TryParse set ContentFolder to
                ' 0, so they count as folder 0 and never become the highest folder while a
                ' numbered one exists.
                Integer.TryParse(fi.Name, ContentFolder)
                ContentSubFolders.Add(ContentFolder)
            Next
        End If
        ContentSubFolders.Sort()
        ' With subfolders 1, 2 and 3, folder 3 is chosen. When there are none, the first file goes
        ' to CONTENT\1.
        If ContentSubFolders.Count > 0 Then
            ContentFolder = ContentSubFolders.LastOrDefault
        Else
            ContentFolder = 1
        End If
        Dim Subfolder As String = "CONTENT" + "\" + ContentFolder.ToString
        If DirectoryExists(Subfolder) Then
            ' When folder 3 already holds 1000 entries, the file goes to CONTENT\4, which is
            ' created below.
            If FileSystem.mdlFileSystem.FileBrowse(Subfolder, "", False).Count >= 1000 Then
                ContentFolder += 1
                Subfolder = "CONTENT" + "\" + ContentFolder.ToString
            End If
        End If
        If Not DirectoryExists(Subfolder) Then
            FileSystem.mdlFileSystem.CreateDirectory(Nothing, "", Subfolder)
        End If

        FileSystem.mdlFileSystem.FileUpload(Subfolder, DocumentName, DocumentContent)

        ' The stored file's information is read back from the store after the upload, and that is
        ' what the caller receives.
        Return FileSystem.mdlFileSystem.FileContent(Subfolder, DocumentName)
    End Function

    ''' <summary>
    ''' Reads a local file whole and stores it through the byte overload under its file name only,
    ''' so the local folder path is not kept. A missing or non-existent path returns Nothing.
    ''' </summary>
    Public Function SaveContentDocument(ByVal LocalDocumentFullName As String) As Centry.FileInformation
        If String.IsNullOrEmpty(LocalDocumentFullName) OrElse Not File.Exists(LocalDocumentFullName) Then Return Nothing

        Dim ContentBytes() As Byte = File.ReadAllBytes(LocalDocumentFullName)
        If ContentBytes Is Nothing Then Return Nothing

        Return SaveContentDocument(Path.GetFileName(LocalDocumentFullName), ContentBytes)
    End Function

#End Region
End Module
