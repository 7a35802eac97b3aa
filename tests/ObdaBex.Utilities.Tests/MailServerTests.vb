Imports System.IO
Imports System.Net.Mail
Imports System.Net.Sockets
Imports ObdaBex.Utilities
Imports Xunit

''' <summary>
''' The mail jobs of Centry's mail module (005 Media/Mail) against Postfix and Dovecot on loopback
''' (services.sh), called the way the module calls them.
''' </summary>
Public Class MailServerTests

    ''' <summary>
    ''' Builds a reader of User's box over plain text. IMAP goes to ImapPort and every other type to
    ''' Pop3Port. Pass defaults to the password the servers accept for any user name, so a test
    ''' passes "wrong" only when it wants the sign-in to fail.
    ''' </summary>
    Private Shared Function Incoming(Type As EMailType, User As String, Optional Pass As String = MailServer.Password) As EMailCommunicator
        Dim Communicator As New EMailCommunicator(Type)
        Communicator.SetIncomingProperties(Host, User, Pass, If(Type = EMailType.IMAP, ImapPort, Pop3Port), EncryptedConnectionType.None)
        Return Communicator
    End Function

    ''' <summary>
    ''' MailCommit stores the mail as XMLMail and MailSend sends the stored stream.
    ''' </summary>
    <Fact> Public Sub SendEMail_SendsTheStoredHtmlMailWithItsAttachment()
        ' A new user name gives a box of its own, so WaitForMails(User, 1) below can only find
        ' this test's mail.
        Dim User As String = NewUser()
        ' A new folder under the temp path lets the file keep the plain name "offer.pdf", which
        ' the delivered source is then searched for.
        Dim FilePath As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"), "offer.pdf")
        Directory.CreateDirectory(Path.GetDirectoryName(FilePath))
        ' 3000 bytes that run through 0..255 again and again cover every byte value. In base64
        ' they come to 4000 characters, which the mail spreads over several lines; see the last
        ' assertion.
        Dim Bytes As Byte() = Enumerable.Range(0, 3000).Select(Function(i) CByte(i Mod 256)).ToArray
        File.WriteAllBytes(FilePath, Bytes)
        Dim Attachment As New MailAttachment With {.FilePath = FilePath}
        Attachment.GenerateBase64ContentFromFile()
        Dim Html As String = "<p>Dear <b>debtor</b></p>"
        ' The HTML goes in twice: as the HTML body string and as a UTF-8 text/html alternate view.
        Dim View As AlternateView = AlternateView.CreateAlternateViewFromString(Html, Text.Encoding.UTF8, "text/html")
        Dim Mail As EMail = Helpers.PrepareMail("desk@centry.test", Address(User), "", "", "Payment reminder", "Dear debtor", Html,
                                                New List(Of MailAttachment) From {Attachment}, View, "desk@centry.test", "")
        Mail.ContentType = EMail.MailContentType.html
        ' The mail is serialized into a stream, and it is this stream, not the EMail object, that
        ' SendEMail gets. So the send goes through a serialize and read-back round trip.
        Dim Stored As New MemoryStream
        Helpers.SerializeMailMessage(Mail, Stored)

        Dim Communicator As New EMailCommunicator()
        ' The server signs in any user name with Password, so "desk" needs no set-up. The plain
        ' SMTP port is used with no encryption.
        Communicator.SetOutgoingProperties(Host, "desk", MailServer.Password, SmtpPort, EncryptedConnectionType.None)
        Dim Result As MailSendInformation = Communicator.SendEMail(Stored)

        ' ErrorText is the assertion message, so a failed send reports its reason.
        Assert.True(Result.Sent, Result.ErrorText)
        ' Postfix delivers a moment after the send returns, so the source is polled from the
        ' Maildir rather than read at once.
        Dim Source As String = WaitForMails(User, 1)(0)
        Assert.Contains("Subject: Payment reminder", Source)
        Assert.Contains("offer.pdf", Source)
        Assert.Contains(Html, Source)
        ' CRLF and bare LF are both stripped before the search, because the 4000 base64 characters
        ' are split across lines in the source.
        Assert.Contains(Convert.ToBase64String(Bytes), Source.Replace(vbCrLf, "").Replace(vbLf, ""))
    End Sub

    <Fact> Public Sub SimpleSenders_SendPlainMails()
        Dim User As String = NewUser()
        Dim Sender As New SMTP()

        ' The first sender is given only the host, the second also SmtpPort; QuickiEMail returns
        ' whether it sent.
        Sender.BrainDeadSimpleEmailSend("desk@centry.test", Address(User), "First", "Body one", Host)
        Assert.True(Sender.QuickiEMail("desk@centry.test", Address(User), "Second", "Body two", Host, SmtpPort))

        ' Arrival order is not relied on: Assert.Single with a predicate checks that each subject
        ' appears in exactly one of the two messages.
        Dim Sources As List(Of String) = WaitForMails(User, 2)
        Assert.Single(Sources, Function(s) s.Contains("Subject: First"))
        Assert.Single(Sources, Function(s) s.Contains("Subject: Second"))
    End Sub

    ''' <summary>
    ''' Four cases: the right and a wrong password, once on the plain SMTP port by address, once on
    ''' the SMTPS port with SSL by TlsHost, the name the certificate is made for. Each case signs in
    ''' under a fresh name.
    ''' </summary>
    <Theory>
    <InlineData(Host, SmtpPort, EncryptedConnectionType.None, MailServer.Password, True)>
    <InlineData(Host, SmtpPort, EncryptedConnectionType.None, "wrong", False)>
    <InlineData(TlsHost, SmtpsPort, EncryptedConnectionType.SSL, MailServer.Password, True)>
    <InlineData(TlsHost, SmtpsPort, EncryptedConnectionType.SSL, "wrong", False)>
    Public Sub TestOutgoingCredentials_SignsInThroughSMTPClient(Server As String, Port As Integer, Encryption As EncryptedConnectionType, Pass As String, Expected As Boolean)
        Dim Communicator As New EMailCommunicator()
        Communicator.SetOutgoingProperties(Server, NewUser(), Pass, Port, Encryption)

        Dim Info As MailServerConnectionInformation = Communicator.TestOutgoingCredentials()

        ' Only a wrong password can make Connected false here, since any user name is accepted.
        Assert.Equal(Expected, Info.Connected)
    End Sub

    ''' <summary>
    ''' A client made for the STARTTLS port signs in there, and again after QUIT.
    ''' </summary>
    <Fact> Public Sub SMTPClient_SignsInWithStartTlsAndAgainAfterQuit()
        ' TLS on SmtpPort, not SmtpsPort: the connection starts plain and is upgraded.
        ' AuthHostName must be TlsHost for the certificate name check to pass.
        Dim Client As New SMTPClient(TlsHost, NewUser(), MailServer.Password, SmtpPort) With {
            .AuthHostName = TlsHost, .EncryptionType = EncryptedConnectionType.TLS}

        ' The same client object runs two full sessions, so Connect must work again after the Quit
        ' of the first.
        For Each Session In {1, 2}
            Assert.True(Client.Connect())
            Assert.True(Client.AuthLogin())
            Assert.True(Client.Quit())
        Next
    End Sub

    <Theory>
    <InlineData(EMailType.POP3)>
    <InlineData(EMailType.IMAP)>
    Public Sub IncomingMail_IsListedFetchedAndDeleted(Type As EMailType)
        Dim User As String = NewUser()
        ' Deliver returns only once the mail is in the box, so both mails are there before any
        ' listing. "First" is delivered before "Second", which the order checks below rely on.
        Deliver(User, PlainMail(User, "First", "Body one"))
        Deliver(User, PlainMail(User, "Second", "Body two"))
        Dim Communicator As EMailCommunicator = Incoming(Type, User)

        Assert.True(Communicator.TestIncomingCredentials().Connected)
        Dim Ids As List(Of MailReceiveInformation) = Communicator.ReceiveEmailIDs()
        Assert.Equal(2, Ids.Count)
        ' The first id yields "First", so the listing follows delivery order.
        Dim One As MailReceiveInformation = Communicator.ReceiveEmail(Ids(0).Id)
        Assert.Equal(Ids(0).Id, One.Id)
        Assert.Equal("First", One.Mail.Subject)
        ' PlainMail ends the body with CRLF, and the received body keeps it.
        Assert.Equal("Body one" & vbCrLf, One.Mail.Body)
        Dim Many As List(Of MailReceiveInformation) = Communicator.ReceiveEmails(Ids)
        ' ReceiveEmails returns the mails in the order of the ids it is given.
        Assert.Equal({"First", "Second"}, Many.Select(Function(m) m.Mail.Subject))
        ' One mail is removed by id, the other through the list form, so both removal paths are
        ' exercised.
        Assert.True(Communicator.RemoveEmail(Ids(0).Id))
        Assert.True(Communicator.RemoveEmails(New List(Of MailReceiveInformation) From {Ids(1)}))

        ' A fresh communicator opens a new session, so the empty result reflects the server, not a
        ' list held by the first communicator.
        Assert.Empty(Incoming(Type, User).ReceiveEmailIDs())
    End Sub

    <Theory>
    <InlineData(EMailType.POP3)>
    <InlineData(EMailType.IMAP)>
    Public Sub TestIncomingCredentials_FailsWithAWrongPassword(Type As EMailType)
        Dim Info As MailServerConnectionInformation = Incoming(Type, NewUser(), "wrong").TestIncomingCredentials()

        Assert.False(Info.Connected)
        ' The exact text "Login failed" is checked, for POP3 and IMAP alike.
        Assert.Equal("Login failed", Info.ErrorText)
    End Sub

    <Fact> Public Sub RemoveOldEmails_DeletesTheMailsOlderThanThePreservationDays()
        Dim User As String = NewUser()
        ' With 7 preservation days, the mail dated 8 days back is past the limit and the one dated
        ' 6 days back is inside it. PlainMail writes these dates into the Date header.
        Deliver(User, PlainMail(User, "Old", "a", Now.AddDays(-8)))
        Deliver(User, PlainMail(User, "Recent", "b", Now.AddDays(-6)))
        Dim Communicator As EMailCommunicator = Incoming(EMailType.POP3, User)
        Communicator.EMailPreservationDays = 7

        Dim Removed As List(Of MailReceiveInformation) = Communicator.RemoveOldEmails()

        Assert.Equal({"Old"}, Removed.Select(Function(m) m.Mail.Subject))
        ' The remaining mail is checked from a new POP3 session, through headers only.
        Assert.Equal({"Recent"}, Incoming(EMailType.POP3, User).ReceiveEmailHeaders().Select(Function(m) m.Mail.Subject))
    End Sub

    ''' <summary>
    ''' Each IMAP listing on one communicator starts afresh: an earlier listing neither comes back
    ''' in the next one nor, without dates, counts as old for RemoveOldEmails.
    ''' </summary>
    <Fact> Public Sub ImapListings_OnOneCommunicator_StartFromAnEmptyList()
        Dim User As String = NewUser()
        Deliver(User, PlainMail(User, "Old", "a", Now.AddDays(-8)))
        Deliver(User, PlainMail(User, "Today", "b"))
        Dim Communicator As EMailCommunicator = Incoming(EMailType.IMAP, User)
        Communicator.EMailPreservationDays = 7

        ' Listing twice on one communicator still gives 2, not 4, so each listing starts from an
        ' empty list.
        Assert.Equal(2, Communicator.ReceiveEmailIDs().Count)
        Assert.Equal(2, Communicator.ReceiveEmailIDs().Count)
        ' Only "Old" is removed after the two listings: the mail of today is within the 7 days.
        Assert.Equal({"Old"}, Communicator.RemoveOldEmails().Select(Function(m) m.Mail.Subject))
    End Sub

    ''' <summary>
    ''' Another session marks two of three mails read after A's SELECT, so Dovecot tells A of their
    ''' \Seen flags in untagged FETCH lines within its UID SEARCH reply: A still lists each mail once.
    ''' </summary>
    <Fact> Public Sub ImapListing_AfterAnotherSessionReadMails_ListsEachMailOnce()
        Dim User As String = NewUser()
        ' In a new box the three mails get the UIDs 1, 2 and 3.
        For Each Subject In {"One", "Two", "Three"}
            Deliver(User, PlainMail(User, Subject, "b"))
        Next
        Dim A As New ImapClient(Host, User, MailServer.Password, False, ImapPort)
        Assert.True(A.Login())
        ' A selects the inbox before the flags change, so Dovecot reports the change to A later,
        ' inside its next reply.
        A.SelectInbox()
        ' ImapReply runs in a separate session and marks UIDs 1 and 2 as seen.
        ImapReply(User, "UID STORE 1:2 +FLAGS (\Seen)")

        ' Each UID must appear exactly once, even though the untagged FETCH lines name mails 1 and
        ' 2 a second time.
        Assert.Equal({"1", "2", "3"}, A.GetMailList(False).Cast(Of EMail).Select(Function(m) m.UniqueID))
        A.Disconnect()
    End Sub

    ''' <summary>
    ''' Listing the ids reads no mail: an unread mail stays unread on the server.
    ''' </summary>
    <Fact> Public Sub ImapIdListing_LeavesUnreadMailUnread()
        Dim User As String = NewUser()
        Deliver(User, PlainMail(User, "Unread", "b"))

        ' Listing the ids goes through the communicator's own session.
        Assert.Single(Incoming(EMailType.IMAP, User).ReceiveEmailIDs())

        ' The check runs in a new session. ImapReply joins lines with LF, so "* SEARCH 1" plus LF
        ' means UID 1 alone is still unseen.
        Assert.Contains("* SEARCH 1" & vbLf, ImapReply(User, "UID SEARCH UNSEEN"))
    End Sub

    ''' <summary>
    ''' Sends Command in a session of its own with User's INBOX selected and returns its reply lines.
    ''' </summary>
    Private Shared Function ImapReply(User As String, Command As String) As String
        ' Reply is emptied before each request, so only the reply to Command is returned.
        Dim Reply As String = ""
        Using Client As New TcpClient(Host, ImapPort), Stream As NetworkStream = Client.GetStream(),
              Reader As New StreamReader(Stream), Writer As New StreamWriter(Stream) With {.NewLine = vbCrLf, .AutoFlush = True}
            ' Skips the server greeting.
            Reader.ReadLine()
            ' Tags a, b and c. Request.Substring(0, 2) is the tag plus a space, so reading stops
            ' at the tagged completion line, not at the untagged "* " lines before it.
            For Each Request In {"a LOGIN " & User & " " & MailServer.Password, "b SELECT INBOX", "c " & Command}
                Writer.WriteLine(Request)
                Reply = ""
                Dim Line As String
                Do
                    Line = Reader.ReadLine()
                    ' A Nothing line, when the connection closes, also ends the loop; it adds an
                    ' empty line to Reply.
                    Reply &= Line & vbLf
                Loop Until Line Is Nothing OrElse Line.StartsWith(Request.Substring(0, 2))
            Next
        End Using
        Return Reply
    End Function

    ''' <summary>
    ''' A mail made by EncodeMail and read back by the POP3 client keeps the attachment's bytes,
    ''' name and Content-ID and the non-ASCII subject.
    ''' </summary>
    <Fact> Public Sub EncodeMail_AttachmentsComeBackByteForByte()
        Dim User As String = NewUser()
        ' 1001 bytes of (i*7) mod 256. Since 7 is odd, each run of 256 takes every value once. As
        ' 1001 = 333*3 + 2, the base64 ends with one "=" of padding.
        Dim Bytes As Byte() = Enumerable.Range(0, 1001).Select(Function(i) CByte((i * 7) Mod 256)).ToArray
        ' The non-ASCII subject and, below, file name make EncodeMail encode its headers.
        Dim Mail As New EMail With {.From = "Desk <desk@centry.test>", .To = Address(User), .Subject = "Račun č. 5", .Body = "Prilog"}
        Mail.Attachments.Add(New MailAttachment With {.FileName = "račun.pdf", .Content = Convert.ToBase64String(Bytes), .ContentID = "inv5"})
        Mail.EncodeMail()
        ' The source EncodeMail built goes straight into the box over LMTP, bypassing SMTP.
        Deliver(User, Mail.SourceCode)

        Dim Communicator As EMailCommunicator = Incoming(EMailType.POP3, User)
        ' The box is new, so the first id is the only mail.
        Dim Received As EMail = Communicator.ReceiveEmail(Communicator.ReceiveEmailIDs()(0).Id).Mail

        Assert.Equal("Račun č. 5", Received.Subject)
        Assert.Equal("Prilog", Received.Body)
        Dim Attachment As MailAttachment = Assert.Single(Received.Attachments)
        Assert.Equal("račun.pdf", Attachment.FileName)
        Assert.Equal("inv5", Attachment.ContentID)
        Assert.Equal(Bytes, Convert.FromBase64String(Attachment.Content))
        ' The content type is looked up from the received file name through the sent mail.
        Assert.Equal("application/pdf", Mail.ConvertContentTypeToString(Attachment.FileName))
    End Sub

End Class
