Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Enumerators
Imports Xunit

' The file and folder picker: ElreVexFileBrowse over a folder tree, and ElreVexFileDialogControl that
' opens it and keeps the choice.
Public Class FileBrowseTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path. xUnit creates a new instance for
    ''' every test, so no two tests share a tree.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "elrevex-files-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' The tree: a.txt, b.csv and README in the root, and c.txt in "sub".
        Directory.CreateDirectory(Path.Combine(Root, "sub"))
        File.WriteAllText(Path.Combine(Root, "a.txt"), "a")
        File.WriteAllText(Path.Combine(Root, "b.csv"), "b")
        File.WriteAllText(Path.Combine(Root, "README"), "r")
        File.WriteAllText(Path.Combine(Root, "sub", "c.txt"), "c")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The delete is recursive, so it removes the whole tree made by the constructor.
        Directory.Delete(Root, True)
    End Sub

    Private Shared Function Listed(dlg As ElreVexFileBrowse) As String()
        Dim rows = DirectCast(UI.Part(Of ElreVexGridControl)(dlg, "FileGrid").DataSource, DataTable)
        ' Names are sorted so the asserts do not depend on the order the files are listed in.
        Return rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))).OrderBy(Function(n) n).ToArray()
    End Function

    ''' <summary>
    ''' Walks the visible nodes by index, expanding each node that does not match so its children
    ''' show at the next indexes. It gives up after eleven nodes and throws if the folder is not
    ''' found.
    ''' </summary>
    Private Shared Sub FocusFolder(dlg As ElreVexFileBrowse, name As String)
        Dim tree = UI.Part(Of ElreVexTreeList)(dlg, "FolderTreeList")
        For i As Integer = 0 To 10
            Dim node = tree.GetNodeByVisibleIndex(i)
            If node Is Nothing Then Exit For
            If CStr(node.GetValue("name")) = name Then tree.FocusedNode = node : Return
            node.Expanded = True
        Next
        Throw New InvalidOperationException("No folder " & name)
    End Sub

    Private Shared Sub ChooseFile(dlg As ElreVexFileBrowse, name As String)
        Dim view = UI.Part(Of GridView)(dlg, "FileView")
        For i As Integer = 0 To view.RowCount - 1
            ' If no row has the name, the focus stays where it was and the button is still
            ' clicked.
            If CStr(view.GetDataRow(i)("name")) = name Then view.FocusedRowHandle = i
        Next
        UI.Click(UI.Part(Of ElreVexSimpleButton)(dlg, "pb_save"))
    End Sub

    <Fact> Public Sub FileOpen_ListsTheFilteredFilesOfTheFocusedFolder_AndReturnsTheChosenOne()
        Using dlg As New ElreVexFileBrowse()
            dlg.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileOpen
            dlg.ElreVexFilter = "*.txt"
            dlg.ElreVexRootFolder = Root
            dlg.Show()

            ' A file without an extension passes every filter.
            Assert.Equal({"a.txt", "README"}, Listed(dlg))
            FocusFolder(dlg, "sub")
            ' Focusing "sub" relists the grid with that folder's files only.
            Assert.Equal({"c.txt"}, Listed(dlg))

            ChooseFile(dlg, "c.txt")

            Assert.Equal(DialogResult.OK, dlg.DialogResult)
            Assert.Equal(Path.Combine(Root, "sub", "c.txt"), dlg.ElreVexSelectedFile)
            ' The folder of the chosen file is kept as well.
            Assert.Equal(Path.Combine(Root, "sub"), dlg.ElreVexSelectedFolder)
        End Using
    End Sub

    <Fact> Public Sub FileSave_AddsTheExtensionToTheTypedName()
        Using dlg As New ElreVexFileBrowse()
            dlg.ElreVexDialogType = ElreVexFileBrowserDialogTypeEnum.FileSave
            dlg.ElreVexFileSaveExtension = "csv"
            dlg.ElreVexRootFolder = Root
            dlg.Show()
            Dim name = UI.Part(Of ElreVexTextEdit)(dlg, "FileName")
            Dim save = UI.Part(Of ElreVexSimpleButton)(dlg, "pb_save")

            ' Without a name the dialog stays open.
            UI.Click(save)
            ' Save with no name leaves DialogResult at None, so the dialog stays open.
            Assert.Equal(DialogResult.None, dlg.DialogResult)

            name.Text = "report"
            UI.Click(save)

            Assert.Equal(DialogResult.OK, dlg.DialogResult)
            Assert.Equal(Path.Combine(Root, "report.csv"), dlg.ElreVexSelectedFile)
            ' The extension was given without a dot and now reads ".csv".
            Assert.Equal(".csv", dlg.ElreVexFileSaveExtension)
        End Using
    End Sub

    ''' <summary>
    ''' DialogError holds what the dialog action threw until Rethrow runs after the dialog closes.
    ''' </summary>
    Private DialogError As Exception

    ''' <summary>
    ''' Acts on the picker's modal dialog once it is up, and closes it if the action did not. What
    ''' the action throws is kept for Rethrow, as the dialog's message loop must not see it.
    ''' </summary>
    Private Sub WhenDialogOpens(act As Action(Of ElreVexFileBrowse))
        ' The dialog is modal, so the call that opens it does not return until it closes. A
        ' Windows Forms timer ticks inside the dialog's message loop and polls for it every 50 ms.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.OfType(Of ElreVexFileBrowse)().FirstOrDefault()
                               If dlg Is Nothing OrElse Not dlg.Visible Then Return
                               ' The timer is stopped at the first visible dialog, so the action
                               ' runs only once.
                               t.Stop()
                               t.Dispose()
                               Try
                                   act(dlg)
                               Catch ex As Exception
                                   DialogError = ex
                               Finally
                                   ' Unless the action ended with OK, setting Cancel closes the
                                   ' modal dialog so the blocked call returns.
                                   If dlg.DialogResult <> DialogResult.OK Then dlg.DialogResult = DialogResult.Cancel
                               End Try
                           End Sub
        t.Start()
    End Sub

    Private Sub Rethrow()
        ' The original exception is kept as the inner one, and its message goes into the new one.
        If DialogError IsNot Nothing Then Throw New Exception("In the dialog: " & DialogError.Message, DialogError)
    End Sub

    <Theory>
    <InlineData(False, "sub/c.txt")>
    <InlineData(True, "")>
    Public Sub Picker_KeepsTheChosenFile_RelativeWhenTheRootIsHidden(showRoot As Boolean, expected As String)
        Dim picker As New ElreVexFileDialogControl With {.ElreVexFileRootFolder = Root, .ElreVexFileFilter = "*.txt", .ElreVexShowFileRootFolder = showRoot,
                                                          .ElreVexControlType = ElrevexFileDialogControlType.FileSelection,
                                                          .ElreVexFileDialogStyle = ElreVexFileDialogStyleType.ObdaBexStyle}
        ' The picker is opened by clicking this added button.
        picker.Properties.Buttons.Add(New EditorButton())
        Dim form = UI.Host(picker)
        Try
            WhenDialogOpens(Sub(dlg)
                                FocusFolder(dlg, "sub")
                                ChooseFile(dlg, "c.txt")
                            End Sub)
            picker.PerformClick(picker.Properties.Buttons(0))
            Rethrow()

            ' With the root shown, the full path is kept instead of the path below the root.
            If expected = "" Then expected = Path.Combine(Root, "sub", "c.txt")
            ' Separators are turned into the platform's own before comparing.
            Assert.Equal(expected.Replace("/"c, Path.DirectorySeparatorChar), picker.EditValue)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub Picker_CancelledDialog_KeepsTheValue()
        ' The value is set before the dialog opens, and the cancelled dialog must leave it as it
        ' was.
        Dim picker As New ElreVexFileDialogControl With {.ElreVexFileRootFolder = Root, .EditValue = "old.txt"}
        Dim form = UI.Host(picker)
        Try
            WhenDialogOpens(Sub(dlg) dlg.DialogResult = DialogResult.Cancel)
            ' F10 opens the dialog here, as the button does in the test above.
            UI.PressKey(picker, Keys.F10)
            Rethrow()

            Assert.Equal("old.txt", picker.EditValue)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact> Public Sub FolderPicker_KeepsTheChosenFolder()
        Dim picker As New ElreVexFileDialogControl With {.ElreVexFileRootFolder = Root, .ElreVexControlType = ElrevexFileDialogControlType.FolderSelection}
        Dim form = UI.Host(picker)
        Try
            ' filesShown starts True, so the assert proves the dialog reported its file grid
            ' hidden.
            Dim filesShown As Boolean = True
            WhenDialogOpens(Sub(dlg)
                                filesShown = UI.Part(Of ElreVexGridControl)(dlg, "FileGrid").Visible
                                FocusFolder(dlg, "sub")
                                ' In folder selection, the save button takes the focused folder.
                                UI.Click(UI.Part(Of ElreVexSimpleButton)(dlg, "pb_save"))
                            End Sub)
            UI.PressKey(picker, Keys.F10)
            Rethrow()

            Assert.False(filesShown)
            Assert.Equal(Path.Combine(Root, "sub"), picker.EditValue)
        Finally
            form.Dispose()
        End Try
    End Sub

End Class
