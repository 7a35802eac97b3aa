Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Utilities

Partial Public Class frmMediaMail
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer
    Private attachmentIconsCount As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; the finalizer path must not touch
        ' other managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the form itself is always released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The items of the attachment list's context menu, in the order ShowPopupMenu enables them:
    ''' open, paste, copy, delete.
    ''' </summary>
    Private menuItems As List(Of DXMenuItem)

    Private Sub InitializeMenuItems()
        menuItems = New List(Of DXMenuItem) From {
            New DXMenuItem("Otvori", Sub() OpenAttachment()),
            New DXMenuItem("Zalijepi", Sub() PasteAttachments()),
            New DXMenuItem("Kopiraj", Sub() CopyAttachments()),
            New DXMenuItem("Obriši", Sub() DeleteAttachments())}
    End Sub

    ''' <summary>
    ''' An outgoing mail opens with the cursor at the start of its text, above a quoted message.
    ''' </summary>
    Private Sub frmMediaMail_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Direction <> "IN" Then
            ActiveControl = RC
            RC.Document.CaretPosition = RC.Document.Range.Start
        End If
    End Sub

    ''' <summary>
    ''' Lists the attachments the mail came with (a saved or forwarded mail), each with the icon of
    ''' its file type, so that list item i stands for Attachments(i).
    ''' </summary>
    Private Sub LoadAttachments()
        For Each attachment As MailAttachment In Attachments
            img_list_attachments.Images.Add(AttachmentIcon(attachment.FileName))
            img_listbox_attachments.Items.Add(Path.GetFileName(attachment.FileName), attachmentIconsCount)
            attachmentIconsCount += 1
        Next
        img_listbox_attachments.ImageList = img_list_attachments
    End Sub

    ''' <summary>
    ''' The icon the system associates with the file's extension, read from an empty temporary file
    ''' of that extension.
    ''' </summary>
    Private Function AttachmentIcon(FileName As String) As Bitmap
        Dim iconFile As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(FileName) & "ico" & Path.GetExtension(FileName))
        File.Create(iconFile).Close()
        Try
            Return Icon.ExtractAssociatedIcon(iconFile).ToBitmap()
        Finally
            File.Delete(iconFile)
        End Try
    End Function

    ''' <summary>
    ''' Removes the selected attachments from the mail. Their icons stay in the image list, so the
    ''' other items keep their image index.
    ''' </summary>
    Private Sub DeleteAttachments()
        Dim selected = img_listbox_attachments.SelectedIndices.Cast(Of Integer)().OrderByDescending(Function(i) i).ToList()
        For Each index As Integer In selected
            Attachments.RemoveAt(index)
            img_listbox_attachments.Items.RemoveAt(index)
        Next
    End Sub

    ''' <summary>
    ''' Puts the selected attachments on the clipboard as files, written to the temporary folder.
    ''' </summary>
    Private Sub CopyAttachments()
        Try
            Dim files As New Specialized.StringCollection
            For Each index As Integer In img_listbox_attachments.SelectedIndices
                files.Add(SaveAttachmentToTemp(Attachments(index)))
            Next
            If files.Count > 0 Then Clipboard.SetFileDropList(files)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Attaches the files on the clipboard, as dropping them on the list does.
    ''' </summary>
    Private Sub PasteAttachments()
        If Not Clipboard.ContainsFileDropList() Then Return
        For Each f As String In Clipboard.GetFileDropList()
            If File.Exists(f) Then DropEvent(Me, Path.GetFileName(f), File.ReadAllBytes(f))
        Next
    End Sub

    ''' <summary>
    ''' Opens the selected attachment with the program the system has for its type, from a copy in
    ''' the temporary folder.
    ''' </summary>
    Private Sub OpenAttachment()
        Try
            Dim index As Integer = img_listbox_attachments.SelectedIndex
            If index < 0 OrElse index >= Attachments.Count Then Return
            Process.Start(SaveAttachmentToTemp(Attachments(index)))
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Function SaveAttachmentToTemp(attachment As MailAttachment) As String
        Dim fileName As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(attachment.FileName))
        File.WriteAllBytes(fileName, Convert.FromBase64String(attachment.Content))
        Return fileName
    End Function

    Private Sub pb_Reply_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_Reply.ItemClick
        Answer(EMailOption.Reply)
    End Sub

    Private Sub pb_reply_all_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_reply_all.ItemClick
        Answer(EMailOption.ReplyAll)
    End Sub

    Private Sub pb_forward_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_forward.ItemClick
        Answer(EMailOption.Forward)
    End Sub

    ''' <summary>
    ''' Opens the answer to this mail in a new mail window, which stores and sends it with this
    ''' mail as its parent; the original text stands below the answer's, and a forward carries the
    ''' attachments. This window closes once the answer is sent.
    ''' </summary>
    Private Sub Answer(MailOption As EMailOption)
        Try
            Dim OwnAddress As String = ModelSettings.mdlSettings.GetConfigSettings(Nothing).MailEmail
            Dim Result As Long() = Media.Mail.mdlMediaMail.MailPrepareWithWindow(PersonId, DocumentId, ParentObjectId, PersonDataId, CommunicationID, AnswerRecipients(MailOption, OwnAddress), Subject, Body, BodyHTML, OwnAddress, "", MailOption, "OUT", AnswerAttachments(MailOption))
            If Result IsNot Nothing Then Close()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The addresses an answer goes to, joined with ";": a reply goes to the Reply-To address, or
    ''' to the sender when there is none; a reply to all also goes to this mail's other recipients;
    ''' a forward starts with none. OwnAddress and repeats are left out, and each address is bare
    ''' (no display name), as the mail window's list takes it.
    ''' </summary>
    Friend Function AnswerRecipients(MailOption As EMailOption, OwnAddress As String) As String
        If MailOption = EMailOption.Forward Then Return ""
        Dim Candidates As String = If(String.IsNullOrWhiteSpace(ReplyTo), From, ReplyTo)
        If MailOption = EMailOption.ReplyAll Then Candidates &= ";" & Recipients
        Dim Addresses As New List(Of String)
        ' Splits on ";" and "," outside quoted display names such as "Doe, J" <j@b.c>.
        For Each Part As String In Regex.Split(If(Candidates, ""), "[;,](?=(?:[^""]*""[^""]*"")*[^""]*$)")
            Try
                Dim Address As String = New Net.Mail.MailAddress(Part.Trim()).Address
                If Not String.Equals(Address, OwnAddress, StringComparison.OrdinalIgnoreCase) AndAlso Not Addresses.Contains(Address, StringComparer.OrdinalIgnoreCase) Then Addresses.Add(Address)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            End Try
        Next
        Return String.Join(";", Addresses)
    End Function

    ''' <summary>
    ''' A forward carries a copy of this mail's attachments; a reply carries none.
    ''' </summary>
    Friend Function AnswerAttachments(MailOption As EMailOption) As List(Of MailAttachment)
        If MailOption <> EMailOption.Forward OrElse Attachments Is Nothing Then Return Nothing
        Return New List(Of MailAttachment)(Attachments)
    End Function

    ''' <summary>
    ''' Marks this received mail unread again and closes it.
    ''' </summary>
    Private Sub pb_mark_unread_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_mark_unread.ItemClick
        Try
            If CommunicationID Is Nothing Then Return
            Dim Params As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Params, "id", DatabaseLayerDBType.Number, CommunicationID)
            Common.ExecuteSQL("UPDATE Communication SET unread = 1 WHERE id = @id", Params)
            DialogResult = DialogResult.Cancel
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

End Class
