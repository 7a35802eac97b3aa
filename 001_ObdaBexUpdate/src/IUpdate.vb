' Exposes an Updater through IUpdateInterface, so a host works only with the interface. The
' constructor creates one Updater per instance. The Set methods copy values onto it, and
' GetSubscriptionInfo, IsUpdateAvailable and Update pass straight through to it. Updater's error,
' start and end events are re-raised as this class's own events.
Imports System.Reflection
Imports System.Drawing
Imports ObdaBex.UpdateInterface

<DefaultMember("IUpdate")> <System.Serializable()>
Public Class IUpdate
    Implements IUpdateInterface

    Public Sub New()
        ' Assigning the WithEvents field attaches the Handles procedures below, so events are
        ' relayed from construction on.
        cUpdater = New Updater
    End Sub

    Public Event OnError As IUpdateInterface.OnErrorEventHandler Implements IUpdateInterface.OnError

    Public Event UpdateEnded As IUpdateInterface.UpdateEndedEventHandler Implements IUpdateInterface.UpdateEnded

    Public Event UpdateStarted As IUpdateInterface.UpdateStartedEventHandler Implements IUpdateInterface.UpdateStarted


    Private WithEvents cUpdater As Updater

    Public Function GetSubscriptionInfo() As SubscriptionInfo Implements IUpdateInterface.GetSubscriptionInfo
        Dim result As SubscriptionInfo = New SubscriptionInfo
        ' These start as False and as a date with no value. They change only if Updater's
        ' GetSubscriptionInfo writes back into them, so otherwise the result reports not
        ' subscribed and no date.
        Dim isSubscribed As Boolean = Nothing
        Dim subscriptionDate As New Nullable(Of Date)
        cUpdater.GetSubscriptionInfo(isSubscribed, subscriptionDate)
        result.IsSubscripted = isSubscribed
        If subscriptionDate.HasValue Then
            result.SubscriptionDate = subscriptionDate.Value
        Else
            result.SubscriptionDate = Nothing
        End If
        Return result
    End Function

    ''' <summary>
    ''' The optional strings are handed straight to Updater, so whatever it writes back into them
    ''' reaches the caller through these ByRef parameters.
    ''' </summary>
    Public Function IsUpdateAvailable(Optional ByRef Version As String = "", Optional ByRef DateFrom As String = "", Optional ByRef Description As String = "") As Boolean Implements IUpdateInterface.IsUpdateAvailable
        Return cUpdater.IsUpdateAvailable(Version, DateFrom, Description)
    End Function

    Public Sub SetApplicationParameters(ApplicationName As String, ApplicationDescription As String, ApplicationImage As Image) Implements IUpdateInterface.SetApplicationParameters
        With cUpdater
            .ApplicationName = ApplicationName
            .ApplicationDescription = ApplicationDescription
            .ApplicationImage = ApplicationImage
        End With
    End Sub

    Public Sub SetDataServiceURL(URL As String) Implements IUpdateInterface.SetDataServiceURL
        cUpdater.DataServiceURL = URL
    End Sub

    Public Sub SetInstalationPath(Path As String) Implements IUpdateInterface.SetInstalationPath
        cUpdater.InstalationPath = Path
    End Sub

    Public Sub SetParameters(LicenseID As String, ApplicationID As String, ApplicationVersion As String) Implements IUpdateInterface.SetParameters
        ' The two signatures use different orders: the interface takes the license ID first, while
        ' Updater receives it last.
        cUpdater.SetParameters(ApplicationID, ApplicationVersion, LicenseID)
    End Sub

    Public Sub SetUpdateSubFolder(Folder As String) Implements IUpdateInterface.SetUpdateSubFolder
        cUpdater.UpdateSubfolder = Folder
    End Sub

    Public Function Update() As Boolean Implements IUpdateInterface.Update
        Return cUpdater.Update()
    End Function

    Public Sub SetSilentUpdate(SilentUpdate As Boolean) Implements IUpdateInterface.SetSilentUpdate
        cUpdater.SilentUpdate = SilentUpdate
    End Sub

    ''' <summary>
    ''' Each handler only relays the Updater event, with OnError keeping the same arguments, so
    ''' subscribers never need a reference to Updater.
    ''' </summary>
    Private Sub cUpdater_OnError(source As Object, e As EventArgs, ex As Exception) Handles cUpdater.OnError
        RaiseEvent OnError(source, e, ex)
    End Sub

    Private Sub cUpdater_OnUpdateEnded() Handles cUpdater.OnUpdateEnded
        RaiseEvent UpdateEnded()
    End Sub

    Private Sub cUpdater_OnUpdateStarted() Handles cUpdater.OnUpdateStarted
        RaiseEvent UpdateStarted()
    End Sub

    Public Sub SetAutomaticUpdate(Automatic As Boolean) Implements IUpdateInterface.SetAutomaticUpdate

    End Sub
End Class
