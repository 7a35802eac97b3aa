' Watches the user's temp folder and sends files that came from the DMS back to it after the user
' saves them. DMSCreateFileWatcher builds one FileSystemWatcher, guarded by a flag, and routes its
' Changed and Renamed events to two handlers that do the same work. Each handler looks up the
' event path in DMSWatcherFileQueue, ignoring case. On a match it waits through IsFileClosed until
' the file can be opened exclusively, then uploads the file's bytes to that entry's DMS path and
' file name.
Imports System.IO



Module mdlFileWatcher

    ''' <summary>
    ''' Module-level, so the watcher and its event handlers stay alive after DMSCreateFileWatcher
    ''' returns.
    ''' </summary>
    Dim DMSWatcher As FileSystemWatcher = Nothing 'Monitoraggio file da DMS
    ''' <summary>
    ''' Makes DMSCreateFileWatcher idempotent: later calls do not add a second watcher or attach the
    ''' handlers twice.
    ''' </summary>
    Dim DMSWatcherInitialized As Boolean = False

    <Security.Permissions.PermissionSet(Security.Permissions.SecurityAction.Demand, Name:="FullTrust")>
    Public Sub DMSCreateFileWatcher()

        'Imposta il controllo che avvisa quando un file dal DMS viene
        'modificato dall'utente (da. es. e-mail da word/excel)
        If DMSWatcherInitialized = False Then
            DMSWatcher = New FileSystemWatcher
            DMSWatcher.Path = System.IO.Path.GetTempPath
            ' LastWrite raises Changed when an editor saves in place; FileName covers editors that
            ' save to a temporary name and then rename it onto the original, which raises Renamed.
            DMSWatcher.NotifyFilter = (NotifyFilters.LastAccess Or NotifyFilters.LastWrite Or NotifyFilters.FileName Or NotifyFilters.DirectoryName)
            DMSWatcher.Filter = "*.*"
            AddHandler DMSWatcher.Changed, New FileSystemEventHandler(AddressOf DMSWatcherOnChanged)
            AddHandler DMSWatcher.Renamed, New RenamedEventHandler(AddressOf DMSWatcherOnRenamed)
            DMSWatcher.EnableRaisingEvents = True
            DMSWatcherInitialized = True
        End If

    End Sub

    ''' <summary>
    ''' Rilevamento file in modifica (upload su cloud)
    ''' Applicabile su cartella temporanea
    ''' </summary>
    ''' <param name="source"></param>
    ''' <param name="e"></param>
    Private Sub DMSWatcherOnChanged(source As Object, e As FileSystemEventArgs)

        If DMSWatcherFileQueue IsNot Nothing Then
            For Each FPrototype As FilePrototypeViewModel In DMSWatcherFileQueue
                ' Matches on the full path in upper case, so a queue entry whose FileName differs
                ' only in letter case still matches.
                If FPrototype.FileName.ToUpper = e.FullPath.ToUpper Then
                    Try
                        ' With wait set to True this can block the watcher's event thread for
                        ' roughly 10 seconds while the editor still holds the file.
                        If IsFileClosed(e.FullPath, True) Then
                            ' Reads the queue entry's local FileName, which equals the event path
                            ' apart from case, and uploads it to that entry's DMS folder and name.
                            Centry.FileSystem.FileUpload(FPrototype.DMSFilePath, FPrototype.DMSFileName, File.ReadAllBytes(FPrototype.FileName))
                        End If
                    Catch ex As Exception
                        Message(ex)
                    End Try
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Rilevamento file in modifica (upload su cloud), 
    ''' Applicabile su cartella temporanea
    ''' </summary>
    ''' <param name="source"></param>
    ''' <param name="e"></param>
    Private Sub DMSWatcherOnRenamed(source As Object, e As RenamedEventArgs)

        If DMSWatcherFileQueue IsNot Nothing Then
            For Each FPrototype As FilePrototypeViewModel In DMSWatcherFileQueue
                ' For a rename, e.FullPath is the new name, so this fires when a save replaces the
                ' file under its original name.
                If FPrototype.FileName.ToUpper = e.FullPath.ToUpper Then
                    Try
                        If IsFileClosed(e.FullPath, True) Then
                            Centry.FileSystem.FileUpload(FPrototype.DMSFilePath, FPrototype.DMSFileName, System.IO.File.ReadAllBytes(FPrototype.FileName))
                        End If
                    Catch ex As Exception
                        Message(ex)
                    End Try
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reports whether filepath exists and can be opened for ReadWrite with FileShare.None, meaning
    ''' no other process holds it. With wait False it tries once. With wait True it tries up to 20
    ''' times, sleeping 500 ms after each failed try.
    ''' </summary>
    Public Function IsFileClosed(filepath As String, wait As Boolean) As Boolean
        Dim retries As Integer = 20
        Dim isClosed As Boolean = False

        ' A missing file returns False at once, without retrying.
        If IO.File.Exists(filepath) = False Then
            Return False
        End If

        Do
            Try
                ' Opening with FileShare.None fails with an IOException while another handle is
                ' open; success is closed right away so no lock is kept.
                IO.File.Open(filepath, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                isClosed = True
            Catch ex As IOException
            End Try

            ' With wait False the loop ends here, after a single attempt and without sleeping.
            If Not wait Then Exit Do
            ' Example: a file locked the whole time gives 20 attempts and 20 sleeps, retries going
            ' from 20 to 0, about 10 seconds before False is returned.
            retries -= 1
            If Not isClosed Then
                Threading.Thread.Sleep(500)
            End If
        Loop While Not isClosed AndAlso retries > 0

        Return isClosed
    End Function

End Module
