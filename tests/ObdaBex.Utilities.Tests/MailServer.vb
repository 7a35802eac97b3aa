Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' The mail servers services.sh starts on loopback: any user name of centry.test signs in with
''' Password and gets a mailbox of its own, so each test takes a new name. Mail is put into a box
''' through Dovecot's LMTP (delivered when the call returns) and what Postfix delivered is read from
''' the box's Maildir.
''' </summary>
Public Module MailServer

    Public Const Host As String = "127.0.0.1"
    ''' <summary>The name the servers' certificate is made for (Mono checks names, not addresses).</summary>
    Public Const TlsHost As String = "localhost"
    Public Const Password As String = "centry-test"
    Public Const SmtpPort As Integer = 10025
    Public Const SmtpsPort As Integer = 10465
    Public Const Pop3Port As Integer = 10110
    Public Const ImapPort As Integer = 10143
    Private Const LmtpPort As Integer = 10024
    Private Const MailRoot As String = "/var/lib/centry-mailtest/mail"

    Public Function NewUser() As String
        Return "t" & Guid.NewGuid.ToString("N").Substring(0, 12)
    End Function

    Public Function Address(User As String) As String
        Return User & "@centry.test"
    End Function

    ''' <summary>
    ''' A plain text mail from desk@centry.test, dated When.
    ''' </summary>
    Public Function PlainMail(User As String, Subject As String, Body As String, Optional [When] As Date = Nothing) As String
        If [When] = Nothing Then [When] = Now
        Dim Offset As TimeSpan = New DateTimeOffset([When]).Offset
        Dim Zone As String = If(Offset < TimeSpan.Zero, "-", "+") & Offset.Duration.ToString("hhmm")
        Return "From: Desk <desk@centry.test>" & vbCrLf &
               "To: " & Address(User) & vbCrLf &
               "Subject: " & Subject & vbCrLf &
               "Date: " & [When].ToString("ddd, d MMM yyyy HH:mm:ss ", Globalization.CultureInfo.InvariantCulture) & Zone & vbCrLf &
               "Message-ID: <" & Guid.NewGuid.ToString("N") & "@centry.test>" & vbCrLf &
               "Content-Type: text/plain; charset=utf-8" & vbCrLf & vbCrLf &
               Body & vbCrLf
    End Function

    ''' <summary>
    ''' Delivers a message (CRLF lines, no line starting with ".") into User's box.
    ''' </summary>
    Public Sub Deliver(User As String, Message As String)
        Using Client As New TcpClient(Host, LmtpPort), Stream As NetworkStream = Client.GetStream(),
              Reader As New StreamReader(Stream), Writer As New StreamWriter(Stream) With {.NewLine = vbCrLf, .AutoFlush = True}
            Expect(Reader, "220")
            For Each Request In {"LHLO tests", "MAIL FROM:<desk@centry.test>", "RCPT TO:<" & Address(User) & ">", "DATA"}
                Writer.WriteLine(Request)
                Expect(Reader, If(Request = "DATA", "354", "250"))
            Next
            Writer.Write(Message & If(Message.EndsWith(vbCrLf), "", vbCrLf) & "." & vbCrLf)
            Expect(Reader, "250")
            Writer.WriteLine("QUIT")
        End Using
    End Sub

    Private Sub Expect(Reader As StreamReader, Code As String)
        Dim Line As String
        Do
            Line = Reader.ReadLine()
        Loop While Line IsNot Nothing AndAlso Line.Length > 3 AndAlso Line(3) = "-"c
        If Line Is Nothing OrElse Not Line.StartsWith(Code) Then Throw New IOException("LMTP: " & Line)
    End Sub

    ''' <summary>
    ''' The messages in User's box once there are Count of them (Postfix delivers a moment after
    ''' the send), oldest first.
    ''' </summary>
    Public Function WaitForMails(User As String, Count As Integer) As List(Of String)
        Dim Box As String = Path.Combine(MailRoot, User)
        For Attempt As Integer = 1 To 100
            If Directory.Exists(Box) Then
                Dim Files = {"new", "cur"}.SelectMany(Function(d) Directory.GetFiles(Path.Combine(Box, d))).OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).ToList
                If Files.Count >= Count Then Return Files.Select(Function(f) File.ReadAllText(f)).ToList
            End If
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("no " & Count & " mails for " & User)
    End Function

End Module
