' Sends and receives e-mail through SMTP, POP3 and IMAP clients whose settings come from the
' public properties of EMailCommunicator. SetIncomingProperties and SetOutgoingProperties store
' server settings and build the client objects, so they run before the test, receive and remove
' methods that use those clients. Sending goes through SendEMail, which builds a fresh SMTP
' transfer object on each call and reports the outcome in a MailSendInformation instead of
' throwing. Receive methods wrap each fetched EMail in a MailReceiveInformation, whose Id is later
' passed back to fetch or delete that message.
Imports System.IO

#Region "EMailCommunicator_Server class and methods"
''' <summary>
''' Use to transfer and receive E-Mails.
''' </summary>
Public Class EMailCommunicator
    ''' <summary>
    ''' Picks the protocol used by every receive and remove method; only the POP3 and IMAP branches
    ''' act, and any other value skips all server work.
    ''' </summary>
    Public Property EType As EMailType = EMailType.POP3
    'Server information
    Public Property IncomingServer As String
    ''' <summary>
    ''' Defaults to the usual plain POP3 port; SetIncomingProperties overwrites it with the caller's
    ''' port.
    ''' </summary>
    Public Property IncomingPort As Integer = 110
    Public Property IncomingEncryption As EncryptedConnectionType = EncryptedConnectionType.None

    Public Property OutgoingServer As String
    Public Property OutgoingPort As Integer = 25
    Public Property OutgoingEncryption As EncryptedConnectionType = EncryptedConnectionType.None

    'Gmail specific
    Public Property GmailApplicationName As String
    Public Property GmailScopes As String()
    Public Property GmailClientSecretsPath As String
    Public Property GmailCredentialsPath As String

    ''' <summary>
    ''' Built by CreateSMTPClient and used by TestOutgoingCredentials; SendEMail does not use it.
    ''' </summary>
    Public Property SMTPCLient As SMTPClient
    Public Property POP3CLient As POP3Client
    Public Property ImapCLient As ImapClient
    Public Property GmailClient As GmailClient

    'Authentication
    Public Property OutgoingUsername As String
        Get
            ' An empty outgoing user name means the incoming account is reused for sending, so the
            ' incoming values are read at the moment the getter runs.
            If _OutgoingUsername = "" Then
                Return IncomingUsername
            Else
                Return _OutgoingUsername
            End If
        End Get
        Set(value As String)
            _OutgoingUsername = value
        End Set
    End Property
    Private _OutgoingUsername As String

    Public Property OutgoingPassword As String
        Get
            ' The fallback depends on the outgoing user name, not on the stored password. If the
            ' user name is empty, the incoming password is returned even when an outgoing password
            ' was set.
            If _OutgoingUsername = "" Then
                Return IncomingPassword
            Else
                Return _OutgoingPassword
            End If
        End Get
        Set(value As String)
            _OutgoingPassword = value
        End Set
    End Property
    Private _OutgoingPassword As String

    Public Property IncomingUsername As String
    Public Property IncomingPassword As String

    'Other settings
    Public Property EMailPreservationDays As Integer = 7

    Public Sub New()

    End Sub

    Public Sub New(EType As EMailType)
        Me.EType = EType
    End Sub

#Region "Send methods"

    ''' <summary>
    ''' Converts an EMail into the flat argument list of SMTP.SendEMail. Any exception, including
    ''' its inner exception message, is caught and turned into Sent = False with the text in
    ''' ErrorText, so callers only check the returned object.
    ''' </summary>
    Public Function SendEMail(EMail As EMail) As MailSendInformation
        Dim MailTransfer As New SMTP
        Dim MSI As New MailSendInformation

        Try

            Dim IsHTML As Boolean
            Dim IsSSL As Boolean
            Dim Attachments As New List(Of MailAttachment)
            Dim ErrorText As String = ""

            ' Any content type other than TextHTML is sent as plain text, because IsHTML stays
            ' False.
            If EMail.ContentType = EMail.MailContentType.TextHTML Then IsHTML = True

            ' SSL and TLS both collapse to a single SSL flag here. CreateSMTPClient keeps the two
            ' apart.
            If OutgoingEncryption = EncryptedConnectionType.None Then
                IsSSL = False
            Else
                IsSSL = True
            End If
            ' Copies the attachments into a new list, so a mail without attachments still passes
            ' an empty list rather than Nothing.
            If EMail.Attachments IsNot Nothing Then
                For Each Attachment In EMail.Attachments
                    Attachments.Add(Attachment)
                Next
            End If

            ErrorText = MailTransfer.SendEMail(EMail.From, EMail.To, EMail.Subject, EMail.Body, IsHTML, OutgoingServer, EMail.AltView,
                                               EMail.Cc, EMail.Bcc, Attachments, OutgoingPort, IsSSL, OutgoingUsername, OutgoingPassword, OutgoingServer)
            ' Success is detected only by this exact return text. Any other string, including an
            ' empty one, is treated as an error message and prefixed with "Email not sent - ".
            If ErrorText = "EMail Sent" Then
                MSI.Sent = True
                MSI.ErrorText = ""
                Using MM As New MemoryStream
                    ' On success the sent message is also kept in serialized form in MSI.Mail, for
                    ' example for archiving by the caller.
                    MSI.Mail = Helpers.SerializeMailMessage(EMail, MM)
                End Using
            Else
                MSI.Sent = False
                MSI.ErrorText = "Email not sent - " & ErrorText
            End If
        Catch ex As Exception
            MSI.Sent = False
            MSI.ErrorText = ex.Message
            If ex.InnerException IsNot Nothing Then
                MSI.ErrorText &= vbLf & ex.InnerException.Message
            End If
        End Try
        Return MSI
    End Function

    ''' <summary>
    ''' Builds an EMail from plain strings and passes it to the EMail overload. The date is set to
    ''' the current time, and ContentType is not set, so the body is sent as whatever the EMail
    ''' default is.
    ''' </summary>
    Public Function SendEMail(From As String, [To] As String, CC As String, BCC As String, Subject As String, Body As String,
                              Optional Attachments As List(Of MailAttachment) = Nothing, Optional ReplyTo As String = "", Optional InReplyTo As String = "") As MailSendInformation
        Dim Mail As New EMail
        With Mail
            .To = [To]
            .Cc = CC
            .Bcc = BCC
            .[Date] = Now
            .Subject = Subject
            .Body = Body
            .From = From
            .ReplyTo = ReplyTo
            .InReplyTo = InReplyTo
            If Attachments IsNot Nothing Then
                For Each Attachment In Attachments
                    .Attachments.Add(Attachment)
                Next
            End If
        End With
        Return SendEMail(Mail)
    End Function

    ''' <summary>
    ''' Accepts a message in the same serialized form that the EMail overload stores in
    ''' MailSendInformation.Mail, so a stored mail can be sent again.
    ''' </summary>
    Public Function SendEMail(EMail As MemoryStream) As MailSendInformation
        Return SendEMail(Helpers.DeserializeMailMessage(EMail))
    End Function

    Private Sub CreatePOP3Client()
        POP3CLient = New POP3Client
        With POP3CLient
            .RemoteServerAddress = IncomingServer
            .AuthHostName = IncomingServer
            .UserName = IncomingUsername
            .Password = IncomingPassword
            ' POP3 only has an on/off encryption switch, so SSL and TLS are treated the same.
            If IncomingEncryption = EncryptedConnectionType.SSL Or IncomingEncryption = EncryptedConnectionType.TLS Then
                .UseEncryption = True
            Else
                .UseEncryption = False
            End If
            .RemoteServerPort = IncomingPort
            .IncreaseNetworkCompatible = True
        End With
    End Sub
    Private Sub CreateImapClient()
        ImapCLient = New ImapClient
        With ImapCLient
            .RemoteServerAddress = IncomingServer
            .UserName = IncomingUsername
            .Password = IncomingPassword
            If IncomingEncryption = EncryptedConnectionType.SSL Or IncomingEncryption = EncryptedConnectionType.TLS Then
                .UseEncryption = True
            Else
                .UseEncryption = False
            End If
            .RemoteServerPort = IncomingPort
            .IncreaseNetworkCompatible = True
        End With
    End Sub
    ''' <summary>
    ''' Reads OutgoingUsername and OutgoingPassword through their getters. When the outgoing user
    ''' name is empty, the incoming credentials present at this moment are copied into the client,
    ''' and later changes are not picked up.
    ''' </summary>
    Private Sub CreateSMTPClient()
        SMTPCLient = New SMTPClient
        With SMTPCLient
            .RemoteServerAddress = OutgoingServer
            .AuthHostName = OutgoingServer
            .UserName = OutgoingUsername
            .Password = OutgoingPassword
            If OutgoingEncryption = EncryptedConnectionType.TLS Then
                .EncryptionType = EncryptedConnectionType.TLS
            ElseIf OutgoingEncryption = EncryptedConnectionType.SSL Then
                .EncryptionType = EncryptedConnectionType.SSL
            Else
                .EncryptionType = EncryptedConnectionType.None
            End If
            .RemoteServerPort = OutgoingPort
            .IncreaseNetworkCompatible = True
        End With
    End Sub

    ''' <summary>
    ''' Must run before any receive, remove or incoming test method. It is what creates POP3CLient
    ''' or ImapCLient for the current EType, and those methods dereference them directly. Changing
    ''' EType afterwards needs another call to create the matching client.
    ''' </summary>
    Public Sub SetIncomingProperties(IncomingServer As String, IncomingUsername As String, IncomingPassword As String,
                                     IncomingPort As Integer, IncomingEncryption As EncryptedConnectionType)
        Me.IncomingServer = IncomingServer
        Me.IncomingUsername = IncomingUsername
        Me.IncomingPassword = IncomingPassword
        Me.IncomingPort = IncomingPort
        Me.IncomingEncryption = IncomingEncryption
        If EType = EMailType.POP3 Then
            CreatePOP3Client()
        ElseIf EType = EMailType.IMAP Then
            CreateImapClient()
        End If
    End Sub
    ''' <summary>
    ''' Stores the settings and rebuilds SMTPCLient, so calling it after SetIncomingProperties lets
    ''' an empty outgoing user name fall back to the incoming account.
    ''' </summary>
    Public Sub SetOutgoingProperties(OutgoingServer As String, OutgoingUsername As String, OutgoingPassword As String,
                                     OutgoingPort As Integer, OutgoingEncryption As EncryptedConnectionType)
        Me.OutgoingServer = OutgoingServer
        Me.OutgoingUsername = OutgoingUsername
        Me.OutgoingPassword = OutgoingPassword
        Me.OutgoingPort = OutgoingPort
        Me.OutgoingEncryption = OutgoingEncryption
        CreateSMTPClient()
    End Sub
    ''' <summary>
    ''' Only stores the Gmail settings and creates an empty GmailClient. None of the send or receive
    ''' methods read these values.
    ''' </summary>
    Public Sub SetGmailProperties(ApplicationName As String, Scopes As String(), ClientSecretsPath As String, CredentialsPath As String)
        GmailApplicationName = ApplicationName
        GmailScopes = Scopes
        GmailClientSecretsPath = ClientSecretsPath
        GmailCredentialsPath = CredentialsPath
        GmailClient = New GmailClient
    End Sub
#End Region

#Region "Receive methods"

    ''' <summary>
    ''' POP3 logs in and leaves the session open, so a later receive call that sees a connected
    ''' status skips a second login. IMAP disconnects straight after a successful login.
    ''' </summary>
    Public Function TestIncomingCredentials() As MailServerConnectionInformation
        If EType = EMailType.POP3 Then
            With POP3CLient
                If .Login = False Then
                    Return New MailServerConnectionInformation With {.Connected = False, .ErrorText = "Login failed"}
                End If
            End With

        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Login = False Then
                    Return New MailServerConnectionInformation With {.Connected = False, .ErrorText = "Login failed"}
                End If
                .Disconnect()
            End With
        End If
        Return New MailServerConnectionInformation With {.Connected = True}
    End Function

    ''' <summary>
    ''' Reports "Connection failed" when the socket connect fails and "Login failed" when the
    ''' connect works but authentication does not.
    ''' </summary>
    Public Function TestOutgoingCredentials() As MailServerConnectionInformation
        Dim SCI As MailServerConnectionInformation
        With SMTPCLient
            If .Connect = True Then
                If .AuthLogin = True Then
                    SCI = New MailServerConnectionInformation With {.Connected = True}
                Else
                    SCI = New MailServerConnectionInformation With {.Connected = False, .ErrorText = "Login failed"}
                End If

            Else
                SCI = New MailServerConnectionInformation With {.Connected = False, .ErrorText = "Connection failed"}
            End If
        End With
        Return SCI
    End Function
    Public Function TestGmailCredentials() As MailServerConnectionInformation

    End Function

    ''' <summary>
    ''' Fetches the full message list (GetMailList(False)) and keys each entry by its UniqueID. A
    ''' failed login returns Nothing, while an empty mailbox or a Nothing list from the client
    ''' returns an empty list, so callers must handle both cases.
    ''' </summary>
    Public Function ReceiveEmailIDs() As List(Of MailReceiveInformation)
        Dim MriList As New List(Of MailReceiveInformation)

        If EType = EMailType.POP3 Then
            With POP3CLient
                ' Logs in only when the client is disconnected, reusing an open POP3 session from
                ' an earlier call.
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim MList As New ArrayList
                MList = .GetMailList(False)
                If MList IsNot Nothing Then
                    For Each Mail As EMail In MList
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    Next
                End If
            End With
        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim MList As New ArrayList
                ' IMAP needs a selected folder before listing, so the inbox is selected each time
                ' after login.
                .SelectInbox()
                MList = .GetMailList(False)
                If MList IsNot Nothing Then
                    For Each Mail As EMail In MList
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    Next
                End If
                .Disconnect()
            End With
        End If

        Return MriList
    End Function

    ''' <summary>
    ''' Same flow as ReceiveEmailIDs but passes True to GetMailList, so the entries are built from
    ''' the header list instead. The result can feed ReceiveEmails, which fetches the full messages
    ''' by Id.
    ''' </summary>
    Public Function ReceiveEmailHeaders() As List(Of MailReceiveInformation)
        Dim MriList As New List(Of MailReceiveInformation)

        If EType = EMailType.POP3 Then
            With POP3CLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim MList As New ArrayList
                MList = .GetMailList(True)
                If MList IsNot Nothing Then
                    For Each Mail As EMail In MList
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    Next
                End If
            End With
        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim MList As New ArrayList
                .SelectInbox()
                MList = .GetMailList(True)
                If MList IsNot Nothing Then
                    For Each Mail As EMail In MList
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    Next
                End If
                .Disconnect()
            End With
        End If

        Return MriList
    End Function

    ''' <summary>
    ''' Fetches one message by the Id from an earlier list call. The returned Id is re-read from the
    ''' fetched mail's UniqueID rather than copied from the argument.
    ''' </summary>
    Public Function ReceiveEmail(Id As String) As MailReceiveInformation
        Dim MRI As MailReceiveInformation
        If EType = EMailType.POP3 Then
            With POP3CLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim Mail As New EMail
                Mail = .RetrieveMail(Id)
                MRI = New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail}
            End With
        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                Dim Mail As New EMail
                .SelectInbox()
                Mail = .RetrieveMail(Id)
                .Disconnect()
                MRI = New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail}
            End With
        End If
        Return MRI
    End Function
    ''' <summary>
    ''' Fetches each listed Id in order over one session. For IMAP the inbox is selected once before
    ''' the loop and the session is not disconnected at the end.
    ''' </summary>
    Public Function ReceiveEmails(EMailInfoList As List(Of MailReceiveInformation)) As List(Of MailReceiveInformation)
        Dim MriList As New List(Of MailReceiveInformation)
        If EType = EMailType.POP3 Then
            With POP3CLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                For Each EMailInfo In EMailInfoList
                    Dim Mail As New EMail
                    Mail = .RetrieveMail(EMailInfo.Id)
                    MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                Next
            End With
        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If

                .SelectInbox()
                For Each EMailInfo In EMailInfoList
                    Dim Mail As New EMail
                    Mail = .RetrieveMail(EMailInfo.Id)
                    MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                Next
            End With
        End If

        Return MriList
    End Function

    ''' <summary>
    ''' Returns False both for a failed login and for any exception during deletion. True means only
    ''' that no exception occurred.
    ''' </summary>
    Public Function RemoveEmail(Id As String) As Boolean
        Try
            If EType = EMailType.POP3 Then
                With POP3CLient
                    If .Status = SocketStatus.Disconnected Then
                        If Not .Login Then Return False
                    End If
                    .DeleteMail(Id)
                End With
            ElseIf EType = EMailType.IMAP Then
                With ImapCLient
                    If .Status = SocketStatus.Disconnected Then
                        If Not .Login Then Return False
                    End If
                    .SelectInbox()
                    .DeleteMail(Id)
                    .Disconnect()
                End With
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' POP3 deletes one message per call. IMAP builds a single comma-separated Id list and deletes
    ''' in one call. An empty input list still logs in, and for IMAP passes an empty string to
    ''' DeleteMails.
    ''' </summary>
    Public Function RemoveEmails(EMailList As List(Of MailReceiveInformation)) As Boolean
        Try
            If EType = EMailType.POP3 Then
                With POP3CLient
                    If .Status = SocketStatus.Disconnected Then
                        If Not .Login Then Return False
                    End If
                    For Each Info In EMailList
                        .DeleteMail(Info.Id)
                    Next
                End With
            ElseIf EType = EMailType.IMAP Then
                With ImapCLient
                    If .Status = SocketStatus.Disconnected Then
                        If Not .Login Then Return False
                    End If
                    Dim Ids As String = ""
                    For Each Info In EMailList
                        Ids &= Info.Id & ","
                    Next
                    ' Drops the trailing comma, for example "a,b," becomes "a,b". The check leaves
                    ' an empty string untouched, because Substring(0, -1) would throw.
                    If Ids <> "" Then Ids = Ids.Substring(0, Ids.Length - 1)
                    .SelectInbox()
                    .DeleteMails(Ids)
                    .Disconnect()
                End With
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Lists headers, deletes every message dated before the preservation cutoff, and returns the
    ''' deleted entries. A failed login returns Nothing. The IMAP branch does not disconnect
    ''' afterwards.
    ''' </summary>
    Public Function RemoveOldEmails() As List(Of MailReceiveInformation)
        Dim MriList As New List(Of MailReceiveInformation)
        If EType = EMailType.POP3 Then
            With POP3CLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If

                Dim MList As New ArrayList
                MList = .GetMailList(True)

                For Each Mail As EMail In MList
                    ' The cutoff moves with the current time. With EMailPreservationDays = 7 and
                    ' Now at day 10, 12:00, the cutoff is day 3, 12:00, so a mail from day 3,
                    ' 09:00 is deleted and one from day 3, 15:00 is kept.
                    If Mail.Date < Now.AddDays(-EMailPreservationDays) Then
                        .DeleteMail(Mail.UniqueID)
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    End If
                Next
            End With
        ElseIf EType = EMailType.IMAP Then
            With ImapCLient
                If .Status = SocketStatus.Disconnected Then
                    If Not .Login Then Return Nothing
                End If
                .SelectInbox()
                Dim MList As New ArrayList
                MList = .GetMailList(True)
                For Each Mail As EMail In MList
                    If Mail.Date < Now.AddDays(-EMailPreservationDays) Then
                        .DeleteMail(Mail.UniqueID)
                        MriList.Add(New MailReceiveInformation With {.Id = Mail.UniqueID, .Mail = Mail})
                    End If
                Next
            End With
        End If
        Return MriList
    End Function


#End Region

End Class
#End Region

''' <summary>
''' Result of a send attempt. ErrorText is empty on success, and Mail is set only when Sent is True.
''' </summary>
Public Class MailSendInformation
    Public Sub New()
        Sent = False
        ErrorText = ""
    End Sub
    Public Property Sent As Boolean = False
    Public Property ErrorText As String = ""
    Public Property Mail As MemoryStream
End Class

Public Class MailReceiveInformation
    Public Sub New()

    End Sub
    Public Property Id As String
    Public Property Mail As EMail
    ''' <summary>
    ''' Serializes Mail again on every read and returns a new byte array, so repeated reads cost
    ''' repeated work and reflect any later changes to Mail.
    ''' </summary>
    Public ReadOnly Property DataStream As Byte()
        Get
            Using MS As New MemoryStream
                Helpers.SerializeMailMessage(Mail, MS)
                MS.Position = 0
                Return MS.ToArray
            End Using
        End Get
    End Property
End Class

''' <summary>
''' Result of a credential test. ErrorText is left unset when Connected is True.
''' </summary>
Public Class MailServerConnectionInformation
    Public Property Connected As Boolean
    Public Property ErrorText As String
End Class

#Region "Gmail client"
Public Class GmailClient

End Class
#End Region
