' Starts the desktop application: it shows a splash form, copies any staged files from the UPDATE
' folder over the program directory, parses NAME=value command-line arguments into module fields,
' then hands them to a Loader that loads Centry.dll and ObdaBex.Update.dll and creates their
' ICentry and IUpdate types. The Loader links the two: Centry events start timed update checks,
' start updates or request a restart, while updater results and events flow back into Centry
' calls. Main's order matters, since LoadSettings must fill ApplicationDataPath before
' AppendUpdate and the resolvers read it, and Restart is checked only after Load returns.
Imports System.IO
Imports CentryInterface
Imports ObdaBex.UpdateInterface

Module Functions

    Public ApplicationName As String = "Centry"

    Private WithEvents ICentry As CentryInterface.ICentry
    Private ApplicationDomain As AppDomain
    Public ApplicationDataPath As String = ""
    Public UserDataPath As String = ""
    Private iCounter As Integer = 0
    Private sAppDomainName As String = ""
    Private CommandUsername As String = ""
    Private CommandPassword As String = ""
    Private CommandDataService As String = ""
    Private CommandLicenseService As String = ""
    Private CommandApp As String = ""
    Private CommandOther As String = ""
    Private TestMode As Boolean = False
    Private cLoader As New Loader

    <STAThread()>
    Sub Main()
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmLoading))
            ' Must run first: AppendUpdate and the resolve handlers build paths from
            ' ApplicationDataPath, which is empty until this sets it.
            Functions.LoadSettings()
            ' Staged files are copied in before Centry.dll is read, so a replaced assembly takes
            ' effect on this start.
            AppendUpdate()
            Dim aCommandLine() As String = Nothing
            For Each Command As String In My.Application.CommandLineArgs
                ' Everything after the first "=" is used as the value, so "PASS=a=b" yields
                ' "a=b".
                aCommandLine = Command.Split(New Char() {"="c}, 2)
                ' Keys are trimmed and upper-cased, so " user =bob" matches USER; USER and
                ' password values keep their spacing while the service and APP values are trimmed.
                Select Case UCase(Trim(aCommandLine(0)))
                    Case "USER"
                        If aCommandLine.Length > 1 Then CommandUsername = aCommandLine(1)
                    Case "PASS", "PASSWORD", "PWD"
                        If aCommandLine.Length > 1 Then CommandPassword = aCommandLine(1)
                    Case "DATASERVICE"
                        If aCommandLine.Length > 1 Then CommandDataService = Trim(aCommandLine(1))
                    Case "LICENSESERVICE"
                        If aCommandLine.Length > 1 Then CommandLicenseService = Trim(aCommandLine(1))
                    Case "APP"
                        If aCommandLine.Length > 1 Then CommandApp = Trim(aCommandLine(1))
                    ' Any value after TESTMODE is ignored; the flag only switches Loader.Load to
                    ' loading Centry.dll by path.
                    Case "TESTMODE"
                        TestMode = True
                    Case Else
                        ' Unrecognised non-empty arguments are each followed by a semicolon, e.g.
                        ' "a" then "b" gives "a;b;".
                        If Command <> "" Then
                            CommandOther = CommandOther & Command & ";"
                        End If
                End Select
            Next
            Functions.LoadCentry()
            ' Restart is set only by Centry's RestartApplication event during Load, so the restart
            ' happens after the loaded application has handed control back.
            If cLoader.Restart Then System.Windows.Forms.Application.Restart()
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Moves every file directly inside ApplicationDataPath\UPDATE into ApplicationDataPath,
    ''' overwriting same-named files, e.g. UPDATE\Centry.dll replaces Centry.dll; subfolders of
    ''' UPDATE are not copied and the folder itself is kept.
    ''' </summary>
    Private Sub AppendUpdate()
        Dim UpdateFolder As String = Path.Combine(ApplicationDataPath, "UPDATE")
        If Directory.Exists(UpdateFolder) Then
            If Directory.GetFiles(UpdateFolder).Length > 0 Then
                Dim UpdateFile As IO.FileInfo = Nothing
                Dim InstallationPath As String = ApplicationDataPath
                If Right(InstallationPath, 1) <> "\" Then InstallationPath = InstallationPath + "\"

                For Each File In Directory.GetFiles(UpdateFolder)
                    UpdateFile = New IO.FileInfo(File)
                    ' Copy then delete, one file at a time: if a copy throws, the exception
                    ' reaches Main's handler, loading is skipped, and that file and the later ones
                    ' stay staged.
                    IO.File.Copy(File, InstallationPath + UpdateFile.Name, True)
                    IO.File.Delete(File)
                Next

            End If
        End If

    End Sub

    ''' <summary>
    ''' The program directory serves as the data location; UserDataPath is not set here.
    ''' </summary>
    Sub LoadSettings()

        ApplicationDataPath = My.Application.Info.DirectoryPath

    End Sub

    ''' <summary>
    ''' Registers the resolver, checks that Centry.dll sits beside the executable, copies the parsed
    ''' command-line values into the shared Loader and runs its Load; failures are shown in a
    ''' message box instead of reaching Main.
    ''' </summary>
    Private Sub LoadCentry()
        Try
            Dim sApplicationPath As String = My.Application.Info.DirectoryPath
            If Right(sApplicationPath, 1) <> "\" Then
                sApplicationPath = sApplicationPath + "\"
            End If
            System.Windows.Forms.Application.DoEvents()

            Dim sCentryFile As String = sApplicationPath + "Centry.dll"

            ' Registered before Load so that dependencies the normal probing misses are looked up
            ' in subfolders of the program directory.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf MyResolveEventHandler

            If Not File.Exists(sCentryFile) Then
                MsgBox("Cannot find main assembly " & sCentryFile & ". Exiting.")
                Exit Sub
            End If
            With cLoader
                .SourceDataPath = My.Application.Info.DirectoryPath
                .ApplicationDataPath = My.Application.Info.DirectoryPath
                .UserDataPath = Functions.UserDataPath
                .CommandUsername = CommandUsername
                .CommandPassword = CommandPassword
                .CommandDataService = CommandDataService
            End With
            Functions.cLoader.Load()
        Catch ex As Exception
            Dim sMessage As String = ex.Message + vbLf + ex.Source + vbLf
            ' The stack trace is appended only when an inner exception exists, and it is the outer
            ' exception's trace.
            If ex.InnerException IsNot Nothing Then sMessage = sMessage + vbLf + ex.InnerException.Message + vbLf + ex.StackTrace
            MsgBox(sMessage, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Function MyResolveEventHandler(ByVal sender As Object, ByVal args As System.ResolveEventArgs) _
            As System.Reflection.Assembly

        ' Names with no comma, or starting with one, cannot be cut to a simple name and are
        ' declined.
        If args.Name.IndexOf(",") <= 0 Then
            Return Nothing
        End If
        Dim AssemblyName = args.Name.Substring(0, args.Name.IndexOf(",")) & ".dll"

        For Each Directory In IO.Directory.GetDirectories(Functions.ApplicationDataPath)
            Dim DirectoryFullName = Directory
            If Right(DirectoryFullName, 1) <> "\" Then DirectoryFullName = DirectoryFullName & "\"
            If IO.File.Exists(DirectoryFullName & AssemblyName) Then
                Return System.Reflection.Assembly.LoadFile(DirectoryFullName & AssemblyName)
            End If
        Next
        Return Nothing

    End Function
    ''' <summary>
    ''' Holds the loaded Centry and updater instances, relays events between them and drives the
    ''' update-check timer. It derives from MarshalByRefObject so it can be called across
    ''' application domains by reference.
    ''' </summary>
    <Serializable()> _
    Public Class Loader

        Inherits MarshalByRefObject
        Friend CentryDomain As AppDomain = Nothing
        Public WithEvents ICentry As CentryInterface.ICentry
        Public WithEvents IUpdater As IUpdateInterface
        ''' <summary>
        ''' Set by Centry's RestartApplication event and read by Main once Load returns.
        ''' </summary>
        Friend Restart As Boolean = False
        ''' <summary>
        ''' These three are filled through Centry's GetLicenseAndVersion and passed on to the
        ''' updater's SetParameters.
        ''' </summary>
        Friend ApplicationID As String = ""
        Friend ApplicationVersion As String = ""
        Friend ApplicationLicenseID As String = ""
        Friend ApplicationDataPath As String = ""
        Friend SourceDataPath As String = ""
        Friend UserDataPath As String = ""
        Friend CommandUsername As String = ""
        Friend CommandPassword As String = ""
        Friend CommandDataService As String = ""
        Private sAppDomainName As String = ""
        Private WithEvents UpdateTimer As System.Timers.Timer
        Private CentryAssembly As System.Reflection.Assembly = Nothing
        Private UpdaterAssembly As System.Reflection.Assembly = Nothing

        <STAThread()>
        Friend Sub Load()
            Dim sApplicationPath As String = My.Application.Info.DirectoryPath
            If Right(sApplicationPath, 1) <> "\" Then
                sApplicationPath = sApplicationPath + "\"
            End If

            Dim sCentryFile As String = sApplicationPath + "Centry.dll"
            Dim sUpdateFile As String = sApplicationPath + "ObdaBex.Update.dll"

            'Create the new AppDomain.
            Dim ads As System.AppDomainSetup = New AppDomainSetup
            ' The new domain probes SourceDataPath and the ApplicationDataPath subpath; LoadCentry
            ' sets both to the program directory.
            ads.ApplicationBase = Me.SourceDataPath

            ads.PrivateBinPath = Me.ApplicationDataPath
            ' A fresh GUID suffix gives each load a distinct domain name.
            Me.sAppDomainName = "Centry" & Guid.NewGuid.ToString
            CentryDomain = AppDomain.CreateDomain(Me.sAppDomainName, New Security.Policy.Evidence(AppDomain.CurrentDomain.Evidence), ads)

            AddHandler CentryDomain.AssemblyResolve, AddressOf MyResolveEventHandler

            Dim Centry() As Byte, Update() As Byte
            ' Loading from a byte array keeps the assembly from being tied to the file on disk, so
            ' Centry.dll can later be overwritten; test mode loads by path instead.
            If TestMode = False Then
                Centry = IO.File.ReadAllBytes(sCentryFile)
                CentryAssembly = System.Reflection.Assembly.Load(Centry)
            Else
                CentryAssembly = System.Reflection.Assembly.LoadFile(sCentryFile)
            End If
            Dim CentryAssemblyName = CentryAssembly.GetName()
            ' The type is expected at simple name plus ".ICentry", e.g. assembly Centry gives
            ' Centry.ICentry; if it is absent CentryType is Nothing and CreateInstance throws,
            ' which LoadCentry reports.
            Dim CentryType = CentryAssembly.GetType(CentryAssemblyName.Name & ".ICentry")


            ICentry = CType(Activator.CreateInstance(CentryType), CentryInterface.ICentry)
            System.Windows.Forms.Application.DoEvents()

            Dim CommandLine() As String = Nothing
            ' Copies the arguments into an array grown with ReDim Preserve; with no arguments
            ' CommandLine stays Nothing.
            Dim iCounter As Integer = -1
            For Each Command As String In My.Application.CommandLineArgs
                iCounter = iCounter + 1
                ReDim Preserve CommandLine(iCounter)
                CommandLine(iCounter) = Command
            Next

            ICentry.SetArguments(CommandLine)
            ' Must come before the updater setup, which forwards these three fields to
            ' SetParameters.
            ICentry.GetLicenseAndVersion(ApplicationID, ApplicationVersion, ApplicationLicenseID)
            System.Windows.Forms.Application.DoEvents()
            'UPDATE
            If Not File.Exists(sUpdateFile) Then
                MsgBox("Cannot find update assembly " & sUpdateFile & ". Update is disabled.")
            Else
                Update = IO.File.ReadAllBytes(sUpdateFile)
                UpdaterAssembly = System.Reflection.Assembly.Load(Update)
                Dim UpdaterAssemblyName = UpdaterAssembly.GetName()
                ' Same naming rule as Centry: assembly ObdaBex.Update gives type
                ' ObdaBex.Update.IUpdate.
                Dim UpdaterType = UpdaterAssembly.GetType(UpdaterAssemblyName.Name & ".IUpdate")
                IUpdater = CType(Activator.CreateInstance(UpdaterType), ObdaBex.UpdateInterface.IUpdateInterface)
                With IUpdater
                    .SetDataServiceURL(CommandDataService)
                    .SetParameters(ApplicationLicenseID, ApplicationID, ApplicationVersion)
                    .SetApplicationParameters("Centry", "Call Management & Survey Processing System", My.Resources.centry_ikona_48)
                    .SetInstalationPath(ApplicationDataPath)
                    ' The subfolder name matches the UPDATE folder that AppendUpdate empties on
                    ' the next start.
                    .SetUpdateSubFolder("UPDATE")
                End With
            End If
            System.Windows.Forms.Application.DoEvents()
            ICentry.SetDataService(CommandDataService)
            System.Windows.Forms.Application.DoEvents()
            ' Unload runs once Initialize returns, stopping the timer and unloading the domain
            ' created above.
            ICentry.Initialize(sApplicationPath, UserDataPath)
            Unload()
        End Sub
        Public Function MyResolveEventHandler(ByVal sender As Object, ByVal args As System.ResolveEventArgs) _
         As System.Reflection.Assembly

            ' Looks directly in ApplicationDataPath and takes the text before the first comma as
            ' the file name, so it needs a full display name such as "Foo, Version=..."; without a
            ' comma IndexOf gives -1 and Substring throws.
            Return System.Reflection.Assembly.LoadFile(ApplicationDataPath + "\" + args.Name.Substring(0, args.Name.IndexOf(",")) + ".dll")

        End Function
        Friend Sub Unload()

            If UpdateTimer IsNot Nothing Then
                UpdateTimer.Stop()
                UpdateTimer.Dispose()
            End If

            ICentry = Nothing
            AppDomain.Unload(CentryDomain)
        End Sub
        Private Sub OnUpdateTimerTimedEvent(ByVal source As Object, ByVal e As System.Timers.ElapsedEventArgs)
            Try
                ' Stopping first makes the auto-resetting timer perform a single check per
                ' InitializeUpdateTimer call.
                DirectCast(source, System.Timers.Timer).Stop()
                Dim sNewApplicationVersion As String = "", dNewApplicationReleaseDate As String = "", sNewApplicationURL As String = ""
                If IUpdater.IsUpdateAvailable(sNewApplicationVersion, dNewApplicationReleaseDate, sNewApplicationURL) Then
                    ICentry.UpdateAvailable(sNewApplicationVersion, dNewApplicationReleaseDate, sNewApplicationURL)
                End If

                ' Subscription info is forwarded on every check, whether or not an update was
                ' found.
                With IUpdater.GetSubscriptionInfo()
                    ICentry.SetSubscriptionInfo(.IsSubscripted, .SubscriptionDate, .SubscriptionEndsInDays)
                End With

            Catch ex As Exception
                ' Errors from either check are passed to Centry as a notification instead of
                ' leaving the timer handler.
                ICentry.SetNotification(ex.Message)
            End Try

        End Sub
        Private Sub ICentry_CheckForUpdate(ByRef IsUpdateAvailable As Boolean) Handles ICentry.CheckForUpdate
            If Not IUpdater Is Nothing Then
                ' A requested check waits one second; the first check after start-up waits five.
                InitializeUpdateTimer(1000)
            End If
        End Sub

        Private Sub ICentry_Initialized() Handles ICentry.Initialized
            Try
                If Not IUpdater Is Nothing Then
                    InitializeUpdateTimer(5000)
                End If
                ' Closes the DevExpress splash opened by Main once Centry reports it is
                ' initialized.
                DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
            Catch ex As Exception
                ShowMessage(ex)
            End Try
        End Sub
        Private Sub InitializeUpdateTimer(Optional IntervalMS As Integer = 1000)
            ' Any earlier timer is stopped and disposed so only one check is pending at a time.
            If Me.UpdateTimer IsNot Nothing Then
                Me.UpdateTimer.Stop()
                Me.UpdateTimer.Dispose()
            End If
            Me.UpdateTimer = New System.Timers.Timer(IntervalMS)
            AddHandler Me.UpdateTimer.Elapsed, AddressOf OnUpdateTimerTimedEvent
            Me.UpdateTimer.AutoReset = True
            Me.UpdateTimer.Enabled = True
        End Sub
        Private Sub ICentry_RestartApplication() Handles ICentry.RestartApplication
            Restart = True
        End Sub
        Private Sub ICentry_StartUpdate(ByVal SilentUpdate As Boolean, ByVal Action As System.Action) Handles ICentry.StartUpdate 'Update File Event
            If Not IUpdater Is Nothing Then
                If Action IsNot Nothing Then
                    ' The caller's action runs before silent mode is set and the update begins.
                    Action.Invoke()
                End If
                IUpdater.SetSilentUpdate(SilentUpdate)
                IUpdater.Update()
            End If

        End Sub

        Private Sub ShowMessage(ByVal ex As System.Exception)
            MsgBox(ex.Message.ToString)
        End Sub
        Private Sub Updater_OnError(ByVal source As System.Object, ByVal e As System.EventArgs, ByVal ex As System.Exception) Handles IUpdater.OnError
            ShowMessage(ex)
        End Sub
        ''' <summary>
        ''' With no lease, the object is kept alive for as long as another domain holds a reference
        ''' to it.
        ''' </summary>
        Public Overrides Function InitializeLifetimeService() As Object
            ' Null indicates infinite lifetime
            Return Nothing
        End Function
        ''' <summary>
        ''' Updater start and end events are passed straight on to Centry.
        ''' </summary>
        Private Sub IUpdater_UpdateEnded() Handles IUpdater.UpdateEnded
            ICentry.UpdateEnded()
        End Sub

        Private Sub IUpdater_UpdateStarted() Handles IUpdater.UpdateStarted
            ICentry.UpdateStarted()
        End Sub
    End Class
End Module
