' Talks SMTP to one server over a raw socket, over TLS opened at connect time, or over a plain TCP
' link upgraded with STARTTLS, as EncryptionType selects. Callers connect, authenticate, send
' mails and quit, in that order. Connect discards the greeting and stores the EHLO reply in
' strResponse, and AuthLogin reads that reply to pick a login mechanism. Every command goes
' through SendCommand, which writes one line and reads one reply into a shared buffer.
' CorrectedResponse then judges that reply by its first digit. For STARTTLS, AuthLogin finishes
' the handshake and switches the mode to SSL.
Imports System
Imports System.IO
Imports System.Data
Imports System.Text
Imports System.Net
Imports System.Net.Sockets
Imports System.Web
Imports System.Math
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Security.Cryptography
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Authentication
Imports System.ComponentModel

Public Enum EMailType
    POP3
    IMAP
    GMAIL
End Enum


Public Class SMTPClient
    ''' <summary>
    ''' The raw socket is used only when EncryptionType is None; the SSL and TLS modes use
    ''' smtpTcpClient instead.
    ''' </summary>
    Protected sockSMTP As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
    Protected m_Port As Short = 25
    Protected m_Remote As IPEndPoint
    Protected m_User As String
    Protected m_Pass As String

    Protected m_WaitBeforeReceive As Boolean
    Protected m_EncryptionType As EncryptedConnectionType
    Protected m_AuthHostName As String


    Protected Const BufferLength As Short = 1024
    ''' <summary>
    ''' Sent to the server as the value of the SMTP-Client header on every mail.
    ''' </summary>
    Protected Const ProductInformation As String = "QMailClient.SMTPClient Library 0.9.3"

    Public Property RemoteServerAddress() As String
        Get
            Return m_Remote.Address.ToString
        End Get
        Set(ByVal Value As String)
            Try
                ' The first resolved address is taken with the port current at this moment;
                ' RemoteServerPort later updates the same endpoint, so the two can be set in
                ' either order. A failed lookup leaves m_Remote as Nothing, and the getter, which
                ' dereferences it, can't be read until a lookup succeeds.
                m_Remote = New IPEndPoint(Dns.Resolve(Value).AddressList(0), m_Port)
            Catch ex As Exception
                ' Erreur de résolution DNS
                m_Remote = Nothing
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The SSL and TLS modes connect to this host name rather than to the resolved address, and the
    ''' certificate is validated against it.
    ''' </summary>
    Public Property AuthHostName() As String
        Get
            Return m_AuthHostName
        End Get
        Set(ByVal Value As String)
            Try
                m_AuthHostName = Value
            Catch ex As Exception
                Throw ex
            End Try
        End Set
    End Property


    Public Property RemoteServerPort() As Short
        Get
            Return m_Port
        End Get
        Set(ByVal Value As Short)
            m_Port = Value
            ' Keeps an already resolved endpoint in step with the new port.
            If m_Remote IsNot Nothing Then m_Remote.Port = CInt(m_Port)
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

    Public Property IncreaseNetworkCompatible() As Boolean
        Get
            ' Récupération du flag m_WaitBeforeReceive
            Return m_WaitBeforeReceive
        End Get
        Set(ByVal Value As Boolean)
            ' Ajoute une temporisation de 1000 ms aprés chaque commande, augmente la compatibilité
            ' avec les box de FAI, mais ralentie l'échange SMTP
            m_WaitBeforeReceive = Value
        End Set
    End Property

    Public Property EncryptionType() As EncryptedConnectionType
        Get
            ' Cryptage
            Return m_EncryptionType
        End Get
        Set(ByVal Value As EncryptedConnectionType)
            ' Cryptage
            m_EncryptionType = Value
            ' Clearing the flag here means a mode the caller sets explicitly is not replaced when
            ' Connect later restores TLS after a STARTTLS session.
            m_StartedTls = False
        End Set
    End Property


    ''' <summary>
    ''' Only the raw socket is checked, so in SSL and TLS modes this reports Closed even while
    ''' smtpTcpClient is connected.
    ''' </summary>
    Public ReadOnly Property Statue() As ConnectionState
        Get
            If sockSMTP.Connected Then
                Return ConnectionState.Open
            Else
                Return ConnectionState.Closed
            End If
        End Get
    End Property

    ''' <summary>
    ''' A VB array bound is its upper index, so this holds 1025 bytes. SendCommand returns this same
    ''' array, so each reply is overwritten by the next command.
    ''' </summary>
    Private bufferReceive As Byte() = New Byte(BufferLength) {}
    Private bufferSend As Byte()

    Public Sub New()
    End Sub

    Public Sub New(ByVal UserName As String, ByVal Password As String)
        m_User = UserName
        m_Pass = Password
    End Sub

    Public Sub New(ByVal RemoteServer As String, ByVal UserName As String, ByVal Password As String, _
                    Optional ByVal RemoteServerPort As Short = 25)
        m_Port = RemoteServerPort
        Try
            ' Unlike the RemoteServerAddress setter, a failed lookup here is raised to the caller,
            ' with the lookup error appended to the message.
            m_Remote = New IPEndPoint(Dns.Resolve(RemoteServer).AddressList(0), RemoteServerPort)
        Catch ex As Exception
            Throw New Exception("Invalid server address" & vbCrLf & ex.Message)
        End Try
        m_User = UserName
        m_Pass = Password
    End Sub

    ''' <summary>
    ''' Shared by the SSL and TLS modes; CloseTcpClient swaps in a fresh instance so its Connected
    ''' flag reads False before the next Connect.
    ''' </summary>
    Dim smtpTcpClient As New TcpClient
    Dim smtpStream As NetworkStream
    Dim sslStream As SslStream
    Dim smtpWriter As BinaryWriter
    Dim smtpReader As BinaryReader

    Public Sub Reset()
        SendCommand("RSET")
    End Sub

    ''' <summary>
    ''' Returns 1 when the server accepts the message body and 0 when it rejects it, after sending
    ''' RSET. A refused sender, recipient or DATA command sends RSET and throws instead, so the
    ''' session stays usable after a failure.
    ''' </summary>
    Public Function SendMail(ByVal MailToSend As EMail) As Short

        ' Blank entries from the split are skipped, and each address is sent without surrounding
        ' spaces.
        Dim ToList As String() = MailToSend.To.Split(";"c)
        Dim CCList As String()
        Dim BccList As String()
        Dim i As Integer
        Dim strMessage As String

        Dim MailFromResponse As Byte() = SendCommand("MAIL FROM:" & MailToSend.From)
        strMessage = ""
        If Not CorrectedResponse(MailFromResponse, strMessage) Then
            Reset()
            Throw New Exception("Invalid MailFrom address")
        End If

        For i = 0 To ToList.Length - 1
            If ToList(i).Trim() = "" Then Continue For
            Dim MailToResponse As Byte() = SendCommand("RCPT TO:" & ToList(i).Trim())
            strMessage = ""
            If Not CorrectedResponse(MailToResponse, strMessage) Then
                Reset()
                Throw New Exception("Invalid MailTo address or MailTo address not allowed")
            End If
        Next

        ' In VB a Nothing string compares equal to "", so a Cc of Nothing skips this block just
        ' like an empty one.
        If MailToSend.Cc <> "" Then
            CCList = MailToSend.Cc.Split(";"c)
            For i = 0 To CCList.Length - 1
                If CCList(i).Trim() = "" Then Continue For
                Dim mailCcResponse As Byte() = SendCommand("RCPT TO:" & CCList(i).Trim())
                strMessage = ""
                If Not CorrectedResponse(mailCcResponse, strMessage) Then
                    Reset()
                    Throw New Exception("Invalid MailCc address")
                End If
            Next
        End If
        ' Bcc addresses get only RCPT TO commands here, so the server learns them as recipients.
        If MailToSend.Bcc <> "" Then
            BccList = MailToSend.Bcc.Split(";"c)
            For i = 0 To BccList.Length - 1
                If BccList(i).Trim() = "" Then Continue For
                Dim mailBccResponse As Byte() = SendCommand("RCPT TO:" & BccList(i).Trim())
                strMessage = ""
                If Not CorrectedResponse(mailBccResponse, strMessage) Then
                    Reset()
                    Throw New Exception("Invalid MailBcc address")
                End If
            Next
        End If

        Dim MailSendRequest As Byte() = SendCommand("DATA")
        strMessage = ""
        If CorrectedResponse(MailSendRequest, strMessage) Then
            ' The header is added before EncodeMail runs, and SourceCode is read only after both
            ' calls.
            MailToSend.AddCustomHeaderField("SMTP-Client", ProductInformation)
            MailToSend.EncodeMail()
            ' SendCommand appends CRLF, so the body ends with CRLF "." CRLF, the SMTP end-of-data
            ' marker.
            Dim MailSendAcknow As Byte() = SendCommand(MailToSend.SourceCode & vbNewLine & ".")
            strMessage = ""
            If CorrectedResponse(MailSendAcknow, strMessage) Then
                Return 1
            Else
                Reset()
                Return 0
            End If
        Else
            Reset()
            Throw New Exception("Server refuse data")
        End If


    End Function

    ''' <summary>
    ''' The connection is closed only when the server acknowledges QUIT; on any other reply it stays
    ''' open and False is returned.
    ''' </summary>
    Public Function Quit() As Boolean
        Dim QuitReply As Byte() = SendCommand("QUIT")
        Dim QuitRequest As String = ""
        If CorrectedResponse(QuitReply, QuitRequest) Then
            sockSMTP.Close()
            CloseTcpClient()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Holds the text of the last reply. Connect fills it with the EHLO reply, and AuthLogin reads
    ''' it both to choose a mechanism and to check the final error code.
    ''' </summary>
    Private strResponse As String = ""
    Private m_StartedTls As Boolean

    ''' <summary>
    ''' Requires a prior successful Connect. In TLS mode it assumes Connect has already sent
    ''' STARTTLS and received a positive reply.
    ''' </summary>
    Public Function AuthLogin() As Boolean
        If Me.EncryptionType = EncryptedConnectionType.TLS Then

            ' This is a process-wide static setting, so it also affects other connections made
            ' elsewhere in the same process.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12
            sslStream = New SslStream(smtpTcpClient.GetStream())
            sslStream.ReadTimeout = 30000
            sslStream.AuthenticateAsClient(Me.AuthHostName)

            ' Setting the property clears m_StartedTls, so the flag must be set after it. From now
            ' on SendCommand writes through sslStream.
            Me.EncryptionType = EncryptedConnectionType.SSL
            m_StartedTls = True
            ' EHLO is sent again over the encrypted channel, and its reply replaces strResponse so
            ' the mechanism check below sees what the server offers after the upgrade.
            If Not CorrectedResponse(SendCommand("EHLO " & Me.RemoteServerAddress), strResponse) Then
                Return False
            End If
        End If
        If sockSMTP.Connected Or smtpTcpClient.Connected Then
            Dim AuthMethod As String = ""

            ' The whole reply is searched, and LOGIN is tested first. For example, a line
            ' "250-AUTH PLAIN LOGIN" selects AUTH LOGIN.
            If strResponse.Contains("LOGIN") Then
                AuthMethod = "AUTH LOGIN"
                If CorrectedResponse(SendCommand(AuthMethod), strResponse) Then
                    ' AUTH LOGIN sends the user name and then the password as two separate base64
                    ' lines, each answered by its own reply.
                    If CorrectedResponse(SendCommand(Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(Me.UserName))), strResponse) Then
                        If CorrectedResponse(SendCommand(Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(Me.Password))), strResponse) Then
                            Return True
                        End If
                    End If
                End If

            ElseIf strResponse.Contains("PLAIN") Then

                AuthMethod = "AUTH PLAIN"

                If CorrectedResponse(SendCommand(AuthMethod), strResponse) Then
                    ' The PLAIN payload is NUL, user, NUL, password in one base64 line. For
                    ' example, user "a" and password "b" give the bytes 00 61 00 62, which encode
                    ' to "AGEAYg==".
                    If CorrectedResponse(SendCommand(Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(vbNullChar & Me.UserName & vbNullChar & Me.Password))), strResponse) Then
                        Return True
                    End If
                End If
            Else
                ' When the EHLO reply names neither mechanism, AUTH LOGIN is still attempted.
                AuthMethod = "AUTH LOGIN"

                If CorrectedResponse(SendCommand(AuthMethod), strResponse) Then
                    If CorrectedResponse(SendCommand(Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(Me.UserName))), strResponse) Then
                        If CorrectedResponse(SendCommand(Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(Me.Password))), strResponse) Then
                            Return True
                        End If
                    End If
                End If
            End If
            ' A 503 5.5.1 reply with no credentials configured counts as success, so sending can
            ' go ahead without logging in.
            If strResponse.Contains("503 5.5.1") And Me.UserName = "" And Me.Password = "" Then
                Return True
            End If
        End If
        Return False

    End Function

    ''' <summary>
    ''' Returns the HMAC-SHA1 of the UTF-8 text, keyed with the UTF-8 key, as lowercase hex without
    ''' dashes. BitConverter gives "AB-CD", which becomes "abcd", so the 20-byte digest yields 40
    ''' characters.
    ''' </summary>
    Private Function HashString(ByVal StringToHash As String, ByVal HashKey As String) As String

        Dim UTF As New UTF8Encoding
        Dim DataToKey As Byte() = UTF.GetBytes(HashKey)
        Dim DataToHash As Byte() = UTF.GetBytes(StringToHash)
        Dim HMAC As New HMACSHA1(DataToKey)
        Dim HMACToHash As Byte() = HMAC.ComputeHash(DataToHash)

        Return Replace(BitConverter.ToString(HMACToHash), "-", "").ToLower

    End Function

    Public Function AuthLogin(ByVal UserName As String, ByVal Password As String) As Boolean
        Me.UserName = UserName
        Me.Password = Password

        Return AuthLogin()
    End Function

    Public Sub CloseForcedly()
        sockSMTP.Close()
        CloseTcpClient()
    End Sub

    ''' <summary>
    ''' A TcpClient can't reconnect after Close, so a new one replaces it.
    ''' </summary>
    Private Sub CloseTcpClient()
        smtpTcpClient.Close()
        smtpTcpClient = New TcpClient
    End Sub

    Private Function SendCommand(ByVal Command As String) As Byte()
        Try
            ' Characters outside ASCII are replaced with '?' by the ASCII encoder.
            bufferSend = System.Text.Encoding.ASCII.GetBytes(Command & vbNewLine)

            If Me.EncryptionType = EncryptedConnectionType.SSL Then
                sslStream.Write(bufferSend)
            ElseIf Me.EncryptionType = EncryptedConnectionType.TLS Then
                smtpWriter.Write(bufferSend)
            Else
                sockSMTP.Send(bufferSend)
            End If
            ' The delay falls between the write and the read, so every command takes at least one
            ' extra second when the flag is set.
            If m_WaitBeforeReceive Then Threading.Thread.Sleep(1000)

            Array.Clear(bufferReceive, 0, BufferLength)

            If Me.EncryptionType = EncryptedConnectionType.SSL Then
                ' Only one Read is made, so the returned buffer holds whatever bytes that single
                ' call delivered.
                sslStream.Read(bufferReceive, 0, bufferReceive.Length)
            ElseIf Me.EncryptionType = EncryptedConnectionType.TLS Then
                smtpReader.Read(bufferReceive, 0, bufferReceive.Length)
            Else
                sockSMTP.Receive(bufferReceive)
            End If
            Return bufferReceive
        Catch ex As Exception
            ' Any I/O failure becomes Nothing, which CorrectedResponse treats as a rejected
            ' command.
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Message receives the full decoded buffer, including trailing zero bytes. Callers pass the
    ''' strResponse field here, which this method's local variable of the same name shadows.
    ''' </summary>
    Private Function CorrectedResponse(ByVal ReceivedBytes As Byte(), Optional ByRef Message As String = "") As Boolean
        If ReceivedBytes Is Nothing Then Return False
        Dim strResponse As String = System.Text.Encoding.ASCII.GetString(ReceivedBytes)
        Message = strResponse
        If strResponse = "" OrElse Not Char.IsDigit(strResponse(0)) Then Return False
        ' The SMTP reply class is the first digit. "250 OK" gives 2 and returns True. Codes 4 and
        ' 5 leave the Select without a Return, so the function yields its default False; for
        ' example, "535 ..." gives False.
        Select Case strResponse.Substring(0, 1)
            Case 1, 2, 3 : Return True
            Case 4
            Case 5
            Case Else
                Return False
        End Select
    End Function

    Public Function Connect() As Boolean
        Try
            ' After a STARTTLS session the mode was switched to SSL. If the link has dropped, TLS
            ' is restored here so the reconnect repeats the plain greeting and STARTTLS.
            If m_StartedTls AndAlso Not smtpTcpClient.Connected Then
                m_StartedTls = False
                m_EncryptionType = EncryptedConnectionType.TLS
            End If
            If Me.EncryptionType = EncryptedConnectionType.SSL Then
                If smtpTcpClient.Connected Then Return True

                ' This connects to AuthHostName, not to the resolved m_Remote. EHLO still carries
                ' RemoteServerAddress, which needs m_Remote to be set.
                smtpTcpClient = New TcpClient(Me.AuthHostName, Me.RemoteServerPort)

                sslStream = New SslStream(smtpTcpClient.GetStream())
                sslStream.ReadTimeout = 30000
                sslStream.AuthenticateAsClient(Me.AuthHostName)

                If smtpTcpClient.Connected Then

                    ' Reads and discards the greeting, as the plain branch does.
                    sslStream.Read(bufferReceive, 0, bufferReceive.Length)
                    If Not CorrectedResponse(SendCommand("EHLO " & Me.RemoteServerAddress), strResponse) Then
                        Return False
                    End If
                    Return True
                Else
                    Return False
                End If
            ElseIf Me.EncryptionType = EncryptedConnectionType.TLS Then

                If smtpTcpClient.Connected Then Return True

                smtpTcpClient = New TcpClient(Me.AuthHostName, Me.RemoteServerPort)

                ' Both wrappers share one network stream, and AuthLogin later builds an SslStream
                ' over that same stream.
                smtpWriter = New BinaryWriter(smtpTcpClient.GetStream())
                smtpReader = New BinaryReader(smtpTcpClient.GetStream())

                If smtpTcpClient.Connected Then
                    smtpReader.Read(bufferReceive, 0, bufferReceive.Length)
                    If Not CorrectedResponse(SendCommand("EHLO " & Me.RemoteServerAddress), strResponse) Then
                        Return False
                    End If
                    ' True is returned while the channel is still plain; the handshake itself
                    ' happens in AuthLogin.
                    If Not CorrectedResponse(SendCommand("STARTTLS"), strResponse) Then
                        Return False
                    End If
                    Return True
                Else
                    Return False
                End If

            Else

                If sockSMTP.Connected Then Return True
                ' A closed Socket can't reconnect, so a new one is made. If m_Remote is Nothing,
                ' Connect throws and the handler below returns False.
                sockSMTP.Close()
                sockSMTP = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                sockSMTP.Connect(m_Remote)
                If sockSMTP.Connected Then

                    sockSMTP.Receive(bufferReceive)
                    If Not CorrectedResponse(SendCommand("EHLO " & Me.RemoteServerAddress), strResponse) Then
                        Return False
                    End If
                    Return True
                Else
                    Return False
                End If
            End If


        Catch ex As Exception
            ' Any failure closes both channels, so the next Connect starts from a fresh socket and
            ' client.
            sockSMTP.Close()
            CloseTcpClient()
            Return False
        End Try
    End Function

End Class
