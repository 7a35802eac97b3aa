Imports System.IO
Imports Centry
Imports Xunit

' The start path of Centry: the licence check on the refusing CryptoLicensing stand-in, the loader's
' arguments, the server list kept between starts, the application functions and the error window.
' Modal windows are closed by a timer that runs inside their message loop, so no test waits on one.
Public Class StartPathTests

    ''' <summary>Closes the first open form of type T once it shows, handing it to Read first.</summary>
    Private Shared Function CloseWhenShown(Of T As Form)(Read As Action(Of T)) As System.Windows.Forms.Timer
        ' The timer polls every 50 ms. A modal window's message loop still dispatches WinForms
        ' timer ticks, so this runs while the code under test waits in ShowDialog.
        Dim closer As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If TypeOf f Is T Then
                                            ' Stopping before Read and Close keeps a later tick
                                            ' from handing the same window, or another one, to
                                            ' Read a second time.
                                            closer.Stop()
                                            Read(DirectCast(f, T))
                                            ' Closing the modal form ends its ShowDialog, so the
                                            ' call under test can return.
                                            f.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        ' Callers wrap the timer in Using. If the window never appears, disposal still stops the
        ' polling.
        Return closer
    End Function

    <Fact> Public Sub CheckLicense_RefusingStandIn_EndsInTheRegistrationScreen()
        Dim registrationShown As Boolean = False
        Using closer = CloseWhenShown(Of ObdaBex.Licensing.frmRegister)(Sub(f) registrationShown = True)
            ' With the licence refused, CheckLicense(False) returns False. On the way it opens
            ' frmRegister, which the timer records and closes.
            Assert.False(mdlLicensing.CheckLicense(False))
        End Using
        Assert.True(registrationShown)
        ' A refused check also leaves the module-wide EvaluationLicense flag False.
        Assert.False(mdlLicensing.EvaluationLicense)
    End Sub

    <Fact> Public Sub SetArguments_TakesUserPasswordServerAndLicenceService()
        ' The test calls SetArguments through the loader's interface type, the way the loader
        ' calls it.
        Dim loaderSide As CentryInterface.ICentry = New Centry.ICentry()
        Try
            ' Keys match regardless of case and surrounding spaces. Only the first "=" splits key
            ' from value, so " PASS =a=b" yields "a=b". An unknown key and an empty entry do not
            ' stop the others from being read.
            loaderSide.SetArguments({"user=ana", " PASS =a=b", "SERVER=Main", "LICENSESERVICE=http://127.0.0.1:8732/service.asmx", "OTHER=x", ""})

            Assert.Equal("ana", mdlFunctions.CommandLineUsername)
            Assert.Equal("a=b", mdlFunctions.CommandLinePassword)
            Assert.Equal("Main", mdlFunctions.CommandLineServer)
            ' Passing these arguments also sets CommandLineLogin.
            Assert.True(mdlFunctions.CommandLineLogin)
            ' The licence-service value is kept in mdlLicensing and reaches licences made
            ' afterwards by CreateLicense.
            Assert.Equal("http://127.0.0.1:8732/service.asmx", mdlLicensing.CreateLicense().LicenseServiceURL)
        Finally
            ' These module fields are shared by every test in the process. They are reset in
            ' Finally so a failed assertion cannot leak them.
            mdlFunctions.CommandLineUsername = "" : mdlFunctions.CommandLinePassword = "" : mdlFunctions.CommandLineServer = ""
            mdlFunctions.CommandLineLogin = False
            mdlLicensing.LicenseServiceURL = ""
        End Try
    End Sub

    ''' <summary>
    ''' Builds one &lt;connection&gt; element. Only guid and name vary, so rows can be told apart
    ''' and import can match on guid.
    ''' </summary>
    Private Shared Function Connection(guid As String, name As String) As String
        Return "<connection><type>SQL</type><name>" & name & "</name><server>127.0.0.1</server><catalog>centry</catalog><guid>" & guid &
               "</guid><username>sa</username><password>x</password><folder></folder></connection>"
    End Function

    <Fact> Public Sub ServerList_SaveLoadExportImport_RoundTrip()
        ' The server list is stored under UserDataPath. The test points that path at a fresh temp
        ' folder so no real list is read or overwritten, and restores it in Finally.
        Dim keptPath As String = mdlVariables.AppConfig.UserDataPath
        Dim folder As String = Path.Combine(Path.GetTempPath(), "centry-servers-" & Guid.NewGuid().ToString("N"))
        mdlVariables.AppConfig.UserDataPath = folder
        Try
            ' Nothing kept yet: an empty list.
            Dim servers As DataTable = mdlSecurity.CreateServersDataTable()
            ' When no file has been saved yet, LoadServers leaves the table empty instead of
            ' failing.
            mdlSecurity.LoadServers(servers)
            Assert.Equal(0, servers.Rows.Count)

            ' Kept between starts: a fresh table reads back what was saved.
            mdlSecurity.SaveServers("<connections>" & Connection("G1", "Main") & Connection("G2", "Backup") & "</connections>")
            servers = mdlSecurity.CreateServersDataTable()
            mdlSecurity.LoadServers(servers)
            Assert.Equal({"Main", "Backup"}, servers.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))).ToArray())
            ' Each row keeps its connection's XML in the "xml" column, as the exact string that
            ' was saved.
            Assert.Equal(Connection("G2", "Backup"), CStr(servers.Rows(1)("xml")))

            ' Export one, import it renamed together with a new one: the known guid is replaced, the new one added.
            Dim exported As String = Path.Combine(folder, "export.xml")
            ' The import file uses "g1" in lower case and still replaces the "G1" row, so guids
            ' match without regard to case. "G3" is unknown and is appended.
            mdlSecurity.SaveConnectionsToFile(exported, "<connections>" & Connection("g1", "Main (renamed)") & Connection("G3", "Third") & "</connections>")
            Assert.True(mdlSecurity.ReadConnectionsFromFile(exported, servers))
            ' The replaced row keeps its place and the new one goes last, giving the order Main
            ' (renamed), Backup, Third.
            Assert.Equal({"Main (renamed)", "Backup", "Third"}, servers.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))).ToArray())

            ' A file without connections imports nothing.
            mdlSecurity.SaveConnectionsToFile(exported, "<connections></connections>")
            ' The result is True when something was imported and False for a file with no
            ' <connection> elements.
            Assert.False(mdlSecurity.ReadConnectionsFromFile(exported, servers))
        Finally
            mdlVariables.AppConfig.UserDataPath = keptPath
            ' The recursive delete removes both the saved server file and the export file.
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact> Public Sub AppFunctions_GivenTable_DecideMenusAndCallerOnly()
        ' Only the columns these checks read are created: "code" for functions, "id" and "name"
        ' for groups.
        Dim functions As New DataTable() : functions.Columns.Add("code", GetType(String))
        Dim groups As New DataTable() : groups.Columns.Add("id", GetType(Long)) : groups.Columns.Add("name", GetType(String))
        functions.Rows.Add("CALL_CENTER_VISIBLE") : functions.Rows.Add("case_change_code")
        groups.Rows.Add(2L, "Pozivni centar")
        Dim keptFunctions = mdlVariables.AppFunctionGroup, keptGroups = mdlVariables.AppUsersGoups
        mdlVariables.AppFunctionGroup = functions : mdlVariables.AppUsersGoups = groups
        Try
            Assert.True(mdlSecurity.IsAppFuncEnabled("CASE_CHANGE_CODE"))
            ' The array overload is True when any one of the listed codes is present.
            Assert.True(mdlSecurity.IsAppFuncEnabled({"PROJECT_VISIBLE", "CALL_CENTER_VISIBLE"}))
            Assert.False(mdlSecurity.IsAppFuncEnabled("PROJECT_VISIBLE"))
            ' The bar overload maps a present code to Always and an absent code to Never.
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, mdlSecurity.IsAppFuncEnabledForBar("CALL_CENTER_VISIBLE"))
            Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, mdlSecurity.IsAppFuncEnabledForBar("ADMINISTRATION_VISIBLE"))
            ' The user is caller-only here because CALL_CENTER_VISIBLE is the only main-menu
            ' function present and no administrators' group is present.
            Assert.True(mdlSecurity.IsCallerOnly())
            Assert.False(mdlSecurity.IsAdministrator())

            ' A second main menu, or an administrators' group, is no longer caller-only.
            functions.Rows.Add("CASE_VISIBLE")
            Assert.False(mdlSecurity.IsCallerOnly())
            ' Row 2 is the CASE_VISIBLE row just added. Removing it means the next checks depend
            ' only on the new group.
            functions.Rows.RemoveAt(2)
            groups.Rows.Add(1L, "Administratori")
            Assert.True(mdlSecurity.IsAdministrator())
            Assert.False(mdlSecurity.IsCallerOnly())
        Finally
            mdlVariables.AppFunctionGroup = keptFunctions : mdlVariables.AppUsersGoups = keptGroups
        End Try
    End Sub

    <Fact> Public Sub ErrorsMessage_ShowsTheErrorInFrmErrorMessage()
        Dim shownText As String = Nothing, shownSource As String = Nothing
        Dim ex As Exception
        Try
            ' The exception is thrown and caught rather than only created, so it carries a stack
            ' trace that names this test method. The source text is checked for that name.
            Throw New InvalidOperationException("Prva linija" & vbLf & "druga linija")
        Catch caught As Exception
            ex = caught
        End Try

        Using closer = CloseWhenShown(Of frmErrorMessage)(Sub(f)
                                                               shownText = f.ErrorText.Text
                                                               shownSource = f.SourceText.Text
                                                           End Sub)
            ' Errors.Message shows frmErrorMessage modally. The timer copies both texts before
            ' closing it.
            Errors.Message(ex, "FUNCTION: ParametersClear")
        End Using

        ' The lone LF in the message is shown as CRLF in the error box.
        Assert.Equal("Prva linija" & vbCrLf & "druga linija", shownText)
        Assert.StartsWith("FUNCTION: ParametersClear" & vbCrLf, shownSource)
        Assert.Contains(NameOf(ErrorsMessage_ShowsTheErrorInFrmErrorMessage), shownSource)
    End Sub

    <Fact> Public Sub ErrorsMessage_WithoutWindow_RecordsTheErrorWithoutADatabase()
        Dim before As Integer = Errors.ErrorList.Count
        Errors.Message(New ApplicationException("Tiha greška"), False)
        ' The count is compared with the value taken before the call, because ErrorList is shared
        ' and other tests also add to it.
        Assert.Equal(before + 1, Errors.ErrorList.Count)
        Assert.Equal("Tiha greška", Errors.ErrorList.Last().ErrorMessage)
    End Sub

End Class
