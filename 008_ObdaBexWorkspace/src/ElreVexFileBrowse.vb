''' <summary>
''' This is a modal dialog that returns ElreVexSelectedFolder and ElreVexSelectedFile when DialogResult is
''' OK. Set ElreVexDialogType before ElreVexRootFolder, because the root setter fills the tree and lays out
''' the controls for the current mode.
''' </summary>
Public Class ElreVexFileBrowse

    ''' <summary>
    ''' Backing table for the folder tree. InitializeStuff creates it once and binds it to
    ''' FolderTreeList. Each GetFolders call then appends rows to it.
    ''' </summary>
    Private FolderTB As DataTable = Nothing
    ''' <summary>
    ''' Last id given to a folder row. It is raised before each use and never reset, so ids start at
    ''' 1 and stay unique across repeated GetFolders calls. The value 0 is never a real id.
    ''' </summary>
    Private FolderID As Integer = 0
    ''' <summary>
    ''' Backing table for the file grid. InitializeStuff creates it once, and every GetFiles call
    ''' that is not in BrowseFolder mode clears it.
    ''' </summary>
    Private FileTB As DataTable = Nothing

    '------------------------------------------------------------------------------------------------------
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private _ElreVexDialogType As Enumerators.ElreVexFileBrowserDialogTypeEnum = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
    ''' <summary>
    ''' Setting the mode changes only the captions and which controls are visible. It does not
    ''' reload the folder tree or the file list.
    ''' </summary>
    Public Property ElreVexDialogType() As Enumerators.ElreVexFileBrowserDialogTypeEnum
        Get
            Return (_ElreVexDialogType)
        End Get
        Set(ByVal Value As Enumerators.ElreVexFileBrowserDialogTypeEnum)
            _ElreVexDialogType = Value

            ' The button caption is shared between modes: FileOpen and BrowseFolder show the same
            ' text, and only FileSave differs.
            Select Case _ElreVexDialogType
                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
                    Me.Text = "Open File"
                    pb_save.Text = "Otvori"
                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.FileSave
                    Me.Text = "Save File"
                    pb_save.Text = "Spremi"
                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder
                    Me.Text = "Browse for folder"
                    pb_save.Text = "Otvori"
            End Select

            Visibility()
        End Set
    End Property
    '------------------------------------------------------------------------------------------------------
    Private _ElreVexRootFolder As String
    ''' <summary>
    ''' The setter does all the loading. It makes sure both tables exist, lays out the controls for
    ''' the new root, then walks the folders. With an empty value Visibility hides the tree, but
    ''' GetFolders still fills it from the application directory.
    ''' </summary>
    Public Property ElreVexRootFolder() As String
        Get
            Return (_ElreVexRootFolder)
        End Get
        Set(ByVal Value As String)
            _ElreVexRootFolder = Value

            InitializeStuff()
            Visibility()
            GetFolders()
        End Set
    End Property
    Private _ElreVexFilter As String = "*.*"
    ''' <summary>
    ''' Setting the filter reloads the grid at once for whichever folder is focused.
    ''' </summary>
    Public Property ElreVexFilter() As String
        Get
            Return (_ElreVexFilter)
        End Get
        Set(ByVal Value As String)
            _ElreVexFilter = Value

            GetFiles()
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------
    Private _ElreVexFileSaveExtension As String
    ''' <summary>
    ''' Only Save reads this, and only in FileSave mode. Save adds a leading dot when the value has
    ''' none, so the stored value can change when the dialog is confirmed.
    ''' </summary>
    Public Property ElreVexFileSaveExtension() As String
        Get
            Return (_ElreVexFileSaveExtension)
        End Get
        Set(ByVal Value As String)
            _ElreVexFileSaveExtension = Value
        End Set
    End Property
    '------------------------------------------------------------------------------------------------------
    Private _ElreVexSelectedFile As String
    Public ReadOnly Property ElreVexSelectedFile() As String
        Get
            Return (_ElreVexSelectedFile)
        End Get
    End Property
    '------------------------------------------------------------------------------------------------------
    Private _ElreVexSelectedFolder As String
    Public ReadOnly Property ElreVexSelectedFolder() As String
        Get
            Return (_ElreVexSelectedFolder)
        End Get
    End Property
    '------------------------------------------------------------------------------------------------------
    Private _defaultFileName As String
    ''' <summary>
    ''' Pre-fills the FileName box, which Save reads as the name to save in FileSave mode.
    ''' </summary>
    Public Property defaultFileName() As String
        Get
            Return _defaultFileName
        End Get
        Set(ByVal Value As String)
            _defaultFileName = Value
            FileName.Text = Value
        End Set
    End Property

    '------------------------------------------------------------------------------------------------------
    Private Sub GetFolders()
        Dim id As Integer = 0

        Dim IT As System.IO.DirectoryInfo = Nothing
        Dim MapLista() As String = Nothing

        ' A blank or whitespace root falls back to the application's own directory here.
        Dim RootFolder As String = Trim(Me.ElreVexRootFolder)

        If RootFolder = "" Then
            RootFolder = My.Application.Info.DirectoryPath
        End If

        IT = New System.IO.DirectoryInfo(RootFolder)
        FolderID += 1
        Dim nParentID As Integer = FolderID

        ' The root gets parent -1, which AddFolderToList stores as DBNull. This makes it the only
        ' row without a parent, and the top node of the tree.
        AddFolderToList(nParentID, -1, IT.Name, IT.FullName)

        ' Only the first level is read here, and GetSubFolders continues below each child. An
        ' exception from GetDirectories is not caught and reaches the caller of the root setter.
        MapLista = System.IO.Directory.GetDirectories(RootFolder)

        For Each Mapa As String In MapLista

            FolderID += 1
            id = FolderID

            IT = New System.IO.DirectoryInfo(Mapa)

            AddFolderToList(id, nParentID, IT.Name, Mapa)

            ' The walk is depth-first: a child's whole subtree is added, and gets its ids, before
            ' the next sibling.
            Call GetSubFolders(id, Mapa)

        Next

        ' id stays 0 when the root has no subfolders, so focus is set only when at least one
        ' subfolder was found. Visible index 0 is the root row.
        If id > 0 Then
            FolderTreeList.FocusedNode = FolderTreeList.GetNodeByVisibleIndex(0)
        End If

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub GetSubFolders(ByVal ParentID As Integer, ByVal ParentFolder As String)
        Dim id As Integer = 0

        Dim IT As System.IO.DirectoryInfo = Nothing
        Dim MapLista() As String = Nothing

        ' The walk goes through the whole depth below the root. An exception from GetDirectories
        ' is not caught and reaches the caller of the ElreVexRootFolder setter.
        MapLista = System.IO.Directory.GetDirectories(ParentFolder)

        For Each Mapa As String In MapLista

            FolderID += 1
            id = FolderID

            IT = New System.IO.DirectoryInfo(Mapa)

            AddFolderToList(id, ParentID, IT.Name, Mapa)

            'rekurzivno gledaj
            Call GetSubFolders(id, Mapa)
        Next

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub AddFolderToList(ByVal id As Integer, ByVal ParentID As Integer, ByVal FolderName As String, ByVal FullName As String)
        ' Example: a folder "Docs" under the root (id 1) becomes id 2, parent_id 1, name "Docs",
        ' folder set to its full path.
        Dim TBRow As DataRow = FolderTB.NewRow

        TBRow("id") = id
        ' Any id of 0 or below is stored as no parent.
        If ParentID > 0 Then
            TBRow("parent_id") = ParentID
        Else
            TBRow("parent_id") = DBNull.Value
        End If
        TBRow("name") = FolderName
        TBRow("folder") = FullName

        FolderTB.Rows.Add(TBRow)

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub GetFiles()
        ' In BrowseFolder mode Visibility hides the grid, and it is neither cleared nor filled.
        If Me.ElreVexDialogType <> Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder Then

            ' This lets ElreVexFilter be set before the form loads or before a root is chosen. With no
            ' focused node, the grid is only cleared.
            InitializeStuff()

            FileTB.Clear()

            If FolderTreeList.FocusedNode IsNot Nothing Then
                Dim ir As System.IO.FileInfo = Nothing
                Dim MapLista() As String = Nothing
                Dim Filters() As String = Nothing
                Dim Add As Boolean = True

                ' The folder column holds the full path that AddFolderToList wrote.
                Dim Mapa As String = CStr(FolderTreeList.FocusedNode.GetValue("folder"))

                If Not Me.ElreVexFilter = "" Then
                    ' "*.TXT; *.csv" becomes "*.txt" and " *.csv". The parts are not trimmed, but
                    ' the Like pattern below wraps the extension in wildcards.
                    Filters = Me.ElreVexFilter.ToLower.Split(";")
                End If

                MapLista = System.IO.Directory.GetFiles(Mapa)

                For Each Datoteka As String In MapLista
                    ir = New System.IO.FileInfo(Datoteka)

                    Add = True

                    ' An empty ElreVexFilter leaves Filters as Nothing, so every file in the folder is
                    ' added.
                    If Filters IsNot Nothing Then
                        Add = False

                        For Each filter As String In Filters
                            ' This checks whether the filter text contains the file's extension.
                            ' For "a.txt" the pattern is "*.txt*", which "*.txt" matches, so the
                            ' file is added. For "b.log" the pattern "*.log*" matches neither
                            ' filter. A file with no extension gives "**", which every filter
                            ' matches.
                            If filter.Trim = "*.*" OrElse filter.ToLower Like "*" & ir.Extension.ToLower & "*" Then
                                Add = True
                                Exit For
                            End If
                        Next
                    End If

                    If Add = True Then

                        ' The file length arrives as a Decimal, so the thresholds in AddFileToList
                        ' compare exact byte counts.
                        AddFileToList(ir.Name, ir.Length, ir.CreationTime)

                    End If

                Next
            End If
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub AddFileToList(ByVal FileName As String, ByVal Size As Decimal, ByVal Created As Date)
        Dim FormatedSize As String = ""
        ' Sizes step by 1000, not 1024, and "#,#" shows no decimals. So 850 gives "850 b", 2400
        ' gives 2.4, shown as "2 Kb", and 3400000 gives "3 Mb".
        If Size < 1000 Then
            FormatedSize = Format(Size, "#,#") & " b"

        ElseIf Size >= 1000 AndAlso Size < 1000000 Then
            FormatedSize = Format(Size / 1000, "#,#") & " Kb"

        Else
            FormatedSize = Format(Size / 1000000, "#,#") & " Mb"

        End If

        Dim TBRow As DataRow = FileTB.NewRow

        TBRow("name") = FileName
        TBRow("size") = FormatedSize
        ' The created column holds dates, so the Date goes in as it is. Text in the dd.MM.yyyy form
        ' was read back with the current culture and failed outside the Croatian one.
        TBRow("created") = Created

        FileTB.Rows.Add(TBRow)

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub Visibility()
        ' With no root, the tree, grid and name box are hidden and lblRootFolderCaption is shown
        ' in their place.
        Dim HasRootFolder As Boolean = Me.ElreVexRootFolder <> ""
        Dim FilesVisible As Boolean = Me.ElreVexDialogType <> Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder

        lblRootFolderCaption.Visible = Not HasRootFolder

        lblFolder.Visible = HasRootFolder
        FolderTreeList.Visible = HasRootFolder

        lblFiles.Visible = If(HasRootFolder = False, False, FilesVisible)
        FileGrid.Visible = If(HasRootFolder = False, False, FilesVisible)

        ' The file-name label and box appear only in FileSave mode.
        Dim ShowSaveTool As Boolean = Me.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileSave

        lblFileName.Visible = If(HasRootFolder = False, False, ShowSaveTool)
        FileName.Visible = If(HasRootFolder = False, False, ShowSaveTool)

        If ShowSaveTool = True Then
            ' In FileSave mode the grid stops 10 pixels above the name label, leaving room for the
            ' name box. In the other modes it matches the tree height.
            FileGrid.Height = lblFileName.Top - FileGrid.Top - 10
        Else
            FileGrid.Height = FolderTreeList.Height
        End If

        If Me.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder Then
            ' In BrowseFolder mode the label spans the form with equal margins. A form 600 wide
            ' with the label at left 12 gives a width of 576.
            lblFolder.Width = Me.Width - (lblFolder.Left * 2)
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub InitializeStuff()
        'DataTable koji puni folder tree list
        If FolderTB Is Nothing Then
            FolderTB = New DataTable
            With FolderTB.Columns
                .Add("id", GetType(Integer))
                .Add("parent_id", GetType(Integer))
                .Add("name")
                .Add("folder")
            End With
            FolderTreeList.DataSource = FolderTB
        End If

        'DataTable koji puni file grid
        If FileTB Is Nothing Then
            FileTB = New DataTable
            With FileTB.Columns
                .Add("name")
                .Add("size")
                .Add("created", GetType(Date))
            End With
            FileGrid.DataSource = FileTB
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Function GetSelectedFolder() As String

        ' An empty string means no folder is focused. Save and FileView_RowClick both treat it as
        ' nothing selected.
        If FolderTreeList.FocusedNode Is Nothing Then
            Return (String.Empty)

        Else
            Return (CStr(FolderTreeList.FocusedNode.GetValue("folder")))

        End If

    End Function
    '------------------------------------------------------------------------------------------------------
    Private Sub ElreVexFileBrowse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Visibility runs here as well because the root may never be set. The tables are created
        ' so that GetFiles can run before any root is given.
        Visibility()
        lblRootFolderCaption.Top = 20
        InitializeStuff()
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub FolderTreeList_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles FolderTreeList.FocusedNodeChanged
        ' Every focus change reloads the grid. This includes the focus that GetFolders sets on the
        ' root row.
        GetFiles()
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub pb_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_save.Click
        Save()
    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub Save()
        ' Without a focused folder nothing is returned and the dialog stays open.
        If GetSelectedFolder() <> "" Then
            _ElreVexSelectedFolder = GetSelectedFolder()

            Select Case ElreVexDialogType
                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
                    ' In FileOpen mode a row must be selected, and only the first selected row is
                    ' used.
                    If FileView.SelectedRowsCount <= 0 Then
                        Exit Sub
                    End If

                    Dim TBRow As DataRow = FileView.GetDataRow(FileView.GetSelectedRows(0))

                    ' The result is the focused folder's full path joined with the grid's name
                    ' column.
                    _ElreVexSelectedFile = System.IO.Path.Combine(_ElreVexSelectedFolder, CStr(TBRow("name")))

                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.FileSave
                    Dim FileToSave As String = Trim(FileName.Text)

                    If FileToSave = "" Then
                        Exit Sub
                    End If

                    ' Example: "txt" becomes ".txt", and "report" becomes "report.txt". InStr
                    ' looks for a dot anywhere in the value, not only at its start.
                    If Me.ElreVexFileSaveExtension <> "" Then
                        If InStr(1, Me.ElreVexFileSaveExtension, ".") <= 0 Then
                            Me.ElreVexFileSaveExtension = "." & Me.ElreVexFileSaveExtension
                        End If

                        FileToSave &= Me.ElreVexFileSaveExtension
                    End If

                    FileToSave = System.IO.Path.Combine(_ElreVexSelectedFolder, FileToSave)

                    ' Answering No leaves the dialog open, with no file and no DialogResult set.
                    If System.IO.File.Exists(FileToSave) Then
                        If MsgBox("File exists. Overwrite existing file?", vbQuestion + vbYesNo) <> vbYes Then
                            Exit Sub
                        End If
                    End If

                    _ElreVexSelectedFile = FileToSave

                ' Only ElreVexSelectedFolder is set in this mode. ElreVexSelectedFile keeps whatever value
                ' it had before.
                Case Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder

            End Select

            ' Setting DialogResult on a form shown modally closes it and returns OK from
            ' ShowDialog. Each earlier Exit Sub keeps the dialog open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub FileGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileGrid.DoubleClick
        ' A double-click confirms only in FileOpen mode. In FileSave mode a row click fills the
        ' name box instead.
        Select Case Me.ElreVexDialogType

            Case Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
                Save()

        End Select

    End Sub
    '------------------------------------------------------------------------------------------------------
    Private Sub FileView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles FileView.RowClick
        ' In FileSave mode, clicking a file copies its name without the extension into FileName.
        ' Save then appends ElreVexFileSaveExtension when one is set.
        If Me.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileSave Then

            If Not GetSelectedFolder() = "" Then
                If FileView.SelectedRowsCount > 0 Then
                    Dim TBRow As DataRow = FileView.GetDataRow(FileView.GetSelectedRows(0))

                    Dim FilePath As String = System.IO.Path.Combine(GetSelectedFolder(), CStr(TBRow("name")))
                    Dim II As New System.IO.FileInfo(FilePath)

                    ' Example: for "data.csv", Len is 8 and ".csv" is 4, so Mid(name, 1, 4) gives
                    ' "data".
                    FileName.Text = Mid(CStr(TBRow("name")), 1, Len(TBRow("name")) - Len(II.Extension))
                End If
            End If

        End If
    End Sub

End Class
