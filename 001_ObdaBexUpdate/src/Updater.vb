Imports System.Xml
Imports System.IO.Compression
Imports ObdaBex.UpdateInterface

Public Class Updater    
    Dim _DataServiceURL As String = ""
    Dim _ApplicationID As String = ""
    Dim _ApplicationVersion As String = ""
    Dim _LicenseID As String = ""
    ''' <summary>
    ''' Downloading is the only signal shared by Update's wait loop, the completion handler and
    ''' CancelUpdate: Update sets it True before starting the download, then waits until one of the
    ''' other two sets it False.
    ''' </summary>
    Dim Downloading As Boolean = False
    ''' <summary>
    ''' The progress form that Update creates when SilentUpdate is False; ProgressText writes to it
    ''' only while it is set.
    ''' </summary>
    Dim F As frmProgress = Nothing
    ''' <summary>
    ''' Set by the completion handler only after every file has been written, and cleared at the
    ''' start of each Update, so Update's return value reflects only the current run.
    ''' </summary>
    Dim ResultNode As XmlNode = Nothing

    Public Event OnError(source As System.Object, e As System.EventArgs, ex As System.Exception)
    Public Event OnUpdateStarted()
    Public Event OnUpdateEnded()

    Dim _ApplicationImage As System.Drawing.Image
    Dim _ApplicationName As String
    Dim _ApplicationDescription As String
    Dim _ApplicationManufacturer As String
    Dim _ProgressWindowVisible As Boolean = True
    Dim _InstalationPath As String = ""
    Dim _UpdateSubfolder As String = ""
    Dim _FilePrefix As String = ""
    Dim _SilentUpdate As Boolean = False
    ''' <summary>
    ''' Holds the last download or write failure; UpdateError exposes it after Update returns, since
    ''' Update itself reports only True or False.
    ''' </summary>
    Dim _UpdateError As System.Exception = Nothing

    Public Property ApplicationImage As System.Drawing.Image
        Get
            Return _ApplicationImage
        End Get
        Set(value As System.Drawing.Image)
            _ApplicationImage = value
        End Set
    End Property
    Public Property ApplicationName As String
        Get
            Return _ApplicationName
        End Get
        Set(value As String)
            _ApplicationName = value
        End Set
    End Property
    Public Property ApplicationDescription As String
        Get
            Return _ApplicationDescription
        End Get
        Set(value As String)
            _ApplicationDescription = value
        End Set
    End Property
    Public Property ApplicationManufacturer As String
        Get
            Return _ApplicationManufacturer
        End Get
        Set(value As String)
            _ApplicationManufacturer = value
        End Set
    End Property
    Public Property ConsoleVisible As Boolean
        Get
            Return _ProgressWindowVisible
        End Get
        Set(value As Boolean)
            _ProgressWindowVisible = value
        End Set
    End Property
    Public Property InstalationPath As String
        Get
            ' The result joins the base with UpdateSubfolder and always ends in a backslash,
            ' because callers append FilePrefix and the file name by plain concatenation; for
            ' example, base C:\App with subfolder bin gives C:\App\bin\.
            Dim PPath As String = _InstalationPath
            If UpdateSubfolder <> "" Then
                PPath = System.IO.Path.Combine(PPath, UpdateSubfolder)
            End If
            If Right(PPath, 1) <> "\" Then
                PPath = PPath + "\"
            End If
            Return PPath
        End Get
        Set(value As String)
            _InstalationPath = value
        End Set
    End Property
    Public Property UpdateSubfolder As String
        Get
            Return _UpdateSubfolder
        End Get
        Set(value As String)
            _UpdateSubfolder = value
        End Set
    End Property
    Public Property FilePrefix As String
        Get
            Return _FilePrefix
        End Get
        Set(value As String)
            _FilePrefix = value
        End Set
    End Property
    Public Property DataServiceURL As String
        Get
            ' A blank setting falls back to the built-in service address, so every proxy gets a
            ' URL.
            If _DataServiceURL = "" Then
                Return "http://dataservice.example/dataservice.asmx"
            Else
                Return _DataServiceURL
            End If
        End Get
        Set(value As String)
            _DataServiceURL = value
        End Set
    End Property
    Public Property SilentUpdate As Boolean
        Get
            Return _SilentUpdate
        End Get
        Set(value As Boolean)
            _SilentUpdate = value
        End Set
    End Property
    ''' <summary>
    ''' These three values go into the header of every proxy built by InitializeUpdateService.
    ''' </summary>
    Public Sub SetParameters(ApplicationID As String, ApplicationVersion As String, LicenseID As String)
        _ApplicationID = ApplicationID
        _ApplicationVersion = ApplicationVersion
        _LicenseID = LicenseID
    End Sub
    Public Function IsUpdateAvailable(Optional ByRef Version As String = "", Optional ByRef DateFrom As String = "", Optional ByRef Description As String = "") As Boolean
        Try
            ' Returns False without contacting the service while any parameter is blank.
            ' InitializeUpdateService fills blank parameters with defaults in the fields
            ' themselves, so once Update or GetSubscriptionInfo has run, this check no longer
            ' stops the query.
            If _ApplicationID = "" OrElse _ApplicationVersion = "" OrElse _LicenseID = "" Then
                Return False
            End If
            ' Throws if the ping fails, and the Catch below rethrows it as a new exception that
            ' carries only the message.
            CheckService()

            Dim Service As DataService.DataService = InitializeUpdateService()
            Dim R As Boolean = Service.HasUpdate()

            ' The ByRef outputs are overwritten only when version info comes back; if it is
            ' Nothing, the caller's values stay as passed, while each missing child element yields
            ' an empty string.
            Dim VersionInfo As XmlNode = Service.GetUpdateVersionInfo()
            If Not VersionInfo Is Nothing Then
                If Not VersionInfo.SelectSingleNode("version") Is Nothing Then
                    Version = VersionInfo.SelectSingleNode("version").InnerText
                Else
                    Version = ""
                End If
                If Not VersionInfo.SelectSingleNode("date_from") Is Nothing Then
                    DateFrom = VersionInfo.SelectSingleNode("date_from").InnerText
                Else
                    DateFrom = ""
                End If
                If Not VersionInfo.SelectSingleNode("description") Is Nothing Then
                    Description = VersionInfo.SelectSingleNode("description").InnerText
                Else
                    Description = ""
                End If
            End If
            ' The result comes from HasUpdate alone, whether or not any version details were
            ' found.
            Return R
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Public ReadOnly Property UpdateError As Exception
        Get
            Return _UpdateError
        End Get
    End Property

    ''' <summary>
    ''' Builds a new proxy on each call, pointed at DataServiceURL and carrying the license,
    ''' application and version in its header. Blank values are replaced in the fields themselves,
    ''' so the defaults persist for later calls. Any failure is reported through OnError, and
    ''' Nothing is returned instead of an exception.
    ''' </summary>
    Public Function InitializeUpdateService() As DataService.DataService
        Try
            Dim Service As New DataService.DataService()
            Service.Url = DataServiceURL
            Dim HS As New DataService.HeaderSettings()
            If CStr(Trim(_LicenseID)) = "" Then
                _LicenseID = "0000000000"
            End If
            If CStr(Trim(_ApplicationVersion)) = "" Then
                _ApplicationVersion = "1.0.0.0"
            End If
            If CStr(Trim(_ApplicationID)) = "" Then
                _ApplicationID = "NO_APP"
            End If
            HS.LicenceID = _LicenseID
            HS.ApplicationID = _ApplicationID
            HS.ApplicatonVersion = _ApplicationVersion
            Service.HeaderSettingsValue = HS
            Return Service
        Catch ex As Exception
            ThrowError(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses its own proxy, disposed after a successful ping; the proxy the caller then queries is
    ''' created separately.
    ''' </summary>
    Private Sub CheckService()
        Dim Service As DataService.DataService = InitializeUpdateService()
        If Not PingDataService(Service) Then
            Throw New Exception("Data service is offline.")
        End If
        Service.Dispose()
    End Sub

    ''' <summary>
    ''' Any exception from Ping, such as a network failure, counts as offline rather than
    ''' propagating.
    ''' </summary>
    Friend Function PingDataService(ByVal Service As ObdaBex.Update.DataService.DataService) As Boolean
        Try
            Return Service.Ping()
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Errors are not thrown to the caller; they reach only handlers of OnError, so with no handler
    ''' attached nothing reports them.
    ''' </summary>
    Private Sub ThrowError(ex As Exception)
        RaiseEvent OnError(Me, New EventArgs(), ex)
    End Sub

    ''' <summary>
    ''' Runs the whole download on the caller's thread: it starts the asynchronous content request,
    ''' then pumps the message loop until the completion handler or CancelUpdate clears Downloading.
    ''' Returns True only if every file was written. Any failure goes to OnError and yields False,
    ''' and on that path OnUpdateEnded is not raised.
    ''' </summary>
    Public Function Update() As Boolean
        Try
            _UpdateError = Nothing
            ResultNode = Nothing
            ' Checks the stored base path, not the InstalationPath getter, whose result always
            ' ends in a backslash and so is never blank.
            If _InstalationPath = "" Then
                Throw New Exception("Unknown instalation path")
            End If

            RaiseEvent OnUpdateStarted()

            Dim Service As DataService.DataService = InitializeUpdateService()
            
            If Not SilentUpdate Then
                F = New frmProgress()
                AddHandler F.CancelUpdate, AddressOf CancelUpdate
                F.ApplicationImage.Image = _ApplicationImage
                F.ApplicationName.Text = _ApplicationName
                F.ApplicationDescription.Text = _ApplicationDescription
                F.Show()
                F.Refresh()
                ' The size is requested synchronously, only for display; the "#,##" format adds
                ' group separators, so 1234567 shows as 1,234,567 under a comma-grouping culture.
                Dim Size As Integer = CInt(Service.GetUpdateSize(True))
                F.lblProgress.Text = "Total bytes: " & Format(Size, "#,##")
                F.Refresh()
            End If
            Downloading = True

            ' The handler is attached before the asynchronous call starts, so the completion event
            ' cannot be missed.
            AddHandler Service.GetUpdateContentCompleted, AddressOf GetUpdateContentCompleted
            Service.GetUpdateContentAsync(True)

            ' DoEvents keeps the progress form responsive while this loop waits, including its
            ' cancel button, which raises CancelUpdate.
            Do While (Downloading = True)
                Application.DoEvents()
            Loop
            ' ResultNode is set only on full success, so only then does its text replace the
            ' form's status; failures leave the unsuccessful text set by the handler.
            If Not ResultNode Is Nothing Then
                ProgressText(ResultNode.InnerText)
            End If
            RaiseEvent OnUpdateEnded()
            If Not F Is Nothing Then
                F.Close()
                F.Dispose()
            End If
            Return Not ResultNode Is Nothing

        Catch ex As Exception
            ' The form is closed here as well, and Downloading is reset so that a later Update
            ' starts from a known state.
            If Not F Is Nothing Then
                F.Close()
                F.Dispose()
            End If
            Downloading = False
            ThrowError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Holds one decoded file between the parse and write phases, so that every file can be decoded
    ''' and checked before any is written.
    ''' </summary>
    Private Class FileClass
        Public Name As String = ""
        Public Content() As Byte
        Public Size As Integer = 0
        Public Extension As String = ""
        Public Sub New(ByVal Name As String, ByVal Content() As Byte, ByVal Size As Long, ByVal Extension As String)
            Me.Name = Name
            Me.Content = Content
            Me.Size = CInt(Size)
            Me.Extension = Extension
        End Sub
    End Class

    Private Sub ProgressText(ByVal PText As String)
        If Not F Is Nothing Then
            F.lblProgress.Text = PText
            F.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Runs once the content request finishes. If Downloading is already False because the user
    ''' cancelled, the result is ignored and nothing is written, though the error is still recorded.
    ''' Otherwise it works in phases: decode every file, check write rights on existing targets,
    ''' validate every target path, then write. A failure in any of the first three phases leaves
    ''' the disk untouched.
    ''' </summary>
    Private Sub GetUpdateContentCompleted(ByVal sender As Object, ByVal e As ObdaBex.Update.DataService.GetUpdateContentCompletedEventArgs)
        _UpdateError = e.Error
        If Downloading = True Then
            ' A failed download has no result to read, so it ends as an empty one does.
            Dim N As XmlNode = If(e.Error Is Nothing, e.Result, Nothing)
            If N Is Nothing Then
                ProgressText("Update unsuccessful.")
                Downloading = False
                Return
            End If
            Dim FNode As XmlNode = Nothing
            Dim FContent() As Byte = Nothing
            Dim FName As String = ""
            Dim FSize As String = ""
            Dim FExtension As String = ""
            Dim FData As Long = 0

            Dim FC As New Collection
            ' Each file element carries name, size and extension attributes, and its first child
            ' holds base64 text of gzip-compressed bytes.
            For Each FileNode As XmlNode In N.SelectNodes("file")
                FName = FileNode.Attributes("name").InnerText
                FSize = FileNode.Attributes("size").InnerText
                FExtension = FileNode.Attributes("extension").InnerText
                FNode = FileNode.FirstChild
                FContent = DecompressBytes(Convert.FromBase64String(FNode.InnerText))
                ' A blank or non-numeric size becomes 0 rather than failing the update.
                If FSize = "" Then
                    FSize = "0"
                End If
                If Not IsNumeric(FSize) Then
                    FSize = "0"
                End If
                FData = CInt(FSize)
                FC.Add(New FileClass(FName, FContent, FData, FExtension))
            Next
            ' CreateDirectory also creates any missing parent folders, so the subfolder and its
            ' base can both be new.
            If System.IO.Directory.Exists(InstalationPath) = False Then
                System.IO.Directory.CreateDirectory(InstalationPath)
            End If
            ' Only files that already exist are checked; new files are written without this test.
            ' One refused file aborts the whole update before anything is written.
            For Each F1 As FileClass In FC
                If System.IO.File.Exists(InstalationPath & FilePrefix & F1.Name) Then
                    If Not ((New UserFileAccessRights(InstalationPath & FilePrefix & F1.Name)).canWrite()) Then
                        MsgBox("File " & F1.Name & " cannot be overwriten. Current user does not have rights.")
                        _UpdateError = New UnauthorizedAccessException("File " & F1.Name & " cannot be overwriten. Current user does not have rights.")
                        ProgressText("Update unsuccessful.")
                        Downloading = False
                        Return
                    End If
                End If
            Next
            Try
                ' This first pass only validates the names, so a single bad name aborts the update
                ' before any file is written.
                For Each F1 As FileClass In FC
                    GetTargetPath(F1.Name)
                Next
                ' A write failure here leaves the files written earlier in this loop already
                ' replaced, and ResultNode stays Nothing.
                For Each F1 As FileClass In FC
                    System.IO.File.WriteAllBytes(GetTargetPath(F1.Name), F1.Content)
                Next
                ResultNode = N
            Catch MEx As Exception
                MsgBox(MEx.Message)
                _UpdateError = MEx
                ProgressText("Update unsuccessful.")
                Downloading = False
                Return
            End Try
            Downloading = False
        End If
    End Sub

    ''' <summary>
    ''' Cancelling only ends Update's wait loop; when the completion event later arrives, the
    ''' handler sees Downloading False and skips writing.
    ''' </summary>
    Private Sub CancelUpdate(ByVal sender As Object, ByVal e As System.EventArgs)
        Downloading = False
    End Sub

    ''' <summary>
    ''' Resolves the target with FilePrefix prepended to the name and rejects any result outside the
    ''' installation folder, comparing case-insensitively. For example, with base C:\App\ and name
    ''' ..\x.dll the full path becomes C:\x.dll, which does not start with C:\App\, so an
    ''' IOException is thrown.
    ''' </summary>
    Private Function GetTargetPath(ByVal FileName As String) As String
        Dim BasePath As String = System.IO.Path.GetFullPath(InstalationPath)
        Dim Target As String = System.IO.Path.GetFullPath(InstalationPath & FilePrefix & FileName)
        If Not Target.StartsWith(BasePath, StringComparison.OrdinalIgnoreCase) Then
            Throw New System.IO.IOException("Invalid file name: " & FileName)
        End If
        Return Target
    End Function

    ''' <summary>
    ''' Decompresses gzip data in two passes over the same input: the first only counts the
    ''' decompressed length, and the second reads into an array of exactly that size.
    ''' </summary>
    Public Function DecompressBytes(ByVal CompressedBytes() As Byte) As Byte()
        Dim U As GZipStream = Nothing
        Dim SS As New System.IO.MemoryStream(CompressedBytes)
        U = New GZipStream(SS, CompressionMode.Decompress)
        Dim TotalRead As Integer = 0
        Dim TotalData As Integer = 0
        Dim FullBuff(4096) As Byte
        Dim BRead As Integer = 0

        Do
            ' Reads at most 100 bytes per call into a scratch buffer whose contents are discarded;
            ' for example, 250 decompressed bytes arrive as 100, 100 and 50, then a read of 0 ends
            ' the loop with TotalData at 250.
            BRead = U.Read(FullBuff, 0, 100)
            If BRead = 0 Then
                Exit Do
            End If
            TotalRead += BRead
            TotalData += BRead
        Loop

        U.Close()
        SS.Close()

        SS = New System.IO.MemoryStream(CompressedBytes)
        U = New GZipStream(SS, CompressionMode.Decompress)
        ' With TotalData 0 the bounds 0 To -1 give an empty array, and the loop below does not
        ' run.
        Dim DecompBytes(0 To TotalData - 1) As Byte
        Dim Offset As Integer = 0
        Do While Offset < TotalData
            ' Read may return fewer bytes than asked for, so the offset advances by what was
            ' actually read until the array is full or the stream ends.
            BRead = U.Read(DecompBytes, Offset, TotalData - Offset)
            If BRead = 0 Then
                Exit Do
            End If
            Offset += BRead
        Loop
        Return DecompBytes
    End Function

    Public Class SubscriptionInfo
        Public IsSubscripted As Boolean = False
        Public SubscriptionDate As Date

        ''' <summary>
        ''' Gives -1 when not subscribed or when no date is set; otherwise it gives whole days from
        ''' today to the date, negative once the date has passed. A date five days ahead gives 5,
        ''' and a date one day past also gives -1.
        ''' </summary>
        ReadOnly Property SubscriptionEndsInDays As Integer
            Get
                If IsSubscripted Then
                    ' Year 1 is the default Date value, meaning no date came from the service.
                    If SubscriptionDate.Year = 1 Then Return -1
                    Return CInt(DateDiff(DateInterval.Day, Now.Date, SubscriptionDate))
                Else
                    Return -1
                End If
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Asks the service for subscription XML and reduces it to a SubscriptionInfo; a missing reply
    ''' or a missing subscripted element gives not subscribed with no date.
    ''' </summary>
    Public Function GetSubscriptionInfo() As SubscriptionInfo

        Dim N As XmlNode = Me.InitializeUpdateService.GetSubscriptionInfo()
        Dim R As New SubscriptionInfo
        R.IsSubscripted = False
        R.SubscriptionDate = Nothing

        If N Is Nothing Then Return R
        Dim N1 As XmlNode = N.SelectSingleNode("subscripted")
        If N1 Is Nothing Then Return R
        ' Upper-casing makes the comparison case-insensitive, so yes or Yes also count; any other
        ' text means not subscribed.
        If N1.InnerText.ToUpper = "YES" Then
            R.IsSubscripted = True
        Else
            R.IsSubscripted = False
        End If
        ' The date is read even when not subscribed. DateValue parses with the current culture,
        ' and text it cannot parse throws.
        N1 = N.SelectSingleNode("date")
        If Not N1 Is Nothing Then
            If N1.InnerText <> "" Then
                R.SubscriptionDate = DateValue(N1.InnerText)
            End If
        End If

        Return R

    End Function

    ''' <summary>
    ''' Same logic as the function overload, but an absent date leaves SubscriptionDate without a
    ''' value instead of holding the default Date.
    ''' </summary>
    Public Sub GetSubscriptionInfo(ByRef IsSubscripted As Boolean, ByRef SubscriptionDate As Nullable(Of Date))

        Dim N As XmlNode = Me.InitializeUpdateService.GetSubscriptionInfo()

        IsSubscripted = False
        SubscriptionDate = Nothing

        If N Is Nothing Then Return
        Dim N1 As XmlNode = N.SelectSingleNode("subscripted")
        If N1 Is Nothing Then Return
        If N1.InnerText.ToUpper = "YES" Then
            IsSubscripted = True
        Else
            IsSubscripted = False
        End If
        N1 = N.SelectSingleNode("date")
        If Not N1 Is Nothing Then
            If N1.InnerText <> "" Then
                SubscriptionDate = DateValue(N1.InnerText)
            End If
        End If

    End Sub

End Class
