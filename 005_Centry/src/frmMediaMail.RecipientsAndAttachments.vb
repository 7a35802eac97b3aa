' Composes, replies to, forwards or displays an e-mail in a form with a rich-edit body, a
' checklist of recipient addresses and an attachment list. Initialize sets up the body, subject
' and sender, builds the checklist and turns on attachment drag-and-drop only when Direction is
' not "IN". Recipients come from a semicolon-separated string, from the person's stored e-mail
' rows, or from the persons in DocumentPersonDataList. The checked entries are joined back into a
' semicolon string that becomes Email when Send closes the dialog with OK. The file dialog and the
' drop handler both append to the shared Attachments list and add a matching icon, with
' attachmentIconsCount tracking the next image index.
Imports System.IO
Imports System.IO.Path
Imports System.Security.Cryptography
Imports System.Text

Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions
Imports ObdaBex.Utilities

Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars

Imports DMS.Helpers
Imports DMS.Helpers.NET40

Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class frmMediaMail
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents pb_forward As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_reply_all As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_mark_unread As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbl_mail_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel

    ''' <summary>
    ''' Holds one MailAttachment per file, matched by FileName to reject duplicates.
    ''' InitializeControls replaces Nothing with an empty list so that DropEvent and AddAttachments
    ''' can call Find on it.
    ''' </summary>
    Public Property Attachments As List(Of MailAttachment)

    Public Property DocumentPersonDataList As List(Of SMSPrototypeViewModel)
    ''' <summary>
    ''' Semicolon-separated addresses that Initialize passes to FillMailList, where each valid one
    ''' is added already checked.
    ''' </summary>
    Public Property Recipients As String

    Public Property CommunicationID As Long?

    Public Property ParentObjectId As Long?

    Public Property PersonId As Long?
    Public Property DocumentId As Long?
    Public Property PersonDataId As Long?

    ''' <summary>
    ''' Assigned only through its backing field _Email in pb_send_Click, so callers read it after
    ''' the dialog returns OK.
    ''' </summary>
    Public ReadOnly Property Email As String
    Public Property Body As String
    Public Property From As String
    Public Property ReplyTo As String

    Public Property BodyHTML As String
    Public Property Subject As String
    Public Property Direction As String

    ''' <summary>
    ''' Picks the reply or forward layout and the "RE: " or "FW: " subject prefix in
    ''' InitializeControls.
    ''' </summary>
    Public Property MailOption As EMailOption

    Public Property MailDate As Date

    ''' <summary>
    ''' The order matters: the recipient list must be filled before Visibility copies the checked
    ''' addresses into lblSelected. Since Nothing compares equal to an empty string, a Direction of
    ''' Nothing also counts as outgoing and enables dropping.
    ''' </summary>
    Public Sub Initialize()
        Try

            Call InitializeControls()
            Call SetTitle()
            Call FillMailList(Recipients, False)
            Call Visibility()
            Call LoadAttachments()
            Call InitializeMenuItems()
            If Direction <> "IN" Then
                AllowDrop = True

                img_listbox_attachments.AllowDrop = True
                ' The drop helper raises DroppedByteArrayAvailable with a file name and its bytes,
                ' and DropEvent turns each one into an attachment.
                clsDropProcess = New DragDropProcess(img_listbox_attachments)
                AddHandler clsDropProcess.DroppedByteArrayAvailable, AddressOf DropEvent
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InitializeControls()
        Dim doc As Document = RC.Document
        lblFrom.Text = From
        EmailSubject.Text = Subject
        ' For a reply, a blank line and a one-cell table with only a 1pt silver top border are
        ' appended. The table acts as a divider, so the BodyHTML appended further down lands
        ' beneath it as the quoted message.
        If (MailOption = EMailOption.Reply Or MailOption = EMailOption.ReplyAll) Then
            doc.AppendText(vbCrLf)
            doc.AppendHtmlText("</br>")
            Dim table As Table = doc.Tables.Create(doc.Range.End, 1, 1, AutoFitBehaviorType.AutoFitToWindow)
            table.FirstRow.Height = 1.0F
            table.Borders.Bottom.LineStyle = TableBorderLineStyle.None
            table.Borders.Left.LineStyle = TableBorderLineStyle.None
            table.Borders.Right.LineStyle = TableBorderLineStyle.None
            table.Borders.Top.LineThickness = 1.0F
            table.Borders.[Top].LineColor = Color.Silver
            EmailSubject.Text = "RE: " & Subject
        ElseIf (MailOption = EMailOption.Forward) Then
            doc.AppendText(vbCrLf)
            doc.AppendHtmlText("</br>")
            Dim forwardTable As Table = doc.Tables.Create(doc.Range.End, 1, 1, AutoFitBehaviorType.AutoFitToWindow)
            forwardTable.FirstRow.Height = 1.0F
            forwardTable.Borders.Bottom.LineStyle = TableBorderLineStyle.None
            forwardTable.Borders.Left.LineStyle = TableBorderLineStyle.None
            forwardTable.Borders.Right.LineStyle = TableBorderLineStyle.None
            forwardTable.Borders.Top.LineThickness = 1.0F
            forwardTable.Borders.[Top].LineColor = Color.Silver
            EmailSubject.Text = "FW: " & Subject
        ElseIf (MailDate <> Nothing) Then
            lbl_mail_date.Text = MailDate.ToString()
        End If


        ' Incoming mail is view-only. Editing, sending and attachment changes are disabled, while
        ' reply, forward and mark-unread stay available.
        If Direction = "IN" Then

            pb_mark_unread.Enabled = True
            pb_data_add.Enabled = False
            pb_check_all.Enabled = False
            pb_send.Enabled = False
            pb_Reply.Enabled = True
            pb_forward.Enabled = True
            pb_reply_all.Enabled = True
            pb_attachments_add.Enabled = False
            pb_delete_attachments.Enabled = False

            EmailList.Enabled = False

            EmailList.BackColor = Color.White
            EmailSubject.ReadOnly = True
            EmailSubject.BackColor = Color.White
            EmailSubject.TabStop = False
            RC.TabStop = False

            RC.ReadOnly = True
            Me.AllowDrop = False

        End If


        ' Appended after any divider, so in replies and forwards the original body follows the
        ' separator line.
        doc.AppendHtmlText(BodyHTML)

        If Attachments Is Nothing Then
            Attachments = New List(Of MailAttachment)
        End If
    End Sub

    Private WithEvents clsDropProcess As DragDropProcess

    Private Sub pb_send_Click(sender As Object, e As EventArgs) Handles pb_send.Click
        Try
            ' Sending needs at least one checked address and a subject that is not blank after
            ' trimming; otherwise a message is shown and the form stays open.
            If EmailList.CheckedIndices.Count <= 0 Then ShowMessage("Odaberite barem jednu mail adresu.", "") : Return
            If Trim(EmailSubject.Text) = "" Then ShowMessage("Odredite naslov poruke.", "") : Return

            _Email = GetSelectedData()

            ' Setting DialogResult closes the modal form, and the caller then reads Email.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Function GetSelectedData() As String
        Dim value As String = ""
        For Each i As Integer In EmailList.CheckedIndices
            value &= EmailList.GetItemText(i) & ";"
        Next

        If (value <> "") Then
            value = Mid(value, 1, Len(value) - 1)
        End If

        Return value
    End Function

    Private Sub pb_data_add_Click(sender As Object, e As EventArgs) Handles pb_data_add.Click
        Try

            ' For a forward, or when no person is linked, the user types an address and it is
            ' added only if it is valid. Otherwise the address goes through AddNewPersonData, and
            ' on a returned id the list is reloaded from the database with its last item checked.
            If MailOption = EMailOption.Forward Or PersonId Is Nothing Then
                Dim input As New frmInputBox

                input.Prompt = "E-mail"
                input.Title = "Dodavanje primatelja"
                input.DefaultText = ""
                If input.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If StringExtension.IsValidEmail(input.ReturnValue) Then
                        FillMailList(input.ReturnValue, False)
                    Else
                        ShowMessage("neispravna e-mail adresa", "")
                    End If
                End If
            Else
                Dim newPersonDataId As Long? = AddNewPersonData(PersonId, Me, False, New String() {"data_type", "E", "block_data_type", "1"})
                If newPersonDataId IsNot Nothing Then
                    FillMailList("", True)
                End If

            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a dropped file as an attachment unless one with the same FileName already exists, in
    ''' which case the drop is ignored.
    ''' </summary>
    Public Sub DropEvent(sender As Object, filename As String, bytes() As Byte)
        Dim tempfolder As String = GetTempPath()
        ' Potencijalno opasno
        Dim AttachmentsTemp As New List(Of MailAttachment)
        Try
            If Attachments.Find(Function(item) item.FileName = filename) IsNot Nothing Then

            Else

                Dim attachment As New MailAttachment
                attachment.FileName = filename
                attachment.Content = Convert.ToBase64String(bytes)
                Attachments.Add(attachment)
                Dim bitmap As Bitmap
                Dim ext As String = Path.GetExtension(filename)
                ' An empty temporary file with the same extension is created so that
                ' ExtractAssociatedIcon can return the icon registered for that file type. For
                ' example, "report.pdf" becomes "report.pdfico.pdf" in the temp folder, and it is
                ' deleted once the bitmap has been taken.
                Dim stream = New FileStream(Path.Combine(tempfolder, Path.GetFileName(filename) & "ico" & ext), FileMode.Create)
                stream.Close()
                Using associatedIcon As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(New IO.FileInfo(Path.Combine(tempfolder, Path.GetFileName(filename) & "ico" & ext)).FullName)
                    bitmap = associatedIcon.ToBitmap()
                End Using
                img_list_attachments.Images.Add(bitmap)
                My.Computer.FileSystem.DeleteFile(Path.Combine(tempfolder, Path.GetFileName(filename) & "ico" & ext))
                img_listbox_attachments.ImageList = img_list_attachments
                ' Each new file adds exactly one image and one list item, so attachmentIconsCount
                ' is the index of the image just added and must be incremented in step with it.
                img_listbox_attachments.Items.Add(GetFileName(filename), attachmentIconsCount)
                attachmentIconsCount += 1

            End If

        Catch ex As Exception
            ' Failures are shown in a message box with the exception text rather than through
            ' Errors.Message.
            MessageBox.Show("Nije moguće pročitati datoteke. Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the recipient checklist in up to three passes: the explicit addresses, the linked
    ''' person's stored e-mails, and the e-mails of the persons in DocumentPersonDataList. Each
    ''' item's value is the list count plus one at the moment it is added, so values run 1, 2, 3… in
    ''' insertion order.
    ''' </summary>
    Private Sub FillMailList(Optional emailAddresses As String = "", Optional checkLastItem As Boolean = False)
        Try
            Dim sql As String = ""

            ' The string is split on ";" and only addresses that pass IsValidEmail are added, each
            ' one checked.
            If (emailAddresses <> "") Then
                ' porckinje string na koliko substring-ova
                Dim emailAddressesList As String() = emailAddresses.Split(";"c)
                ' ad sacuvan kao obican substring
                For Each emailAddress As String In emailAddressesList
                    'ad validan ?
                    If StringExtension.IsValidEmail(emailAddress) Then
                        ' postavica u cheklist
                        EmailList.Items.Add(EmailList.Items.Count + 1, emailAddress, CheckState.Checked, True)
                    End If
                Next

            End If

            ' For outgoing mail with a linked person, valid stored addresses flagged checked and
            ' valid are added unchecked. An address already in the list by exact text is skipped.
            If (PersonId IsNot Nothing And Direction = "OUT") Then
                Dim parameters As DatabaseLayerParameter() = Nothing

                AddDabaseLayerParameter(parameters, "person_id", DatabaseLayerDBType.Number, PersonId)
                sql = "SELECT name FROM person_data WHERE data_type='E' AND checked = 1 AND valid = 1 AND person_id=@person_id"

                Dim p As DataTable = Common.GetDataTable(sql, parameters)

                Dim storedAddress = ""
                For Each datarow As DataRow In p.Rows
                    storedAddress = DBNullStr(datarow("name"))
                    If StringExtension.IsValidEmail(storedAddress) Then
                        If EmailList.FindStringExact(storedAddress) = -1 Then
                            EmailList.Items.Add(EmailList.Items.Count + 1, storedAddress)
                        End If
                    End If
                Next
            End If

            ' Because values equal insertion position, the count is the value of the last item
            ' added. With three items (values 1 to 3), CheckItemById(3) checks the newest one.
            If checkLastItem Then
                CheckItemById(EmailList.Items.Count)
            End If

            ' The person ids are joined with commas and the trailing comma is removed, so ids 12
            ' and 15 give "12,15". Their stored addresses are added without duplicates.
            If DocumentPersonDataList IsNot Nothing Then

                Dim selected_persons As New StringBuilder
                Dim persons As String = ""
                For Each sms As SMSPrototypeViewModel In DocumentPersonDataList
                    selected_persons.Append(sms.PersonId & ",")
                Next
                persons = selected_persons.ToString()
                persons = persons.Remove(persons.Length - 1)

                sql = "SELECT DISTINCT id, name FROM person_data WHERE data_type='E' AND checked = 1 AND valid = 1 AND person_id IN (select items from dbo.Split('" & persons & "', ','))"
                Dim p As DataTable = Common.GetDataTable(sql)

                Dim storedAddress = ""
                For Each datarow As DataRow In p.Rows
                    storedAddress = DBNullStr(datarow("name"))
                    If StringExtension.IsValidEmail(storedAddress) Then
                        If EmailList.FindStringExact(storedAddress) = -1 Then
                            EmailList.Items.Add(EmailList.Items.Count + 1, storedAddress)
                        End If
                    End If
                Next

                ' Every address is checked and the list and its buttons are disabled, which fixes
                ' the recipients to the document's persons.
                Call CheckAll()
                EmailList.Enabled = False
                pb_data_add.Enabled = False
                pb_check_all.Enabled = False
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Matches on the stored item value, not on the index, and checks only the first match. A
    ''' Nothing id does nothing.
    ''' </summary>
    Private Sub CheckItemById(Id As Long?)
        If Id IsNot Nothing Then
            For i As Integer = 0 To EmailList.ItemCount - 1
                If EmailList.GetItemValue(i) = Id.Value Then
                    EmailList.SetItemChecked(i, True)
                    Return
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Shows the linked person's name, looked up by PersonId, in the title; DBNullStr turns a
    ''' missing value into a string.
    ''' </summary>
    Private Sub SetTitle()
        Try
            Dim parameters As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(parameters, "id", DatabaseLayerDBType.Number, PersonId)
            Dim sql As String = "SELECT name FROM person WHERE id=@id"
            Dim name As String = DBNullStr(Common.GetSingleValue(sql, parameters))

            Title.Text = name

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_check_all_Click(sender As Object, e As EventArgs) Handles pb_check_all.Click
        Call CheckAll()
    End Sub

    Private Sub CheckAll()
        Try

            For i As Integer = 0 To EmailList.ItemCount - 1
                EmailList.SetItemChecked(i, True)
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps lblSelected in sync with the semicolon-joined checked addresses; it runs on every
    ''' ItemCheck.
    ''' </summary>
    Private Sub Visibility()
        lblSelected.Text = GetSelectedData()
    End Sub

    Private Sub EmailList_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles EmailList.ItemCheck
        Call Visibility()
    End Sub

    Private Sub pb_attachments_add_Click(sender As Object, e As EventArgs) Handles pb_attachments_add.Click
        AddAttachments()
    End Sub
    ' Dodaje attacment u img_listbox_attachments i lokalnu listu attachmentsa
    Private Sub AddAttachments()
        Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()
        Dim tempfolder As String = GetTempPath()
        Dim attachment As MailAttachment
        ' Privremena lista. Koristi se kasnije u funkciji samo radi validacije parametra u ispusnoj If naredbi gdje se inace nalazi samo poziv funkcije DeleteAttachments()
        Dim AttachmentsTemp As New List(Of MailAttachment)

        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.Multiselect = True
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try

                For Each f As String In openFileDialog1.FileNames
                    ' Privremena Lista
                    attachment = Attachments.Find(Function(file) file.FileName = GetFileName(f))
                    If attachment IsNot Nothing Then
                        AttachmentsTemp.Add(attachment)
                    Else
                        ' Corekcija get file name
                        attachment = New MailAttachment()
                        attachment.FilePath = f
                        attachment.GenerateBase64ContentFromFile()
                        Attachments.Add(attachment)
                        Dim bitmap As Bitmap
                        Dim ext As String = Path.GetExtension(f)
                        Dim stream = New FileStream(Path.Combine(tempfolder, Path.GetFileName(f) & "ico" & ext), FileMode.Create)
                        stream.Close()
                        Using associatedIcon As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(New IO.FileInfo(Path.Combine(tempfolder, Path.GetFileName(f) & "ico" & ext)).FullName)
                            bitmap = associatedIcon.ToBitmap()
                        End Using
                        img_list_attachments.Images.Add(bitmap)
                        My.Computer.FileSystem.DeleteFile(Path.Combine(tempfolder, Path.GetFileName(f) & "ico" & ext))
                    End If
                Next
                ' The image list is reassigned after the icons are added and before the items that
                ' refer to them by index.
                img_listbox_attachments.ImageList = img_list_attachments
                ' Corekcija get file name
                For Each F As String In openFileDialog1.FileNames

                    attachment = AttachmentsTemp.Find(Function(file) file.FileName = GetFileName(F))
                    If attachment Is Nothing Then
                        img_listbox_attachments.Items.Add(GetFileName(F), attachmentIconsCount)
                        attachmentIconsCount += 1
                    End If
                Next
            Catch ex As Exception
                MessageBox.Show("Nije moguće pročitati datoteke. Error: " + ex.Message)

            End Try
        End If


    End Sub


    Private Sub pb_delete_attachments_Click(sender As Object, e As EventArgs) Handles pb_delete_attachments.Click
        DeleteAttachments()
    End Sub

    ''' <summary>
    ''' Delete removes attachments, and Ctrl+C and Ctrl+V copy and paste them. Modifiers must equal
    ''' exactly Control, so Ctrl+Shift+C does nothing.
    ''' </summary>
    Private Sub img_listbox_attachments_KeyDown(sender As Object, e As KeyEventArgs) Handles img_listbox_attachments.KeyDown

        If e.KeyCode = Keys.Delete Then

            DeleteAttachments()
        End If


        If e.KeyCode = Keys.C And e.Modifiers = Keys.Control Then

            CopyAttachments()
        End If

        If e.KeyCode = Keys.V And e.Modifiers = Keys.Control Then

            PasteAttachments()
        End If

    End Sub

    Private Sub img_listbox_attachments_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles img_listbox_attachments.MouseDoubleClick
        ' Opens the attachment only when the double-click lands on an item; IndexFromPoint returns
        ' -1 over empty space.
        If img_listbox_attachments.IndexFromPoint(e.Location) <> -1 Then

            OpenAttachment()
        End If

    End Sub

    ''' <summary>
    ''' A right-click first selects the item under the cursor so that the menu actions apply to it.
    ''' The menu is still shown over empty space, with index -1.
    ''' </summary>
    Private Sub imageListBoxControl1_MouseDown(sender As Object, e As MouseEventArgs) Handles img_listbox_attachments.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hoverIndex As Integer = img_listbox_attachments.IndexFromPoint(e.Location)
            If hoverIndex >= 0 Then
                SelectItem(hoverIndex)
            End If
            ShowPopupMenu(e.Location, hoverIndex)
        End If
    End Sub

    Private Sub SelectItem(ByVal itemIndex As Integer)
        Me.img_listbox_attachments.SelectedIndex = itemIndex
    End Sub
    ''' <summary>
    ''' menuItems is built by InitializeMenuItems. Entries 0, 2 and 3 need an item under the cursor,
    ''' and entry 1 is enabled only when the clipboard holds file-drop data and the click was on
    ''' empty space. The same item instances are added to a fresh DXPopupMenu on each call.
    ''' </summary>
    Private Sub ShowPopupMenu(ByVal location As Point, ByVal itemIndex As Integer)
        Dim menu As New DXPopupMenu()
        ' Promjena eneabled vrijednosti ovisno o kontekstu.
        If itemIndex < 0 Then
            menuItems(0).Enabled = False
            menuItems(2).Enabled = False
            menuItems(3).Enabled = False
        Else
            menuItems(0).Enabled = True
            menuItems(2).Enabled = True
            menuItems(3).Enabled = True
        End If
        ' Promjena u ovisnosti o podatcima u memoriji.
        If System.Windows.Forms.Clipboard.ContainsData(DataFormats.FileDrop) And itemIndex < 0 Then
            menuItems(1).Enabled = True
        Else
            menuItems(1).Enabled = False
        End If

        For Each menuItem As DXMenuItem In menuItems
            menu.Items.Add(menuItem)
        Next

        MenuManagerHelper.Standard.ShowPopupMenu(menu, img_listbox_attachments, location)
    End Sub
End Class
