' Builds EMail objects and converts them to and from the XML form of
' ObdaBex.Utilities.XMLMail.Message. PrepareMail fills an EMail from plain strings.
' SerializeMailMessage maps an EMail onto the XML message: it splits semicolon-separated address
' lists into address and display name, base64-encodes linked resources and writes the XML into a
' MemoryStream rewound to position 0. DeserializeMailMessage reads that stream back into an EMail,
' rebuilding the alternate view, its linked resources and the attachments. A round trip keeps
' addresses but not display names or the in-reply-to value, and it restores only what the XML
' holds.
Imports System
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Web
Imports System.Xml
Imports System.Net.Mail
Imports ObdaBex.Functions
Imports System.Net.Mime

Public Module Helpers

    Private invalidMail As Boolean = False

    ''' <summary>
    ''' Rewinds the stream before copying, so the result is the full content whatever position
    ''' earlier reads left behind. The stream must be seekable, and it is left positioned at its
    ''' end.
    ''' </summary>
    Private Function ReadWholeStream(s As Stream) As Byte()
        s.Position = 0
        Using copy As New MemoryStream
            s.CopyTo(copy)
            Return copy.ToArray
        End Using
    End Function

    ''' <summary>
    ''' Copies each argument onto a new EMail and stamps Date with the local current time.
    ''' Attachments are added one by one to the EMail's own Attachments collection, so the passed
    ''' list itself is not kept, and Nothing adds none.
    ''' </summary>
    Public Function PrepareMail(From As String, [To] As String, CC As String, BCC As String, Subject As String, Body As String, BodyHTML As String, Optional Attachments As List(Of MailAttachment) = Nothing, Optional AltView As AlternateView = Nothing, Optional ReplyTo As String = "", Optional InReplyTo As String = "") As EMail

        Dim mail As New EMail

        With mail
            .To = [To]
            .Cc = CC
            .Bcc = BCC
            .Date = Now()
            .Subject = Subject
            .Body = Body
            .BodyHTML = BodyHTML
            .From = From
            .ReplyTo = ReplyTo
            .InReplyTo = InReplyTo
            .AltView = AltView


            If Attachments IsNot Nothing Then

                For Each att As MailAttachment In Attachments
                    .Attachments.Add(att)

                Next
            End If

        End With

        Return mail

    End Function

    ''' <summary>
    ''' Returns Nothing for a Nothing mail without touching ms. Otherwise the XML is written into
    ''' ms, which is created here when the caller passes Nothing and reaches the caller through
    ''' ByRef. The same stream is returned rewound to 0 for reading.
    ''' </summary>
    Public Function SerializeMailMessage(mail As EMail, ByRef ms As MemoryStream) As MemoryStream

        If mail Is Nothing Then
            Return Nothing
        End If

        'Genera xml di testata
        Dim xmlMail As New ObdaBex.Utilities.XMLMail.Message

        If mail.From <> Nothing Then
            If mail.From.Contains("<") And mail.From.Contains(">") Then
                xmlMail.From_address = mail.From.Substring(mail.From.IndexOf("<") + 1, mail.From.Length - mail.From.IndexOf("<") - 2).Trim
                xmlMail.From_name = mail.From.Substring(0, mail.From.IndexOf("<")).Trim
            Else
                xmlMail.From_address = mail.From.Trim
                xmlMail.From_name = ""
            End If
        End If

        If mail.ReplyTo <> Nothing Then
            If mail.ReplyTo.Contains("<") And mail.ReplyTo.Contains(">") Then
                ' Only the address is kept for the reply-to; any display name is dropped.
                xmlMail.Reply_to_address = mail.ReplyTo.Substring(mail.ReplyTo.IndexOf("<") + 1, mail.ReplyTo.Length - mail.ReplyTo.IndexOf("<") - 2).Trim
            Else
                xmlMail.Reply_to_address = mail.ReplyTo.Trim
            End If
        End If

        If mail.To <> Nothing Then

            Dim Recipients As New List(Of Utilities.XMLMail.Recipient)
            xmlMail.Recipients = New Utilities.XMLMail.Recipients
            xmlMail.Recipients.Recipient = New List(Of Utilities.XMLMail.Recipient)


            ' Each semicolon-separated entry is parsed the same way as From, and only entries
            ' whose address passes IsValidEmail are kept.
            For Each m As String In mail.To.Split(";")

                Dim r As Utilities.XMLMail.Recipient = New Utilities.XMLMail.Recipient

                Dim tmpRecipient As String = m.Trim

                If tmpRecipient.Contains("<") And tmpRecipient.Contains(">") Then
                    r.To_address = tmpRecipient.Substring(tmpRecipient.IndexOf("<") + 1, tmpRecipient.Length - tmpRecipient.IndexOf("<") - 2).Trim
                    r.To_name = tmpRecipient.Substring(0, tmpRecipient.IndexOf("<")).Trim
                Else
                    r.To_address = tmpRecipient.Trim
                    r.To_name = ""
                End If

                If r.To_address.IsValidEmail Then
                    Recipients.Add(r)
                End If

            Next

            ' Replaces the empty list set above, so when no entry passes, Recipients still exists
            ' and holds an empty list.
            xmlMail.Recipients.Recipient = Recipients

        End If

        If mail.Cc <> Nothing Then

            Dim Cc_Recipients As New List(Of ObdaBex.Utilities.XMLMail.Cc_recipient)
            xmlMail.Cc_recipients = New ObdaBex.Utilities.XMLMail.Cc_recipients
            xmlMail.Cc_recipients.Cc_recipient = New List(Of ObdaBex.Utilities.XMLMail.Cc_recipient)


            ' Unlike To, Cc entries are not checked with IsValidEmail, so every piece becomes a
            ' recipient, including an empty one after a trailing ";".
            For Each m As String In mail.Cc.Split(";")

                Dim r As ObdaBex.Utilities.XMLMail.Cc_recipient = New ObdaBex.Utilities.XMLMail.Cc_recipient

                Dim tmpRecipient As String = m.Trim

                If tmpRecipient.Contains("<") And tmpRecipient.Contains(">") Then
                    r.Cc_to_address = tmpRecipient.Substring(tmpRecipient.IndexOf("<") + 1, tmpRecipient.Length - tmpRecipient.IndexOf("<") - 2).Trim
                    r.Cc_to_name = tmpRecipient.Substring(0, tmpRecipient.IndexOf("<")).Trim
                Else
                    r.Cc_to_address = tmpRecipient.Trim
                    r.Cc_to_name = ""
                End If

                Cc_Recipients.Add(r)

            Next

            xmlMail.Cc_recipients.Cc_recipient = Cc_Recipients

        End If

        If mail.Bcc <> Nothing Then
            Dim Bcc_Recipients As New List(Of ObdaBex.Utilities.XMLMail.Bcc_recipient)
            xmlMail.Bcc_recipients = New ObdaBex.Utilities.XMLMail.Bcc_recipients
            xmlMail.Bcc_recipients.Bcc_recipient = New List(Of ObdaBex.Utilities.XMLMail.Bcc_recipient)


            ' Bcc entries are parsed like Cc, also without address validation.
            For Each m As String In mail.Bcc.Split(";")

                Dim r As ObdaBex.Utilities.XMLMail.Bcc_recipient = New ObdaBex.Utilities.XMLMail.Bcc_recipient

                Dim tmpRecipient As String = m.Trim

                If tmpRecipient.Contains("<") And tmpRecipient.Contains(">") Then
                    r.Bcc_to_address = tmpRecipient.Substring(tmpRecipient.IndexOf("<") + 1, tmpRecipient.Length - tmpRecipient.IndexOf("<") - 2).Trim
                    r.Bcc_to_name = tmpRecipient.Substring(0, tmpRecipient.IndexOf("<")).Trim
                Else
                    r.Bcc_to_address = tmpRecipient.Trim
                    r.Bcc_to_name = ""
                End If

                Bcc_Recipients.Add(r)

            Next

            xmlMail.Bcc_recipients.Bcc_recipient = Bcc_Recipients

        End If


        xmlMail.Subject = mail.Subject

        xmlMail.Body_type = mail.ConvertContentTypeToString(mail.ContentType)


        ' A mail without UniqueID gets a fresh GUID as Message_ID on every call, so serializing
        ' the same outgoing mail twice yields two different IDs.
        If mail.UniqueID <> Nothing Then ' Se è una mail in entrata leggo dal file imap, e prendo il body originale

            xmlMail.Body = mail.Body
            xmlMail.BodyHTML = mail.BodyHTML
            xmlMail.Direction = "IN"
            xmlMail.Message_ID = mail.UniqueID


        Else 'altrimenti leggo dalla stringa del campo body, che è già un testo semplice

            ' IIf evaluates both branches; BodyOriginal is used whenever it is not empty.
            xmlMail.Body = IIf(mail.BodyOriginal <> "", mail.BodyOriginal, mail.Body)
            xmlMail.BodyHTML = mail.BodyHTML
            xmlMail.Direction = "OUT"
            xmlMail.Message_ID = System.Guid.NewGuid.ToString

        End If


        ' An explicit Direction on the mail overrides the IN or OUT chosen from UniqueID.
        If Not String.IsNullOrEmpty(mail.Direction) Then
            xmlMail.Direction = mail.Direction
        End If

        xmlMail.Timestamp = DBNullStr(mail.Date)

        ' Each linked resource is stored in full as base64 with its ContentId and media type,
        ' which is what DeserializeMailMessage needs to rebuild it.
        If mail.AltView IsNot Nothing Then

            xmlMail.Alternate_view = New ObdaBex.Utilities.XMLMail.Alternate_view
            xmlMail.Alternate_view.Linked_resources = New ObdaBex.Utilities.XMLMail.Linked_resources
            xmlMail.Alternate_view.Linked_resources.Linked_resource = New List(Of ObdaBex.Utilities.XMLMail.Linked_resource)

            ' The whole stream is read from its start, so the array holds exactly Length bytes.
            Dim alternateViewByteArray() As Byte = ReadWholeStream(mail.AltView.ContentStream)

            xmlMail.Alternate_view.Content_type = mail.AltView.ContentType.MediaType
            ' The view is decoded with the charset its content type names, or UTF-8 when none is named.
            xmlMail.Alternate_view.Html_text = EMail.TextOf(alternateViewByteArray, mail.AltView.ContentType.CharSet)

            For Each linkedResource As LinkedResource In mail.AltView.LinkedResources

                Dim r As ObdaBex.Utilities.XMLMail.Linked_resource = New ObdaBex.Utilities.XMLMail.Linked_resource
                r.File_id = linkedResource.ContentId
                r.File_type = linkedResource.ContentType.MediaType
                ' Length is read before ReadWholeStream moves the position. Both cover the whole
                ' stream, because ReadWholeStream rewinds first.
                r.File_size = linkedResource.ContentStream.Length

                Dim LinkedResourceByteArray() As Byte = ReadWholeStream(linkedResource.ContentStream)
                r.File_data_base64 = Convert.ToBase64String(LinkedResourceByteArray)

                xmlMail.Alternate_view.Linked_resources.Linked_resource.Add(r)

            Next

        End If

        ' Count is converted to Boolean, so any nonzero count enters the block.
        If mail.Attachments.Count Then

            xmlMail.Attachments = New ObdaBex.Utilities.XMLMail.Attachments
            xmlMail.Attachments.Attachment = New List(Of ObdaBex.Utilities.XMLMail.Attachment)

            For Each Att As MailAttachment In mail.Attachments

                Dim tmpAtt As New ObdaBex.Utilities.XMLMail.Attachment
                ' Only the file-name part is stored, so a path such as C:\tmp\a.pdf becomes a.pdf.
                tmpAtt.Filename = Path.GetFileName(Att.FileName)

                ' A non-empty ContentTransferEncoding is written to Mime as it is. Otherwise a
                ' value is derived from the file name by ConvertContentTypeToString.
                If Att.ContentTransferEncoding <> "" Then
                    tmpAtt.Mime = Att.ContentTransferEncoding
                Else
                    tmpAtt.Mime = mail.ConvertContentTypeToString(Att.FileName.ToString)
                End If

                tmpAtt.Content_base64 = Att.Content
                tmpAtt.File_size = Att.FileSize.ToString
                tmpAtt.Content_ID = Att.ContentID

                xmlMail.Attachments.Attachment.Add(tmpAtt)

            Next

        End If

        If ms Is Nothing Then
            ms = New MemoryStream
        End If

        ' The serializer writes at the stream's current position, so a passed stream that already
        ' holds data gets the XML after that data. Rewinding afterwards makes the caller read from
        ' the start, old data included.
        Dim xs As New Serialization.XmlSerializer(GetType(ObdaBex.Utilities.XMLMail.Message))
        xs.Serialize(ms, xmlMail)

        ms.Position = 0
        Return ms

    End Function

    ''' <summary>
    ''' Reads one XML Message from the stream's current position, which SerializeMailMessage leaves
    ''' at 0, and builds a new EMail. A Nothing stream gives Nothing, and malformed XML raises the
    ''' serializer's exception.
    ''' </summary>
    Public Function DeserializeMailMessage(ByRef ms As MemoryStream) As EMail

        If ms Is Nothing Then
            Return Nothing
        End If

        Dim xs As New Serialization.XmlSerializer(GetType(ObdaBex.Utilities.XMLMail.Message))

        Dim xmlMail As ObdaBex.Utilities.XMLMail.Message = CType(xs.Deserialize(ms), ObdaBex.Utilities.XMLMail.Message)

        Dim mail As New EMail

        mail.From = xmlMail.From_address
        ' Without a stored reply-to, the reply-to falls back to the sender's address.
        If xmlMail.Reply_to_address <> "" Then
            mail.ReplyTo = xmlMail.Reply_to_address
        Else
            mail.ReplyTo = xmlMail.From_address
        End If

        mail.InReplyTo = ""

        mail.Subject = xmlMail.Subject
        ' Message_ID becomes UniqueID, and the XML's Direction is not restored. An outgoing mail
        ' therefore comes back with its generated GUID as UniqueID, and SerializeMailMessage would
        ' then mark it IN unless Direction is set again.
        mail.UniqueID = xmlMail.Message_ID
        ' An unparseable timestamp leaves Date at DateTime.MinValue, because TryParse sets its
        ' output on failure too.
        Date.TryParse(xmlMail.Timestamp, mail.Date)

        If xmlMail.Recipients IsNot Nothing Then
            If xmlMail.Recipients.Recipient IsNot Nothing Then
                ' Addresses are joined with ";" and the final separator is removed, so a@x and b@y
                ' give "a@x;b@y", and an empty list gives "".
                mail.To = ""
                For Each recipient As ObdaBex.Utilities.XMLMail.Recipient In xmlMail.Recipients.Recipient
                    mail.To &= recipient.To_address & ";"
                Next
                If mail.To.Length > 0 Then
                    mail.To = mail.To.Remove(mail.To.Length - 1)
                End If
            Else
                mail.To = ""
            End If
        End If

        If xmlMail.Cc_recipients IsNot Nothing Then
            If xmlMail.Cc_recipients.Cc_recipient IsNot Nothing Then
                mail.Cc = ""
                ' Cc and Bcc keep the trailing ";" after the last address, as in "c@x;".
                For Each recipient As ObdaBex.Utilities.XMLMail.Cc_recipient In xmlMail.Cc_recipients.Cc_recipient
                    mail.Cc &= recipient.Cc_to_address & ";"
                Next
            Else
                mail.Cc = ""
            End If
        End If

        If xmlMail.Bcc_recipients IsNot Nothing Then
            If xmlMail.Bcc_recipients.Bcc_recipient.Count > 0 Then
                mail.Bcc = ""
                For Each recipient As ObdaBex.Utilities.XMLMail.Bcc_recipient In xmlMail.Bcc_recipients.Bcc_recipient
                    mail.Bcc &= recipient.Bcc_to_address & ";"
                Next
            Else
                mail.Bcc = ""
            End If
        End If

        mail.Body = xmlMail.Body
        mail.BodyHTML = xmlMail.BodyHTML

        If xmlMail.Body_type <> Nothing Then
            mail.ContentType = mail.GetContentTypeFromString(xmlMail.Body_type)
        Else
            mail.ContentType = EMail.MailContentType.UnknownOrDefault
        End If

        If xmlMail.Alternate_view IsNot Nothing Then

            Dim currentAlternateView As AlternateView

            ' The view is rebuilt from the stored text and media type. Each stored linked resource
            ' is decoded from base64 into its own MemoryStream and attached under its original
            ' ContentId, so cid: references in the HTML still match.
            currentAlternateView = AlternateView.CreateAlternateViewFromString(xmlMail.Alternate_view.Html_text, New ContentType(xmlMail.Alternate_view.Content_type))


            If xmlMail.Alternate_view.Linked_resources.Linked_resource IsNot Nothing Then
                For Each linkedResource As ObdaBex.Utilities.XMLMail.Linked_resource In xmlMail.Alternate_view.Linked_resources.Linked_resource

                    Dim LinkedResourceByteArray(linkedResource.File_size - 1) As Byte


                    LinkedResourceByteArray = System.Convert.FromBase64String(linkedResource.File_data_base64)

                    Dim stream As MemoryStream = New MemoryStream(LinkedResourceByteArray)

                    Dim ContentLinkedResource As New LinkedResource(stream, linkedResource.File_type)
                    ContentLinkedResource.ContentId = linkedResource.File_id

                    currentAlternateView.LinkedResources.Add(ContentLinkedResource)


                Next
            End If

            mail.AltView = currentAlternateView


        End If
        If xmlMail.Attachments IsNot Nothing Then

            If xmlMail.Attachments.Attachment IsNot Nothing Then
                For Each currentAtt As ObdaBex.Utilities.XMLMail.Attachment In xmlMail.Attachments.Attachment
                    Dim tmpAtt As New MailAttachment
                    ' Only the file name, base64 content and content ID come back; Mime and
                    ' File_size in the XML are not read here.
                    tmpAtt.FileName = currentAtt.Filename

                    tmpAtt.Content = currentAtt.Content_base64
                    tmpAtt.ContentID = currentAtt.Content_ID

                    mail.Attachments.Add(tmpAtt)
                Next
            End If
        End If
        Return mail

    End Function


End Module
