Imports System.IO

''' <summary>
''' A folder with the replacement update service's settings file and updates, and the service
''' itself listening on a free loopback port for the time of one test.
''' </summary>
Public Class UpdateServiceFolder
    Implements IDisposable

    Public Const Application As String = "CENTRY"
    Public Const Licence As String = "4711"

    ''' <summary>
    ''' Each instance gets its own folder under the temp path, named with a dash-free GUID, so tests
    ''' that run one after another never share files; Dispose deletes the whole tree.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "upd-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly InstallFolder As String = Path.Combine(Root, "install")
    Private ReadOnly Host As UpdateService.DataServiceHost

    Public Sub New(ByVal SubscriptionEnd As Date)
        Directory.CreateDirectory(Path.Combine(Root, "updates"))
        Directory.CreateDirectory(InstallFolder)
        ' The licence line writes the subscription end as yyyy-MM-dd. Tests pass a date relative
        ' to Today to get a running or an ended subscription: Today+30 gives 30 days left, and
        ' Today-10 gives an ended one.
        File.WriteAllLines(Path.Combine(Root, "UpdateService.ini"), {
            "# test service", "application=" & Application, "updates=updates",
            "licence." & Licence & "=" & SubscriptionEnd.ToString("yyyy-MM-dd")})
        ' Binding to port 0 lets the system choose a free loopback port. The listener is stopped
        ' at once so that the service can bind that same port.
        Dim L As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        L.Start()
        Dim Port As Integer = CType(L.LocalEndpoint, Net.IPEndPoint).Port
        L.Stop()
        ' The host reads the settings file written above and listens on the port just found. Url
        ' is only valid after this line.
        Host = New UpdateService.DataServiceHost(Path.Combine(Root, "UpdateService.ini"), Port)
        Host.Start()
    End Sub

    Public ReadOnly Property Url As String
        Get
            Return Host.Url
        End Get
    End Property

    Public Sub AddVersion(ByVal Version As String, ByVal ReleaseDate As String, ByVal Description As String, ParamArray Files() As KeyValuePair(Of String, Byte()))
        Dim Folder As String = Path.Combine(Root, "updates", Version)
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Path.Combine(Folder, "release.txt"), ReleaseDate & vbLf & Description & vbLf)
        For Each F In Files
            File.WriteAllBytes(Path.Combine(Folder, F.Key), F.Value)
        Next
    End Sub

    ''' <summary>An IUpdate set up the way the loader sets it up for a valid licence.</summary>
    Public Function CreateUpdater(ByVal ClientVersion As String, Optional ByVal LicenceID As String = Licence) As ObdaBex.Update.IUpdate
        ' The setters run in the loader's order: the service address, the ids, then the
        ' application details and the install paths. Tests override single settings later, for
        ' example the URL.
        Dim U As New ObdaBex.Update.IUpdate
        U.SetDataServiceURL(Url)
        U.SetParameters(LicenceID, Application, ClientVersion)
        U.SetApplicationParameters("Centry", "Call Management & Survey Processing System", New Bitmap(48, 48))
        U.SetInstalationPath(InstallFolder)
        ' Downloads are expected under InstallFolder\UPDATE. Tests check that folder to tell a
        ' finished download from a failed or cancelled one.
        U.SetUpdateSubFolder("UPDATE")
        Return U
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The host is stopped before the folder is deleted.
        Host.Stop()
        ' Any error while deleting is swallowed, so cleanup never fails a test. The folder then
        ' stays in the temp path.
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub
End Class
