' Wraps an ApiHelper client for a remote document store, giving the rest of the program
' folder-and-file operations that take a folder and a name and join them into one path.
' SetParameters stores the connection values, Initialize builds the helper and logs in, and the
' upload-ended handler turns a returned login token into the client data that every later call
' passes. Ping needs only the stored Url and works without that session. The browse methods build
' a FileInformation tree, recursing through subfolders.
Imports DMS.Helpers.NET
Imports Newtonsoft.Json
Imports System.IO
''' <summary>
''' Every file call passes DMSClientData, which is only set when a Login response arrives in
''' DMSapi_OnUploadEnded.
''' </summary>
Public Class DMSManager
    ''' <summary>
    ''' WithEvents is needed for the Handles clause on DMSapi_OnUploadEnded to fire; Initialize
    ''' assigns it, and until then it is Nothing.
    ''' </summary>
    Private WithEvents DMSapi As ApiHelper
    ''' <summary>
    ''' Stays Nothing until a login token is handled, so calls made earlier pass Nothing as client
    ''' data.
    ''' </summary>
    Private DMSClientData As ClientData = Nothing
    Private Url As String = ""
    Private Username As String = ""
    Private Password As String = ""
    Private ApplicationId As String = ""

    ''' <summary>
    ''' Only stores the values; nothing connects until Initialize is called.
    ''' </summary>
    Public Sub SetParameters(Url As String, Username As String, Password As String, ApplicationId As String)
        Me.Url = Url
        Me.Username = Username
        Me.Password = Password
        Me.ApplicationId = ApplicationId
    End Sub

    ''' <summary>
    ''' With an empty Url or ApplicationId this does nothing and DMSapi stays unset. Otherwise a
    ''' Login result with no value raises an exception, so a caller that gets past this has a helper
    ''' with a login result.
    ''' </summary>
    Public Sub Initialize()
        If Url <> "" AndAlso ApplicationId <> "" Then
            Dim settings As New DMSApiSettings
            settings.ApiRoot = ObdaBex.Functions.Functions.DBNullStr(Url)
            DMSapi = New ApiHelper(settings)
            DMSapi.AppID = ApplicationId
            If Not DMSapi.Login(Username, Password, 3).HasValue Then
                Throw New Exception("Pogrešan korisnik/lozinka/applicija za DMS. Provjerite postavke.")
            End If
        End If
    End Sub

    Private _FilePath As String = ""
    ''' <summary>
    ''' The setter makes sure the path ends in a backslash: "C:\Docs" becomes "C:\Docs\", "C:\Docs\"
    ''' is kept as it is, and an empty string becomes "\".
    ''' </summary>
    Public Property FilePath As String
        Get
            Return _FilePath
        End Get
        Set(value As String)
            If Right(value, 1) <> "\" Then
                _FilePath = value & "\"
            Else
                _FilePath = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shared by the login handler and GetClientData. After a login it holds just the "token"
    ''' entry.
    ''' </summary>
    Private params As New System.Collections.Specialized.NameValueCollection
    Private Function GetParams() As System.Collections.Specialized.NameValueCollection
        Return params
    End Function

    ''' <summary>
    ''' Wraps the current params collection, so it must run after the token has been added.
    ''' </summary>
    Private Function GetClientData() As ClientData
        Dim localParams = GetParams()
        Dim clientID = localParams("clientID")
        Return New ClientData(localParams)
    End Function

    ''' <summary>
    ''' Acts only on a response with no error. The body is decoded as UTF-8 and e.Method is parsed
    ''' by name into Methods. A name that is not in the enum throws, and the catch below handles it.
    ''' </summary>
    Private Sub DMSapi_OnUploadEnded(sender As Object, e As ApiWebRequestArgs) Handles DMSapi.OnUploadEnded
        If e.Error Is Nothing AndAlso e.Response IsNot Nothing Then
            Try
                Dim result = System.Text.Encoding.UTF8.GetString(e.Content)
                Select Case CType([Enum].Parse(GetType(Methods), e.Method), Methods)
                    Case Methods.FileInfo

                        JsonConvert.DeserializeObject(Of FileResult)(result)
                    Case Methods.Login
                        ' A JSON null gives a Guid? with no value. The update is then skipped and
                        ' any earlier client data stays.
                        Dim token = JsonConvert.DeserializeObject(Of Guid?)(result)

                        If token.HasValue Then
                            ' Clearing first matters because NameValueCollection.Add on an
                            ' existing key appends values. Without it a second login would give
                            ' "old,new" as the token.
                            params.Clear()
                            params.Add("token", token.ToString())

                            DMSClientData = GetClientData()
                        End If
                End Select
            Catch ex As Exception

                ' Errors are shown in a message box rather than rethrown, so a bad response never
                ' reaches the code that raised the event.
                MsgBox("tu sam " & ex.Message.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Path.Combine("Docs", "a.pdf") gives "Docs\a.pdf". If FileName is rooted, Path is dropped.
    ''' </summary>
    Private Function CombinePath(Path As String, FileName As String) As String
        Return System.IO.Path.Combine(Path, FileName)
    End Function

    ''' <summary>
    ''' Builds its own helper from Url, so it works before Initialize and does not use the logged-in
    ''' session.
    ''' </summary>
    Public Function Ping(Optional ReLoginIfDown As Boolean = True) As String
        Dim settings As New DMSApiSettings
        settings.ApiRoot = ObdaBex.Functions.Functions.DBNullStr(Url)
        Return New ApiHelper(settings).Ping
    End Function

    Public Function DirectoryExists(path As String) As Boolean
        Return DMSapi.FolderExists(DMSClientData, path)
    End Function

    ''' <summary>
    ''' A bad path or any failure in the call comes back as False, the same as a missing file.
    ''' </summary>
    Public Function FileExists(Path As String, FileName As String) As Boolean
        Try
            Return FileExists(CombinePath(Path, FileName))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' False can mean the file is missing or that the call threw; the two cannot be told apart.
    ''' </summary>
    Public Function FileExists(FileName As String) As Boolean
        Try
            Return DMSapi.FileExists(DMSClientData, FileName)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetFile(Path As String, FileName As String) As Byte()
        Return DMSapi.DownloadFile(DMSClientData, CombinePath(Path, FileName))
    End Function

    ''' <summary>
    ''' Takes a full path. GetFile is the variant that joins folder and name.
    ''' </summary>
    Public Function ReadFile(FilePath As String) As Byte()
        Return DMSapi.DownloadFile(DMSClientData, FilePath)
    End Function

    Public Function FileUpload(Path As String, FileName As String, Content As Byte()) As Boolean
        Return DMSapi.UploadFile(DMSClientData, CombinePath(Path, FileName), Content)
    End Function

    Public Function FileRename(SourcePath As String, SourceFile As String, TargetFile As String) As Boolean
        Return DMSapi.RenameFile(DMSClientData, CombinePath(SourcePath, SourceFile), CombinePath(SourcePath, TargetFile))
    End Function

    Public Function FileCopy(SourcePath As String, SourceFile As String, TargetPath As String, TargetFile As String) As Boolean
        Return DMSapi.CopyFile(DMSClientData, CombinePath(SourcePath, SourceFile), CombinePath(TargetPath, TargetFile), True)
    End Function

    Public Function FileMove(SourcePath As String, SourceFile As String, TargetPath As String, TargetFile As String) As Boolean
        Return DMSapi.MoveFile(DMSClientData, CombinePath(SourcePath, SourceFile), CombinePath(TargetPath, TargetFile), False, True)
    End Function

    Public Function FileDelete(Path As String, FileName As String) As Boolean
        Return DMSapi.DeleteFile(DMSClientData, CombinePath(Path, FileName))
    End Function

    Public Function FileDelete(FileName As String) As Boolean
        Return DMSapi.DeleteFile(DMSClientData, FileName)
    End Function

    ''' <summary>
    ''' When the folder already exists the function falls through and returns the default False, the
    ''' same result as a failed create.
    ''' </summary>
    Public Function CreateDirectory(ParentDir As String, DirectoryName As String) As Boolean
        If Not DMSapi.FolderExists(DMSClientData, CombinePath(ParentDir, DirectoryName)) Then
            Return DMSapi.CreateFolder(DMSClientData, CombinePath(ParentDir, DirectoryName))
        End If
    End Function

    ''' <summary>
    ''' A missing folder returns False without calling DeleteFolder.
    ''' </summary>
    Public Function DeleteDirectory(Path As String) As Boolean
        If Not DMSapi.FolderExists(DMSClientData, Path) Then Return False
        Return DMSapi.DeleteFolder(DMSClientData, Path, False, True)
    End Function

    ''' <summary>
    ''' Returns a root node whose children are the folders first, each filled recursively by
    ''' BrowseDirectory2, then the files if IncludeFiles is set. Only files at this top level get
    ''' RelativePath and FullName.
    ''' </summary>
    Public Function BrowseDirectory(Path As String, IncludeFiles As Boolean, FileExtension As String) As FileInformation
        Try
            Dim returnItem As New FileInformation

            Dim localItem As FileInformation = Nothing
            Dim inFolders = DMSapi.GetFolderList(DMSClientData, Path)

            For Each infolder In inFolders
                localItem = New FileInformation With {
                    .Name = infolder.Name,
                    .IsDirectory = True,
                    .FullName = System.IO.Path.Combine(Path, infolder.Name)
                }

                BrowseDirectory2(localItem, IncludeFiles, FileExtension)
                returnItem.Add(localItem)
            Next

            If IncludeFiles Then
                Dim inFiles = DMSapi.GetFilesList(DMSClientData, Path, FileExtension)
                For Each infile In inFiles
                    ' FullName uses the server's FullPath, while RelativePath uses the requested
                    ' path. For Path "A" and file "x.txt", RelativePath is "A\x.txt".
                    Dim FileFullName As String = System.IO.Path.Combine(infile.FullPath, infile.Name)
                    Dim FileRelativePath As String = System.IO.Path.Combine(Path, infile.Name)
                    localItem = New FileInformation With {
                        .Name = infile.Name,
                        .RelativePath = FileRelativePath,
                        .FullName = FileFullName,
                        .CreatedDate = infile.CreationTime,
                        .IsDirectory = False
                    }
                    returnItem.Add(localItem)
                Next
            End If

            Return returnItem
        Catch ex As Exception
            ' The wrapper has an empty message, so callers must read InnerException for the cause.
            Throw New Exception("", ex)
        End Try
    End Function

    ''' <summary>
    ''' FileInformation is a reference type, so children added to ParentItem show up in the tree the
    ''' caller holds. Recursion is depth-first. Nested files get only Name, CreatedDate and
    ''' IsDirectory.
    ''' </summary>
    Private Sub BrowseDirectory2(ByVal ParentItem As FileInformation, IncludeFiles As Boolean, FileExtension As String)
        Try
            Dim item As FileInformation = Nothing

            Dim inFolders = DMSapi.GetFolderList(DMSClientData, ParentItem.FullName)
            For Each infolder In inFolders
                item = New FileInformation With {
                    .Name = infolder.Name,
                    .IsDirectory = True,
                    .FullName = System.IO.Path.Combine(ParentItem.FullName, infolder.Name)
                }
                BrowseDirectory2(item, IncludeFiles, FileExtension)
                ParentItem.Add(item)
            Next

            If IncludeFiles Then
                Dim inFiles = DMSapi.GetFilesList(DMSClientData, ParentItem.FullName, FileExtension)
                For Each infile In inFiles
                    item = New FileInformation With {
                        .Name = infile.Name,
                        .CreatedDate = infile.CreationTime,
                        .IsDirectory = False
                    }
                    ParentItem.Add(item)
                Next
            End If
        Catch ex As Exception
            ' Each recursion level adds another wrapper, so an error three folders deep is nested
            ' under several empty-message exceptions.
            Throw New Exception("", ex)
        End Try
    End Sub

    Public Function GetFileThumbnail(Path As String, FileName As String, Optional Width As Integer = 100, Optional Height As Integer = 100) As Byte()
        Return Nothing
    End Function

    ''' <summary>
    ''' Dots are removed from the extension first: ".pdf" becomes "pdf". A list of Nothing returns
    ''' Nothing, while an empty list returns an empty root node.
    ''' </summary>
    Public Function FileBrowse(Path As String, FileExtension As String, GetFileContent As Boolean) As FileInformation
        If FileExtension <> "" Then
            FileExtension = FileExtension.Replace(".", "")
        End If

        Dim returnItem As New FileInformation
        Dim inFiles = DMSapi.GetFilesList(DMSClientData, Path, FileExtension)

        If inFiles Is Nothing Then
            Return Nothing
        Else
            Dim item As FileInformation = Nothing
            For Each infile In inFiles
                item = New FileInformation With {
                    .Name = infile.Name,
                    .Size = infile.Size,
                    .LastAccess = infile.LastAccessTime,
                    .CreatedDate = infile.CreationTime,
                    .LastModified = infile.LastWriteTime,
                    .FileType = infile.Extension,
                    .FileLocation = Path,
                    .Extension = infile.Extension,
                    .RelativePath = Path
                }

                If GetFileContent Then
                    ' Costs one extra download call per file when content is requested.
                    item.FileContent = DMSapi.DownloadFile(DMSClientData, CombinePath(Path, infile.Name))
                End If
                returnItem.Add(item)
            Next

            Return returnItem
        End If
    End Function

    ''' <summary>
    ''' Makes two calls, metadata then content. Missing metadata returns Nothing before any download
    ''' is tried.
    ''' </summary>
    Public Function FileContent(Path As String, FileName As String) As FileInformation
        Dim inFile = DMSapi.GetFileInfo(DMSClientData, CombinePath(Path, FileName))
        If inFile Is Nothing Then
            Return Nothing
        Else
            Return New FileInformation With {
            .Name = inFile.Name,
            .Size = inFile.Size,
            .LastAccess = inFile.LastAccessTime,
            .CreatedDate = inFile.CreationTime,
            .LastModified = inFile.LastWriteTime,
            .FileType = inFile.Extension,
            .FileLocation = Path,
            .FileContent = DMSapi.DownloadFile(DMSClientData, CombinePath(Path, FileName)),
            .Extension = inFile.Extension,
            .RelativePath = Path
        }
        End If
    End Function

End Class
