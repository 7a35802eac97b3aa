' Presents a lazily loaded document folder browser. InitRoot builds the root folder nodes from
' FolderType, DocumentPersonId and ParentId. InitFolders fills a folder's children the first time
' it expands: from project and document database rows under the case branch, and from directory
' listings elsewhere. Folder nodes carry Tag = True until their children are loaded, and
' TL_BeforeExpand, RefreshList and SelectFolder all depend on that marker. The file commands find
' a target folder, call helpers such as CreateDirectory, DeleteFiles or FileUpload with
' DocumentPersonId, and then refresh that folder, so FolderType, DocumentPersonId, ParentId and
' ShowOnlyFolders must be set before Inicijaliziraj runs.
Imports Centry.FileSystem
Imports ObdaBex.Functions.Functions

Public Class BrowserControl
    Public Enum eNewDocumentType
        DOCUMENT = 0
        TEMPLATE = 1
        ALL = 2
    End Enum
    Public Enum eVrsta
        ALL = 1
        [CASE] = 2
    End Enum
#Region "Properties"
    ''' <summary>
    ''' When set, the browser works on one document's folder: InitRoot builds a single root for it,
    ''' the layout is stored under a separate key, FileAction deselects root nodes, and the id is
    ''' passed to every file helper call.
    ''' </summary>
    Public DocumentPersonId As Nullable(Of Integer)
    ''' <summary>
    ''' Set True by Inicijaliziraj right after drag and drop is wired, before the layout and roots
    ''' are loaded.
    ''' </summary>
    Public Initialized As Boolean = False
    Public FileExtension As String = ""
    Private m_SortingColumn As System.Windows.Forms.ColumnHeader
    Public Event OnExecuteDocument(ByVal sender As Object, ByVal e As EventArgs)
    Public Event FileCountChanged(ByVal FileCount As Integer)
    ''' <summary>
    ''' Raises DroppedByteArrayAvailable, which Inicijaliziraj attaches to DropEvent.
    ''' </summary>
    Dim WithEvents clsDropProcess As DragDropProcess
    ''' <summary>
    ''' When True, Enter and double-click on the focused node raise OnExecuteDocument instead of
    ''' opening the file themselves.
    ''' </summary>
    Private _ExecuteEventOnDoubleClick As Boolean = False
    ''' <summary>
    ''' Gates Enter, Delete, double-click and the right-click popup; F5 refresh works regardless.
    ''' </summary>
    Private _AllowAction As Boolean = True
    Public Property ExecuteEventOnDoubleClick() As Boolean
        Get
            Return _ExecuteEventOnDoubleClick
        End Get
        Set(ByVal value As Boolean)
            _ExecuteEventOnDoubleClick = value
        End Set
    End Property
    Public Property AllowAction() As Boolean
        Get
            Return _AllowAction
        End Get
        Set(ByVal value As Boolean)
            _AllowAction = value
            ' Turning actions off also detaches TL's ContextMenuStrip, so no menu shows on
            ' right-click.
            If _AllowAction = False Then
                Me.TL.ContextMenuStrip = Nothing
            End If
        End Set
    End Property
    ''' <summary>
    ''' When True, InitFolders adds only subdirectory nodes and skips listing files.
    ''' </summary>
    Private _ShowOnlyFolders As Boolean = False
    Public Property ShowOnlyFolders() As Boolean
        Get
            Return _ShowOnlyFolders
        End Get
        Set(ByVal value As Boolean)
            _ShowOnlyFolders = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the last total computed by UpdateFileCount, which raises FileCountChanged only when
    ''' this value changes.
    ''' </summary>
    Private _FileCount As Integer = 0
    Public ReadOnly Property FileCount() As Integer
        Get
            Return _FileCount
        End Get
    End Property
#End Region

#Region "General Methods"
    ''' <summary>
    ''' Order matters: drag and drop is wired first, then the saved layout is restored,
    ''' ParentFieldName is set, roots are built, and the file count is taken. Any exception is
    ''' caught with no message, so a failure part way leaves the browser partly set up.
    ''' </summary>
    Public Sub Inicijaliziraj()
        Try
            ' A disabled control is never initialised, so Initialized stays False and no roots
            ' appear.
            If Me.Enabled = False Then Exit Sub
            Me.TL.AllowDrop = True
            clsDropProcess = New DragDropProcess(Me.TL)
            AddHandler clsDropProcess.DroppedByteArrayAvailable, AddressOf DropEvent
            Initialized = True
            ' The layout key must match the one TL_LayoutUpdated saves under, or the saved layout
            ' is never found again.
            If DocumentPersonId.HasValue Then
                RestoreLayoutFromXML(TL, "PredmetDokumentTree")
            Else
                RestoreLayoutFromXML(TL, "DokumentTree") 'izgled treelista
            End If
            TL.ParentFieldName = "ParentID"
            InitRoot()  'inicijaliziraj rootove
            UpdateFileCount()
        Catch EX As Exception
        End Try
    End Sub
#End Region

#Region "File Operations"
    ''' <summary>
    ''' The new folder goes into the selected folder, or into the parent of a selected file; nothing
    ''' happens when nothing is selected or the name entered is empty.
    ''' </summary>
    Public Sub New_Folder()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub   'ubacujemo novi folder ako imamo selektiranu neku stavku
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            Dim tNaziv As String = CustomInputBox("Naziv direktorija", "Novi direktorij...", "")
            If tNaziv = "" Then Exit Sub
            Dim tPath As String = pNode.GetDisplayText("FullName")
            ' Checks the combined path, e.g. folder "PUBLIC" and name "A" gives "PUBLIC\A", before
            ' any create is attempted.
            If DirectoryExists(tPath + "\" + tNaziv) Then
                MsgBox(String.Format("Direktorij {0} već postoji!", tNaziv))
                Exit Sub
            End If
            If CreateDirectory(DocumentPersonId, tPath, tNaziv) Then  'Kreiraj novi direktorij
                ' The node is added only after CreateDirectory reports success, so the view never
                ' shows a folder that failed to be created.
                Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = TL.AppendNode(New Object() {tPath + "\" + tNaziv, tNaziv, Nothing, Nothing, "Direktorij", "FOLDER"}, pNode)
                newNode.HasChildren = True
                ' Tag = True marks the folder as not loaded yet, so its first expansion goes
                ' through InitFolders.
                newNode.Tag = True

            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a list of paths from the selected nodes and passes it to the clipboard for COPY/CUT,
    ''' or deletes after a confirmation for DELETE; other action values fall through both branches.
    ''' </summary>
    Friend Sub FileAction(ByVal Action As mdlEnumerators.FileActionType)
        'Kopiranje, rezanje i brisanje datoteka

        Try
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            Dim x As Integer

            ' In single-document mode the root folder may not be copied or deleted, so any
            ' selected level-0 node is deselected first; the loop runs backwards because
            ' deselecting shrinks Selection.
            If Me.DocumentPersonId.HasValue Then
                For x = TL.Selection.Count - 1 To 0 Step -1
                    pNode = TL.Selection(x)
                    If pNode.Level = 0 Then
                        pNode.Selected = False
                    End If
                Next
            End If

            ' Checked after the root is dropped, so selecting only the root leaves nothing to do.
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            If Action = FileActionType.COPY OrElse Action = FileActionType.CUT Then
                'Ako je akcija COPY ili CUT
                Dim selectedFiles() As String = Nothing
                Dim j As Integer = 0
                For x = Me.TL.Selection.Count - 1 To 0 Step -1 'kopiraj selektirane datoteke na drugo mjesto
                    ' The array grows one slot per selected node; a node that is neither FOLDER
                    ' nor FILE leaves its slot Nothing.
                    ReDim Preserve selectedFiles(j)
                    pNode = Me.TL.Selection(x)
                    If pNode.GetDisplayText("Type") = "FOLDER" Then
                        ' Clipboard paths go through GeneratePath, while the DELETE branch below
                        ' passes the stored paths unchanged.
                        selectedFiles(j) = GeneratePath(pNode.GetDisplayText("FullName"))
                    ElseIf pNode.GetDisplayText("Type") = "FILE" Then
                        selectedFiles(j) = GeneratePath(pNode.GetDisplayText("Folder")) + "\" + pNode.GetDisplayText("Name")
                    End If
                    j += 1
                Next
                CopyFilesToClipboard(selectedFiles, Action = FileActionType.CUT, DocumentPersonId)
            ElseIf Action = FileActionType.DELETE Then
                'Ako je akcija DELETE
                Dim selectedFiles() As String = Nothing
                Dim j As Integer = 0
                For x = Me.TL.Selection.Count - 1 To 0 Step -1
                    ReDim Preserve selectedFiles(j)
                    pNode = Me.TL.Selection(x)
                    If pNode.GetDisplayText("Type") = "FOLDER" Then
                        selectedFiles(j) = pNode.GetDisplayText("FullName")
                    ElseIf pNode.GetDisplayText("Type") = "FILE" Then
                        selectedFiles(j) = pNode.GetDisplayText("Folder") + "\" + pNode.GetDisplayText("Name")
                    End If
                    j += 1
                Next
                If Not selectedFiles Is Nothing Then
                    If selectedFiles.Length > 0 Then
                        If MsgBox("OBRISATI OZNAČENE DATOTEKE?", vbQuestion + vbYesNo) <> vbYes Then Exit Sub
                        ' Nodes are removed from the view only when DeleteFiles reports success,
                        ' and the file count is refreshed to match.
                        If DeleteFiles(selectedFiles, DocumentPersonId) Then
                            Me.TL.DeleteSelectedNodes()
                            UpdateFileCount()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the target folder (the selection, or a selected file's parent) from scratch: its
    ''' children are cleared and InitFolders runs again straight away.
    ''' </summary>
    Public Sub RefreshList()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            pNode.Nodes.Clear()
            InitFolders(pNode.GetDisplayText("FullName"), pNode)
            ' Clearing Tag after the reload keeps TL_BeforeExpand from loading the same children a
            ' second time when Expanded is set next.
            pNode.Tag = Nothing
            pNode.Selected = True
            pNode.Expanded = True
            UpdateFileCount()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Works on the focused node, not the selection, and does nothing unless that node is a FILE.
    ''' Folder and FileName are the values InitFolders stored for file nodes.
    ''' </summary>
    Public Sub Open_File()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim cNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.FocusedNode
            If cNode.GetDisplayText("Type") <> "FILE" Then Exit Sub
            Dim tPath As String = cNode.GetDisplayText("Folder")
            Dim tFile As String = cNode.GetDisplayText("FileName")
            Open_Document(tPath, tFile, True, False, False, DocumentPersonId)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Pastes into the selected folder, or into the parent of a selected file, and reloads it
    ''' through RefreshList, which picks the same folder from the same selection.
    ''' </summary>
    Public Sub Paste_File()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim cNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                cNode = Me.TL.Selection(0)
            Else
                cNode = Me.TL.Selection(0).ParentNode
            End If
            Dim tDestinationPath As String = cNode.GetDisplayText("FullName")
            If Paste_File_To_Directory(tDestinationPath, DocumentPersonId) Then RefreshList()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Only the base name can be edited; the extension is put back afterwards, so a rename never
    ''' changes a file's type.
    ''' </summary>
    Public Sub Rename_File()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim cNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.Selection(0)
            If cNode.GetDisplayText("Type") <> "FOLDER" Then
                Dim tPath As String = cNode.GetDisplayText("Folder")
                Dim tFileName As String = cNode.GetDisplayText("FileName")
                Dim tExt As String = cNode.GetDisplayText("Ext")
                ' Strips the extension by length: FileName "report.docx" with Ext ".docx" keeps
                ' Mid(…, 1, 11 - 5) = "report".
                Dim tName As String = Mid(tFileName, 1, Len(tFileName) - Len(tExt))
                tName = InputBox("Novi naziv: ", "Odredite naziv datoteke...", tName)
                If tName = "" Then Exit Sub
                tName = tName & tExt
                If FileExists(tPath, tName) Then
                    MsgBox("Datoteka " & tName & " već postoji.", vbCritical)
                    Exit Sub
                End If
                ' The node's FileName and Name change only after FileRename succeeds, so the view
                ' and the disk stay the same when the rename fails.
                If FileRename(tPath, tFileName, tName, DocumentPersonId) Then
                    cNode.SetValue("FileName", tName)
                    cNode.SetValue("Name", tName)
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Uploads each picked local file into the target folder, asking before overwriting a name that
    ''' already exists; the folder is reloaded once after the whole loop.
    ''' </summary>
    Public Sub Add_File()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim dlg As New OpenFileDialog
            dlg.CheckFileExists = True
            dlg.CheckPathExists = True
            dlg.Multiselect = True
            dlg.ShowReadOnly = True
            If dlg.ShowDialog(AppMainForm) = System.Windows.Forms.DialogResult.OK Then
                Dim tFiles() As String = dlg.FileNames
                Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
                If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                    pNode = Me.TL.Selection(0)
                Else
                    pNode = Me.TL.Selection(0).ParentNode
                End If
                Dim tDirectory As String = pNode.GetDisplayText("FullName")
                Dim file As System.IO.FileInfo = Nothing
                Dim Decision As Boolean = False
                For Each tValue As String In tFiles
                    ' Decision starts True for every file, so only a "No" to the overwrite
                    ' question skips that one file.
                    Decision = True
                    file = New System.IO.FileInfo(tValue)
                    If FileExists(tDirectory, file.Name) Then
                        If MsgBox("Datoteka " & file.Name & " već postoji. Prebrisati postojeću datoteku?", vbQuestion + vbYesNo) <> vbYes Then
                            Decision = False
                        End If
                    End If
                    If Decision Then FileUpload(tDirectory, file.Name, ReadFile(tValue))
                Next
                RefreshList()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Runs Scan_Files for the target folder and reloads it when that returns True; exceptions are
    ''' caught with no message.
    ''' </summary>
    Public Sub Scan()
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            If Scan_Files(pNode.GetDisplayText("FullName")) Then RefreshList()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates a document in the target folder, reloads it, then finds the new child by name and
    ''' opens it.
    ''' </summary>
    Friend Sub NewDocument(ByVal document As mdlEnumerators.DocumentFileType)
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            Dim tNewName As String = New_Document(pNode.GetDisplayText("FullName"), document)
            If tNewName <> "" Then
                RefreshList()
                ' Selection is cleared before the search; if no child name matches, Open_File then
                ' finds an empty selection and opens nothing.
                Me.TL.Selection.Clear()
                For Each cNode As DevExpress.XtraTreeList.Nodes.TreeListNode In pNode.Nodes
                    ' Compares names ignoring case, because New_Document's returned name may
                    ' differ in case from the listed one.
                    If cNode.GetDisplayText("Name").ToUpper = tNewName.ToUpper Then
                        cNode.Selected = True
                        Me.TL.SetFocusedNode(cNode)
                        Exit For
                    End If
                Next
                Open_File()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "Collection Folder Functions"
    ''' <summary>
    ''' Builds the root nodes for the current FolderType inside one unbound load. Every root is a
    ''' FOLDER with HasChildren and Tag set, so its contents load on first expansion.
    ''' </summary>
    Private Sub InitRoot()
        'Inicijalziraj prvi (root) node
        Try
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            Me.TL.BeginUnboundLoad()
            Select Case Me._FolderType
                Case mdlEnumerators.FolderType.[Case]
                    Me.TL.Nodes.Clear()
                    If Me.DocumentPersonId.HasValue Then
                        ' Looks up the document's file_path through the document_person row; with
                        ' file_path "X" and id 7 the root path becomes "CASE\X\7".
                        Dim query = "SELECT file_path FROM document WHERE id = (SELECT document_id FROM document_person WHERE id=" & Me.DocumentPersonId.ToString & ")"
                        Dim row As DataRow = RemoveDataRowDBNull(Common.GetDataRow(query))
                        Dim name As String = "Dokumenti predmeta"
                        Dim path As String = IO.Path.Combine("CASE", CStr(row("file_path")))
                        path = IO.Path.Combine(path, Me.DocumentPersonId.ToString)

                        Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {path, name, Nothing, Nothing, "Direktorij", "FOLDER", "", "", ""}, pNode)
                        newNode.HasChildren = True
                        newNode.Tag = True 'sad ovaj node ima djecu
                        newNode.Selected = True
                        newNode.Expanded = True
                    Else
                        ' Without a document id, the case view shows three roots: CASE, PUBLIC and
                        ' the logged-in user's PRIVATE folder.
                        Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {"CASE", "Predmeti", Nothing, Nothing, "Direktorij", "FOLDER", "", "", ""}, pNode)
                        newNode.HasChildren = True
                        newNode.Tag = True 'sad ovaj node ima djecu
                        Dim newNodePublic As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {"PUBLIC", "Zajednički dokumenti", Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                        newNodePublic.HasChildren = True
                        newNodePublic.Tag = True 'sad ovaj node ima djecu
                        Dim newNodePriv As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {"PRIVATE\" & LoggedUserID, "Moji dokumenti", Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                        newNodePriv.HasChildren = True
                        newNodePriv.Tag = True 'sad ovaj node ima djecu
                        ' The private folder is created on first use, so expanding "Moji
                        ' dokumenti" has a directory to list.
                        If Not DirectoryExists("PRIVATE\" & LoggedUserID) Then CreateDirectory(Me.DocumentPersonId, "", "PRIVATE\" & LoggedUserID)
                    End If
                Case mdlEnumerators.FolderType.Template
                    Me.TL.Nodes.Clear()
                    Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {"TEMPLATE\CASE", "Predmet", Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                    newNode.HasChildren = True
                    newNode.Tag = True 'sad ovaj node ima djecu
                    If TL.Nodes.Count > 0 Then
                        TL.Nodes(0).Selected = True
                        TL.Nodes(0).Expanded = True
                    End If
                Case mdlEnumerators.FolderType.Other
                    Me.TL.Nodes.Clear()
                    ' This root's path depends on ParentId, so ParentId must be set before
                    ' InitRoot runs for this folder type.
                    Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.AppendNode(New Object() {"CONTENT\" & ParentId, "Dokumenti", Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                    newNode.HasChildren = True
                    newNode.Tag = True 'sad ovaj node ima djecu
                    If TL.Nodes.Count > 0 Then
                        TL.Nodes(0).Selected = True
                        TL.Nodes(0).Expanded = True
                    End If
            End Select
            Me.TL.EndUnboundLoad()
        Catch ex As Exception
            ' EndUnboundLoad is also called here, so an exception does not leave the load started
            ' in the try block unclosed.
            Me.TL.EndUnboundLoad()
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Picks the children source from the node's place: the "CASE" node lists projects, its direct
    ''' children list documents of that project, and every other node lists the directory at path.
    ''' </summary>
    Private Sub InitFolders(ByVal path As String, ByVal pNode As DevExpress.XtraTreeList.Nodes.TreeListNode)
        'Pretražuje direktorije za dodavanje
        Try
            Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
            Me.TL.BeginUnboundLoad()
            Dim WhereClause As String = ""
            Dim WhereClauseDocPer = ""
            If Me.DocumentPersonId.HasValue Then WhereClauseDocPer = " AND id IN (SELECT d.project_id FROM document d INNER JOIN document_person dp ON d.id=dp.document_id WHERE dp.id=" & Me.DocumentPersonId.Value & ")"

            If WhereClause <> "" Then WhereClause = " WHERE " & Mid(WhereClause, 5)
            ' Mid from position 5 drops the leading " AND", e.g. " AND id IN (…)" becomes " WHERE
            ' id IN (…)".
            If WhereClauseDocPer <> "" Then WhereClauseDocPer = " WHERE " & Mid(WhereClauseDocPer, 5)

            If pNode.GetDisplayText("FullName") = "CASE" Then
                Dim query As String
                query = " SELECT name, mark FROM project " & WhereClauseDocPer & " ORDER BY name"
                Dim dtDirectories As DataTable = Common.GetDataTable(query)
                dtDirectories = RemoveDataTableDBNull(dtDirectories)
                For Each item As DataRow In dtDirectories.Rows
                    ' Each project child gets path "CASE\" plus its mark, and the mark is also
                    ' stored in the slot that is read back as Folder by the next branch.
                    newNode = Me.TL.AppendNode(New Object() {path + "\" + item("mark").ToString, DBNullStr(item("name")), Nothing, Nothing, "", "FOLDER", DBNullStr(item("mark")), "", ""}, pNode)
                    newNode.HasChildren = True
                    newNode.Tag = True
                Next
            ElseIf Not IsNothing(pNode.ParentNode) AndAlso pNode.ParentNode.GetDisplayText("FullName") = "CASE" Then
                ' WhereClause is empty at this point, so the IIf always takes the filter on the
                ' project mark read from this node's Folder value, with single quotes doubled.
                Dim query As String = "SELECT d.file_path, d.name, d.case_id " & " FROM document d " & "INNER JOIN project p ON d.project_id=p.id " & IIf(WhereClause <> "", WhereClause, " WHERE p.mark='" + pNode.GetDisplayText("Folder").Replace("'", "''") + "'") & " ORDER BY d.case_id"
                Dim dtDirectories As DataTable = Common.GetDataTable(query)
                dtDirectories = RemoveDataTableDBNull(dtDirectories)
                For Each item As DataRow In dtDirectories.Rows
                    ' Display text is the case id, plus " - " and the name when the name is not
                    ' empty, e.g. case_id 12 and name "A" give "12 - A".
                    newNode = Me.TL.AppendNode(New Object() {"CASE\" + item("file_path").ToString, item("case_id").ToString & IIf(item("name") <> "", " - " & item("name"), ""), Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                    newNode.HasChildren = True
                    newNode.Tag = True
                Next
            Else
                ' A missing directory is created before it is listed, so first expansion of a new
                ' folder shows an empty folder.
                If Not DirectoryExists(path) Then CreateDirectory(Me.DocumentPersonId, "", path)
                Dim fi As FileInformation = FileSystem.BrowseDirectory(path, False, "")
                If Not (fi Is Nothing) Then
                    For Each itm As FileInformation In fi
                        ' Directories are added in a first pass and files in a second, so
                        ' subfolders come before files in load order.
                        If (itm.IsDirectory) Then 'prikazi samo foldere
                            newNode = Me.TL.AppendNode(New Object() {path + "\" + itm.Name, itm.Name, Nothing, Nothing, "", "FOLDER", "", "", ""}, pNode)
                            newNode.HasChildren = True
                            newNode.Tag = True
                        End If
                    Next
                    If _ShowOnlyFolders = False Then
                        Dim fdir As FileInformation = FileSystem.FileBrowse(path, "*.*", False)
                        For Each itm As FileInformation In fdir
                            ' Skips entries with an empty name and any whose name starts with "~".
                            If Not (itm.IsDirectory) AndAlso itm.Name <> "" AndAlso Mid(itm.Name, 1, 1) <> "~" Then
                                'prikazi datoteke
                                newNode = Me.TL.AppendNode(New Object() {itm, itm.Name, itm.CreatedDate, itm.LastModified, Bytes2Word(itm.Size), "FILE", path, itm.Name, itm.Extension}, pNode)
                                ' File nodes have Tag = Nothing and no children, so expanding them
                                ' never calls InitFolders.
                                newNode.HasChildren = False
                                newNode.Tag = Nothing
                            End If
                        Next
                    End If
                End If
            End If
            Me.TL.EndUnboundLoad()
        Catch ex As Exception
            Me.TL.EndUnboundLoad()
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "Helper Functions"
    ''' <summary>
    ''' Converts a byte count to text: 500 gives "500 bytes", 999999 gives CInt(976.56) = "977 KB",
    ''' and 1500000 gives Math.Round(1.4648, 2) = "1.46 MB".
    ''' </summary>
    Public Function Bytes2Word(ByVal tLength As Long) As String
        'prebacuje bytes u KB ili MB
        On Error Resume Next

        If tLength < 1000 Then
            Bytes2Word = CStr(tLength) + " bytes"
        ElseIf tLength < 1000000 Then
            Bytes2Word = CInt(tLength / 1024) & " KB"
        Else
            Bytes2Word = Math.Round(tLength / 1024000, 2) & " MB"
        End If
    End Function
#End Region

#Region "FORM Components"
    ''' <summary>
    ''' The lazy-load hook: a folder whose Tag is still set gets its children from InitFolders, and
    ''' Tag is then cleared so later expansions reuse the loaded nodes.
    ''' </summary>
    Private Sub TL_BeforeExpand(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.BeforeExpandEventArgs) Handles TL.BeforeExpand
        'open the folder and get the items
        On Error Resume Next

        If Not e.Node.Tag Is Nothing Then
            Dim cr As Cursor = Cursor.Current
            Cursor.Current = Cursors.WaitCursor
            InitFolders(e.Node.GetDisplayText("FullName"), e.Node)
            e.Node.Tag = Nothing
            Cursor.Current = cr
        End If
    End Sub
    ''' <summary>
    ''' Chooses the node icon index: folders get 1 when expanded with children and 0 otherwise,
    ''' known extensions get 3 to 6, other files get 2, and anything else gets -1.
    ''' </summary>
    Private Sub TL_GetSelectImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TL.GetSelectImage
        On Error Resume Next
        If e.Node.GetDisplayText("Type") = "FOLDER" Then
            If e.Node.Expanded AndAlso e.Node.Nodes.Count > 0 Then
                e.NodeImageIndex = 1
            Else
                e.NodeImageIndex = 0
            End If
        ElseIf e.Node.GetDisplayText("Type") = "FILE" Then
            ' Extension matching ignores case, e.g. ".Docx" becomes ".DOCX" and takes index 3.
            Select Case UCase(DBNullStr(e.Node.GetDisplayText("Ext")))
                Case ".DOC", ".DOT", ".DOCX", ".DOTX"
                    e.NodeImageIndex = 3
                Case ".XLS"
                    e.NodeImageIndex = 4
                Case ".MSG"
                    e.NodeImageIndex = 5
                Case ".PDF"
                    e.NodeImageIndex = 6
                Case Else
                    e.NodeImageIndex = 2
            End Select
        Else
            e.NodeImageIndex = -1
        End If
    End Sub
    Private Sub TL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TL.KeyDown
        ' Enter on a file opens it or raises OnExecuteDocument, depending on
        ' ExecuteEventOnDoubleClick; Enter on any other node that has children toggles its
        ' expansion.
        If e.KeyCode = Keys.Enter AndAlso Me._AllowAction Then
            If Me.TL.FocusedNode.GetDisplayText("Type") = "FILE" Then
                Try

                    If Me._ExecuteEventOnDoubleClick Then
                        RaiseEvent OnExecuteDocument(Me, New EventArgs)
                    Else
                        Open_File()
                    End If
                Catch
                End Try
            ElseIf Me.TL.FocusedNode.HasChildren Then
                Me.TL.FocusedNode.Expanded = Not Me.TL.FocusedNode.Expanded
            End If
        End If
        ' Delete runs the same confirmed deletion as the toolbar button, only while AllowAction is
        ' True.
        If e.KeyCode = Keys.Delete AndAlso Me._AllowAction Then FileAction(mdlEnumerators.FileActionType.DELETE)
        If e.KeyCode = Keys.F5 Then RefreshList()
    End Sub
    Private Sub treeList1_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)

    End Sub
    ''' <summary>
    ''' Sorts folders ahead of files: when the two node types differ, the sign of e.Result follows
    ''' the sort order. When the types match, e.Result is left as it was set.
    ''' </summary>
    Private Sub treeList1_CompareNodeValues(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CompareNodeValuesEventArgs)
        On Error Resume Next


        Dim tNode1 As String = e.Node1.GetDisplayText("Type")
        Dim tNode2 As String = e.Node2.GetDisplayText("Type")
        If tNode1 <> tNode2 Then
            If tNode1 = "FOLDER" Then
                e.Result = IIf(e.SortOrder = System.Windows.Forms.SortOrder.Ascending, -1, 1)
            Else
                e.Result = IIf(e.SortOrder = System.Windows.Forms.SortOrder.Ascending, 1, -1)
            End If
        End If
    End Sub
    Private Sub treeList1_GetPreviewText(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetPreviewTextEventArgs)
        On Error Resume Next
        e.PreviewText = e.Node.GetDisplayText("FullName")
    End Sub

    ''' <summary>
    ''' Acts only on a left double-click over the node that already has focus; Open_File itself
    ''' ignores nodes that are not files.
    ''' </summary>
    Private Sub TL_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TL.MouseDoubleClick
        On Error Resume Next
        If Not Me._AllowAction Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            Dim nodeInfo As DevExpress.XtraTreeList.TreeListHitInfo = TL.CalcHitInfo(New Point(e.X, e.Y))
            If Not (nodeInfo Is Nothing) Then
                If nodeInfo.Node Is TL.FocusedNode Then
                    If Me._ExecuteEventOnDoubleClick Then
                        RaiseEvent OnExecuteDocument(Me, New EventArgs)
                    Else
                        Open_File()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Menu enabling follows the selection on every change, before FileSelected is raised.
    ''' </summary>
    Private Sub TL_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TL.SelectionChanged
        'Setup menus
        SrediMenu()
        RaiseEvent FileSelected(Me, New EventArgs)
    End Sub
    ''' <summary>
    ''' Walks a backslash-separated path one segment at a time, matching growing prefixes, e.g.
    ''' "CASE\M1\X" is tried as "CASE", then "CASE\M1", then "CASE\M1\X".
    ''' </summary>
    Public Sub SelectFolder(ByVal Folder As String)
        Try
            If Folder = "" Then Exit Sub
            Dim Nodes As DevExpress.XtraTreeList.Nodes.TreeListNodes = Me.TL.Nodes
            Dim FolderNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            Dim tmpS() As String = Folder.Split("\"c)
            Dim val As String = ""
            For Each part As String In tmpS
                If val = "" Then
                    val = part
                Else
                    val = val + "\" + part
                End If
                For Each cNode As DevExpress.XtraTreeList.Nodes.TreeListNode In Nodes
                    If cNode.GetDisplayText("Type") = "FOLDER" AndAlso cNode.GetDisplayText("FullName") = val Then
                        Me.TL.FocusedNode = cNode
                        ' Expanding each match lets TL_BeforeExpand load its children before the
                        ' next prefix is searched among them.
                        cNode.Expanded = True
                        Nodes = cNode.Nodes
                        FolderNode = cNode
                        Exit For
                    End If
                Next
            Next
            ' The deepest folder matched is selected and focused, even if later segments found no
            ' match.
            If Not FolderNode Is Nothing Then
                Me.TL.Selection.Clear()
                FolderNode.Selected = True
                Me.TL.SetFocusedNode(FolderNode)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Handler for dropped file bytes: saves them into the target folder and reloads it only when
    ''' SaveFileToDirectory returns a non-empty result.
    ''' </summary>
    Public Sub DropEvent(ByVal sender As Object, ByVal filename As String, ByVal bytes() As Byte)
        Try
            If Me.TL.Selection.Count <= 0 Then Exit Sub
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            If SaveFileToDirectory(bytes, pNode.GetDisplayText("FullName"), filename, DocumentPersonId, False) <> "" Then RefreshList()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Counts FILE nodes currently in TL's nodes, so files in folders that were never expanded are
    ''' not counted.
    ''' </summary>
    Private Sub UpdateFileCount()
        Dim _tempCount As Integer = 0
        If Not Me.TL Is Nothing Then
            For Each node In Me.TL.Nodes
                _tempCount += GetFileCount(node)
            Next
        End If
        If _tempCount <> _FileCount Then
            _FileCount = _tempCount
            RaiseEvent FileCountChanged(_FileCount)
        End If
    End Sub
    Private Function GetFileCount(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode) As Integer
        Dim retVal As Integer = 0
        If node.GetDisplayText("Type") = "FILE" Then retVal += 1
        ' Recursion goes only through nodes marked HasChildren, which InitFolders never sets on
        ' file nodes.
        If node.HasChildren Then
            For Each n In node.Nodes
                retVal += GetFileCount(n)
            Next
        End If
        Return retVal
    End Function

    Private Sub BrowserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Saves the layout under the same key Inicijaliziraj restores from, chosen by whether
    ''' DocumentPersonId is set.
    ''' </summary>
    Private Sub TL_LayoutUpdated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TL.LayoutUpdated
        'save tree list design
        On Error Resume Next
        If DocumentPersonId.HasValue Then
            SaveLayoutToXML(TL, "PredmetDokumentTree")
        Else
            SaveLayoutToXML(TL, "DokumentTree")
        End If
    End Sub
    Private Sub tool_refresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_refresh.ItemClick
        RefreshList()
    End Sub
    Private Sub tool_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_delete.ItemClick
        FileAction(mdlEnumerators.FileActionType.DELETE)
    End Sub

    Private Sub tool_open_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_open.ItemClick
        Open_File()
    End Sub

    Private Sub tool_paste_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_paste.ItemClick
        Paste_File()
    End Sub

    Private Sub tool_rename_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_rename.ItemClick
        Rename_File()
    End Sub

    Private Sub tool_browse_add_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_browse_add.ItemClick
        Add_File()
    End Sub

    Private Sub tool_scan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_scan.ItemClick
        Scan()
    End Sub

    Private Sub tool_folder_add_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_folder_add.ItemClick
        New_Folder()
    End Sub

    Private Sub tool_copy_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_copy.ItemClick
        FileAction(mdlEnumerators.FileActionType.COPY)
    End Sub

    Private Sub tool_email_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_email.ItemClick
        FileAction(mdlEnumerators.FileActionType.EMAIL)
    End Sub

    Private Sub TL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TL.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' With at most one node selected, a right-click moves the selection to the clicked
            ' node so the popup acts on it; a larger multi-selection is kept as it is.
            If TL.Selection.Count <= 1 Then
                Dim hit As DevExpress.XtraTreeList.TreeListHitInfo = Me.TL.CalcHitInfo(e.Location)
                If Not hit.Node Is Nothing Then
                    TL.Selection.Set(hit.Node)
                End If
            End If
            SrediMenu()
            If Me._AllowAction Then PopUpContext.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub tool_cut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tool_cut.ItemClick
        FileAction(mdlEnumerators.FileActionType.CUT)
    End Sub

#End Region

#Region "Helper Functions"
    ''' <summary>
    ''' Enables the open, copy, cut, email and delete tools only when at least one node is selected.
    ''' </summary>
    Public Sub SrediMenu()
        'Namjesti menije unutar BAR-a

        Try
            Dim tAvailable As Boolean = True

            If Me.TL.Selection.Count <= 0 Then tAvailable = False
            tool_open.Enabled = tAvailable
            tool_copy.Enabled = tAvailable
            tool_cut.Enabled = tAvailable
            tool_email.Enabled = tAvailable
            tool_delete.Enabled = tAvailable
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Hides three detail columns before printing.
    ''' </summary>
    Public Sub PreparePrintWindow()
        On Error Resume Next
        colCreated.Visible = False
        colPromijenjen.Visible = False
        colSize.Visible = False
    End Sub
    Public Event OnStatusChange As OnStatusChangeEventHandler
    Private _CurrentStatus As String
    Public Property CurrentStatus() As String
        Get
            Return _CurrentStatus
        End Get
        Set(ByVal value As String)
            ' OnStatusChange is raised on every set, even when the value is unchanged.
            _CurrentStatus = value
            RaiseEvent OnStatusChange(Me, _CurrentStatus)
        End Set
    End Property
    Public Delegate Sub OnStatusChangeEventHandler(ByVal sender As Object, ByVal tStatus As String)
    ''' <summary>
    ''' Defaults to the case view; InitRoot reads it, so a new value takes effect only on the next
    ''' Inicijaliziraj.
    ''' </summary>
    Private _FolderType As mdlEnumerators.FolderType = mdlEnumerators.FolderType.[Case]
    Friend Property FolderType() As mdlEnumerators.FolderType
        Get
            Return _FolderType
        End Get
        Set(ByVal value As mdlEnumerators.FolderType)
            _FolderType = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the full path of a selected file, adding a backslash only when Folder lacks one:
    ''' "PUBLIC" and "a.doc" give "PUBLIC\a.doc". Returns an empty string for no selection or a
    ''' non-file.
    ''' </summary>
    Public ReadOnly Property SelectedFile() As String
        Get
            If Me.TL.Selection.Count <= 0 Then Return ""
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.Selection(0)
            'IF IT IS NOT FILE
            If pNode.GetDisplayText("Type") <> "FILE" Then Return ""
            Dim tPath As String = pNode.GetDisplayText("Folder")
            Dim tFileName As String = pNode.GetDisplayText("FileName")
            If Strings.Right(tPath, 1) <> "\" Then tPath = tPath + "\"
            Return tPath + tFileName
        End Get
    End Property
    ''' <summary>
    ''' Returns the FullName of the same target folder the file commands use: the selection itself,
    ''' or the parent of a selected file.
    ''' </summary>
    Public ReadOnly Property SelectedFolder() As String
        Get
            If Me.TL.Selection.Count <= 0 Then Return ""
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
            If Me.TL.Selection(0).GetDisplayText("Type") = "FOLDER" Then
                pNode = Me.TL.Selection(0)
            Else
                pNode = Me.TL.Selection(0).ParentNode
            End If
            Return pNode.GetDisplayText("FullName")
        End Get
    End Property
    Public ReadOnly Property SelectedFileName() As String
        Get
            If Me.TL.Selection.Count <= 0 Then Return ""
            Dim pNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Me.TL.Selection(0)
            'IF IT IS NOT FILE
            If pNode.GetDisplayText("Type") <> "FILE" Then Return ""
            Return pNode.GetDisplayText("Name")
        End Get
    End Property
    Private _NewDocumentType As eNewDocumentType = eNewDocumentType.ALL
    Public Property NewDocumentType() As eNewDocumentType
        Get
            Return _NewDocumentType
        End Get
        Set(ByVal value As eNewDocumentType)
            _NewDocumentType = value
            Select Case _NewDocumentType
                Case eNewDocumentType.DOCUMENT

                Case eNewDocumentType.TEMPLATE

                Case eNewDocumentType.ALL

            End Select
        End Set
    End Property
    ''' <summary>
    ''' Used only by the Other folder type, whose root path is "CONTENT\" plus this value.
    ''' </summary>
    Private _ParentId As String
    Public Property ParentId() As String
        Get
            Return _ParentId
        End Get
        Set(ByVal value As String)
            _ParentId = value
        End Set
    End Property
    Public Event FileSelected As FileSelectedEventHandler
    Public Delegate Sub FileSelectedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
#End Region

End Class
