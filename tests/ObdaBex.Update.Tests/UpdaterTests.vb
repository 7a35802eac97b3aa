Imports System.IO
Imports Xunit

''' <summary>
''' The loader's calls on ObdaBex.Update.IUpdate against the replacement update service on
''' loopback, with the licence id, application id and version a valid licence gives.
''' </summary>
Public Class UpdaterTests

    Private Shared Function FileOf(ByVal Name As String, ByVal Size As Integer) As KeyValuePair(Of String, Byte())
        Dim Bytes(Size - 1) As Byte
        ' The generator is seeded with the size, so a file of a given size always gets the same
        ' bytes. A size of 0 gives an empty array.
        Call New Random(Size).NextBytes(Bytes)
        Return New KeyValuePair(Of String, Byte())(Name, Bytes)
    End Function

    <Fact> Public Sub IsUpdateAvailable_ReadsTheNewestVersionDateAndDescription()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            S.AddVersion("1.1.0.0", "2026-06-01", "Older", FileOf("Centry.dll", 100))
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 200))
            Dim Version As String = "", DateFrom As String = "", Description As String = ""

            Assert.True(S.CreateUpdater("1.0.0.0").IsUpdateAvailable(Version, DateFrom, Description))
            Assert.Equal("1.2.0.0", Version)
            Assert.Equal("2026-11-02", DateFrom)
            Assert.Equal("Faster dialer", Description)
        End Using
    End Sub

    <Fact> Public Sub Update_DownloadsTheFilesWithTheProgressWindowIntoUPDATE()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            Dim Dll = FileOf("Centry.dll", 300000), Notes = FileOf("notes.txt", 1000)
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", Dll, Notes)
            Dim U As ObdaBex.Update.IUpdate = S.CreateUpdater("1.0.0.0")
            Dim Events As New List(Of String)
            AddHandler U.UpdateStarted, Sub() Events.Add("started")
            AddHandler U.UpdateEnded, Sub() Events.Add("ended")
            AddHandler U.OnError, Sub(source, e, ex) Events.Add("error " & ex.Message)
            ' Not silent, so the progress window is shown while the files download.
            U.SetSilentUpdate(False)

            Assert.True(U.Update())
            ' Exactly started then ended, in that order. An OnError would add a third entry and
            ' fail the check.
            Assert.Equal({"started", "ended"}, Events)
            Dim UpdateFolder As String = Path.Combine(S.InstallFolder, "UPDATE")
            ' The names are sorted before comparing, because Directory.GetFiles gives no fixed
            ' order.
            Assert.Equal({"Centry.dll", "notes.txt"}, Directory.GetFiles(UpdateFolder).Select(Function(F) Path.GetFileName(F)).OrderBy(Function(F) F))
            ' The 300000-byte file must arrive byte for byte, not just with the right name.
            Assert.Equal(Dll.Value, File.ReadAllBytes(Path.Combine(UpdateFolder, "Centry.dll")))
            Assert.Equal(Notes.Value, File.ReadAllBytes(Path.Combine(UpdateFolder, "notes.txt")))
        End Using
    End Sub

    ''' <summary>Runs a check in a domain of its own, so the window thread it starts is the first one in it, as in the program's process.</summary>
    Private Shared Function InOwnDomain(Of T As MarshalByRefObject)(Check As Func(Of T, Boolean)) As Boolean
        ' The new domain reuses the current setup information so it can load the test assemblies.
        ' It is named after T.
        Dim Domain As AppDomain = AppDomain.CreateDomain(GetType(T).Name, Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            ' T derives from MarshalByRefObject, so CreateInstanceAndUnwrap returns a proxy. The
            ' check's calls run inside the new domain, and only the Boolean crosses back.
            Return Check(CType(Domain.CreateInstanceAndUnwrap(GetType(T).Assembly.FullName, GetType(T).FullName), T))
        Finally
            ' Unloading sits in Finally so the domain is released even when the check throws.
            AppDomain.Unload(Domain)
        End Try
    End Function

    <Fact> Public Sub Update_EndsAfterTheLoadersSplash()
        Assert.True(InOwnDomain(Of LoaderStart)(Function(Start) Start.SplashThenUpdate()), "the download did not end within 30 s with its file in UPDATE")
    End Sub

    ''' <summary>The loader's main thread: its splash shown and closed at Initialized, then an update started.</summary>
    Public Class LoaderStart
        Inherits MarshalByRefObject
        Public Function SplashThenUpdate() As Boolean
            Using S As New UpdateServiceFolder(Today.AddDays(30))
                S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 1000))
                Dim Updated As Boolean = False
                ' The splash is shown and closed on this same thread before Update runs, so the
                ' update's progress window is not the first window thread's first form.
                Dim Main As New Threading.Thread(Sub()
                                                     DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(CentryLoader.frmLoading))
                                                     DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
                                                     Updated = S.CreateUpdater("1.0.0.0").Update()
                                                 End Sub) With {.IsBackground = True}
                ' Windows Forms windows need a single-threaded apartment.
                Main.SetApartmentState(Threading.ApartmentState.STA)
                Main.Start()
                ' Thirty seconds are allowed for the whole splash-and-download run.
                If Not Main.Join(30000) Then
                    ' A download that has not ended is cancelled in its progress window, so the domain can be unloaded.
                    For Each F As ObdaBex.Update.frmProgress In Application.OpenForms.OfType(Of ObdaBex.Update.frmProgress).ToList()
                        ' This code runs on the test thread, so BeginInvoke posts the Cancel click
                        ' to the thread that owns the progress window.
                        F.BeginInvoke(New MethodInvoker(AddressOf CType(F.Controls("btnCancel"), Button).PerformClick))
                    Next
                    ' The second wait gives the cancel time to end the thread before the domain
                    ' unloads. The result is False either way.
                    Main.Join(30000)
                    Return False
                End If
                ' Both are needed: Update must report success and the file must be in UPDATE.
                Return Updated AndAlso File.Exists(Path.Combine(S.InstallFolder, "UPDATE", "Centry.dll"))
            End Using
        End Function
    End Class

    <Fact> Public Sub Update_EndsWhenTheDownloadFails()
        Assert.True(InOwnDomain(Of ProgramStart)(Function(Start) Start.FailedSilentUpdate()), "the failed download did not end within 30 s, or it reported success")
    End Sub

    ''' <summary>The main window's thread starting a silent update whose download fails.</summary>
    Public Class ProgramStart
        Inherits MarshalByRefObject
        Public Function FailedSilentUpdate() As Boolean
            Using S As New UpdateServiceFolder(Today.AddDays(30))
                Dim U As ObdaBex.Update.IUpdate = S.CreateUpdater("1.0.0.0")
                ' The URL is switched to port 9 on loopback, where this folder's service does not
                ' listen, so the download fails.
                U.SetDataServiceURL("http://127.0.0.1:9/DataService.asmx")
                U.SetSilentUpdate(True)
                Dim Updated As Boolean = True
                Dim Main As New Threading.Thread(Sub()
                                                     ' The thread is given a Windows Forms
                                                     ' synchronization context, as the main window's
                                                     ' thread has one, before Update runs on it.
                                                     Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                                     Updated = U.Update()
                                                 End Sub) With {.IsBackground = True}
                Main.SetApartmentState(Threading.ApartmentState.STA)
                Main.Start()
                ' Updated starts as True, so it passes only if Update really returned False. The
                ' thread must also end within 30 s, and no UPDATE folder may be left behind.
                Return Main.Join(30000) AndAlso Not Updated AndAlso Not Directory.Exists(Path.Combine(S.InstallFolder, "UPDATE"))
            End Using
        End Function
    End Class

    <Fact> Public Sub GetSubscriptionInfo_ReadsTheStateAndTheDaysLeft()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            Dim Info As ObdaBex.UpdateInterface.SubscriptionInfo = S.CreateUpdater("1.0.0.0").GetSubscriptionInfo()

            Assert.True(Info.IsSubscripted)
            ' SubscriptionDate must be the date written to the settings file, compared with no
            ' time part.
            Assert.Equal(Today.AddDays(30), Info.SubscriptionDate)
            ' Today+30 gives exactly 30 days left.
            Assert.Equal(30, Info.SubscriptionEndsInDays)
        End Using
    End Sub

    <Fact> Public Sub IsUpdateAvailable_IsFalseWithoutTheLicenceIds()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 200))
            Dim Version As String = ""

            ' An unlicensed Centry hands the loader empty ids.
            Assert.False(S.CreateUpdater("1.0.0.0", LicenceID:="").IsUpdateAvailable(Version))
            Assert.Equal("", Version)
        End Using
    End Sub

    <Fact> Public Sub IsUpdateAvailable_IsFalseForTheSameVersion()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 200))
            Dim Version As String = ""

            Assert.False(S.CreateUpdater("1.2.0.0").IsUpdateAvailable(Version))
            Assert.Equal("1.2.0.0", Version)
        End Using
    End Sub

    <Fact> Public Sub IsUpdateAvailable_FailsWhenTheServiceIsOffline()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            Dim U As ObdaBex.Update.IUpdate = S.CreateUpdater("1.0.0.0")
            U.SetDataServiceURL("http://127.0.0.1:9/DataService.asmx")

            ' An unreachable service throws an Exception with this message rather than returning
            ' False.
            Assert.Equal("Data service is offline.", Assert.Throws(Of Exception)(Function() U.IsUpdateAvailable()).Message)
        End Using
    End Sub

    <Fact> Public Sub GetSubscriptionInfo_UnknownLicenceIsNotSubscribed()
        Using S As New UpdateServiceFolder(Today.AddDays(30))
            ' The id 9999 has no licence line in the settings file.
            Dim Info As ObdaBex.UpdateInterface.SubscriptionInfo = S.CreateUpdater("1.0.0.0", LicenceID:="9999").GetSubscriptionInfo()

            Assert.False(Info.IsSubscripted)
            ' An unknown licence reports -1 days left.
            Assert.Equal(-1, Info.SubscriptionEndsInDays)
        End Using
    End Sub

    <Fact> Public Sub GetSubscriptionInfo_EndedSubscriptionIsNotSubscribedAndGetsNoUpdate()
        Using S As New UpdateServiceFolder(Today.AddDays(-10))
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 200))
            Dim U As ObdaBex.Update.IUpdate = S.CreateUpdater("1.0.0.0")
            Dim Info As ObdaBex.UpdateInterface.SubscriptionInfo = U.GetSubscriptionInfo()

            Assert.False(Info.IsSubscripted)
            ' An ended subscription still reports its end date, here Today-10.
            Assert.Equal(Today.AddDays(-10), Info.SubscriptionDate)
            Assert.False(U.IsUpdateAvailable())
        End Using
    End Sub

    <Fact> Public Sub Update_RefusesFilesOutsideTheInstallFolder()
        ' A DialogCloser is created with the service so that the message box the refused update
        ' opens is closed and counted.
        Using S As New UpdateServiceFolder(Today.AddDays(30)), Dialogs As New DialogCloser
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 200))
            Dim U As New ObdaBex.Update.Updater With {.DataServiceURL = S.Url, .InstalationPath = S.InstallFolder,
                                                      .UpdateSubfolder = "UPDATE", .FilePrefix = "..\..\"}
            ' The arguments here are the application id, the client version and the licence id, in
            ' that order.
            U.SetParameters(UpdateServiceFolder.Application, "1.0.0.0", UpdateServiceFolder.Licence)

            Assert.False(U.Update())
            ' Exactly one modal window, the refusal's message box, was closed.
            Assert.Equal(1, Dialogs.Closed)
            Assert.False(File.Exists(Path.Combine(S.Root, "Centry.dll")))
            ' Directory.GetFiles throws when the folder is missing, so this also requires UPDATE
            ' to exist, empty.
            Assert.Empty(Directory.GetFiles(Path.Combine(S.InstallFolder, "UPDATE")))
        End Using
    End Sub

    <Fact> Public Sub Update_CancelInTheProgressWindowStopsTheDownload()
        Using S As New UpdateServiceFolder(Today.AddDays(30)), Timer As New Windows.Forms.Timer With {.Interval = 50}
            ' 30,000,000 bytes keep the download running long enough for the 50 ms timer to find
            ' the progress window.
            S.AddVersion("1.2.0.0", "2026-11-02", "Faster dialer", FileOf("Centry.dll", 30000000))
            Dim U As ObdaBex.Update.IUpdate = S.CreateUpdater("1.0.0.0")
            AddHandler Timer.Tick, Sub()
                                       For Each F As ObdaBex.Update.frmProgress In Application.OpenForms.OfType(Of ObdaBex.Update.frmProgress).ToList()
                                           ' The timer stops before the click, so Cancel is
                                           ' pressed only once.
                                           Timer.Stop()
                                           CType(F.Controls("btnCancel"), Button).PerformClick()
                                       Next
                                   End Sub
            Timer.Start()

            Assert.False(U.Update())
            ' After a cancel, no UPDATE folder may remain.
            Assert.False(Directory.Exists(Path.Combine(S.InstallFolder, "UPDATE")))
        End Using
    End Sub

    <Fact> Public Sub Update_WithoutInstallPathRaisesOnError()
        ' No install path or URL is set; only the ids are set.
        Dim U As New ObdaBex.Update.IUpdate
        Dim Errors As New List(Of String)
        AddHandler U.OnError, Sub(source, e, ex) Errors.Add(ex.Message)
        U.SetParameters(UpdateServiceFolder.Licence, UpdateServiceFolder.Application, "1.0.0.0")

        Assert.False(U.Update())
        ' Exactly one error is raised, with exactly this message.
        Assert.Equal({"Unknown instalation path"}, Errors)
    End Sub

    ''' <summary>Closes the message boxes the updater opens on this thread and counts them.</summary>
    Private Class DialogCloser
        Implements IDisposable
        Public Closed As Integer = 0
        ''' <summary>
        ''' The timer is enabled on creation. It ticks only while this thread pumps messages, which
        ''' happens while a modal box is open.
        ''' </summary>
        Private WithEvents Timer As New Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
        Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
            For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' The progress window is skipped, so only other modal windows, such as message
                ' boxes, are counted and closed.
                If Not TypeOf F Is ObdaBex.Update.frmProgress AndAlso F.Modal Then
                    Closed += 1
                    F.Close()
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing the timer stops it, so no later test's windows are closed.
            Timer.Dispose()
        End Sub
    End Class
End Class
