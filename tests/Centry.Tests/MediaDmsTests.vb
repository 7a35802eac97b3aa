Imports System.IO
Imports System.Text
Imports Centry
Imports Xunit

''' <summary>
''' The document archive on the DMS: the manager over the DMS.Helpers replacement (a store kept in
''' a folder), and the watcher that stores a file edited from the archive back into it.
''' </summary>
Public Class MediaDmsTests
    Implements IDisposable

    Private ReadOnly Store As String = Path.Combine(Path.GetTempPath(), "centry-dms-" & Guid.NewGuid.ToString("N"))

    Private Function SignedIn() As DMSManager
        Dim manager As New DMSManager
        manager.SetParameters(Store, "ana", "lozinka", "Centry")
        manager.Initialize()
        Return manager
    End Function

    <Fact>
    Public Sub TheManagerKeepsFilesAndFoldersInTheStore()
        Dim dms = SignedIn()
        Assert.True(dms.FileUpload("xRoot/CASE/2024", "ugovor.doc", Encoding.UTF8.GetBytes("ugovor")))
        Assert.True(dms.FileExists("xRoot/CASE/2024", "ugovor.doc"))
        Assert.True(dms.FileCopy("xRoot/CASE/2024", "ugovor.doc", "xRoot/CASE/2025", "kopija.doc"))
        Assert.True(dms.FileRename("xRoot/CASE/2024", "ugovor.doc", "aneks.doc"))

        Dim tree = dms.BrowseDirectory("xRoot/CASE", True, "")
        Assert.Equal({"2024", "2025"}, tree.Select(Function(f) f.Name).OrderBy(Function(n) n))
        Assert.Equal("aneks.doc", tree.Single(Function(f) f.Name = "2024").Single.Name)
        Dim content = dms.FileContent("xRoot/CASE/2025", "kopija.doc")
        Assert.Equal("ugovor", Encoding.UTF8.GetString(content.FileContent))
        Assert.Equal(".doc", content.Extension)
        Assert.Equal(1, dms.FileBrowse("xRoot/CASE/2024", ".doc", False).Count)

        Assert.True(dms.FileMove("xRoot/CASE/2025", "kopija.doc", "xRoot/ARCHIVE", "kopija.doc"))
        Assert.False(dms.FileExists("xRoot/CASE/2025", "kopija.doc"))
        Assert.True(dms.DeleteDirectory("xRoot/CASE"))
        Assert.False(dms.DirectoryExists("xRoot/CASE"))
        Assert.True(dms.FileExists("xRoot/ARCHIVE", "kopija.doc"))
    End Sub

    <Fact>
    Public Sub ASignInWithoutAUserIsRefused()
        Dim manager As New DMSManager
        manager.SetParameters(Store, "", "", "Centry")
        Assert.Throws(Of Exception)(Sub() manager.Initialize())
    End Sub

    ''' <summary>
    ''' A file opened from the DMS is a copy in the temporary folder; when the user saves it, the
    ''' watcher's change event stores it back under its DMS folder and name. The event is handed
    ''' to the watcher's handler as the system raises it (the system's watcher itself stays off, so
    ''' no thread outlives the test).
    ''' </summary>
    <Fact>
    Public Sub AnEditedCopyIsStoredBackInTheDms()
        Dim name As String = "centry-dms-" & Guid.NewGuid.ToString("N") & ".txt"
        Dim edited As String = Path.Combine(Path.GetTempPath(), name)
        Dim model = AppConfig.FileSystemModel
        Try
            AppConfig.FileSystemModel = FileSystemModelType.DMS
            DMS = SignedIn()
            DMSWatcherFileQueue.Add(New FilePrototypeViewModel("", edited) With {.DMSFilePath = "xRoot/CASE", .DMSFileName = "dopis.txt"})
            File.WriteAllText(edited, "druga verzija")

            Dim onChanged = GetType(DMSManager).Assembly.GetType("Centry.mdlFileWatcher").GetMethod("DMSWatcherOnChanged", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
            onChanged.Invoke(Nothing, {Nothing, New FileSystemEventArgs(WatcherChangeTypes.Changed, Path.GetTempPath(), name)})

            Assert.Equal("druga verzija", Encoding.UTF8.GetString(DMS.GetFile("xRoot/CASE", "dopis.txt")))
        Finally
            DMSWatcherFileQueue.Clear()
            AppConfig.FileSystemModel = model
            DMS = Nothing
            File.Delete(edited)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Store) Then Directory.Delete(Store, True)
    End Sub

End Class
