''' <summary>
''' The contract between the loader (CentryLoader) and the main program it loads from Centry.dll
''' (Centry.ICentry).
''' </summary>
Public Interface ICentry

    Event Initialized()
    Event StartUpdate(ByVal UpdateStarted As Boolean, ByVal CallBack As System.Action)
    ''' <summary>
    ''' UpdateStarted is ByRef, so a handler can set it and the code that raises the event reads the
    ''' changed value back.
    ''' </summary>
    Event CheckForUpdate(ByRef UpdateStarted As Boolean)
    Event RestartApplication()

    Sub SetArguments(Arguments As String())
    ''' <summary>
    ''' The implementer hands back all three values through the ByRef arguments instead of a return
    ''' value.
    ''' </summary>
    Sub GetLicenseAndVersion(ByRef ApplicationID As String, ByRef Version As String, ByRef LicenseID As String)
    Sub SetDataService(DataServiceURL As String)
    Sub Initialize(ApplicationDataPath As String, UserDataPath As String)
    Sub UpdateAvailable(Version As String, DateFrom As String, Description As String)
    Sub SetSubscriptionInfo(IsSubscripted As Boolean, SubscriptionDate As Date, SubscriptionDays As Integer)
    Sub SetNotification(NotificationText As String)
    Sub UpdateEnded()
    Sub UpdateStarted()

End Interface
