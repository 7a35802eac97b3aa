''' <summary>
''' SetParameters and SetDataServiceURL are documented as mandatory, so implementers may expect
''' both before any check or update call.
''' </summary>
Public Interface IUpdateInterface


    ''' <summary>
    ''' Set Main Standalone App Parameters (Mandatory)
    ''' </summary>
    ''' <param name="LicenseID">ID of License in Data Service</param>
    ''' <param name="ApplicationID">ID of Application in Data Service</param>
    ''' <param name="ApplicationVersion">Current Version of Running Software</param>
    Sub SetParameters(LicenseID As String, ApplicationID As String, ApplicationVersion As String)


    ''' <summary>
    ''' Set Application Parameters (Optional)
    ''' </summary>
    ''' <param name="ApplicationName">Name of Running Application</param>
    ''' <param name="ApplicationDescription"> Description of Running Application </param>
    ''' <param name="ApplicationImage"> Image of the Application being Run </param>
    Sub SetApplicationParameters(ApplicationName As String, ApplicationDescription As String, ApplicationImage As System.Drawing.Image)


    ''' <summary>
    ''' Set URL of Data Service (Mandatory)
    ''' </summary>
    ''' <param name="URL">URL of Data Service</param>
    Sub SetDataServiceURL(URL As String)


    ''' <summary>
    ''' Set Installation Path of Running Application
    ''' </summary>
    ''' <param name="Path">Path of Executable being Run</param>
    Sub SetInstalationPath(Path As String)


    ''' <summary>
    ''' Set SubFolder of Update Temp Folder
    ''' </summary>
    ''' <param name="Folder">Folder inside of Temp Update Folder</param>
    Sub SetUpdateSubFolder(Folder As String)


    ''' <summary>
    ''' Set Silent Update Mode
    ''' </summary>
    ''' <param name="SilentUpdate">True to set silent mode on, false to false</param>
    Sub SetSilentUpdate(SilentUpdate As Boolean)


    ''' <summary>
    ''' Set Automatic Update Mode
    ''' </summary>
    ''' <param name="Automatic">True to set Automatic Update on, false to false</param>
    Sub SetAutomaticUpdate(Automatic As Boolean)


    ''' <summary>
    ''' Checks if update is available for Added Application
    ''' </summary>
    ''' <param name="Version">Optional Variable to Put Version String</param>
    ''' <param name="DateFrom">Optional Variable to Put Release Date</param>
    ''' <param name="Description">Optional Variable to Put Change Log</param>
    ''' <returns>True if Update is Available, false if no update available</returns>
    Function IsUpdateAvailable(Optional ByRef Version As String = "", Optional ByRef DateFrom As String = "", Optional ByRef Description As String = "") As Boolean


    ''' <summary>
    ''' Gets Subscription Info of License being Checked Online
    ''' </summary>
    ''' <returns>Returns Subscription Info or Nothing if Offline Mode Enabled</returns>
    Function GetSubscriptionInfo() As SubscriptionInfo


    ''' <summary>
    ''' Updates the running application or just checks the registery
    ''' </summary>
    ''' <returns>Returns true if update successfull or false otherwise</returns>
    Function Update() As Boolean


    ''' <summary>
    ''' Event handler for Started Update
    ''' </summary>
    Event UpdateStarted()


    ''' <summary>
    ''' Event handler for Ended Update
    ''' </summary>
    Event UpdateEnded()


    ''' <summary>
    ''' Event handler for Errors while Processing Update
    ''' </summary>
    ''' <param name="source">Source of Error</param>
    ''' <param name="e">Event Arguments from Source</param>
    ''' <param name="ex">Exception from Source (Can be Nothing)</param>
    Event OnError(source As Object, e As EventArgs, ByVal ex As Exception)


End Interface
