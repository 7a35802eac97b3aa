' The host program drives this object through CentryInterface.ICentry. Initialize registers skins
' and checks the license, and only then creates frmMain. It hooks the form's update and restart
' events so they are raised again as interface events, then runs the message loop, which blocks
' until the form closes. Afterwards it unhooks the handlers and shuts down VoIP and the media
' forms. AppMainForm and the command-line fields are module-level state shared with the rest of
' the program, and the update methods act through AppMainForm once Initialize has created it.
Imports System.Reflection
Imports CentryInterface

<Serializable()>
<DefaultMember("ICentry")>
Public Class ICentry
    Implements CentryInterface.ICentry

    Public Event Initialized() Implements CentryInterface.ICentry.Initialized
    Public Event StartUpdate(ByVal UpdateStarted As Boolean, ByVal CallBack As System.Action) Implements CentryInterface.ICentry.StartUpdate
    Public Event CheckForUpdate(ByRef UpdateStarted As Boolean) Implements CentryInterface.ICentry.CheckForUpdate
    Public Event RestartApplication() Implements CentryInterface.ICentry.RestartApplication

    ''' <summary>
    ''' Fills the ByRef outputs only for a valid, non-evaluation license that is not disabled in the
    ''' service; otherwise the caller's variables keep whatever they held.
    ''' </summary>
    Public Sub GetLicenseAndVersion(ByRef ApplicationID As String, ByRef Version As String, ByRef LicenseID As String) Implements CentryInterface.ICentry.GetLicenseAndVersion

        Dim License As ObdaBex.Licensing.ObdaBexLicense = mdlLicensing.CreateLicense()

        If License.IsValid(False) AndAlso Not License.IsEvaluation() AndAlso Not License.IsLicenseDisabledInService() Then

            ApplicationID = AppID
            LicenseID = License.ID.ToString
            ' The version comes from this executing assembly, not from the host.
            Dim AssemblyVersion As System.Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
            Version = AssemblyVersion.ToString
        End If

    End Sub

    Public Sub Initialize(ApplicationDataPath As String, UserDataPath As String) Implements CentryInterface.ICentry.Initialize

        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        Application.EnableVisualStyles()

        ' Without a license nothing is shown and Initialized is never raised; Initialize simply
        ' returns.
        If CheckLicense(False) Then

            Centry.ErrorHandling.SetErrorExceptionHandlers()

            UpgradeOfficeEditorXML()

            AppMainForm = New frmMain()

            AppMainForm.ICentry = Me

            AddHandler AppMainForm.CheckForUpdate, AddressOf RaiseCheckForUpdate
            AddHandler AppMainForm.StartUpdate, AddressOf RaiseStartUpdate
            AddHandler AppMainForm.UpdateRestart, AddressOf ForceRestart

            ' Raised before Application.Run, because Run does not return until the main form
            ' closes.
            RaiseEvent Initialized()

            Application.Run(AppMainForm)

            ' Reached only after the message loop ends, for example through Application.Exit in
            ' ForceRestart.
            RemoveHandler AppMainForm.CheckForUpdate, AddressOf RaiseCheckForUpdate
            RemoveHandler AppMainForm.StartUpdate, AddressOf RaiseStartUpdate
            RemoveHandler AppMainForm.UpdateRestart, AddressOf ForceRestart

            VoIPFunctions.UninitializeVoIP()

            CloseAllMediaCommunicationForms()

        End If

    End Sub

    Public Sub SetDataService(DataServiceURL As String) Implements CentryInterface.ICentry.SetDataService

    End Sub

    ''' <summary>
    ''' The caller receives the notification text as a thrown exception.
    ''' </summary>
    Public Sub SetNotification(NotificationText As String) Implements CentryInterface.ICentry.SetNotification
        Throw New Exception(NotificationText)
    End Sub

    Public Sub SetSubscriptionInfo(IsSubscripted As Boolean, SubscriptionDate As Date, SubscriptionDays As Integer) Implements CentryInterface.ICentry.SetSubscriptionInfo
        SetApplicationSubscriptionInfo(IsSubscripted, SubscriptionDate, SubscriptionDays)
    End Sub

    Public Sub UpdateAvailable(Version As String, DateFrom As String, Description As String) Implements CentryInterface.ICentry.UpdateAvailable
        AppMainForm.InvokeGUIThread(Sub() AppMainForm.ShowUpdateForm(Version, DateFrom, Description))
    End Sub

    ''' <summary>
    ''' Splits each argument at the first '=' only, so a value may itself contain '=':
    ''' "PASSWORD=a=b" gives key PASSWORD and value "a=b". Keys are trimmed and upper-cased, while
    ''' values are kept as given. Arguments without '=' or with an unknown key are ignored, and a
    ''' repeated key keeps its last value.
    ''' </summary>
    Public Sub SetArguments(Arguments As String()) Implements CentryInterface.ICentry.SetArguments

        If Arguments IsNot Nothing AndAlso Arguments.Length > 0 Then

            Dim ArgumentSplited() As String

            For Each Argument As String In Arguments

                If Argument <> "" AndAlso Argument.Contains("=") Then

                    ArgumentSplited = Argument.Split(New Char() {"="c}, 2)

                    Select Case UCase(Trim(ArgumentSplited(0)))
                        Case "USER", "USERNAME"
                            CommandLineUsername = ArgumentSplited(1)
                        Case "PASS", "PASSWORD"
                            CommandLinePassword = ArgumentSplited(1)
                        Case "SERVER"
                            CommandLineServer = ArgumentSplited(1)
                        Case "LICENSESERVICE"
                            LicenseServiceURL = ArgumentSplited(1)
                    End Select

                End If

            Next

            ' CommandLineLogin is only switched on here, never back off, and needs both a username
            ' and a password.
            If CommandLineUsername <> "" AndAlso CommandLinePassword <> "" Then
                CommandLineLogin = True
            End If

        End If

    End Sub

    Public Sub RaiseCheckForUpdate()

        ' Handlers may set the ByRef flag, but its value is not read after the event returns.
        Dim UpdateStarted As Boolean = False
        RaiseEvent CheckForUpdate(UpdateStarted)

    End Sub

    Public Sub RaiseStartUpdate()

        RaiseEvent StartUpdate(True, Nothing)

    End Sub

    Public Sub UpdateEnded() Implements CentryInterface.ICentry.UpdateEnded
        If AppMainForm IsNot Nothing Then
            With AppMainForm
                AppMainForm.UpdateEnded()
            End With
        End If
    End Sub

    Public Sub UpdateStarted() Implements CentryInterface.ICentry.UpdateStarted
        If AppMainForm IsNot Nothing Then
            With AppMainForm
                AppMainForm.UpdateStarted()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Logs off first, then lets the host react to RestartApplication, and finally ends the message
    ''' loop so that Initialize runs its cleanup.
    ''' </summary>
    Private Sub ForceRestart()
        If AppMainForm IsNot Nothing Then
            AppMainForm.Logoff()
        End If
        RaiseEvent RestartApplication()
        Application.Exit()
    End Sub

End Class
