Imports System.IO
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Whether a client holds an open session with its server.
''' </summary>
Public Enum SocketStatus
    Disconnected
    Connected
End Enum

''' <summary>
''' POP3 client over one TCP connection, plain or, with UseEncryption, SSL from the first byte (as
''' SMTPClient's SSL mode). Mails are named by their UIDL, which stays the same from one session to
''' the next; the message number that RETR, TOP and DELE take is looked up for each call.
''' </summary>
Public Class POP3Client

    Protected m_Port As Integer = 110
    Protected m_RemoteHost As String
    Protected m_AuthHostName As String
    Protected m_User As String
    Protected m_Pass As String
    Protected m_UseEncryption As Boolean
    Protected m_WaitBeforeReceive As Boolean

    Private popClient As TcpClient
    Private popStream As Stream
    Private popReader As StreamReader

    Public Property RemoteServerAddress() As String
        Get
            Return m_RemoteHost
        End Get
        Set(ByVal Value As String)
            m_RemoteHost = Value
        End Set
    End Property

    ''' <summary>
    ''' The name the server's certificate is checked against; the server address when empty.
    ''' </summary>
    Public Property AuthHostName() As String
        Get
            Return m_AuthHostName
        End Get
        Set(ByVal Value As String)
            m_AuthHostName = Value
        End Set
    End Property

    Public Property RemoteServerPort() As Integer
        Get
            Return m_Port
        End Get
        Set(ByVal Value As Integer)
            m_Port = Value
        End Set
    End Property

    Public Property UserName() As String
        Get
            Return m_User
        End Get
        Set(ByVal Value As String)
            m_User = Value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return m_Pass
        End Get
        Set(ByVal Value As String)
            m_Pass = Value
        End Set
    End Property

    Public Property UseEncryption() As Boolean
        Get
            Return m_UseEncryption
        End Get
        Set(ByVal Value As Boolean)
            m_UseEncryption = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept for the callers that set it on every client. Replies are read line by line up to their
    ''' end, so a slow server needs no extra wait here.
    ''' </summary>
    Public Property IncreaseNetworkCompatible() As Boolean
        Get
            Return m_WaitBeforeReceive
        End Get
        Set(ByVal Value As Boolean)
            m_WaitBeforeReceive = Value
        End Set
    End Property

    ''' <summary>
    ''' Connected from a good Login until DeleteMail ends the session or the connection fails.
    ''' </summary>
    Public ReadOnly Property Status() As SocketStatus
        Get
            If popClient IsNot Nothing AndAlso popClient.Connected Then
                Return SocketStatus.Connected
            Else
                Return SocketStatus.Disconnected
            End If
        End Get
    End Property

    ''' <summary>
    ''' Opens a new session (closing an old one) and signs in with USER and PASS. False when the
    ''' server can't be reached, the certificate is refused or the server answers -ERR.
    ''' </summary>
    Public Function Login() As Boolean
        CloseConnection()
        Try
            popClient = New TcpClient(m_RemoteHost, m_Port)
            Dim NetStream As NetworkStream = popClient.GetStream()
            NetStream.ReadTimeout = 30000
            If m_UseEncryption Then
                Dim Ssl As New SslStream(NetStream)
                Ssl.ReadTimeout = 30000
                Ssl.AuthenticateAsClient(If(String.IsNullOrEmpty(m_AuthHostName), m_RemoteHost, m_AuthHostName))
                popStream = Ssl
            Else
                popStream = NetStream
            End If
            popReader = New StreamReader(popStream, EMail.Latin1)

            If IsOK(popReader.ReadLine()) AndAlso IsOK(SendCommand("USER " & m_User)) AndAlso IsOK(SendCommand("PASS " & m_Pass)) Then
                Return True
            End If
        Catch ex As Exception
        End Try
        CloseConnection()
        Return False
    End Function

    ''' <summary>
    ''' Every mail in the box, each an EMail with its UniqueID; with GetMailHeader its header
    ''' fields too (read with TOP n 0). Nothing when the server refuses the list.
    ''' </summary>
    Public Function GetMailList(Optional GetMailHeader As Boolean = False) As ArrayList
        Try
            Dim UIDs As List(Of String()) = GetUIDList()
            If UIDs Is Nothing Then Return Nothing
            Dim MailList As New ArrayList
            For Each Entry As String() In UIDs
                Dim Mail As New EMail With {.UniqueID = Entry(1)}
                If GetMailHeader AndAlso IsOK(SendCommand("TOP " & Entry(0) & " 0")) Then
                    Mail.Header = ReadMultiLine()
                    Mail.SplitHeader()
                End If
                MailList.Add(Mail)
            Next
            Return MailList
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The whole mail of the given UIDL, decoded; Nothing when there is none such.
    ''' </summary>
    Public Function RetrieveMail(ByVal UID As String) As EMail
        Try
            Dim Number As String = MessageNumber(UID)
            If Number = "" OrElse Not IsOK(SendCommand("RETR " & Number)) Then Return Nothing
            Dim Mail As New EMail With {.m_SourceCode = ReadMultiLine()}
            Mail.DecodeMail(False)
            Mail.m_UniqueID = UID.Trim
            Return Mail
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Deletes the mail of the given UIDL. POP3 removes marked mail only when the session ends with
    ''' QUIT, so each deletion ends the session and takes effect at once; the next call signs in
    ''' again, this one too when the session is already closed.
    ''' </summary>
    Public Function DeleteMail(ByVal UID As String) As Boolean
        Try
            If Status = SocketStatus.Disconnected AndAlso Not Login() Then Return False
            Dim Number As String = MessageNumber(UID)
            Dim Deleted As Boolean = Number <> "" AndAlso IsOK(SendCommand("DELE " & Number))
            Deleted = IsOK(SendCommand("QUIT")) AndAlso Deleted
            CloseConnection()
            Return Deleted
        Catch ex As Exception
            CloseConnection()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Pairs of message number and UIDL, from the UIDL command.
    ''' </summary>
    Private Function GetUIDList() As List(Of String())
        If Not IsOK(SendCommand("UIDL")) Then Return Nothing
        Dim UIDs As New List(Of String())
        For Each Line As String In ReadMultiLine().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Parts As String() = Line.Trim.Split(" "c)
            If Parts.Length = 2 Then UIDs.Add(Parts)
        Next
        Return UIDs
    End Function

    Private Function MessageNumber(UID As String) As String
        Dim UIDs As List(Of String()) = GetUIDList()
        If UIDs Is Nothing Then Return ""
        Dim Entry As String() = UIDs.Find(Function(u) u(1) = UID.Trim)
        Return If(Entry Is Nothing, "", Entry(0))
    End Function

    ''' <summary>
    ''' Sends one command line and returns the first line of the reply.
    ''' </summary>
    Private Function SendCommand(ByVal Command As String) As String
        Dim Bytes As Byte() = Encoding.ASCII.GetBytes(Command & vbCrLf)
        popStream.Write(Bytes, 0, Bytes.Length)
        popStream.Flush()
        Return popReader.ReadLine()
    End Function

    ''' <summary>
    ''' The lines of a multi-line reply up to the closing ".", each ending in CRLF, with the
    ''' leading dot the server doubled taken off again.
    ''' </summary>
    Private Function ReadMultiLine() As String
        Dim Text As New StringBuilder
        Do
            Dim Line As String = popReader.ReadLine()
            If Line Is Nothing OrElse Line = "." Then Exit Do
            If Line.StartsWith(".") Then Line = Line.Substring(1)
            Text.Append(Line).Append(vbCrLf)
        Loop
        Return Text.ToString
    End Function

    Private Shared Function IsOK(Reply As String) As Boolean
        Return Reply IsNot Nothing AndAlso Reply.StartsWith("+OK")
    End Function

    Private Sub CloseConnection()
        If popClient IsNot Nothing Then popClient.Close()
        popClient = Nothing
    End Sub

End Class
