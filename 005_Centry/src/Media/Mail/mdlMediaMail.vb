' Composes, stores and sends outgoing e-mail, and also tests mailbox credentials and deletes
' messages from the incoming mailbox. MailPrepareWithWindow and SendMultiDocumentEmail show
' frmMediaMail and export the edited content as plain text, HTML and embedded images, then hand
' these to MailCommit. MailCommit builds the message with inline images, serializes it to a file,
' records it through EmailAdd or EmailUpdate inside a transaction, and then calls MailSend.
' MailSend reads that stored file back and sends it through an EMailCommunicator set up from
' ConfigSettings, then records and logs the outcome. The shared emailCommunicator is rebuilt by
' each method that uses it, so it must be configured in the same method before any call on it.
Imports Centry.ModelSettings
Imports Centry.FileSystem
Imports System.IO
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports System.Collections.Generic
Imports DevExpress.Office.Utils
Imports DevExpress.XtraRichEdit.API.Native
Imports ObdaBex.Utilities

Namespace Media.Mail
Module mdlMediaMail

    ''' <summary>
    ''' Shared by TestIncomingCredentials, TestOutgoingCredentials, MailSend and MailDelete; each
    ''' one assigns a new instance and sets its properties before using it, so no configuration
    ''' carries over from an earlier call.
    ''' </summary>
    Private emailCommunicator As EMailCommunicator

    ''' <summary>
    ''' Has an empty body, so it returns Nothing for every input.
    ''' </summary>
    Function MailPrepare(ByVal Person As Long?, ByVal MailTo As String, ByVal Subject As String, ByVal Message As String, Optional ByVal ParentId As Long? = Nothing) As Long()

    End Function

    ''' <summary>
    ''' Copies every argument onto the form and lets the user edit the mail. On OK it returns
    ''' MailCommit's result; on cancel it returns Nothing. MailDate, Direction, From and ReplyTo
    ''' reach the form only; MailCommit gets the form's own address, subject and attachments.
    ''' </summary>
    Function MailPrepareWithWindow(Optional ByVal PersonId As Long? = Nothing, Optional ByVal DocumentId As Long? = Nothing, Optional ByVal ParentObjectId As Long? = Nothing, Optional ByVal PersonDataId As Long? = Nothing, Optional ByVal ParentId As Long? = Nothing, Optional ByVal Recipients As String = "", Optional ByVal Subject As String = "", Optional ByVal Body As String = "", Optional ByVal BodyHTML As String = "", Optional ByVal From As String = "", Optional ByVal ReplyTo As String = "", Optional ByVal MailOption As EMailOption = EMailOption.None, Optional ByVal Direction As String = "", Optional ByVal Attachments As List(Of MailAttachment) = Nothing, Optional ByVal MailDate As DateTime = Nothing) As Long()

        Dim Frm As New frmMediaMail With {.DocumentId = DocumentId, .PersonId = PersonId, .ParentObjectId = ParentObjectId, .PersonDataId = PersonDataId, .Recipients = Recipients, .Subject = Subject, .Body = Body, .BodyHTML = BodyHTML, .From = From, .MailOption = MailOption, .ReplyTo = ReplyTo, .Direction = Direction, .Attachments = Attachments, .MailDate = MailDate}

        ' Runs only after the object initializer has set all of the form's properties.
        Frm.Initialize()

        If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Exporter As New RichEditMailMessageExporter(Frm.RC)
            ' Takes every image in the whole document range; MailCommit links them in this order
            ' to the cid numbers found in the HTML.
            Dim Image As ReadOnlyDocumentImageCollection = CType(Frm.RC.Document, SubDocument).Images.Get(CType(Frm.RC.Document, SubDocument).Range)

            ' The MailId argument is left empty, so MailCommit always adds a new record here
            ' rather than updating one.
            Return MailCommit(PersonId, DocumentId, Frm.Email, Frm.EmailSubject.Text, Exporter.GetText(), Exporter.GetHtmlText(), Frm.Attachments, Image, ParentId, , ParentObjectId)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Only the content-type label changes: Exif and MemoryBmp are labelled as Png, and every other
    ''' format is kept. The bytes are still taken in the raw format.
    ''' </summary>
    Private Function GetActualImageFormat(ByVal _officeImageFormat As DevExpress.Office.Utils.OfficeImageFormat) As DevExpress.Office.Utils.OfficeImageFormat
        If _officeImageFormat = DevExpress.Office.Utils.OfficeImageFormat.Exif OrElse _officeImageFormat = DevExpress.Office.Utils.OfficeImageFormat.MemoryBmp Then
            Return DevExpress.Office.Utils.OfficeImageFormat.Png
        End If
        Return _officeImageFormat
    End Function

    ''' <summary>
    ''' Joins every run of digits and parses the result, so "image12" gives 12 and "a1b2" gives 12.
    ''' A value with no digits leaves an empty string, and Convert.ToInt32 then throws
    ''' FormatException, which MailCommit's Catch handles.
    ''' </summary>
    Private Function GetNumFromString(ByVal value As String) As Integer

        Dim NumeString As String = String.Empty
        Dim EvaluateString As MatchCollection = Regex.Matches(value, "\d+")

        For Each sNum As Match In EvaluateString
            NumeString += sNum.ToString()
        Next

        Return Convert.ToInt32(NumeString)

    End Function

    ''' <summary>
    ''' Builds one message, stores it, records it and sends it. With MailId set, the existing file
    ''' is rewritten, EmailUpdate runs, the mail is resent and an empty array is returned. Without
    ''' MailId, a new file is saved, EmailAdd runs with direction OUT, and the returned array holds
    ''' the new id. Any exception rolls back an open transaction, is reported through Errors.Message
    ''' and makes the function return Nothing.
    ''' </summary>
    Function MailCommit(ByVal Person As Long?, ByVal DocumentId As Long?, ByVal MailTo As String, ByVal Subject As String, ByVal Body As String, ByVal BodyHTML As String, Optional ByVal Attachments As List(Of MailAttachment) = Nothing, Optional ByVal mailImages As ReadOnlyDocumentImageCollection = Nothing, Optional ByVal ParentId As Long? = Nothing, Optional ByVal MailId As Long? = Nothing, Optional ByVal ParentObjectId As Long? = Nothing) As Long()

        Try
            Dim NewMailId As Long?
            Dim Result As New List(Of Long)
            Dim fileId As Long
            Dim Sett As ConfigSettings = GetConfigSettings(Nothing)

            Dim emailBody As String
            Dim imageName As String = ""
            Dim indexStart As Integer
            Dim imageIndex As Integer


            emailBody = BodyHTML
            ' Only the first img tag is inspected; its cid number sets the starting number for the
            ' ContentIds of the linked images.
            indexStart = emailBody.IndexOf("<img src=")

            Dim SqlUpd As String = ""

            If indexStart <> -1 Then
                ' Takes the text from just after "<" up to "/>". For `<img src="cid:image3" />`
                ' this gives `img src="cid:image3" `.
                imageName = emailBody.Substring(indexStart + 1, emailBody.IndexOf("/>", indexStart + 1) - indexStart - 1)
                indexStart = imageName.IndexOf("cid:")
                ' Continuing that example, "cid:" is at 9 and the closing quote at 19, so the
                ' length is 19-9-4=6, the slice is "image3", and imageIndex becomes 3.
                imageIndex = GetNumFromString(imageName.Substring(indexStart + 4, imageName.IndexOf(""""c, indexStart + 1) - indexStart - 4))
            Else
                ' With no img tag, numbering starts at image0.
                imageIndex = 0
            End If
            ' The HTML view carries the images as linked resources, so the cid references in the
            ' HTML resolve inside the message.
            Dim view As AlternateView = AlternateView.CreateAlternateViewFromString(BodyHTML, System.Text.Encoding.UTF8, "text/html")

            ' Each image gets ContentId imageN, with N counting up from the first cid number. With
            ' a first tag of cid:image3 and three images, the ids are image3, image4 and image5.
            ' They match the HTML only if its cid numbers run consecutively in the collection's
            ' order.
            For Each oneImage As DocumentImage In mailImages
                Dim imgData As String = String.Format("image{0}", imageIndex)
                Dim imageByteArray As Byte() = Nothing

                imageByteArray = oneImage.Image.GetImageBytesSafe(oneImage.Image.RawFormat)

                ' The content type comes from the mapped format, while the bytes above keep the
                ' raw format.
                Dim typeOfImage As String = OfficeImage.GetContentType(GetActualImageFormat(oneImage.Image.RawFormat))
                Dim imageStream As New MemoryStream(imageByteArray)
                Dim imgAtt As New LinkedResource(imageStream, typeOfImage)
                imgAtt.ContentId = imgData
                view.LinkedResources.Add(imgAtt)
                imageIndex = imageIndex + 1
            Next

            Dim thisEmail As EMail = Helpers.PrepareMail(Sett.MailEmail, MailTo, "", "", Subject, Body, BodyHTML, Attachments, view, Sett.MailEmail, "")

            ' In VB a string compared with Nothing is compared with an empty string, so an empty
            ' HTML body also keeps the default content type.
            If BodyHTML <> Nothing Then
                thisEmail.ContentType = EMail.MailContentType.html
            End If

            Dim MailContent As New MemoryStream

            ' The serialized stream becomes the stored file, and MailSend later sends exactly this
            ' file.
            Helpers.SerializeMailMessage(thisEmail, MailContent)


            Dim dbpar As DatabaseLayerParameter()
            dbpar = Nothing

            ' Update path: the record's existing file name and True are passed to SaveFile. The
            ' new path passes an empty name and False, and its return value becomes file_id.
            If MailId.HasValue Then
                dbpar = Nothing
                AddDabaseLayerParameter(dbpar, "id", Types.DatabaseLayerDBType.Number, MailId)

                SqlUpd = "SELECT f.file_name FROM Files f inner join Communication c on c.file_id = f.id WHERE c.id=@id"

                Dim dr As DataRow = Common.GetDataRow(SqlUpd, dbpar)

                SaveFile(MailContent, FileType.EMAIL, "", System.IO.Path.GetFileName(dr("file_name")), True)

            Else
                fileId = SaveFile(MailContent, FileType.EMAIL, "", "", False)
            End If

            ' Looks up the document_person link for this document and person pair; a result of 0
            ' is stored as NULL in document_person_id below.
            SqlUpd = "SELECT id from document_person where document_id = " & Functions.DBNullLong(DocumentId) & " and person_id = " & Functions.DBNullLong(Person)
            Dim documentPersonId As Long = Functions.DBNullLong(Common.GetSingleValue(SqlUpd))

            Dim EmailAddress As String = ""

            If thisEmail.To.Contains("<") And thisEmail.To.Contains(">") Then
                EmailAddress = thisEmail.To.Substring(thisEmail.To.IndexOf("<") + 1, thisEmail.To.Length - thisEmail.To.IndexOf("<") - 2).Trim
            Else
                EmailAddress = thisEmail.To.Trim
            End If

            ' The transaction covers only the EmailAdd or EmailUpdate call. The file is saved
            ' before it starts, and sending happens after commit, so a failed send leaves the
            ' record in place.
            Common.BeginTransaction()

            dbpar = Nothing
            'person
            AddDabaseLayerParameter(dbpar, "person_id", Types.DatabaseLayerDBType.Number, If(Person.HasValue, Person.Value, DBNull.Value))
            AddDabaseLayerParameter(dbpar, "address", Types.DatabaseLayerDBType.String, If(EmailAddress Is Nothing, DBNull.Value, EmailAddress))
            AddDabaseLayerParameter(dbpar, "document_id", Types.DatabaseLayerDBType.Number, If(DocumentId.HasValue, DocumentId.Value, DBNull.Value))
            AddDabaseLayerParameter(dbpar, "document_person_id", Types.DatabaseLayerDBType.Number, IIf(documentPersonId <> 0, documentPersonId, DBNull.Value))

            AddDabaseLayerParameter(dbpar, "from_to", Types.DatabaseLayerDBType.String, MailTo)
            AddDabaseLayerParameter(dbpar, "subject", Types.DatabaseLayerDBType.String, Subject)
            AddDabaseLayerParameter(dbpar, "message", Types.DatabaseLayerDBType.String, Body)
            AddDabaseLayerParameter(dbpar, "message_html", Types.DatabaseLayerDBType.String, BodyHTML)
            AddDabaseLayerParameter(dbpar, "parent_id", Types.DatabaseLayerDBType.Number, If(ParentId.HasValue, ParentId.Value, DBNull.Value))
            AddDabaseLayerParameter(dbpar, "send_receive_date", Types.DatabaseLayerDBType.DateTime, thisEmail.Date)
            AddDabaseLayerParameter(dbpar, "parent_object_id", Types.DatabaseLayerDBType.Number, If(ParentObjectId.HasValue, ParentObjectId.Value, DBNull.Value))


            ' Update passes mail_id and keeps the id it was given. Add passes the new file_id with
            ' direction OUT, and GetIdFromTable reads the created id from the procedure's result.
            If MailId.HasValue Then

                AddDabaseLayerParameter(dbpar, "mail_id", Types.DatabaseLayerDBType.Number, MailId)

                Common.ExecuteProc("EmailUpdate", dbpar)

                NewMailId = MailId

            Else
                AddDabaseLayerParameter(dbpar, "file_id", Types.DatabaseLayerDBType.Number, fileId)
                AddDabaseLayerParameter(dbpar, "direction", Types.DatabaseLayerDBType.String, "OUT")

                NewMailId = GetIdFromTable(Common.ExecuteProc("EmailAdd", dbpar))

            End If

            Common.CommitTransaction()

            ' Sending happens only after commit, so MailSend finds the committed row and its file.
            If NewMailId IsNot Nothing Then

                If MailId.HasValue Then
                    MailSend(NewMailId, True)
                Else
                    Result.Add(NewMailId)
                    MailSend(NewMailId)
                End If
            End If

            Return Result.ToArray

        Catch ex As Exception
            If Common.GetTransaction IsNot Nothing Then Common.RollbackTransaction()
            Errors.Message(ex, True)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Protocol "IMAP" selects IMAP, and any other text, including "POP3", selects POP3. Encryption
    ''' "SSL" or "TLS" selects that type and anything else selects None. The comparisons are exact
    ''' and case-sensitive. Returns the Connected flag of the test result.
    ''' </summary>
    Function TestIncomingCredentials(IncomingServer As String, IncomingPort As String, UserName As String, Password As String,
                        IncomingProtocol As String, IncomingEncryption As String) As Boolean

        Dim IncomingProtocolT As EMailType
        Dim InsecureConnectionTypeT As EncryptedConnectionType

        If IncomingProtocol = "IMAP" Then
            IncomingProtocolT = EMailType.IMAP
        ElseIf IncomingProtocol = "POP3" Then
            IncomingProtocolT = EMailType.POP3
        Else
            IncomingProtocolT = EMailType.POP3
        End If

        If IncomingEncryption = "SSL" Then
            InsecureConnectionTypeT = EncryptedConnectionType.SSL
        ElseIf IncomingEncryption = "TLS" Then
            InsecureConnectionTypeT = EncryptedConnectionType.TLS
        Else
            InsecureConnectionTypeT = EncryptedConnectionType.None
        End If

        emailCommunicator = New EMailCommunicator(IncomingProtocolT)
        emailCommunicator.SetIncomingProperties(IncomingServer, UserName, Password, IncomingPort, InsecureConnectionTypeT)

        Return emailCommunicator.TestIncomingCredentials().Connected

    End Function

    ''' <summary>
    ''' Maps encryption the same way as the incoming test, configures a fresh outgoing communicator
    ''' and returns whether the test connected.
    ''' </summary>
    Public Function TestOutgoingCredentials(OutgoingServer As String, OutgoingPort As String, UserName As String, Password As String,
                                        OutgoingEncryption As String) As Boolean

        Dim InsecureConnectionTypeT As EncryptedConnectionType

        If OutgoingEncryption = "SSL" Then
            InsecureConnectionTypeT = EncryptedConnectionType.SSL
        ElseIf OutgoingEncryption = "TLS" Then
            InsecureConnectionTypeT = EncryptedConnectionType.TLS
        Else
            InsecureConnectionTypeT = EncryptedConnectionType.None
        End If

        emailCommunicator = New EMailCommunicator()
        emailCommunicator.SetOutgoingProperties(OutgoingServer, UserName, Password, OutgoingPort, InsecureConnectionTypeT)
        Dim result = emailCommunicator.TestOutgoingCredentials()

        Return result.Connected

    End Function

    ''' <summary>
    ''' Returns MailId unchanged on every path. The mail is sent only when MailSendService is "C"
    ''' and a Communication row joined to its file exists; otherwise the function returns without
    ''' touching the database.
    ''' </summary>
    Public Function MailSend(ByVal MailId As Long, Optional ByVal Resend As Boolean = False) As Long?

        Dim MyMailId As Long? = MailId
        Dim Sql As String
        Dim Par As DatabaseLayerParameter() = Nothing
        Dim thisEmail As EMail

        Dim Sett As ConfigSettings = GetConfigSettings(Nothing)

        Dim InsecureConnectionTypeT As EncryptedConnectionType

        If Sett.MailOutgoingEncryption = "SSL" Then
            InsecureConnectionTypeT = EncryptedConnectionType.SSL
        ElseIf Sett.MailOutgoingEncryption = "TLS" Then
            InsecureConnectionTypeT = EncryptedConnectionType.TLS
        Else
            InsecureConnectionTypeT = EncryptedConnectionType.None
        End If

        ' The communicator is configured before the early returns, so it is replaced even when
        ' nothing is sent.
        emailCommunicator = New EMailCommunicator()
        emailCommunicator.SetOutgoingProperties(Sett.MailOutgoingServer, Sett.MailEmail, Sett.MailPassword, Sett.MailOutgoingServerPort, InsecureConnectionTypeT)

        If MyMailId Is Nothing Then
            Return MyMailId
        End If

        If Not Sett.MailSendService = "C" Then
            Return MyMailId
        End If
        Par = Nothing
        AddDabaseLayerParameter(Par, "id", Types.DatabaseLayerDBType.Number, MyMailId)

        Sql = "SELECT * FROM Files f inner join Communication c on c.file_id = f.id WHERE c.id=@id"
        Dim MailRow As DataRow = Common.GetDataRow(Sql, Par)

        If MailRow Is Nothing Then

            Return MyMailId

        End If

        ' Reads the whole stored file into memory; the Integer conversion limits files to
        ' Integer.MaxValue bytes.
        Dim Stream As New BinaryReader(System.IO.File.OpenRead(MakePathString(MailRow("file_name").ToString(), "")))
        Dim MyMessage() As Byte = Stream.ReadBytes(CInt(Stream.BaseStream.Length))
        Dim MessageStream As New IO.MemoryStream(MyMessage, 0, MyMessage.Length)

        ' The MemoryStream wraps the same buffer, so Write rewrites identical bytes but moves
        ' Position to the end; that is why Position is reset to 0 before sending.
        MessageStream.Write(MyMessage, 0, MyMessage.Length)

        ' The "I" entry is logged before the send attempt, so it appears even when sending fails.
        CreateCommunicationLog("I", "Sending email", MyMailId)

        MessageStream.Position = 0

        Dim result As MailSendInformation = emailCommunicator.SendEMail(MessageStream)

        MessageStream.Close()

        Stream.Close()


        ' Success marks the row through CommunicationProcessed. Failure stores the error text
        ' through CommunicationError, logs an "E" entry and shows the user the case number, the
        ' person name and the error text. The case number and name are looked up from the mail
        ' row's document_id and person_id.
        If result.Sent = True Then
            Par = Nothing
            AddDabaseLayerParameter(Par, "id", Types.DatabaseLayerDBType.Number, MyMailId)
            Common.ExecuteProc("CommunicationProcessed", Par)
            CreateCommunicationLog("I", "Email sent", MyMailId)
        Else
            Par = Nothing
            AddDabaseLayerParameter(Par, "id", Types.DatabaseLayerDBType.Number, MyMailId)
            AddDabaseLayerParameter(Par, "error_text", Types.DatabaseLayerDBType.String, result.ErrorText)
            Common.ExecuteProc("CommunicationError", Par)
            CreateCommunicationLog("E", "Email not sent. Error: " & result.ErrorText, MyMailId)

            Dim CaseNumber As String = ""
            Dim PersonName As String = ""
            Par = Nothing
            AddDabaseLayerParameter(Par, "id", Types.DatabaseLayerDBType.Number, Functions.DBNullLong(MailRow("person_id")))
            Sql = "SELECT name FROM Person WHERE id = @id"
            PersonName = Functions.DBNullStr(Common.GetSingleValue(Sql, Par))

            Par = Nothing
            AddDabaseLayerParameter(Par, "id", Types.DatabaseLayerDBType.Number, Functions.DBNullLong(MailRow("document_id")))
            Sql = "SELECT case_number FROM Document WHERE id = @id"
            CaseNumber = Functions.DBNullStr(Common.GetSingleValue(Sql, Par))

            ShowMessage("Broj predmeta: " & CaseNumber & vbCrLf & "Osoba: " & PersonName & vbCrLf & result.ErrorText, "Greška pri slanju emaila")
        End If

        Return MyMailId

    End Function

    ''' <summary>
    ''' Configures an incoming communicator from settings and asks it to remove the given messages,
    ''' returning its result.
    ''' </summary>
    Public Function MailDelete(MailIds As List(Of String)) As Boolean

        Dim MyMailIds = New List(Of ObdaBex.Utilities.MailReceiveInformation)

        Dim Sett As ConfigSettings = GetConfigSettings(Nothing)

        Dim IncomingProtocolT As EMailType
        Dim InsecureConnectionTypeT As EncryptedConnectionType

        If Sett.MailIncomingProtocol = "IMAP" Then
            IncomingProtocolT = EMailType.IMAP
        ElseIf Sett.MailIncomingProtocol = "POP3" Then
            IncomingProtocolT = EMailType.POP3
        Else
            IncomingProtocolT = EMailType.POP3
        End If

        If Sett.MailIncomingEncryption = "SSL" Then
            InsecureConnectionTypeT = EncryptedConnectionType.SSL
        ElseIf Sett.MailIncomingEncryption = "TLS" Then
            InsecureConnectionTypeT = EncryptedConnectionType.TLS
        Else
            InsecureConnectionTypeT = EncryptedConnectionType.None
        End If

        emailCommunicator = New EMailCommunicator(IncomingProtocolT)
        emailCommunicator.SetIncomingProperties(Sett.MailIncomingServer, Sett.MailEmail, Sett.MailPassword, Sett.MailIncomingServerPort, InsecureConnectionTypeT)

        For Each MailId In MailIds
            Dim MyMail As New ObdaBex.Utilities.MailReceiveInformation

            ' Ids shaped like "_uid_42_mid_abc" are cut to the text between the five-character
            ' prefix and "_mid_": IndexOf("_mid_") is 7, so Substring(5, 2) gives "42". Other ids
            ' are passed on unchanged.
            If MailId.Contains("_uid_") AndAlso MailId.Contains("_mid_") Then
                MailId = MailId.Substring(5, MailId.IndexOf("_mid_") - 5)
            End If

            MyMail.Id = MailId

            MyMailIds.Add(MyMail)
        Next

        Return emailCommunicator.RemoveEmails(MyMailIds)

    End Function

    ''' <summary>
    ''' Returns False for no ids, no projects, no addresses or a cancelled dialog, and True once
    ''' every recipient has been committed.
    ''' </summary>
    Public Function SendMultiDocumentEmail(ByVal documentIdArr As Long()) As Boolean

        If documentIdArr Is Nothing OrElse documentIdArr.Length <= 0 Then
            Return False
        End If

        ' Builds a comma list: ids {4, 7} give ",4,7", and Mid from position 2 gives "4,7".
        Dim documentListStr As String = ""
        For Each documentId In documentIdArr
            documentListStr &= "," & documentId.ToString
        Next

        If documentListStr <> "" Then
            documentListStr = Mid(documentListStr, 2)
        End If

        Dim db As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(db, "DocumentList", Types.DatabaseLayerDBType.String, documentListStr)
        ' A Nothing result stops here with a message; the ids from the returned rows are collected
        ' into projectIdList.
        Dim projectList As DataTable = Common.ExecuteProc("DocumentProjectList", db)

        If projectList Is Nothing Then
            ShowMessage("Nije odabran nijedan projekt.", "")
            Return False
        End If

        Dim projectIdList As New List(Of Long)
        For Each prow In projectList.Rows
            projectIdList.Add(prow(0))
        Next

        db = Nothing
        AddDabaseLayerParameter(db, "DocumentList", Types.DatabaseLayerDBType.String, documentListStr)


        ' Returns one row per distinct person and document pair with a non-empty email_preview, so
        ' a person linked to two selected documents gets two mails.
        Dim sqlGetEmailAddresses = "SELECT DISTINCT dp.person_id, p.email_preview, dp.document_id, p.name AS person_name FROM document_person dp INNER JOIN person p ON dp.person_id = p.id where isnull(p.email_preview,'') != '' AND dp.document_id in (" & documentListStr & ")"
        Dim emailAddressList As DataTable = Common.GetDataTable(sqlGetEmailAddresses)
        Dim arr = emailAddressList.Select

        Dim arrLen As Integer = 0
        If arr IsNot Nothing Then arrLen = arr.Length

        If arrLen <= 0 Then
            ShowMessage("Ne postoje email adrese za odabrane predmete.", "")
            Return False
        End If

        Dim DDataPerson As New List(Of SMSPrototypeViewModel)

        For Each drow In arr
            DDataPerson.Add(New SMSPrototypeViewModel With {.PersonId = Functions.DBNullLong(drow("person_id")), .PersonName = Functions.DBNullStr(drow("person_name")), .Destination = Functions.DBNullStr(drow("email_preview")), .DocumentId = Functions.DBNullLong(drow("document_id"))})
        Next

        Dim Frm As New frmMediaMail With {.DocumentPersonDataList = DDataPerson}
        Frm.Initialize()

        If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim Exporter As New RichEditMailMessageExporter(Frm.RC)
            Dim Image As ReadOnlyDocumentImageCollection = CType(Frm.RC.Document, SubDocument).Images.Get(CType(Frm.RC.Document, SubDocument).Range)

            ' Each entry gets its own MailCommit with the same subject, body, attachments and
            ' images. Commas in the destination become semicolons.
            For Each pd In Frm.DocumentPersonDataList

                Dim emailTo As String = ""

                emailTo = pd.Destination.Replace(",", ";")
                MailCommit(pd.PersonId, pd.DocumentId, emailTo, Frm.EmailSubject.Text, Exporter.GetText(), Exporter.GetHtmlText(), Frm.Attachments, Image)
            Next

            Return True

        End If

    End Function

    ''' <summary>
    ''' Sends directly over SMTP without storing or recording anything. Addresses are split on ";",
    ''' trimmed and kept only if IsValidEmail accepts them. If none remain, an exception is thrown
    ''' before any sending. CreateSmtpClient is called without Sett, so it loads the configuration
    ''' again.
    ''' </summary>
    Private Function MailComposeAndSend(ByVal Sett As ConfigSettings, ByVal MailTo As String, ByVal Subject As String, ByVal Body As String) As Boolean

        Dim EmailAddress As String

        Dim MyMessage As New System.Net.Mail.MailMessage

        EmailAddress = ""
        For Each EmailAddress In MailTo.Split(";")
            EmailAddress = Trim(EmailAddress)
            If Not EmailAddress = "" Then
                If StringExtension.IsValidEmail(EmailAddress) Then MyMessage.To.Add(EmailAddress)
            End If
        Next


        If MyMessage.To.Count <= 0 Then Throw New Exception("Message has no valid e-mail addresses.")

        MyMessage.From = New System.Net.Mail.MailAddress(Sett.MailEmail, Sett.MailName)
        MyMessage.Subject = Subject
        MyMessage.IsBodyHtml = True
        MyMessage.Body = Body

        Dim smtpClient As System.Net.Mail.SmtpClient = CreateSmtpClient()

        smtpClient.Send(MyMessage)

        Return True

    End Function

    ''' <summary>
    ''' A port of zero or less uses the host-only constructor, which leaves SmtpClient's default
    ''' port. Credentials are set only when MailUsername is not empty.
    ''' </summary>
    Private Function CreateSmtpClient(Optional ByVal Sett As ConfigSettings = Nothing) As System.Net.Mail.SmtpClient

        If Sett Is Nothing Then Sett = GetConfigSettings(Nothing)

        Dim SmtpClient As System.Net.Mail.SmtpClient = Nothing

        If Sett.MailOutgoingServerPort <= 0 Then
            SmtpClient = New System.Net.Mail.SmtpClient(Sett.MailOutgoingServer)
        Else
            SmtpClient = New System.Net.Mail.SmtpClient(Sett.MailOutgoingServer, Sett.MailOutgoingServerPort)
        End If

        If Not Sett.MailUsername = "" Then
            SmtpClient.Credentials = New System.Net.NetworkCredential(Sett.MailUsername, Sett.MailPassword)
        End If

        Return SmtpClient

    End Function

End Module
End Namespace
