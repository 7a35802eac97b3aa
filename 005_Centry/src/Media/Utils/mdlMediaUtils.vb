' Helpers for stored communication records: copying their files to a folder the user picks,
' opening a saved message or other media in a form, and filling placeholders in message text with
' database values. Export and viewing both resolve a communication id through the Communication
' and Files tables to a stored file name, then read that file through the file-system module.
' Viewing a saved message deserializes the file into an EMail, turns inline "cid:" references into
' data URIs, fills the mail form and hands the edited result to MailCommit when the user confirms.
' Placeholder filling parses "[#field#]" or "[#field,format#]" tokens, builds a single SELECT over
' the document and person views and substitutes each returned value. The members keep no state
' between calls.
Imports ObdaBex.Database
Imports System.IO
Imports ObdaBex.Utilities
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Net.Mail
Imports Centry.Media.Mail
Imports System.Text
Imports Centry.ModelSettings
Imports ObdaBex.Functions

Namespace Media.Utils
Module mdlMediaUtils

    ''' <summary>
    ''' One placeholder found in message text: Name is the column expression put in the SELECT list,
    ''' Alias is the "fN" name its value is read back under, Format is passed to Strings.Format, and
    ''' OriginalField is the trimmed text between "[#" and "#]" used to find the placeholder when
    ''' replacing it.
    ''' </summary>
    Private Class MessageField
        Public Property Name As String
        Public Property [Alias] As String
        Public Property Format As String
        Public Property OriginalField As String

        Public Sub New()

        End Sub

        Public Sub New(Name As String, [Alias] As String)
            Me.Name = Name
            Me.Alias = [Alias]
        End Sub

        Public Sub New(Name As String, [Alias] As String, Format As String, OriginalField As String)
            Me.Name = Name
            Me.Alias = [Alias]
            Me.Format = Format
            Me.OriginalField = OriginalField
        End Sub
    End Class

    Private Class RCImage
        Public Property Image As Drawing.Image
        Public Property ImagePos As DocumentPosition
    End Class

    ''' <summary>
    ''' A null or empty array returns before any dialog is shown, and cancelling the folder dialog
    ''' writes nothing.
    ''' </summary>
    Public Sub ExportCommunicationFiles(CommunicationArray As Long())
        If CommunicationArray Is Nothing OrElse CommunicationArray.Length <= 0 Then
            Return
        End If

        Dim Folder As New System.Windows.Forms.FolderBrowserDialog()
        Folder.ShowNewFolderButton = True
        Folder.Description = ("Odredite direktorij gdje će datoteke biti spremljene.")


        If Not Folder.ShowDialog() = DialogResult.OK Then
            Exit Sub
        End If

        Dim DestinationDirectory = Folder.SelectedPath

        Dim FileName As String = Nothing
        Dim QueryStr As String = "SELECT file_name FROM files WHERE id IN (SELECT file_id FROM communication WHERE id=@id)"

        Dim Params As DatabaseLayerParameter() = Nothing
        Dim DT As DataTable = Nothing
        Dim File As FileInformation = Nothing

        ' Each id is looked up on its own; ids with no row, or rows whose file is not in the file
        ' store, are skipped without error.
        For Each Id In CommunicationArray
            Params = Nothing
            mdlFunctions.AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, Id)
            DT = mdlVariables.Common.GetDataTable(QueryStr, Params)
            If DT Is Nothing OrElse DT.Rows.Count <= 0 Then
                Continue For
            End If

            For Each DR As DataRow In DT.Rows
                FileName = DBNullStr(DR.Item("file_name"))

                If Not Centry.FileSystem.mdlFileSystem.FileExists("", FileName) Then
                    Continue For
                End If

                File = Centry.FileSystem.mdlFileSystem.FileContent("", FileName)

                ' The file keeps the name stored with its content, so two communications whose
                ' files share a name leave only the last one written, because WriteAllBytes
                ' overwrites an existing file.
                IO.File.WriteAllBytes(IO.Path.Combine(DestinationDirectory, File.Name), File.FileContent)
            Next

        Next


    End Sub

    ''' <summary>
    ''' Id is required; the other ids go to the mail form and to MailCommit. Any media type other
    ''' than EMAIL opens the generic view form with just the type and id.
    ''' </summary>
    Public Sub ViewSavedMedia(MType As mdlEnumerators.MediaType, Id As Long?, Optional PersonId As Long? = Nothing, Optional DocumentId As Long? = Nothing, Optional PersonDataId As Long? = Nothing, Optional ParentId As Long? = Nothing, Optional ParentObjectId As Long? = Nothing)

        If Not Id.HasValue Then
            Exit Sub
        End If

        If MType = mdlEnumerators.MediaType.EMAIL Then

            Dim MailForm As New frmMediaMail() With {
                .DocumentId = DocumentId,
                .PersonId = PersonId,
                .PersonDataId = PersonDataId,
                .ParentObjectId = ParentObjectId,
                .CommunicationID = Id
            }

            Dim Params As DatabaseLayerParameter()

            Dim Settings As ConfigSettings = mdlSettings.GetConfigSettings(Nothing)
            Dim Communicator As New EMailCommunicator()

            Params = Nothing
            AddDabaseLayerParameter(Params, "id", Types.DatabaseLayerDBType.Number, Id)

            Dim CommunicationQuery As String = "SELECT * FROM Files f inner join Communication c on c.file_id = f.id WHERE c.id=@id"
            ' No matching communication or file row, or a file missing from the store, ends the
            ' call without showing anything.
            Dim CommunicationDr As DataRow = mdlVariables.Common.GetDataRow(CommunicationQuery, Params)
            If CommunicationDr Is Nothing Then
                Exit Sub
            End If

            Dim FileName As String = CommunicationDr("file_name").ToString()

            If Not Centry.FileSystem.mdlFileSystem.FileExists("", FileName) Then
                Exit Sub
            End If

            Dim Dr As System.IO.BinaryReader = New System.IO.BinaryReader(Centry.FileSystem.mdlFileSystem.GetFileStream("", FileName))
            Dim EmailMessage As EMail
            ' The reader is closed in Finally, so the stream is released even if deserialization
            ' throws; the exception then propagates to the caller.
            Try
                Dr.BaseStream.Position = 0

                Dim BLOB As Byte() = Dr.ReadBytes(Dr.BaseStream.Length)
                Dim Strom As IO.MemoryStream = New IO.MemoryStream(BLOB, 0, BLOB.Length)
                Strom.Write(BLOB, 0, BLOB.Length)
                Strom.Position = 0
                EmailMessage = Helpers.DeserializeMailMessage(Strom)
                Strom.Close()
            Finally
                Dr.Close()
            End Try

            MailForm.Body = EmailMessage.Body
            If EmailMessage.BodyHTML <> Nothing Then
                MailForm.BodyHTML = EmailMessage.BodyHTML
            End If

            Dim Doc As Document = MailForm.RC.Document
            Dim images As New List(Of RCImage)()

            ' An alternate view takes precedence over the HTML body: its stream is decoded as
            ' UTF-8 and replaces BodyHTML set above.
            If EmailMessage.AltView IsNot Nothing Then
                Dim bytes As Byte() = New Byte(EmailMessage.AltView.ContentStream.Length - 1) {}
                EmailMessage.AltView.ContentStream.Read(bytes, 0, EmailMessage.AltView.ContentStream.Length)

                MailForm.BodyHTML = Encoding.UTF8.GetString(bytes)

                If EmailMessage.AltView.LinkedResources IsNot Nothing Then

                    ' Each linked resource whose content id appears as "cid:<id>" in the HTML is
                    ' embedded as a base64 data URI with the resource's own media type, so the
                    ' form can show the image without separate resources; for example "cid:logo"
                    ' becomes "data:image/png;base64,...".
                    For Each emailImage As LinkedResource In EmailMessage.AltView.LinkedResources
                        If emailImage.ContentId <> Nothing AndAlso emailImage.ContentStream IsNot Nothing Then
                            If MailForm.BodyHTML.Contains("cid:" & emailImage.ContentId) Then
                                Dim mem As New MemoryStream()
                                emailImage.ContentStream.CopyTo(mem)
                                Dim base64 As String = Convert.ToBase64String(mem.ToArray()).Replace(" ", "+")
                                MailForm.BodyHTML = MailForm.BodyHTML.Replace("cid:" & emailImage.ContentId, "data:" & emailImage.ContentType.MediaType & ";base64," & base64)
                            End If
                        End If
                    Next

                End If
            End If

            Dim mailAttachments = New List(Of MailAttachment)()


            ' Every attachment is kept for the form; those whose content id is referenced in the
            ' HTML are also inlined, always labelled image/jpeg, using the attachment's Content
            ' string with spaces turned into "+".
            For Each att As MailAttachment In EmailMessage.Attachments
                mailAttachments.Add(att)
                If att.ContentID <> Nothing Then
                    If MailForm.BodyHTML.Contains("cid:" & att.ContentID) Then
                        Dim base64 As String = att.Content.Replace(" ", "+")
                        MailForm.BodyHTML = MailForm.BodyHTML.Replace("cid:" & att.ContentID, "data:" & "image/jpeg" & ";base64," & base64)
                    End If
                End If
            Next
            MailForm.Attachments = mailAttachments

            ' To and Cc are joined with ";" into one recipients string.
            MailForm.Recipients = EmailMessage.To & ";" & EmailMessage.Cc
            MailForm.From = EmailMessage.From
            MailForm.ReplyTo = EmailMessage.ReplyTo
            MailForm.Subject = EmailMessage.Subject
            MailForm.MailDate = EmailMessage.[Date]
            ' The direction check ignores case, and any value other than "IN", including an empty
            ' one, is shown as outgoing.
            If (UCase(DBNullStr(CommunicationDr("direction"))) = "IN") Then
                MailForm.Direction = "IN"
            Else
                MailForm.Direction = "OUT"
            End If

            MailForm.Initialize()
            ' The exporter wraps the form's rich-edit control and is read only after the dialog
            ' closes, so GetText and GetHtmlText return the text as the user left it.
            Dim exporter As New RichEditMailMessageExporter(MailForm.RC)

            ' An incoming unread message is marked read as soon as it is opened, before the dialog
            ' shows, reusing the same @id parameter, so the flag is cleared even if the user
            ' cancels.
            If (UCase(DBNullStr(CommunicationDr("direction"))) = "IN") AndAlso DBNullBool(CommunicationDr("unread")) Then
                Dim UpdateString = "UPDATE Communication SET unread = 0 WHERE id = @id"
                mdlVariables.Common.ExecuteSQL(UpdateString, Params)
            End If

            If MailForm.ShowDialog() = DialogResult.OK Then
                ' On OK, all images in the whole document range are collected and passed to
                ' MailCommit with the exported plain and HTML text.
                Dim images2 As ReadOnlyDocumentImageCollection = MailForm.RC.Document.Images.Get(MailForm.RC.Document.Range)

                ' A processed communication is committed with Nothing in the argument where the
                ' other branch passes this communication's Id.
                If DBNullBool(CommunicationDr("processed")) Then
                    mdlMediaMail.MailCommit(PersonId, DocumentId, MailForm.Email, MailForm.EmailSubject.Text, exporter.GetText(), exporter.GetHtmlText(), MailForm.Attachments, images2, ParentId, Nothing, ParentObjectId)
                Else
                    mdlMediaMail.MailCommit(PersonId, DocumentId, MailForm.Email, MailForm.EmailSubject.Text, exporter.GetText(), exporter.GetHtmlText(), MailForm.Attachments, images2, ParentId, Id, ParentObjectId)

                End If
            End If
            MailForm.Dispose()
        Else
            Dim OpenMedia = New frmMediaView() With {.MType = MType, .Id = Id}
            OpenMedia.Initialize()
            OpenMedia.ShowDialog()
            OpenMedia.Dispose()
        End If



    End Sub

    ''' <summary>
    ''' Compares the two strings as multisets of characters: both are sorted and compared element by
    ''' element, so "abc" and "cab" match but "aab" and "abb" do not; a null argument throws.
    ''' </summary>
    Private Function sameChars(ByVal firstStr As String, ByVal secondStr As String) As Boolean
        Dim firstArray As Char() = firstStr.ToCharArray()
        Dim secondArray As Char() = secondStr.ToCharArray()
        Array.Sort(firstArray)
        Array.Sort(secondArray)
        Return Enumerable.SequenceEqual(firstArray, secondArray)
    End Function

    ''' <summary>
    ''' Accepts only dot-separated identifiers: each part must be non-empty, must not begin with a
    ''' digit and may hold only letters, digits and underscores. "vwPerson.first_name" passes,
    ''' "x.2y" and "a..b" fail, and "name)" fails on the parenthesis. Only text that passes is
    ''' spliced into the SELECT list built below.
    ''' </summary>
    Private Function IsColumnReference(ByVal Name As String) As Boolean
        If String.IsNullOrEmpty(Name) Then
            Return False
        End If
        For Each Part As String In Name.Split("."c)
            If Part.Length = 0 OrElse Char.IsDigit(Part(0)) Then
                Return False
            End If
            For Each C As Char In Part
                If Not (Char.IsLetterOrDigit(C) OrElse C = "_"c) Then
                    Return False
                End If
            Next
        Next
        Return True
    End Function

    Public Function FillMessageWithValues(DocumentId As Long?, PersonId As Long?, TextMessage As String) As String

        ' Worked example: "Hi [#vwPerson.name#], due [#vwDocument.date,dd.MM.yyyy#]" splits on "["
        ' into three pieces; "Hi " has no "#]" so Mid returns "" and it is skipped. The next
        ' pieces give "vwPerson.name" as f1 and "vwDocument.date" as f2 with format "dd.MM.yyyy".
        Dim A() As String = TextMessage.Split("[")
        Dim S As String
        Dim tmp As String = ""
        Dim FieldList As New List(Of MessageField)
        Dim i As Integer = 0
        Dim B() As String = Nothing
        Dim format As String = ""
        Dim field As String = ""

        For Each S In A
            ' InStr returns the 1-based position of "#]", so Mid keeps the text up to and
            ' including that "#"; with no "#]" the position is 0 and the result is empty.
            tmp = Mid(S, 1, InStr(S, "#]"))
            ' Only the opening and closing "#" are dropped, so a "#" inside a format stays.
            If tmp.EndsWith("#") Then tmp = tmp.Substring(0, tmp.Length - 1)
            If tmp.StartsWith("#") Then tmp = tmp.Substring(1)
            tmp = Trim(tmp)
            If tmp <> "" Then
                ' The counter grows for every non-empty token, including ones rejected below, so
                ' aliases can skip numbers; they stay unique because each valid token takes a
                ' distinct value of i.
                i += 1
                B = tmp.Split(",")
                format = ""
                field = tmp
                ' Only the first two comma-separated parts are used, the name and the format.
                If B.Length > 1 Then
                    tmp = Trim(B(0))
                    format = Trim(B(1))
                End If
                If IsColumnReference(tmp) Then
                    FieldList.Add(New MessageField(tmp, "f" + Trim(i.ToString), format, field))
                End If
            End If
        Next

        ' With no usable placeholder the text comes back unchanged and no query runs.
        If FieldList Is Nothing OrElse FieldList.Count <= 0 Then
            Return TextMessage
        End If

        Dim fields As String = ""

        For Each FL As MessageField In FieldList
            fields += "," & FL.Name & " AS " & FL.Alias
        Next

        If fields <> "" Then
            fields = Mid(fields, 2)
        End If

        ' The values come from the single row joining the given document to the given person; if
        ' that pair has no row, the original text is returned unchanged.
        Dim Query As String = " SELECT " & fields & " FROM vwDocument INNER JOIN vwDocumentPerson ON vwDocument.id = vwDocumentPerson.document_id INNER JOIN vwPerson ON vwDocumentPerson.person_id = vwPerson.id  WHERE vwDocument.id = @document_id AND vwPerson.id = @person_id"

        Dim Params As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(Params, "document_id", Types.DatabaseLayerDBType.Number, DocumentId)
        AddDabaseLayerParameter(Params, "person_id", Types.DatabaseLayerDBType.Number, PersonId)

        Dim Dr As DataRow = mdlVariables.Common.GetDataRow(Query, Params)

        If Dr Is Nothing Then
            Return TextMessage
        End If

        Dim retVal As String = TextMessage
        Dim fieldValue As String = ""

        For Each FL As MessageField In FieldList

            If FL.Format <> "" Then
                ' With a format the raw column value goes through Strings.Format, e.g. a date with
                ' "dd.MM.yyyy"; without one the value is taken as a string via DBNullStr.
                fieldValue = Strings.Format(DBNullNothing(Dr.Item(FL.Alias)), FL.Format)
            Else
                fieldValue = DBNullStr(Dr.Item(FL.Alias))
            End If

            ' Replace swaps every occurrence of the placeholder, so a field written twice in the
            ' text is filled in both places from the one query.
            retVal = retVal.Replace("[#" & FL.OriginalField & "#]", fieldValue)

        Next

        Return retVal

    End Function


End Module
End Namespace
