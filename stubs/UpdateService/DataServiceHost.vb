' Stand-in for the maker's update web service: answers, over HTTP on 127.0.0.1, the SOAP 1.1
' operations of DataService.asmx (namespace http://www.jalnoro.hr/) that ObdaBex.Update calls:
' Ping, HasUpdate, GetUpdateVersionInfo, GetUpdateSize, GetUpdateContent, GetSubscriptionInfo.
' Every answer is read from the settings file and the update folder at the time of the call.
'
' Settings file, one key=value a line, # starts a comment:
'   port=8731                      port to listen on (the program's second argument wins)
'   application=CENTRY             application id the updates are for (HeaderSettings.ApplicationID)
'   updates=updates                update folder, relative to the settings file
'   licence.<LicenceID>=yyyy-MM-dd a licence the service knows, with its subscription end date (past it: not
'                                  subscribed, the end date still given, no updates)
'
' Update folder: one subfolder per version, named as the version (1.2.0.0). Its files are the
' update; its release.txt (not sent) holds the release date on the first line (yyyy-MM-dd) and
' the description on the lines after. The highest version is the newest update.
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Xml

Public Class DataServiceHost

    Private Const ServiceNamespace As String = "http://www.jalnoro.hr/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly SettingsFile As String
    Private ReadOnly Listener As New HttpListener
    Private ListenThread As System.Threading.Thread

    Public ReadOnly Property Url As String

    Public Sub New(ByVal SettingsFile As String, ByVal Port As Integer)
        Me.SettingsFile = Path.GetFullPath(SettingsFile)
        Me.Url = "http://127.0.0.1:" & Port & "/DataService.asmx"
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
    End Sub

    Public Sub Start()
        Listener.Start()
        ListenThread = New System.Threading.Thread(AddressOf Listen) With {.IsBackground = True}
        ListenThread.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Listen()
        Do While Listener.IsListening
            Dim Context As HttpListenerContext
            Try
                Context = Listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            System.Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(Context))
        Loop
    End Sub

    Public Shared Function ReadSettings(ByVal SettingsFile As String) As Dictionary(Of String, String)
        Dim S As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each Line As String In File.ReadAllLines(SettingsFile)
            Dim L As String = Line.Split("#"c)(0)
            Dim i As Integer = L.IndexOf("="c)
            If i > 0 Then S(L.Substring(0, i).Trim) = L.Substring(i + 1).Trim
        Next
        Return S
    End Function

    Public Shared Function Setting(ByVal S As Dictionary(Of String, String), ByVal Key As String, Optional ByVal DefaultValue As String = "") As String
        Dim Value As String = Nothing
        If S.TryGetValue(Key, Value) Then Return Value
        Return DefaultValue
    End Function

    Private Sub Answer(ByVal Context As HttpListenerContext)
        Dim Status As Integer = 200
        Dim Body As String
        Try
            Dim Request As New XmlDocument
            Request.Load(Context.Request.InputStream)
            Dim NS As New XmlNamespaceManager(Request.NameTable)
            NS.AddNamespace("soap", SoapNamespace)
            NS.AddNamespace("d", ServiceNamespace)
            Dim Operation As XmlElement = CType(Request.SelectSingleNode("/soap:Envelope/soap:Body/*", NS), XmlElement)
            If Operation Is Nothing Then Throw New Exception("No SOAP body.")
            Dim Header As XmlNode = Request.SelectSingleNode("/soap:Envelope/soap:Header/d:HeaderSettings", NS)
            Dim Caller As New CallerInfo(Header, NS)
            Dim Result As String = Perform(Operation, NS, Caller)
            Body = "<" & Operation.LocalName & "Response xmlns=""" & ServiceNamespace & """>" & Result & "</" & Operation.LocalName & "Response>"
        Catch ex As Exception
            Status = 500
            Body = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & SecurityElementEscape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim Bytes() As Byte = System.Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNamespace & """><soap:Body>" & Body & "</soap:Body></soap:Envelope>")
        Try
            Context.Response.StatusCode = Status
            Context.Response.ContentType = "text/xml; charset=utf-8"
            Context.Response.ContentLength64 = Bytes.Length
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Catch ex As Exception
            ' The caller went away (a cancelled download); nothing to answer.
        End Try
    End Sub

    Private Shared Function SecurityElementEscape(ByVal Text As String) As String
        Return System.Security.SecurityElement.Escape(Text)
    End Function

    ''' <summary>The licence, application and version the caller's HeaderSettings carries.</summary>
    Private Class CallerInfo
        Public LicenceID As String = ""
        Public ApplicationID As String = ""
        Public Version As String = ""
        Public Sub New(ByVal Header As XmlNode, ByVal NS As XmlNamespaceManager)
            If Header Is Nothing Then Return
            LicenceID = Field(Header, "d:LicenceID", NS)
            ApplicationID = Field(Header, "d:ApplicationID", NS)
            Version = Field(Header, "d:ApplicatonVersion", NS)
        End Sub
        Private Shared Function Field(ByVal Header As XmlNode, ByVal Name As String, ByVal NS As XmlNamespaceManager) As String
            Dim N As XmlNode = Header.SelectSingleNode(Name, NS)
            Return If(N Is Nothing, "", N.InnerText.Trim)
        End Function
    End Class

    Private Function Perform(ByVal Operation As XmlElement, ByVal NS As XmlNamespaceManager, ByVal Caller As CallerInfo) As String
        Dim S As Dictionary(Of String, String) = ReadSettings(SettingsFile)
        Dim Name As String = Operation.LocalName
        Select Case Name
            Case "Ping"
                Return Result(Name, "true")
            Case "GetSubscriptionInfo"
                Dim EndDate As String = Setting(S, "licence." & Caller.LicenceID)
                If Caller.LicenceID = "" OrElse EndDate = "" Then
                    Return Result(Name, "<subscription xmlns=""""><subscripted>NO</subscripted><date /></subscription>")
                End If
                Return Result(Name, "<subscription xmlns=""""><subscripted>" & If(Subscribed(EndDate), "YES", "NO") & "</subscripted><date>" & SecurityElementEscape(EndDate) & "</date></subscription>")
        End Select

        ' The update operations answer only a known licence, still subscribed, of the application the updates are for.
        Dim Newest As DirectoryInfo = Nothing
        If Caller.LicenceID <> "" AndAlso Subscribed(Setting(S, "licence." & Caller.LicenceID)) AndAlso
           String.Equals(Caller.ApplicationID, Setting(S, "application"), StringComparison.OrdinalIgnoreCase) Then
            Newest = NewestUpdate(Path.Combine(Path.GetDirectoryName(SettingsFile), Setting(S, "updates", "updates")))
        End If
        Dim Compressed As Boolean = False
        Dim CompressedNode As XmlNode = Operation.SelectSingleNode("d:Compressed", NS)
        If CompressedNode IsNot Nothing Then Compressed = XmlConvert.ToBoolean(CompressedNode.InnerText.Trim)

        Select Case Name
            Case "HasUpdate"
                Return Result(Name, If(Newest IsNot Nothing AndAlso New Version(Newest.Name) > ParseVersion(Caller.Version), "true", "false"))
            Case "GetUpdateVersionInfo"
                If Newest Is Nothing Then Return Result(Name, "")
                Dim Release As String() = ReadRelease(Newest)
                Return Result(Name, "<update xmlns=""""><version>" & SecurityElementEscape(Newest.Name) & "</version>" &
                                    "<date_from>" & SecurityElementEscape(Release(0)) & "</date_from>" &
                                    "<description>" & SecurityElementEscape(Release(1)) & "</description></update>")
            Case "GetUpdateSize"
                Dim Size As Long = 0
                If Newest IsNot Nothing Then
                    For Each F As FileInfo In UpdateFiles(Newest)
                        Size += If(Compressed, Compress(File.ReadAllBytes(F.FullName)).Length, F.Length)
                    Next
                End If
                Return Result(Name, Size.ToString)
            Case "GetUpdateContent"
                If Newest Is Nothing Then Return Result(Name, "")
                Dim Content As New System.Text.StringBuilder
                For Each F As FileInfo In UpdateFiles(Newest)
                    Dim Bytes() As Byte = File.ReadAllBytes(F.FullName)
                    If Compressed Then Bytes = Compress(Bytes)
                    Content.Append("<file name=""" & SecurityElementEscape(F.Name) & """ size=""" & F.Length &
                                   """ extension=""" & SecurityElementEscape(F.Extension) & """><content>" &
                                   Convert.ToBase64String(Bytes) & "</content></file>")
                Next
                Return Result(Name, "<files xmlns="""">" & Content.ToString & "</files>")
        End Select
        Throw New Exception("Unknown operation " & Name & ".")
    End Function

    ''' <summary>A subscription runs up to and with its end date (yyyy-MM-dd); an unlisted licence has none.</summary>
    Private Shared Function Subscribed(ByVal EndDate As String) As Boolean
        Return EndDate <> "" AndAlso Date.ParseExact(EndDate, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) >= Date.Today
    End Function

    ''' <summary>The operation's result element; an XmlNode result is the one element inside it.</summary>
    Private Shared Function Result(ByVal Operation As String, ByVal Content As String) As String
        Return "<" & Operation & "Result>" & Content & "</" & Operation & "Result>"
    End Function

    Private Shared Function ParseVersion(ByVal Text As String) As Version
        Dim V As Version = Nothing
        If Version.TryParse(Text, V) Then Return V
        Return New Version(0, 0)
    End Function

    ''' <summary>The subfolder named with the highest version, or Nothing.</summary>
    Private Shared Function NewestUpdate(ByVal UpdateFolder As String) As DirectoryInfo
        If Not Directory.Exists(UpdateFolder) Then Return Nothing
        Dim Newest As DirectoryInfo = Nothing
        Dim V As Version = Nothing
        For Each D As DirectoryInfo In New DirectoryInfo(UpdateFolder).GetDirectories()
            If Version.TryParse(D.Name, V) AndAlso (Newest Is Nothing OrElse V > New Version(Newest.Name)) Then Newest = D
        Next
        Return Newest
    End Function

    Private Shared Function UpdateFiles(ByVal VersionFolder As DirectoryInfo) As IEnumerable(Of FileInfo)
        Return VersionFolder.GetFiles().Where(Function(F) Not F.Name.Equals("release.txt", StringComparison.OrdinalIgnoreCase)).OrderBy(Function(F) F.Name)
    End Function

    ''' <summary>Release date (first line of release.txt) and description (the lines after).</summary>
    Private Shared Function ReadRelease(ByVal VersionFolder As DirectoryInfo) As String()
        Dim ReleaseFile As String = Path.Combine(VersionFolder.FullName, "release.txt")
        If Not File.Exists(ReleaseFile) Then Return {"", ""}
        Dim Lines As String() = File.ReadAllLines(ReleaseFile)
        If Lines.Length = 0 Then Return {"", ""}
        Return {Lines(0).Trim, String.Join(vbCrLf, Lines.Skip(1)).Trim}
    End Function

    Private Shared Function Compress(ByVal Bytes() As Byte) As Byte()
        Using M As New MemoryStream
            Using Z As New GZipStream(M, CompressionMode.Compress)
                Z.Write(Bytes, 0, Bytes.Length)
            End Using
            Return M.ToArray()
        End Using
    End Function

End Class
