' Stand-in for the client of the DMS web API (document management server), which cannot be had here.
' It keeps the files and folders in a folder on this machine and answers each call from it: the
' settings' ApiRoot names that folder (a path or a file:// URL; an http URL maps to a folder named
' after its host under the user's local application data, DMS). Every call raises OnUploadEnded
' with its method and its answer as JSON, as the web client does when a request ends.
Imports System.Collections.Specialized
Imports System.IO
Imports Newtonsoft.Json

Namespace DMS.Helpers.NET

    Public Enum Methods
        Ping
        Login
        FolderExists
        FileExists
        FileInfo
        FolderList
        FilesList
        DownloadFile
        UploadFile
        RenameFile
        CopyFile
        MoveFile
        DeleteFile
        CreateFolder
        DeleteFolder
    End Enum

    Public Class DMSApiSettings
        Public Property ApiRoot As String
    End Class

    ''' <summary>The session a call is made in: the token the login handed out.</summary>
    Public Class ClientData
        Public ReadOnly Property Token As String
        Public Sub New(params As NameValueCollection)
            Token = params("token")
        End Sub
    End Class

    ''' <summary>A file or folder of the store, as the API reports it (FullPath is its folder).</summary>
    Public Class FileResult
        Public Property Name As String
        Public Property FullPath As String
        Public Property Extension As String
        Public Property Size As Long
        Public Property CreationTime As Date
        Public Property LastAccessTime As Date
        Public Property LastWriteTime As Date
    End Class

    Public Class ApiWebRequestArgs
        Inherits EventArgs
        Public Property Method As String
        Public Property Response As Object
        Public Property Content As Byte()
        Public Property [Error] As Exception
    End Class

    Public Class ApiHelper

        Public Event OnUploadEnded(sender As Object, e As ApiWebRequestArgs)

        Public Property AppID As String
        Private ReadOnly Root As String
        Private Token As Guid? = Nothing

        Public Sub New(settings As DMSApiSettings)
            Dim apiRoot As String = If(settings.ApiRoot, "")
            Dim uri As Uri = Nothing
            If Uri.TryCreate(apiRoot, UriKind.Absolute, uri) AndAlso Not uri.IsFile Then
                Root = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DMS", uri.Host & uri.AbsolutePath.Replace("/", "_").TrimEnd("_"c))
            ElseIf uri IsNot Nothing Then
                Root = uri.LocalPath
            Else
                Root = Path.GetFullPath(If(apiRoot = "", ".", apiRoot))
            End If
        End Sub

        ''' <summary>Calls on the store are served one at a time, as the server serves its requests.</summary>
        Private Shared ReadOnly Serving As New Object

        Private Function Answer(Of T)(method As Methods, value As T) As T
            RaiseEvent OnUploadEnded(Me, New ApiWebRequestArgs With {.Method = method.ToString(), .Response = value, .Content = Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(value))})
            Return value
        End Function

        ''' <summary>The place on disk of a store path ("xRoot/DOCUMENT/a.doc" or with backslashes); the session must be the one the login opened.</summary>
        Private Function Local(client As ClientData, storePath As String) As String
            If Token Is Nothing OrElse client Is Nothing OrElse client.Token <> Token.ToString() Then Throw New UnauthorizedAccessException("DMS: not logged in.")
            Dim full As String = Path.GetFullPath(Path.Combine(Root, If(storePath, "").Replace("\"c, "/"c).TrimStart("/"c)))
            If Not full.StartsWith(Path.GetFullPath(Root)) Then Throw New ArgumentException("DMS: path outside the store: " & storePath)
            Return full
        End Function

        Private Shared Function Info(f As FileSystemInfo, storeFolder As String) As FileResult
            Return New FileResult With {.Name = f.Name, .FullPath = storeFolder, .Extension = f.Extension, .Size = If(TypeOf f Is FileInfo, CType(f, FileInfo).Length, 0),
                .CreationTime = f.CreationTime, .LastAccessTime = f.LastAccessTime, .LastWriteTime = f.LastWriteTime}
        End Function

        ''' <summary>Answers while the store's folder can be reached (it is created on the first call).</summary>
        Public Function Ping() As String
            Directory.CreateDirectory(Root)
            Return Answer(Methods.Ping, "DMS " & Root)
        End Function

        ''' <summary>Opens a session for an application and user; the local store keeps no accounts, so any named user gets a token.</summary>
        Public Function Login(username As String, password As String, Optional attempts As Integer = 1) As Guid?
            Directory.CreateDirectory(Root)
            Token = If(String.IsNullOrEmpty(AppID) OrElse String.IsNullOrEmpty(username), New Guid?(), Guid.NewGuid())
            Return Answer(Methods.Login, Token)
        End Function

        Public Function FolderExists(client As ClientData, folder As String) As Boolean
            Return Answer(Methods.FolderExists, Directory.Exists(Local(client, folder)))
        End Function

        Public Function FileExists(client As ClientData, file As String) As Boolean
            Return Answer(Methods.FileExists, IO.File.Exists(Local(client, file)))
        End Function

        Public Function GetFileInfo(client As ClientData, file As String) As FileResult
            Dim f As New FileInfo(Local(client, file))
            Return Answer(Methods.FileInfo, If(f.Exists, Info(f, Path.GetDirectoryName(file.Replace("\"c, "/"c))), Nothing))
        End Function

        Public Function GetFolderList(client As ClientData, folder As String) As List(Of FileResult)
            Dim d As New DirectoryInfo(Local(client, folder))
            Return Answer(Methods.FolderList, If(d.Exists, d.GetDirectories().Select(Function(x) Info(x, folder)).ToList(), New List(Of FileResult)))
        End Function

        ''' <summary>The files of a folder, all or those of one extension (given with or without its dot); Nothing for a folder that does not exist.</summary>
        Public Function GetFilesList(client As ClientData, folder As String, Optional extension As String = "") As List(Of FileResult)
            Dim d As New DirectoryInfo(Local(client, folder))
            Dim ext As String = If(extension, "").TrimStart("."c)
            Return Answer(Methods.FilesList, If(d.Exists, d.GetFiles().Where(Function(x) ext = "" OrElse String.Equals(x.Extension.TrimStart("."c), ext, StringComparison.OrdinalIgnoreCase)).Select(Function(x) Info(x, folder)).ToList(), Nothing))
        End Function

        Public Function DownloadFile(client As ClientData, file As String) As Byte()
            SyncLock Serving
                Return Answer(Methods.DownloadFile, IO.File.ReadAllBytes(Local(client, file)))
            End SyncLock
        End Function

        ''' <summary>Stores the content under the path, creating its folders and replacing a file of the same name.</summary>
        Public Function UploadFile(client As ClientData, file As String, content As Byte()) As Boolean
            Dim target As String = Local(client, file)
            SyncLock Serving
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                IO.File.WriteAllBytes(target, content)
            End SyncLock
            Return Answer(Methods.UploadFile, True)
        End Function

        Public Function RenameFile(client As ClientData, source As String, target As String) As Boolean
            Return Answer(Methods.RenameFile, Transfer(client, source, target, False, False))
        End Function

        Public Function CopyFile(client As ClientData, source As String, target As String, Optional overwrite As Boolean = False) As Boolean
            Return Answer(Methods.CopyFile, Transfer(client, source, target, True, overwrite))
        End Function

        Public Function MoveFile(client As ClientData, source As String, target As String, Optional keepSource As Boolean = False, Optional overwrite As Boolean = False) As Boolean
            Return Answer(Methods.MoveFile, Transfer(client, source, target, keepSource, overwrite))
        End Function

        ''' <summary>False when the source is missing or the target exists and may not be replaced.</summary>
        Private Function Transfer(client As ClientData, source As String, target As String, keepSource As Boolean, overwrite As Boolean) As Boolean
            Dim s As String = Local(client, source), t As String = Local(client, target)
            SyncLock Serving
                If Not IO.File.Exists(s) OrElse (IO.File.Exists(t) AndAlso Not overwrite) Then Return False
                Directory.CreateDirectory(Path.GetDirectoryName(t))
                IO.File.Copy(s, t, True)
                If Not keepSource AndAlso s <> t Then IO.File.Delete(s)
            End SyncLock
            Return True
        End Function

        Public Function DeleteFile(client As ClientData, file As String) As Boolean
            Dim f As String = Local(client, file), found As Boolean
            SyncLock Serving
                found = IO.File.Exists(f)
                If found Then IO.File.Delete(f)
            End SyncLock
            Return Answer(Methods.DeleteFile, found)
        End Function

        Public Function CreateFolder(client As ClientData, folder As String) As Boolean
            Directory.CreateDirectory(Local(client, folder))
            Return Answer(Methods.CreateFolder, True)
        End Function

        ''' <summary>Deletes a folder; onlyEmpty refuses one that holds anything, recursive takes its content with it.</summary>
        Public Function DeleteFolder(client As ClientData, folder As String, Optional onlyEmpty As Boolean = False, Optional recursive As Boolean = False) As Boolean
            Dim d As New DirectoryInfo(Local(client, folder))
            If Not d.Exists OrElse (onlyEmpty AndAlso d.EnumerateFileSystemInfos().Any()) Then Return Answer(Methods.DeleteFolder, False)
            d.Delete(recursive)
            Return Answer(Methods.DeleteFolder, True)
        End Function

    End Class

End Namespace
