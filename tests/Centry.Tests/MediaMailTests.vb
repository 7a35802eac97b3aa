Imports System.Reflection
Imports Centry
Imports ObdaBex.Utilities
Imports Xunit

''' <summary>
''' The answers frmMediaMail builds for a received mail: to whom a reply, a reply to all and a
''' forward go, what they carry, and the mail text the compose window exports for sending.
''' </summary>
Public Class MediaMailTests

    Private Shared Function Received() As frmMediaMail
        Return New frmMediaMail With {
            .From = "Ana Kovač <ana@example.com>", .ReplyTo = "",
            .Recipients = "desk@centry.local;""Horvat, Ivo"" <ivo@example.com>;ANA@example.com;",
            .Subject = "Ponuda", .BodyHTML = "<p>Pozdrav</p>", .Direction = "IN",
            .Attachments = New List(Of MailAttachment) From {New MailAttachment With {.FileName = "ponuda.pdf", .Content = "JVBERg=="}}}
    End Function

    <Fact>
    Public Sub AnswersGoToTheSenderOrAllAndAForwardCarriesTheAttachments()
        Using mail = Received()
            Assert.Equal("ana@example.com", mail.AnswerRecipients(EMailOption.Reply, "desk@centry.local"))
            Assert.Equal("ana@example.com;ivo@example.com", mail.AnswerRecipients(EMailOption.ReplyAll, "desk@centry.local"))
            Assert.Equal("", mail.AnswerRecipients(EMailOption.Forward, "desk@centry.local"))
            Assert.Null(mail.AnswerAttachments(EMailOption.ReplyAll))
            Assert.Equal("ponuda.pdf", mail.AnswerAttachments(EMailOption.Forward).Single.FileName)
            mail.ReplyTo = "office@example.com"
            Assert.Equal("office@example.com", mail.AnswerRecipients(EMailOption.Reply, "desk@centry.local"))
        End Using
    End Sub

    ''' <summary>
    ''' The compose window of a reply puts "RE:" before the subject and the quoted text below a
    ''' separator; what it exports for sending carries both, and inline images go by content id.
    ''' </summary>
    <Theory>
    <InlineData(EMailOption.Reply, "RE: Ponuda")>
    <InlineData(EMailOption.Forward, "FW: Ponuda")>
    Public Sub TheComposeWindowQuotesTheOriginalBelowTheAnswer(answer As EMailOption, subject As String)
        Using compose As New frmMediaMail With {.Subject = "Ponuda", .BodyHTML = "<p>Pozdrav</p><img src=""data:image/png;base64," & BlankPng() & """/>", .MailOption = answer, .Direction = "OUT"}
            GetType(frmMediaMail).GetMethod("InitializeControls", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(compose, Nothing)
            compose.RC.Document.AppendText("Hvala")
            Dim exporter As New RichEditMailMessageExporter(compose.RC)

            Assert.Equal(subject, compose.EmailSubject.Text)
            Assert.Matches("(?s)^\s+Pozdrav\s*Hvala$", exporter.GetText())
            Assert.Matches("(?s)<table.*Pozdrav.*<img src=""cid:image0""/>.*Hvala", exporter.GetHtmlText())
        End Using
    End Sub

    Private Shared Function BlankPng() As String
        Using bmp As New Drawing.Bitmap(2, 2), ms As New IO.MemoryStream
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

End Class
