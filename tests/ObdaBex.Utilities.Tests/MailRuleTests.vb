Imports System.IO
Imports System.Net.Mail
Imports ObdaBex.Utilities
Imports Xunit

''' <summary>
''' The rules under the mail jobs that need no server: reading header fields, content types, and
''' the XMLMail form a mail is stored in.
''' </summary>
Public Class MailRuleTests

    <Fact> Public Sub SplitHeader_ReadsFoldedEncodedFieldsAndSplitsTheAddresses()
        ' The header starts with an IMAP FETCH response line, which must not become a field. The
        ' To value is folded onto a continuation line that starts with a space.
        Dim Mail As New EMail With {.Header =
            "* 3 FETCH (UID 7 BODY[HEADER] {300}" & vbCrLf &
            "From: =?utf-8?B?QW5hIMSMYXI=?= <ana@centry.test>" & vbCrLf &
            "To: ""Doe, John"" <john@centry.test>," & vbCrLf &
            " mia@centry.test" & vbCrLf &
            "Subject: =?utf-8?Q?Ra=C4=8Dun?= =?utf-8?Q?_broj_5?=" & vbCrLf &
            "Date: Mon, 7 Dec 2026 14:05:09 +0100 (CET)" & vbCrLf &
            "Message-ID: <m1@centry.test>" & vbCrLf}

        Mail.SplitHeader()

        Assert.Equal("Ana Čar <ana@centry.test>", Mail.From)
        ' Addresses are joined with ";". The comma inside the quoted name is not a separator, and
        ' the folded part is joined to the field.
        Assert.Equal("""Doe, John"" <john@centry.test>;mia@centry.test", Mail.To)
        ' Two adjacent encoded-words are joined without the whitespace between them, and "_" in a
        ' Q word stands for a space.
        Assert.Equal("Račun broj 5", Mail.Subject)
        ' 14:05 at +0100 is 13:05 UTC, and the result is expected in local time.
        Assert.Equal(New DateTimeOffset(2026, 12, 7, 13, 5, 9, TimeSpan.Zero).LocalDateTime, Mail.Date)
        Assert.Equal("<m1@centry.test>", Mail.MessageID)
    End Sub

    <Theory>
    <InlineData("text/plain", EMail.MailContentType.TextPlain, "text/plain")>
    <InlineData("Text/HTML; charset=utf-8", EMail.MailContentType.TextHTML, "text/html")>
    <InlineData("multipart/alternative; boundary=""b""", EMail.MailContentType.MultipartAlternative, "multipart/alternative")>
    <InlineData("application/pdf", EMail.MailContentType.UnknownOrDefault, "")>
    Public Sub ContentType_IsReadFromAndWrittenAsItsMediaType(Read As String, Type As EMail.MailContentType, Written As String)
        Dim Mail As New EMail

        ' Reading ignores case and the parameters after ";". An unknown type such as
        ' application/pdf gives UnknownOrDefault.
        Assert.Equal(Type, Mail.GetContentTypeFromString(Read))
        ' Writing gives only the lower-case media type, and an empty string for UnknownOrDefault.
        Assert.Equal(Written, Mail.ConvertContentTypeToString(Type))
    End Sub

    ''' <summary>
    ''' What MailCommit stores and MailSend and the mail window read back; only addresses come back,
    ''' and To keeps only valid ones.
    ''' </summary>
    <Fact> Public Sub SerializeMailMessage_IsReadBackByDeserializeMailMessage()
        Dim View As AlternateView = AlternateView.CreateAlternateViewFromString("<img src=""cid:image0""/>", Text.Encoding.UTF8, "text/html")
        View.LinkedResources.Add(New LinkedResource(New MemoryStream({1, 2, 3}), "image/png") With {.ContentId = "image0"})
        Dim Attachment As New MailAttachment With {.FileName = Path.Combine("docs", "offer.pdf"), .Content = Convert.ToBase64String({9, 8, 7, 6}), .ContentID = "a1"}
        ' To mixes a named address, a bare word and a trailing ";" to show which parts survive
        ' storing.
        Dim Sent As EMail = Helpers.PrepareMail("Desk <desk@centry.test>", "Ana <ana@centry.test>;no-address;", "cc@centry.test", "", "Reminder",
                                                "Text", "<p>Html</p>", New List(Of MailAttachment) From {Attachment}, View, "", "")
        Sent.ContentType = EMail.MailContentType.html

        Dim Stored As MemoryStream = Helpers.SerializeMailMessage(Sent, Nothing)
        Dim Read As EMail = Helpers.DeserializeMailMessage(Stored)

        Assert.Equal("desk@centry.test", Read.From)
        Assert.Equal("desk@centry.test", Read.ReplyTo)
        ' Only the address of the named recipient comes back; "no-address" is dropped.
        Assert.Equal("ana@centry.test", Read.To)
        ' Cc comes back with a trailing ";", unlike To.
        Assert.Equal("cc@centry.test;", Read.Cc)
        Assert.Equal({"Reminder", "Text", "<p>Html</p>"}, {Read.Subject, Read.Body, Read.BodyHTML})
        Assert.Equal(EMail.MailContentType.TextHTML, Read.ContentType)
        ' The dates are compared as strings, so they only need to agree to the precision of
        ' ToString.
        Assert.Equal(Sent.Date.ToString(), Read.Date.ToString())
        Assert.True(Guid.TryParse(Read.UniqueID, Nothing))
        Dim Back As MailAttachment = Assert.Single(Read.Attachments)
        ' The attachment's folder is dropped and only the file name is kept. The content and the
        ' content id come back unchanged.
        Assert.Equal({"offer.pdf", Attachment.Content, "a1"}, {Back.FileName, Back.Content, Back.ContentID})
        Dim Resource As LinkedResource = Assert.Single(Read.AltView.LinkedResources)
        Assert.Equal("image0", Resource.ContentId)
        ' The linked image comes back with its 3 bytes and its content id.
        Assert.Equal(3, Resource.ContentStream.Length)
    End Sub

    ''' <summary>
    ''' Storing keeps a named recipient written with a space before the ";", and the whole view text
    ''' in its own charset each time the mail is stored; a mail stored without a valid To reads back.
    ''' </summary>
    <Fact> Public Sub SerializeMailMessage_StoresEveryRecipientAndTheWholeViewEachTime()
        Dim Html As String = "Café à Noël"
        ' The view is written in iso-8859-1 with accented letters, to check that storing reads it
        ' in its own charset.
        Dim View As AlternateView = AlternateView.CreateAlternateViewFromString(Html, Text.Encoding.GetEncoding("iso-8859-1"), "text/html")
        Dim Sent As EMail = Helpers.PrepareMail("desk@centry.test", "Ana <ana@centry.test> ;mia@centry.test", "", "", "Reminder", "Text", Html, Nothing, View)
        Dim Serializer As New System.Xml.Serialization.XmlSerializer(GetType(XMLMail.Message))

        ' The mail is stored twice, to show that storing does not use up the view: the second copy
        ' must still hold the whole text.
        For Each Time In {1, 2}
            Dim Stored As MemoryStream = Helpers.SerializeMailMessage(Sent, Nothing)
            Assert.Equal(Html, CType(Serializer.Deserialize(Stored), XMLMail.Message).Alternate_view.Html_text)
            ' Deserialize has read the stream to its end, so it is rewound before reading it
            ' again.
            Stored.Position = 0
            ' The space before ";" is dropped, and both recipients come back as plain addresses.
            Assert.Equal("ana@centry.test;mia@centry.test", Helpers.DeserializeMailMessage(Stored).To)
        Next
        Sent.To = "no-address"
        ' A mail whose To holds no valid address still reads back, with an empty To.
        Assert.Equal("", Helpers.DeserializeMailMessage(Helpers.SerializeMailMessage(Sent, Nothing)).To)
    End Sub

End Class
