' Sends email through System.Net.Mail in three ways of growing detail: a bare send with only a
' host, a quick send that adds port, SSL and credentials and reports a Boolean, and a full send
' that builds a MailMessage with UTF-8 text, split recipient lists, an optional alternate view and
' decoded attachments, returning a status string. The two richer methods share one credential
' rule: if the user name and password are both empty, the client's default credentials are used,
' and if only the user name is empty, the sender address becomes the login name. No state is kept
' between calls, since each call builds its own client.
Imports System.IO
Imports ObdaBex.Functions
Imports System.Net.Mail

Public Class SMTP
    ''' <summary>
    ''' No port, encryption or credentials are set here, so the client's defaults apply, and any
    ''' send exception reaches the caller.
    ''' </summary>
    Sub BrainDeadSimpleEmailSend(strFrom As String, strTo As String, strSubject As String, strBody As String, smtpHost As String)
        Dim smtpObj As Net.Mail.SmtpClient = New Net.Mail.SmtpClient(smtpHost)
        smtpObj.Send(strFrom, strTo, strSubject, strBody)
    End Sub

    Function QuickiEMail(strFrom As String, strTo As String, strSubject As String, strBody As String, smtpHost As String,
                      Optional smtpPort As Integer = 25,
                      Optional UseEncryption As Boolean = False,
                      Optional SSLUsername As String = Nothing,
                      Optional SSLPassword As String = Nothing,
                      Optional SSLDomain As String = Nothing) As Boolean
        ' Every failure inside, from building the client to the send itself, is shown in a message
        ' box and becomes a False result, so callers learn only success or failure.
        Try
            Dim smtp As Net.Mail.SmtpClient = New Net.Mail.SmtpClient(smtpHost, smtpPort)
            smtp.EnableSsl = UseEncryption
            ' Credentials are set only when encryption is on, so with it off the send goes out
            ' with no login.
            If (UseEncryption) Then
                'Set encrypted login values
                If (Len(SSLUsername) = 0 AndAlso Len(SSLPassword) = 0) Then           'Use default credentials
                    smtp.UseDefaultCredentials = True
                Else
                    'Allow for a blank username but still use an SSL password
                    If (Len(SSLUsername) = 0) Then
                        ' Len treats Nothing as zero, so a Nothing user name also lands here, and
                        ' a password given without a user name logs in as strFrom.
                        smtp.Credentials = New Net.NetworkCredential(strFrom, SSLPassword, SSLDomain)
                    Else
                        smtp.Credentials = New Net.NetworkCredential(SSLUsername, SSLPassword, SSLDomain)
                    End If
                End If
            End If
            smtp.Send(strFrom, strTo, strSubject, strBody)
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Mail Send Error")
            Return False
        End Try

        Return True
    End Function

    Function SendEMail(strFrom As String, strTo As String, strSubject As String, strBody As String, IsHTML As Boolean, smtpHost As String,
                      Optional AltView As AlternateView = Nothing,
                      Optional strCC As String = Nothing, Optional strBcc As String = Nothing,
                      Optional ByVal Attachments As List(Of MailAttachment) = Nothing,
                      Optional smtpPort As Integer = 25,
                      Optional UseEncryption As Boolean = False,
                      Optional Username As String = Nothing,
                      Optional Password As String = Nothing,
                      Optional SSLDomain As String = Nothing) As String

        ' Everything built in the With block is outside the Try, so a malformed address or bad
        ' attachment content throws to the caller instead of coming back as a message.
        Dim objMsg As MailMessage = New MailMessage()

        'Now create the email message
        With objMsg
            'Handle use of encoding
            .BodyEncoding = System.Text.Encoding.UTF8
            .SubjectEncoding = System.Text.Encoding.UTF8
            'The From address for the email message.
            .From = New MailAddress(strFrom)
            .ReplyToList.Add(New MailAddress(strFrom))

            'Add the To: recipients
            Dim arRecipients() As String = Split(strTo, ";")
            For i = 0 To UBound(arRecipients)
                If (Len(Trim(arRecipients(i))) <> 0) Then
                    .To.Add(Trim(arRecipients(i)))
                End If
            Next

            'Build the message
            .Subject = strSubject
            .Body = strBody
            .IsBodyHtml = IsHTML

            If (AltView IsNot Nothing) Then
                .AlternateViews.Add(AltView)
            End If

            'Add the CC: recipients
            If (Len(strCC) <> 0) Then
                arRecipients = Split(strCC, ";")
                For i = 0 To UBound(arRecipients)
                    If (Len(Trim(arRecipients(i))) <> 0) Then
                        .CC.Add(Trim(arRecipients(i)))
                    End If
                Next
            End If

            'Add the Bcc: recipients
            If (Len(strBcc) <> 0) Then
                arRecipients = Split(strBcc, ";")
                For i = 0 To UBound(arRecipients)
                    If (Len(Trim(arRecipients(i))) <> 0) Then
                        .Bcc.Add(Trim(arRecipients(i)))
                    End If
                Next
            End If

            If (Attachments IsNot Nothing AndAlso Attachments.Count > 0) Then
                For Each Att In Attachments
                    ' Entries with an empty file name are skipped even if they have content.
                    If (Len(Att.FileName) <> 0) Then
                        Dim ms = New MemoryStream()
                        ' Content must be base64 text; anything else raises FormatException from
                        ' here, outside the Try.
                        Dim bytes = Convert.FromBase64String(Att.Content)
                        ms.Write(bytes, 0, bytes.Length)
                        ' The write leaves the position at the end, and the attachment reads from
                        ' the current position, so without the rewind it would be empty.
                        ms.Position = 0
                        .Attachments.Add(New System.Net.Mail.Attachment(ms, Att.FileName))
                    End If
                Next
            End If

        End With

        Try
            ' Named in full: a bare SmtpClient is this project's own SMTPClient (VB ignores case).
            Dim smtp As Net.Mail.SmtpClient = New Net.Mail.SmtpClient(smtpHost, smtpPort)
            smtp.EnableSsl = UseEncryption
            ' Unlike QuickiEMail, credentials are set even when encryption is off, but that branch
            ' passes no domain.
            If (UseEncryption) Then
                'Set encrypted login values
                If (Len(Username) = 0 AndAlso Len(Password) = 0) Then           'Use default credentials
                    smtp.UseDefaultCredentials = True
                Else
                    'Allow for a blank username but still use an SSL password
                    If (Len(Username) = 0) Then
                        smtp.Credentials = New Net.NetworkCredential(strFrom, Password, SSLDomain)
                    Else
                        smtp.Credentials = New Net.NetworkCredential(Username, Password, SSLDomain)
                    End If
                End If
            Else
                'Set login values
                If (Len(Username) = 0 AndAlso Len(Password) = 0) Then           'Use default credentials
                    smtp.UseDefaultCredentials = True
                Else
                    'Allow for a blank username but still use a password
                    If (Len(Username) = 0) Then
                        smtp.Credentials = New Net.NetworkCredential(strFrom, Password)
                    Else
                        smtp.Credentials = New Net.NetworkCredential(Username, Password)
                    End If
                End If
            End If
            smtp.Send(objMsg)
        Catch ex As Exception
            ' Failures come back as the exception text, so a caller must compare the result with
            ' "EMail Sent" to detect success.
            Return ex.Message
        End Try

        Return "EMail Sent"
    End Function

End Class
