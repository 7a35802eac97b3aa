' Talks IMAP over a TcpClient, optionally wrapped in SslStream, to count, list, fetch and delete
' INBOX messages. Login opens the connection, reads the greeting and authenticates; SelectInbox
' comes before the UID commands; Disconnect logs out and closes the socket. Every command carries
' the same per-instance GUID as its tag, and CT records the command in progress so that Response
' knows which server line ends the reply. Replies are returned as raw text, and most failures
' surface as Nothing, False or an empty string.
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

Public Class ImapClient

    ''' <summary>
    ''' Set by each command before SendCommand. Response uses it to pick its end condition: Connect
    ''' waits for "* OK", FetchMail cuts off the tagged completion, and every other value waits for
    ''' "&lt;tag&gt; OK".
    ''' </summary>
    Enum CommandType
        None = 0
        Connect = 1
        Login = 2
        Logout = 3
        Search = 4
        SelectFolder = 5
        MailCount = 6
        FetchMail = 7
        StoreMail = 8
    End Enum

#Region "Properties"
    Private _imapClient As TcpClient

    Private _imapNs As NetworkStream
    Private _imapSw As StreamWriter
    Private sslStream As SslStream
    ''' <summary>
    ''' Created again by each Response call over whichever stream is active.
    ''' </summary>
    Private responseReader As BinaryReader

    ''' <summary>
    ''' Defaults to the plain IMAP port; Int16 limits the port to at most 32767.
    ''' </summary>
    Protected m_Port As Int16 = 143

    Protected m_RemoteHost As String

    Protected m_User As String

    Protected m_Pass As String

    Protected m_arrMailList As New ArrayList

    Protected m_WaitBeforeReceive As Boolean = True
    Property IncreaseNetworkCompatible As Boolean
        Get
            Return m_WaitBeforeReceive
        End Get
        Set(value As Boolean)
            m_WaitBeforeReceive = value
        End Set
    End Property


#End Region

    Protected m_UseEncryption As Boolean

    Protected m_AuthHostName As String

    Property RemoteServerAddress() As String
        Get
            Return m_RemoteHost
        End Get

        Set(ByVal Value As String)
            m_RemoteHost = Value
        End Set
    End Property

    Property RemoteServerPort() As Int16
        Get
            Return m_Port
        End Get

        Set(ByVal Value As Int16)
            m_Port = Value
        End Set
    End Property

    Property UseEncryption() As Boolean
        Get
            Return m_UseEncryption
        End Get

        Set(ByVal Value As Boolean)
            m_UseEncryption = Value
        End Set
    End Property

    Property UserName() As String
        Get
            Return m_User
        End Get

        Set(ByVal Value As String)
            m_User = Value
        End Set
    End Property
    Property Password() As String
        Get
            Return m_Pass
        End Get

        Set(ByVal Value As String)
            m_Pass = Value
        End Set
    End Property

    ''' <summary>
    ''' Reflects TcpClient.Connected, which reports the state as of the last socket operation rather
    ''' than probing the server.
    ''' </summary>
    ReadOnly Property Status() As SocketStatus
        Get
            If _imapClient.Connected Then
                Return SocketStatus.Connected
            Else
                Return SocketStatus.Disconnected
            End If
        End Get

    End Property

    ''' <summary>
    ''' One tag serves the whole session. Response detects completion by finding "&lt;tag&gt; OK",
    ''' "&lt;tag&gt; BAD" or "&lt;tag&gt; NO" in the text read for the current command.
    ''' </summary>
    Private commandTag As Guid

    Public Sub New()

        ' An unconnected client lets Status answer Disconnected before Login. InitializeConnection
        ' replaces it.
        _imapClient = New TcpClient
        commandTag = Guid.NewGuid()

    End Sub
    Public Sub New(ByVal RemoteServerAddress As String, ByVal UserName As String, ByVal Password As String, Optional ByVal UseEncryption As Boolean = False, Optional ByVal RemoteServerPort As Short = 143)
        Me.new()

        Me.RemoteServerAddress = RemoteServerAddress
        Me.RemoteServerPort = RemoteServerPort
        Me.UseEncryption = UseEncryption
        Me.UserName = UserName
        Me.Password = Password


    End Sub
    Private CT As CommandType

    ''' <summary>
    ''' Reads the greeting with CT set to Connect but does not check its content, so only a failed
    ''' TCP or TLS setup returns False.
    ''' </summary>
    Private Function Connect() As Boolean

        If Not InitializeConnection(RemoteServerAddress, RemoteServerPort) Then
            Return False
        End If

        Call Response()

        Return True

    End Function

    Private Function InitializeConnection(ByVal hostname As String, ByVal port As Integer) As Boolean

        Try
            ' Replaces the unconnected client from the constructor. A failed resolve, connect or
            ' TLS handshake is caught and reported as False.
            _imapClient = New TcpClient(hostname, port)
            CT = CommandType.Connect

            If UseEncryption Then
                ' With encryption only sslStream is set; without it, _imapNs and _imapSw are used.
                ' SendCommand and Response branch on UseEncryption to pick the same one, and reads
                ' time out after 30 seconds in both cases.
                sslStream = New SslStream(_imapClient.GetStream())
                sslStream.ReadTimeout = 30000
                sslStream.AuthenticateAsClient(hostname)
            Else
                _imapNs = _imapClient.GetStream()
                _imapNs.ReadTimeout = 30000
                _imapSw = New StreamWriter(_imapNs)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Must come first, because SendCommand needs the streams that Connect creates. Returns True
    ''' only when the socket is still connected and the reply holds the tagged OK.
    ''' </summary>
    Public Function Login() As Boolean
        If Not Connect() Then
            Return False
        End If

        CT = CommandType.Login
        SendCommand(commandTag.ToString() & " LOGIN " & QuoteImapString(UserName) & " " & QuoteImapString(Password))

        If (Status = SocketStatus.Connected) AndAlso (Response().Contains(commandTag.ToString() & " OK")) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Escapes backslash before quote so the backslashes added for quotes are not doubled: a"b\c
    ''' becomes "a\"b\\c" with surrounding quotes. Nothing becomes an empty quoted string.
    ''' </summary>
    Private Function QuoteImapString(ByVal value As String) As String
        If value Is Nothing Then value = ""
        Return """" & value.Replace("\", "\\").Replace("""", "\""") & """"
    End Function

    ''' <summary>
    ''' Takes the first run of digits in the reply. For "* STATUS INBOX (MESSAGES 12)" that is 12,
    ''' because the untagged line comes before the tagged completion. A reply with no digits makes
    ''' Convert.ToInt32 throw.
    ''' </summary>
    Public Function MailCount() As Integer

        CT = CommandType.MailCount
        SendCommand(commandTag.ToString() & " STATUS INBOX (messages)")

        Dim serverMessage As String = Response()

        Return Convert.ToInt32(Regex.Match(serverMessage, "[0-9]*[0-9]").ToString())

    End Function

    ''' <summary>
    ''' For "* SEARCH 3 7 9", then CRLF and "&lt;tag&gt; OK", the text is cut before "&lt;tag&gt;
    ''' OK", started at "SEARCH", limited to its first line and stripped to "3 7 9", giving
    ''' {"3","7","9"}. An empty mailbox gives one empty string. A reply without SEARCH makes Mid
    ''' throw, so the result is Nothing.
    ''' </summary>
    Private Function GetUIDList() As String()

        Try
            CT = CommandType.Search

            SendCommand(commandTag.ToString() & " UID SEARCH ALL")

            Dim serverResponse As String = Response()

            If Not serverResponse.Contains(commandTag.ToString() & " OK") Then
                Return Nothing
            End If

            serverResponse = serverResponse.Substring(0, serverResponse.IndexOf(commandTag.ToString() & " OK"))

            serverResponse = Mid(serverResponse, InStr(serverResponse, "SEARCH", CompareMethod.Binary))
            ' Keeps the SEARCH line alone: later untagged lines, such as "* 1 FETCH (FLAGS (\Seen))", hold no UIDs.
            serverResponse = serverResponse.Split(vbLf)(0)

            serverResponse = serverResponse.Replace("SEARCH", "").Trim

            Return serverResponse.Split(" ")

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Needs a selected mailbox, because UID SEARCH and UID FETCH do. Each call fills a new
    ''' m_arrMailList.
    ''' </summary>
    Public Function GetMailList(Optional GetMailHeader As Boolean = False) As ArrayList
        ' With GetMailHeader each UID's full header is fetched; otherwise only its Message-ID
        ' field is. Either way SplitHeader parses the text and the UID is stored. Replies that are
        ' empty or Nothing, or that hold the tagged BAD or NO, are skipped, so the list can be
        ' shorter than the UID list.
        Try
            m_arrMailList = New ArrayList

            Dim UIDs As String() = GetUIDList()

            If UIDs Is Nothing Then

                Return Nothing

            Else

                Dim header As String = ""
                Dim tmpMail As EMail

                If GetMailHeader Then

                    For Each uid As String In UIDs
                        header = ""
                        tmpMail = New EMail()

                        header = GetMessageHeaders(uid)

                        If header <> "" AndAlso Not header.Contains(commandTag.ToString() & " BAD") AndAlso Not header.Contains(commandTag.ToString() & " NO") Then
                            tmpMail.Header = header
                            tmpMail.SplitHeader()

                            tmpMail.UniqueID = uid

                            m_arrMailList.Add(tmpMail)
                        End If

                    Next

                Else


                    For Each uid As String In UIDs

                        header = ""
                        tmpMail = New EMail()

                        header = GetMessageIDs(uid)

                        If header <> "" AndAlso Not header.Contains(commandTag.ToString() & " BAD") AndAlso Not header.Contains(commandTag.ToString() & " NO") Then
                            tmpMail.Header = header
                            tmpMail.SplitHeader()

                            tmpMail.UniqueID = uid

                            m_arrMailList.Add(tmpMail)
                        End If

                    Next
                End If

                Return m_arrMailList

            End If

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The reply is read so it does not mix into the next command's reply, but it is not checked.
    ''' </summary>
    Public Sub SelectInbox()

        CT = CommandType.SelectFolder
        SendCommand(commandTag.ToString() & " SELECT INBOX")
        Response()

    End Sub

    Public Function GetMessageIDs(ByVal UID As String) As String

        Try


            UID = UID.Trim()
            CT = CommandType.FetchMail
            ' BODY.PEEK leaves the \Seen flag unchanged, so listing messages does not mark them
            ' read.
            SendCommand(commandTag.ToString() & " UID FETCH " & UID & " (BODY.PEEK[HEADER.FIELDS (Message-ID)])")
            Return Response()
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    Public Function GetMessageHeaders(ByVal UID As String) As String

        Try

            UID = UID.Trim()
            CT = CommandType.FetchMail
            SendCommand(commandTag.ToString() & " UID FETCH " & UID & " (BODY.PEEK[HEADER])")
            Return Response()

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    Public Function RetrieveMail(ByVal UID As String) As EMail

        Try

            UID = UID.Trim
            CT = CommandType.FetchMail
            SendCommand(commandTag.ToString() & " UID FETCH " & UID & " (BODY.PEEK[])")


            Dim source As String = Response()


            ' The raw reply, tagged completion already removed by Response, becomes m_SourceCode
            ' for DecodeMail(False). Error replies and empty reads give Nothing.
            If source <> "" AndAlso Not source.Contains(commandTag.ToString() & " BAD") AndAlso Not source.Contains(commandTag.ToString() & " NO") Then

                Dim mail As New EMail With {
                    .m_SourceCode = source
                }

                mail.DecodeMail(False)
                mail.m_UniqueID = UID

                Return mail


            Else

                Return Nothing
            End If
        Catch ex As Exception

            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Flags the message \Deleted and then expunges only that UID, which requires the server to
    ''' support UID EXPUNGE (UIDPLUS). Each step must return the tagged OK, and a failed STORE skips
    ''' the expunge.
    ''' </summary>
    Public Function DeleteMail(ByVal UID As String) As Boolean

        Try
            UID = UID.Trim()
            CT = CommandType.StoreMail
            SendCommand(commandTag.ToString() & " UID STORE " & UID & " +FLAGS (\DELETED)")
            Dim resp As String = Response()

            If Not resp.Contains(commandTag.ToString() & " OK") Then
                Return False
            End If
            SendCommand(commandTag.ToString() & " UID EXPUNGE " & UID)
            resp = Response()

            If Not resp.Contains(commandTag.ToString() & " OK") Then
                Return False
            End If
            Return True

        Catch ex As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Runs the same two steps for a UID set given as IMAP text, such as "3,7:9", inserted into
    ''' both commands unchanged apart from trimming.
    ''' </summary>
    Public Function DeleteMails(ByVal UIDs As String) As Boolean

        Try
            UIDs = UIDs.Trim()
            CT = CommandType.StoreMail
            SendCommand(commandTag.ToString() & " UID STORE " & UIDs & " +FLAGS (\DELETED)")
            Dim resp As String = Response()

            If Not resp.Contains(commandTag.ToString() & " OK") Then
                Return False
            End If
            SendCommand(commandTag.ToString() & " UID EXPUNGE " & UIDs)
            resp = Response()

            If Not resp.Contains(commandTag.ToString() & " OK") Then
                Return False
            End If
            Return True

        Catch ex As Exception

            Return False
        End Try
    End Function

    ''' <summary>
    ''' The LOGOUT reply is read before the socket closes. SendCommand runs unguarded, so the
    ''' streams from Login must exist.
    ''' </summary>
    Public Sub Disconnect()
        CT = CommandType.Logout
        SendCommand(commandTag.ToString() & " LOGOUT")

        Call Response()

        If _imapClient IsNot Nothing Then
            _imapClient.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads until the end condition chosen by CT is met, a tagged BAD or NO arrives, or a read
    ''' returns no data. Any exception, such as the 30-second read timeout, yields an empty string.
    ''' </summary>
    Private Function Response() As String

        Dim serverbuff As StringBuilder
        serverbuff = New StringBuilder

        Try

            ' Buffers are sized from the socket's receive buffer. Each chunk is decoded as ASCII,
            ' so bytes above 127 become "?".
            Dim inStream As Byte() = New [Byte](_imapClient.ReceiveBufferSize - 1) {}
            Dim readCount As Integer
            Dim bodyStream As MemoryStream = New MemoryStream
            Dim current As String = ""

            'Reads Initial Stream
            Dim cleanByteArray As Byte() = New [Byte](_imapClient.ReceiveBufferSize - 1) {}

            If (UseEncryption) Then
                ' A new reader is created on each call and not disposed here, so the network
                ' stream stays open between commands.
                responseReader = New BinaryReader(sslStream, System.Text.Encoding.ASCII)
            Else
                responseReader = New BinaryReader(_imapNs, System.Text.Encoding.ASCII)
            End If

            Do

                ' Clearing first means a read of zero bytes, as on a closed connection, leaves
                ' only zeros. TrimByteArray turns that into Nothing, which ends the loop.
                Array.Clear(inStream, 0, inStream.Length)
                Array.Clear(cleanByteArray, 0, cleanByteArray.Length)
                readCount = responseReader.Read(inStream, 0, inStream.Length)

                cleanByteArray = TrimByteArray(inStream)
                If cleanByteArray Is Nothing Then
                    Exit Do
                End If

                bodyStream.Write(cleanByteArray, 0, readCount)
                current = System.Text.Encoding.ASCII.GetString(cleanByteArray)

                serverbuff.Append(current)

                If (CT = CommandType.Connect) Then
                    If serverbuff.ToString().StartsWith("* OK") Then Exit Do
                ElseIf (CT = CommandType.FetchMail) Then
                    Dim pos As Integer = serverbuff.ToString().IndexOf(commandTag.ToString() & " OK")
                    If (pos <> -1) Then
                        ' Removes everything from three characters before the tag to the end,
                        ' which drops the FETCH response's closing ")" and line break together
                        ' with the tagged line: "...)", CRLF, "<tag> OK Fetch completed" keeps
                        ' only "...". A tag found at a position below 3 makes Remove throw, and
                        ' the result is an empty string.
                        serverbuff.Remove(pos - 3, serverbuff.ToString().Length - pos + 3)
                        Exit Do
                    End If
                Else
                    If serverbuff.ToString().Contains(commandTag.ToString() + " OK") Then Exit Do
                End If

                ' Checked for every command type, so an error reply ends the read and is returned
                ' as text for the caller to inspect.
                If (serverbuff.ToString().Contains(commandTag.ToString() & " BAD") Or serverbuff.ToString().Contains(commandTag.ToString() & " NO")) Then Exit Do

            Loop

            Return serverbuff.ToString()


        Catch ex As Exception
            serverbuff = New StringBuilder
            Return serverbuff.ToString()
        End Try
    End Function

    Private Sub SendCommand(ByVal command As String)

        If UseEncryption Then
            ' Over TLS the command is encoded as ASCII, so non-ASCII characters, for example in a
            ' password, are sent as "?".
            Dim byteCommand As Byte() = Encoding.ASCII.GetBytes(command & vbCr & vbLf)
            sslStream.Write(byteCommand)
            sslStream.Flush()
        Else
            ' Write, not WriteLine: the command already ends in CRLF, and the empty line WriteLine
            ' added counts on the server as an invalid command (Dovecot hangs up after ten).
            _imapSw.Write(command & vbCr & vbLf)
            _imapSw.Flush()
        End If

    End Sub

    ''' <summary>
    ''' Drops trailing zero bytes, so {42, 13, 10, 0, 0} becomes {42, 13, 10}. An all-zero or empty
    ''' packet returns Nothing, which Response treats as the end of data.
    ''' </summary>
    Private Function TrimByteArray(ByVal packet As Byte()) As Byte()

        Try

            Dim index As Integer = packet.Length - 1
            While index >= 0 AndAlso packet(index) = 0
                index -= 1
            End While

            If index < 0 Then
                Return Nothing
            End If

            Dim rval As Byte() = New Byte(index) {}
            Array.Copy(packet, rval, index + 1)

            Return rval

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

End Class
