' Builds an editing form for one content record and lets the user attach at most one file to it.
' The input fields are not fixed: they are generated from the Content_type_field rows of the type
' in ContentTypeId. The pre-bind handler runs Initialize, which builds the fields once and wires
' up file dropping. Load sets the caption and, for an existing record, reads the stored file into
' documentInfo and shows it in TLDocument. The add and remove actions change documentInfo and
' documentChanged. Save then writes or deletes the file on disk, copies its path and name into
' hidden controls, and runs TM's Save command.
Imports System.ComponentModel
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes

Public Class frmContent

    ''' <summary>
    ''' Created once in Initialize. Its DroppedByteArrayAvailable event is routed to DropEvent with
    ''' AddHandler.
    ''' </summary>
    Private WithEvents clsDropProcess As DragDropProcess

#Region "Variables"

    ''' <summary>
    ''' Set only at the end of a successful GenerateFields. Because pre-bind calls Initialize each
    ''' time, this guard stops duplicate controls from being added. If the field query returns
    ''' Nothing, it stays False and the next call tries again.
    ''' </summary>
    Private bFieldsGenerated As Boolean = False
    ''' <summary>
    ''' Number of field definition rows returned for the content type, or 0 when the query returned
    ''' Nothing.
    ''' </summary>
    Private iFieldsCount As Integer = 0
    ''' <summary>
    ''' The single attached file. Nothing means no attachment. While it is set, both the add button
    ''' and DropEvent refuse a second file.
    ''' </summary>
    Private documentInfo As FileInformation = Nothing
    ''' <summary>
    ''' Set by DocumentAdd and DocumentRemove. On update, Save touches the file on disk only when
    ''' this is True.
    ''' </summary>
    Private documentChanged As Boolean = False
    ''' <summary>
    ''' Hidden carriers for the stored relative path and file name. GenerateFields passes them to TM
    ''' as columns "path" and "file_name". They stay Visible but are sized 0x0.
    ''' </summary>
    Private txtDocumentPath As New ElreVexTextEdit
    Private txtDocumentName As New ElreVexTextEdit
    ''' <summary>
    ''' Must have a value before pre-bind, because Initialize reads .Value. SetFormCaption also uses
    ''' it.
    ''' </summary>
    Public Property ContentTypeId As Long?

#End Region

#Region "Methods"

    ''' <summary>
    ''' Clears any previous attachment from memory and from the tree before the fields are built.
    ''' For an existing record, DocumentLoad fills them again. CInt raises an overflow if the id
    ''' exceeds the Integer range.
    ''' </summary>
    Public Sub Initialize()
        ' Struktura dokumenta.
        documentInfo = Nothing
        TLDocument.ClearNodes()
        GenerateFields(CInt(ContentTypeId.Value))
        TLDocument.AllowDrop = True
        ' The drop process and its handler are created only once, so repeated Initialize calls do
        ' not make DropEvent fire several times per drop.
        If clsDropProcess Is Nothing Then
            clsDropProcess = New DragDropProcess(TLDocument)
            AddHandler clsDropProcess.DroppedByteArrayAvailable, AddressOf DropEvent
        End If
    End Sub

    ''' <summary>
    ''' Chooses insert or update by whether TM.PrimaryKeyValue is empty. It puts the file on disk
    ''' before the Save command, so the hidden path and name controls already hold the file's
    ''' location.
    ''' </summary>
    Private Sub Save()
        Try
            Dim mode As eActionMode

            If Not TM.PrimaryKeyValue = "" Then
                mode = eActionMode.UPDATE
            Else
                mode = eActionMode.INSERT
            End If

            ' Za sada podržavam samo jedan fajl, mada u bazi to se može napraviti za više fajlova.
            If mode = eActionMode.INSERT Then
                If documentInfo IsNot Nothing Then
                    ' Snimiti sadržaj fajla na HDD.
                    documentInfo = SaveContentDocument(documentInfo.Name, documentInfo.FileContent)
                End If
            ElseIf mode = eActionMode.UPDATE Then
                ' On update, the old file named by the hidden controls is deleted first. Then
                ' either the new attachment is written, or, if the file was removed, both hidden
                ' values are cleared to Nothing.
                If documentChanged Then
                    Dim sPath As String = DBNullStr(txtDocumentPath.EditValue)
                    Dim sFileName As String = DBNullStr(txtDocumentName.EditValue)
                    If FileSystem.mdlFileSystem.FileExists(sPath, sFileName) Then
                        ' Prvo se obrise fajl sa diska, a zatim ponovo snimi.
                        FileSystem.mdlFileSystem.FileDelete(sPath, sFileName, Nothing)
                    End If

                    If documentInfo IsNot Nothing Then
                        ' Snimiti sadržaj fajla na HDD.
                        documentInfo = SaveContentDocument(documentInfo.Name, documentInfo.FileContent)
                    Else
                        txtDocumentPath.EditValue = Nothing
                        txtDocumentName.EditValue = Nothing
                    End If
                End If
            End If

            ' Copies the stored location into the hidden controls so it goes out with the record.
            If documentInfo IsNot Nothing Then
                txtDocumentPath.EditValue = documentInfo.RelativePath
                txtDocumentName.Text = documentInfo.Name
            End If

            ' A Save result of 0 or more sets DialogResult to OK, which closes the form when it is
            ' shown modally.
            If TM.Command(TransactionManager.CommandType.Save) >= 0 Then
                DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a field type and index to a column name. For example, ("number", 3) gives "num3" and
    ''' ("Date", 1) gives "date1". An empty type, index 0 or an unknown type gives "".
    ''' </summary>
    Private Function GetFieldColumnName(ByVal FieldType As String, ByVal FieldIndex As Integer) As String
        If String.IsNullOrEmpty(FieldType) OrElse FieldIndex = 0 Then Return String.Empty

        Dim sName As String = ""

        Select Case FieldType.ToUpper
            Case "TEXT"
                sName = "text" + FieldIndex.ToString
            Case "NUMBER"
                sName = "num" + FieldIndex.ToString
            Case "DATE"
                sName = "date" + FieldIndex.ToString
            Case "BIT"
                sName = "bit" + FieldIndex.ToString
        End Select

        Return sName
    End Function

    ''' <summary>
    ''' Maps a field type to a .NET format string. NUMBER with 2 decimals gives "n2", DATE gives "d"
    ''' (short date), and any other type gives "".
    ''' </summary>
    Private Function GetFieldFormat(ByVal FieldType As String, Optional ByVal NumberOfDecimals As Integer = 0) As String
        If String.IsNullOrEmpty(FieldType) Then Return String.Empty

        Dim sFormat As String = ""

        Select Case FieldType.ToUpper
            Case "NUMBER"
                sFormat = "n" + NumberOfDecimals.ToString
            Case "DATE"
                sFormat = "d"
        End Select

        Return sFormat
    End Function

    ''' <summary>
    ''' Builds one label and one editor per field row inside scrollableCtrl, then adds the two
    ''' hidden document controls to the form itself. Labels sit at Left 10 and editors at Left 215,
    ''' in rows 25 px apart starting at Top 25. For example, the third field sits at Top 75 with
    ''' TabIndex 13.
    ''' </summary>
    Private Sub GenerateFields(ByVal ContentTypeId As Integer)
        If ContentTypeId = 0 OrElse bFieldsGenerated Then Return
        scrollableCtrl.Controls.Clear()

        Dim dt As New DataTable

        ' The content type id is passed as a parameter, not joined into the SQL text.
        Dim sSQL As String = "SELECT * FROM Content_type_field WHERE content_type_id = @content_type_id"
        Dim cmd As DatabaseLayerParameter() = Nothing
        AddDabaseLayerParameter(cmd, "content_type_id", Types.DatabaseLayerDBType.Number, ContentTypeId)
        dt = Common.GetDataTable(sSQL, cmd)
        ' When the query returns Nothing, the method leaves before the hidden controls are set up
        ' or bFieldsGenerated is set.
        If Not dt Is Nothing Then
            iFieldsCount = dt.Rows.Count
        Else
            iFieldsCount = 0
            Return
        End If

        Dim nField As ElreVexSpaceLabel = Nothing
        Dim nValue As Control = Nothing
        Dim iTop As Integer = 25
        Dim sName As String = ""
        Dim sFormat As String = ""
        Dim iTabIndex As Integer = 10

        For Each tr As DataRow In dt.Rows
            ' Generiranje labele.
            nField = New ElreVexSpaceLabel
            nField.Text = tr.Item("field_name").ToString
            nField.Left = 10
            nField.Width = 200
            nField.Top = iTop
            scrollableCtrl.Controls.Add(nField)

            ' Generiranje value dijela.
            sName = Trim(GetFieldColumnName(DBNullStr(tr.Item("field_type")), DBNullLong(tr.Item("field_index"))))

            ' One case each for the four field types. The editor built here is positioned and
            ' passed to TM after the Select.
            Select Case UCase(tr.Item("field_type").ToString)
                Case "TEXT"
                    Dim nTextEdit As New ElreVexTextEdit
                    nValue = nTextEdit
                    With nTextEdit
                        ' field_length is used both as the character limit and as the width in
                        ' pixels. For example, length 50 gives a 50 px box.
                        .Properties.MaxLength = DBNullLong(tr.Item("field_length"))
                        .Width = DBNullLong(tr.Item("field_length"))
                        .EnterMoveNextControl = True
                    End With
                    TM.SettmDataFormatting(nTextEdit, ObdaBex.Database.TransactionManager.DataFormatting.None)
                    TM.SettmBindableProperty(nTextEdit, "EditValue")
                Case "NUMBER"
                    Dim nCalcEdit As New ElreVexCalcEdit
                    nValue = nCalcEdit
                    ' The number of decimals comes from field_decimals. The same string is used
                    ' for the display format, the edit format and the mask.
                    sFormat = GetFieldFormat(DBNullStr(tr.Item("field_type")), DBNullLong(tr.Item("field_decimals")))
                    If Not sFormat = "" Then
                        With nCalcEdit.Properties
                            .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                            .DisplayFormat.FormatString = sFormat
                            .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                            .EditFormat.FormatString = sFormat
                            .EditMask = sFormat
                        End With
                    End If
                    nCalcEdit.Width = 150
                    nCalcEdit.EnterMoveNextControl = True
                    TM.SettmDataFormatting(nCalcEdit, ObdaBex.Database.TransactionManager.DataFormatting.Number)
                    TM.SettmBindableProperty(nCalcEdit, "EditValue")
                Case "DATE"
                    Dim nDateEdit As New ElreVexDateEdit
                    nValue = nDateEdit
                    sFormat = GetFieldFormat(DBNullStr(tr.Item("field_type")))
                    If Not sFormat = "" Then
                        With nDateEdit.Properties
                            .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            .DisplayFormat.FormatString = sFormat
                            .EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            .EditFormat.FormatString = sFormat
                            .EditMask = sFormat
                        End With
                    End If
                    nDateEdit.Width = 150
                    nDateEdit.EnterMoveNextControl = True
                    TM.SettmDataFormatting(nDateEdit, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
                    TM.SettmBindableProperty(nDateEdit, "EditValue")
                Case "BIT"
                    Dim nCheck As New ElreVexCheckEdit
                    nValue = nCheck
                    nCheck.Text = ""
                    nCheck.Width = 30
                    nCheck.EnterMoveNextControl = True
                    ' Starts unchecked, with EditValue False instead of empty.
                    nCheck.Checked = False
                    nCheck.EditValue = False
                    TM.SettmDataFormatting(nCheck, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
                    TM.SettmBindableProperty(nCheck, "EditValue")
            End Select

            ' Tab order follows row order, starting at 11.
            iTabIndex += 1
            nValue.Left = 215
            nValue.Top = iTop
            nValue.TabIndex = iTabIndex
            scrollableCtrl.Controls.Add(nValue)
            ' Each editor is passed to TM with its column name and flagged for insert, select and
            ' update.
            With TM
                .SettmColumnName(nValue, sName)
                .SettmUseInInsert(nValue, True)
                .SettmUseInSelect(nValue, True)
                .SettmUseInUpdate(nValue, True)
            End With

            iTop += 25
        Next

        ' Visible but zero-sized, so they take part like the other editors without showing.
        txtDocumentPath.Visible = True
        txtDocumentPath.Width = 0
        txtDocumentPath.Height = 0

        txtDocumentName.Visible = True
        txtDocumentName.Width = 0
        txtDocumentName.Height = 0

        TM.SettmDataFormatting(txtDocumentPath, ObdaBex.Database.TransactionManager.DataFormatting.None)
        TM.SettmBindableProperty(txtDocumentPath, "EditValue")
        ' Added to the form, not to scrollableCtrl, so the Clear at the start of this method does
        ' not remove them.
        Me.Controls.Add(txtDocumentPath)
        With TM
            .SettmColumnName(txtDocumentPath, "path")
            .SettmUseInInsert(txtDocumentPath, True)
            .SettmUseInSelect(txtDocumentPath, True)
            .SettmUseInUpdate(txtDocumentPath, True)
        End With

        TM.SettmDataFormatting(txtDocumentName, ObdaBex.Database.TransactionManager.DataFormatting.None)
        TM.SettmBindableProperty(txtDocumentName, "EditValue")
        Me.Controls.Add(txtDocumentName)
        With TM
            .SettmColumnName(txtDocumentName, "file_name")
            .SettmUseInInsert(txtDocumentName, True)
            .SettmUseInSelect(txtDocumentName, True)
            .SettmUseInUpdate(txtDocumentName, True)
        End With

        bFieldsGenerated = True
    End Sub

    ''' <summary>
    ''' Returns silently for a new record, for an empty stored path or name, or when the file is
    ''' missing. Otherwise it loads the file into documentInfo, which blocks further adds until it
    ''' is removed.
    ''' </summary>
    Private Sub DocumentLoad()
        Try
            If TM.PrimaryKeyValue = "" Then Return

            Dim sPath As String = DBNullStr(txtDocumentPath.EditValue)
            Dim sFileName As String = DBNullStr(txtDocumentName.EditValue)
            If String.IsNullOrEmpty(sPath) OrElse String.IsNullOrEmpty(sFileName) Then Return
            If Not FileSystem.mdlFileSystem.FileExists(sPath, sFileName) Then Return

            documentInfo = FileSystem.mdlFileSystem.FileContent(sPath, sFileName)

            ' A one-image list holding the icon for the file's extension. GetStateImage always
            ' picks index 0.
            Dim imageList As New ImageList()
            imageList.Images.Add(GetFileIcon(sFileName).ToBitmap())
            imageList.TransparentColor = Color.Black
            TLDocument.StateImageList = imageList

            TLDocument.BeginUnboundLoad()
            Dim nNode As TreeListNode = Nothing
            ' Columns are name, created, modified and size. Size uses "n2", so 1536 shows as
            ' 1,536.00 (with culture-specific separators).
            TLDocument.AppendNode(New Object() {documentInfo.Name,
                                                documentInfo.CreatedDate,
                                                documentInfo.LastModified,
                                                documentInfo.Size.ToString("n2")},
                                  nNode)
            TLDocument.EndUnboundLoad()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the chosen file in memory only; nothing is written until Save. An empty name or a null
    ''' content shows a message and stops.
    ''' </summary>
    Private Sub DocumentAdd(ByVal FileName As String, ByVal FileContent As Byte())
        Try
            If String.IsNullOrEmpty(FileName) OrElse FileContent Is Nothing Then
                ShowMessage("Dokument nije ispravan.", "")
                Return
            End If

            documentInfo = New FileInformation
            With documentInfo
                ' For "C:\a\report.pdf", Name becomes "report.pdf" and both FileType and Extension
                ' become ".pdf". RelativePath is not set here.
                .Name = System.IO.Path.GetFileName(FileName)
                .Size = FileContent.Length
                .FileType = System.IO.Path.GetExtension(FileName)
                .Extension = System.IO.Path.GetExtension(FileName)
                .FileContent = FileContent
            End With

            Dim imageList As New ImageList()
            imageList.Images.Add(GetFileIcon(FileName).ToBitmap())
            imageList.TransparentColor = Color.Black
            TLDocument.StateImageList = imageList

            TLDocument.BeginUnboundLoad()
            Dim nNode As TreeListNode = Nothing
            ' No dates are known before saving, so those columns stay empty.
            TLDocument.AppendNode(New Object() {documentInfo.Name,
                                                Nothing,
                                                Nothing,
                                                documentInfo.Size.ToString("n2")},
                                  nNode)
            TLDocument.EndUnboundLoad()

            ' Tells Save to write this file on update.
            documentChanged = True
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then drops the attachment from memory and from the tree.
    ''' documentChanged makes an update Save delete the stored file.
    ''' </summary>
    Private Sub DocumentRemove()
        Try
            If MsgBox("OBRISATI DOKUMENT?", vbYesNo) <> vbYes Then Return

            TLDocument.ClearNodes()
            documentInfo = Nothing
            documentChanged = True
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Gets the shell icon for a file's extension. It creates an empty temp file with a GUID name
    ''' and the same extension, extracts its associated icon, and then deletes the file. On error it
    ''' reports the exception and returns Nothing.
    ''' </summary>
    Private Function GetFileIcon(ByVal FileName As String) As Icon
        Try
            Dim sGuid As String = Guid.NewGuid().ToString()
            Dim sFileName As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), sGuid + System.IO.Path.GetExtension(FileName))
            Dim TempIcon As System.Drawing.Icon

            ' Make temporary blank file.
            TempIcon = Nothing
            ' The icon is read while the new file's stream is still open. The delete comes after
            ' Using has closed it.
            Using nFile As System.IO.FileStream = System.IO.File.Create(sFileName)
                If System.IO.File.Exists(sFileName) Then
                    TempIcon = System.Drawing.Icon.ExtractAssociatedIcon(sFileName)
                End If
            End Using

            ' Delete temporary file.
            If System.IO.File.Exists(sFileName) Then System.IO.File.Delete(sFileName)

            Return TempIcon
        Catch ex As Exception
            Errors.Message(ex, True)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Applies the same one-document rule as the add button to files dropped onto TLDocument.
    ''' </summary>
    Public Sub DropEvent(sender As Object, fullPath As String, bytes As Byte())
        If documentInfo IsNot Nothing Then
            ShowMessage("Moguće je priložiti samo jedan dokument. Prvo obrišite postojeći.", "")
            Return
        End If
        DocumentAdd(fullPath, bytes)
    End Sub

    ''' <summary>
    ''' Uses the content type's name as the window title, falling back to "Dokument" when the name
    ''' is empty. Errors are reported, not thrown.
    ''' </summary>
    Private Sub SetFormCaption()
        Try
            Dim sSQL As String = "SELECT TOP 1 name FROM Content_type WHERE id = @id"
            Dim cmd As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(cmd, "id", Types.DatabaseLayerDBType.Number, ContentTypeId)
            Dim sName As String = CStr(Common.GetSingleValue(sSQL, cmd))
            If Not String.IsNullOrEmpty(sName) Then
                Me.Text = sName
            Else
                Me.Text = "Dokument"
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Initialize must run first so the generated editors exist for the binding that follows.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(source As Object, e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' Prvo se mora napraviti struktura dokumenta.
        Initialize()

        ' For a new record only, the logged-in user's id is passed as the default for UserId.
        If TM.PrimaryKeyValue = "" Then
            ' Default values
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
        End If
    End Sub

    Private Sub frmContent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetFormCaption()
        If Not TM.PrimaryKeyValue = "" Then
            ' Ucitati dokument.
            DocumentLoad()
        End If
    End Sub

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Save()
    End Sub

    ''' <summary>
    ''' Refuses a second file. Otherwise it reads the whole chosen file into memory and hands it to
    ''' DocumentAdd.
    ''' </summary>
    Private Sub pb_document_add_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_document_add.ItemClick
        If documentInfo IsNot Nothing Then
            ShowMessage("Moguće je priložiti samo jedan dokument. Prvo obrišite postojeći.", "")
            Return
        End If

        Dim ofd As New OpenFileDialog()
        ofd.InitialDirectory = "c:\"
        ofd.RestoreDirectory = True
        ofd.Multiselect = False
        If ofd.ShowDialog() = DialogResult.OK Then
            Dim bytes As Byte() = Nothing
            bytes = IO.File.ReadAllBytes(ofd.FileName)
            DocumentAdd(ofd.FileName, bytes)
        End If
    End Sub

    Private Sub pb_document_remove_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_document_remove.ItemClick
        DocumentRemove()
    End Sub

    ''' <summary>
    ''' The Delete key goes through the same confirmation as the remove button.
    ''' </summary>
    Private Sub TLDocument_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles TLDocument.PreviewKeyDown
        Try
            If e.KeyData = Keys.Delete Then DocumentRemove()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Always cancelling keeps the tree read-only.
    ''' </summary>
    Private Sub TLDocument_ShowingEditor(sender As Object, e As CancelEventArgs) Handles TLDocument.ShowingEditor
        e.Cancel = True
    End Sub

    Private Sub TLDocument_GetStateImage(sender As Object, e As GetStateImageEventArgs) Handles TLDocument.GetStateImage
        ' Every node uses the single image loaded by DocumentLoad or DocumentAdd.
        e.NodeImageIndex = 0
    End Sub

    ''' <summary>
    ''' Reacts only when the double-click lands on a node, not on empty tree space.
    ''' </summary>
    Private Sub TLDocument_DoubleClick(sender As Object, e As EventArgs) Handles TLDocument.DoubleClick
        If TryCast(sender, TreeList).CalcHitInfo(TryCast(sender, TreeList).PointToClient(MousePosition)).Node Is Nothing Then Return
        FileOpen()
    End Sub

    ''' <summary>
    ''' Opens only a file that is already stored. This needs documentInfo to have RelativePath and
    ''' Name and the record to exist, so a just-added, unsaved file returns silently. The location
    ''' actually opened comes from the hidden controls.
    ''' </summary>
    Private Sub FileOpen()
        Try
            If DBNullStr(documentInfo.RelativePath) = "" OrElse
               DBNullStr(documentInfo.Name) = "" OrElse
               TM.PrimaryKeyValue = "" Then Return

            If Not FileSystem.mdlFileSystem.FileExists(CStr(txtDocumentPath.EditValue), CStr(txtDocumentName.EditValue)) Then
                ShowMessage("Dokument nije ispravan ili ne postoji.", "")
                Return
            End If
            FileSystem.mdlFileSystem.Open_Document(CStr(txtDocumentPath.EditValue), CStr(txtDocumentName.EditValue), True, False, False, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region
End Class
