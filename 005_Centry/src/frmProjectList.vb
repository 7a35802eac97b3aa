' Shows the project list in a DevExpress grid, with filters for name, partner, organization and
' active state, and lets the user create, open, delete, copy, activate or deactivate projects and
' open their documents. Trazi loads the full list from vwProject. Each later change re-fetches
' only the affected row through CurrentQuery and CreateGridRow. SrediDataSource must run after
' every such load or row change, because it fills the active_image column that the fresh rows
' lack. Database calls go through the shared Common layer.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports DevExpress.Xpo.DB
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports CentryInterface
Imports ObdaBex.Utilities
Imports ObdaBex.Functions

Public Class frmProjectList

#Region "Delegate Function/Variables"
    ''' <summary>
    ''' The base form raises this when it needs to place an edit form. The form is opened as a
    ''' tabbed window keyed by the item's id text, or by an empty key when no id is given.
    ''' </summary>
    Private Sub frmProjectList_ElreVexOnEditWindowPositioning(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef EditForm As ElreVexEditForm, ID As Object) Handles MyBase.ElreVexOnEditWindowPositioning
        Dim EditFormID As String = ""
        If ID IsNot Nothing Then
            EditFormID = ID.ToString
        End If
        CreateTabbedWindow(EditForm, EditFormID, False)
    End Sub

    ''' <summary>
    ''' Runs after the edit form saves. A new item is fetched as one grid row and then focused. An
    ''' edited item re-fetches the first selected row in place, so that branch expects a selected
    ''' row.
    ''' </summary>
    Private Sub frmProjectList_ElreVexOnItemChanged(ByVal sender As Object, ByVal e As ObdaBex.Workspace.Classes.ElreVexEventArgs, id As Object, newdata As Boolean) Handles MyBase.ElreVexOnItemChanged
        If id <= 0 Then Return 'ne osvježavaj grid ako je novi unos odbačen

        Dim RowHandle As Integer

        If newdata Then

            CreateGridRow(Grid, Nothing, CurrentQuery, CInt(id), eActionMode.INSERT, CurrentAlias)
            SrediDataSource()
            View.ClearSelection()

            ' The row handle is found by searching the "id" column for the id's text, so the id is
            ' normalised through CInt first.
            RowHandle = GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            View.FocusedRowHandle = RowHandle
            View.Focus()
        Else
            Dim Row As DataRow = View.GetDataRow(View.GetSelectedRows(0))

            CreateGridRow(Grid, Row, CurrentQuery, CInt(id), eActionMode.UPDATE, CurrentAlias)
            SrediDataSource()

            View.RefreshRow(View.GetSelectedRows(0))
            View.SelectRow(View.GetSelectedRows(0))

        End If
    End Sub

#End Region

#Region "FORM Constructor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Load"
    ''' <summary>
    ''' Order matters: CurrentQuery must be set before any row refresh, and Trazi fills the grid at
    ''' once with the default filter chosen just above.
    ''' </summary>
    Private Sub frmProjectList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These items map to the active filter in Trazi: "Svi" matches active 0 or 1, "Da" matches
        ' 1 and "Ne" matches 0.
        SearchActive.Properties.Items.AddRange(New String() {"Svi", "Da", "Ne"})
        SearchActive.SelectedIndex = 0
        SearchActive.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor

        CurrentTable = "project"
        CurrentQuery = "SELECT id, name, description, partner_name, active FROM vwProject"
        CurrentOrderBy = "ORDER by name"

        ' The delete button is shown only when the application configuration allows deleting
        ' projects.
        pb_delete.Visibility = IIf(AppConfig.DeleteProject, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
        Trazi()

        Me.ElreVexEditFormReference = New frmProjectNew

        'Setup databaselayer
        DatabaseLayer = Common

    End Sub
#End Region

#Region "Varijable"
    ''' <summary>
    ''' CurrentQuery is the column list used to re-fetch a single row by id, while SearchQuery holds
    ''' the full list query built by Trazi.
    ''' </summary>
    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    Dim SearchQuery As String = ""
    ''' <summary>
    ''' The bullet images are converted to PNG bytes once per form, so every row can share the same
    ''' arrays in active_image.
    ''' </summary>
    Dim bBulletGreen As Byte() = ImageToByteArray(My.Resources.bullet_green_16, Imaging.ImageFormat.Png)
    Dim bBulletRed As Byte() = ImageToByteArray(My.Resources.bullet_red_16, Imaging.ImageFormat.Png)

#End Region

#Region "Functions"
    ''' <summary>
    ''' Rebuilds the list from scratch. Each non-empty filter adds a parameterised " AND ..."
    ''' clause, and the grid's DataSource is replaced with the new table. Any error is shown through
    ''' Errors.Message and the current grid is left as it was.
    ''' </summary>
    Private Sub Trazi()

        Try


            SearchQuery = "SELECT * FROM vwProject {0}"
            Dim StrWhere As String = ""
            Dim Parameters As DatabaseLayerParameter() = Nothing

            If Trim(SearchName.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "name", DatabaseLayerDBType.String, Trim(SearchName.Text))
                ' The parameter is wrapped in '%' on the SQL side, so "abc" matches any name
                ' containing abc.
                StrWhere &= " AND name LIKE '%' + @name + '%'"
            End If

            If Trim(SearchPartner.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "partner_name", DatabaseLayerDBType.String, Trim(SearchPartner.Text))
                StrWhere &= " AND partner_name LIKE '%' + @partner_name + '%'"
            End If

            If Trim(SearchOrganization.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "organization_name", DatabaseLayerDBType.String, Trim(SearchOrganization.Text))
                StrWhere &= " AND organization_name LIKE '%' + @organization_name + '%'"
            End If

            If Trim(SearchActive.Text) <> "" Then
                AddDabaseLayerParameter(Parameters, "active", DatabaseLayerDBType.String, Trim(SearchPartner.Text))
                ' Because the combo always has a selection after Load, this block normally adds a
                ' clause even when everything else is empty.
                If SearchActive.Text = "Svi" Then
                    StrWhere &= " AND (active = 0 or active = 1)"
                ElseIf SearchActive.Text = "Da" Then
                    StrWhere &= " AND active = 1"
                ElseIf SearchActive.Text = "Ne" Then
                    StrWhere &= " AND active = 0"
                End If

            End If

            If StrWhere <> "" Then
                ' Mid from position 5 drops the leading " AND" of the first clause. For example, "
                ' AND active = 1" becomes " WHERE  active = 1".
                StrWhere = " WHERE " & Mid(StrWhere, 5)
            End If

            SearchQuery = String.Format(SearchQuery, StrWhere)
            Dim tabela As DataTable = Common.GetDataTable(SearchQuery, Parameters)
            Grid.DataSource = tabela
            ' The new table has no image column yet, so the bullets are added before the grid is
            ' shown to the user.
            SrediDataSource()

            If View.RowCount > 0 Then
                Grid.Focus()
                View.Focus()
            End If
        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Creation is left to the base form, which later reports the saved id through
    ''' ElreVexOnItemChanged.
    ''' </summary>
    Public Sub Novi()
        MyBase.NewItem(Nothing)
    End Sub

    ''' <summary>
    ''' Only the first selected row is opened, even when several are selected, and the open is
    ''' written to the event log before the tab appears.
    ''' </summary>
    Public Sub Otvori()
        If View.SelectedRowsCount > 0 Then


            Dim ReturnID As String
            ReturnID = View.GetDataRow(View.GetSelectedRows()(0))("id")

            CreateEventLog(DataObjectType.Project, eActionMode.OPEN, CLng(ReturnID), 0, "")

            TabbedWindowItemOpen(Nothing, New EventArgs, ReturnID, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Deletes every id returned by GetGridViewListArray, after one confirmation. Each id gets its
    ''' own try block and transaction, so a failure on one project is reported and the loop moves on
    ''' to the next.
    ''' </summary>
    Public Sub Obrisi()

        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            If ModalDelete("Brisanjem projekta obrisati će se svi podaci povezani s tim projektom (dokumenti, itd..)", ProgramItemType.PROJECT) = False Then Exit Sub

            Dim ID As String() = GetGridViewListArray(View, "id", True)
            Dim RowHandle As Integer = 0
            Dim idValue As Integer = 0
            ' ID holds strings, so each element is converted to Integer on assignment, and a
            ' non-numeric id would throw into the outer handler.
            For Each idValue In ID
                Try
                    ' The delete log entry is written before the transaction begins, so a failed
                    ' delete still leaves the log entry.
                    CreateEventLog(DataObjectType.Project, eActionMode.DELETE, idValue, 0, "")
                    Common.BeginTransaction()
                    ' The grid row is removed only when DeleteDataObject reports success, so the
                    ' list matches what was actually deleted.
                    If DeleteDataObject(ProgramItemType.PROJECT, idValue) Then
                        RowHandle = GetGridViewRowIndex(View, CStr(idValue), "id")
                        View.DeleteRow(RowHandle)

                        Common.CommitTransaction()
                    End If
                    Common.RollbackTransaction()

                Catch EX As Exception
                    Common.RollbackTransaction()
                    Errors.Message(EX, True)
                End Try
            Next
        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try


    End Sub
#End Region

#Region "Events & Eventhandlers"

    ''' <summary>
    ''' Derives active_image from the active column: green bytes for true and red bytes for anything
    ''' else, including what DBNullBool returns for null. Adding the column is guarded, so repeated
    ''' calls on the same table are harmless.
    ''' </summary>
    Private Sub SrediDataSource()
        Dim tabela As DataTable
        If Not Grid.DataSource Is Nothing Then
            tabela = Grid.DataSource

            If tabela.Columns("active_image") Is Nothing Then
                tabela.Columns.Add("active_image", GetType(Object))
            End If

            For Each dataRow As DataRow In tabela.Rows
                ' Reading the values of a deleted DataRow throws, so rows already removed from the
                ' grid are skipped.
                If dataRow.RowState <> DataRowState.Deleted Then
                    If DBNullBool(dataRow("active")) = True Then
                        dataRow("active_image") = bBulletGreen
                    Else
                        dataRow("active_image") = bBulletRed
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Enter opens the first selected project and Delete runs the confirmed delete. Both keys act
    ''' on the grid's selection.
    ''' </summary>
    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If

        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick
        Novi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick
        Otvori()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub

    Private Sub SearchFilter_OnFilter(ByVal sender As Object, ByVal e As System.EventArgs)
        Trazi()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        ISpis()
    End Sub

    ''' <summary>
    ''' Edit, copy, documents and print are enabled only when the click is inside a row and exactly
    ''' one row is selected. Activate and deactivate allow any number of rows, and New is never
    ''' disabled here.
    ''' </summary>
    Private Sub View_PopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim ShowMenu As Boolean = e.HitInfo.InRow
        Dim iCount As Integer = View.SelectedRowsCount
        popupmenuProjectEdit.Enabled = ShowMenu And iCount = 1
        popupmenuProjectActivate.Enabled = ShowMenu
        popupmenuProjectDeactivate.Enabled = ShowMenu
        popupmenuProjectCopy.Enabled = ShowMenu And iCount = 1
        popupmenuProjectDocs.Enabled = ShowMenu And iCount = 1
        popupmenuProjectPrint.Enabled = ShowMenu And iCount = 1

        ViewPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub popupmenuProjectNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectNew.ItemClick
        Novi()
    End Sub

    Private Sub popupmenuProjectEdit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectEdit.ItemClick
        Otvori()
    End Sub

    Private Sub popupmenuProjectPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectPrint.ItemClick
        ISpis()
    End Sub

    Private Sub ISpis()
        PrintGrid(Grid, "Ispis - Projekti", True, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Calls the ActivateProject stored procedure once for each selected row. After each call, that
    ''' row is re-fetched and the images are rebuilt so the bullet reflects the new state at once.
    ''' </summary>
    Private Sub ActivateProject(Activate As Boolean)
        If View.SelectedRowsCount > 0 Then
            Dim tmpHandle As Integer
            Dim tmpRow As DataRow
            Dim tmpId As Integer
            For Each SelectedRowsItem In View.GetSelectedRows
                tmpHandle = SelectedRowsItem
                tmpRow = View.GetDataRow(tmpHandle)
                tmpId = CType(tmpRow("id"), Integer)

                ' Dim args(1) makes a two-element array (indexes 0 and 1), one element for each
                ' procedure parameter.
                Dim args(1) As DatabaseLayerParameter
                args(0) = New DatabaseLayerParameter("@project_id", DatabaseLayerDBType.Number)
                args(0).Value = tmpId
                args(1) = New DatabaseLayerParameter("@active", DatabaseLayerDBType.Boolean)
                args(1).Value = Activate

                Common.ExecuteProc("ActivateProject", args)

                CreateGridRow(Grid, tmpRow, CurrentQuery, tmpId, eActionMode.UPDATE, CurrentAlias)
                SrediDataSource()

            Next


        End If
    End Sub

    Private Sub popupmenuProjectActivate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectActivate.ItemClick
        ActivateProject(True)
    End Sub

    Private Sub popupmenuProjectDeactivate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectDeactivate.ItemClick
        ActivateProject(False)
    End Sub
    Private Sub popupmenuProjectCopy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectCopy.ItemClick
        ProjectCopy()
    End Sub

    ''' <summary>
    ''' Copies the first selected project through frmNewProjectFromDocument, passing that project as
    ''' the template and all of its document ids. Because OpenAfterCreation is False, this form
    ''' inserts and focuses the new row itself and then calls Otvori.
    ''' </summary>
    Private Sub ProjectCopy()
        If Not View.SelectedRowsCount <= 0 Then

            Dim idProject As Integer = View.GetDataRow(View.GetSelectedRows()(0))("id")
            Dim dtTempDocuments As DataTable = Common.GetDataTable("SELECT id FROM document WHERE project_id=" & idProject.ToString)
            Dim ListDocuments As String() = Nothing
            Dim countDocuments As Integer = 0


            ' The array grows by one element per document. If the project has no documents,
            ' ListDocuments stays Nothing.
            For Each row As DataRow In dtTempDocuments.Rows
                ReDim Preserve ListDocuments(countDocuments)
                ListDocuments(countDocuments) = row("id").ToString
                countDocuments = countDocuments + 1
            Next

            Dim f As frmNewProjectFromDocument = New frmNewProjectFromDocument()
            f.Documents = ListDocuments
            f.TemplateProjectID.ID = idProject
            f.OpenAfterCreation = False
            If f.ShowDialog(Me) = DialogResult.OK Then
                Dim ID As Integer = f.ID
                CreateGridRow(Grid, Nothing, CurrentQuery, ID, eActionMode.INSERT, CurrentAlias)
                SrediDataSource()
                View.ClearSelection()

                Dim RowHandle As Integer = GetGridViewRowIndex(View, CStr(ID), "id")
                View.FocusedRowHandle = RowHandle
                View.Focus()
                'aktiviraj formu novostvorenog projekta
                Otvori()
            End If
        End If
    End Sub

    Private Sub pb_project_copy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_project_copy.ItemClick
        ProjectCopy()
    End Sub

    Private Sub pb_documents_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documents.ItemClick
        GetDocumentsList()
    End Sub

    Private Sub popupmenuProjectDocs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuProjectDocs.ItemClick
        GetDocumentsList()
    End Sub

    ''' <summary>
    ''' Unlike the other actions, this reads the focused row, not the selection. The tab key is the
    ''' form name plus "1", the same for every project.
    ''' </summary>
    Private Sub GetDocumentsList()
        If Not View.SelectedRowsCount <= 0 Then
            Dim f As New frmDocumentList
            f.iProjectID = CInt(View.GetRowCellValue(View.FocusedRowHandle, "id"))
            f.sProjectName = CStr(View.GetRowCellValue(View.FocusedRowHandle, "name"))
            CreateTabbedWindow(f, f.Name & CStr(1), True)
        End If
    End Sub

    ''' <summary>
    ''' Gathers the document ids of every selected project into one array, then opens
    ''' frmDocumentExport with those ids and copies of the selected grid rows.
    ''' </summary>
    Private Sub ExportDocuments()
        If View.SelectedRowsCount = 0 Then Return

        Dim SelectedProjects() As String = GetGridViewListArray(View, "id", True)
        Dim Documents() As String = Nothing
        If SelectedProjects IsNot Nothing Then
            Dim DocsListQuery As String = "SELECT id FROM Document WHERE project_id = @project_id"
            Dim projectIDParam As DatabaseLayerParameter() = Nothing
            ' One parameter object is created once and only its value is reset for each project.
            AddDabaseLayerParameter(projectIDParam, "project_id", DatabaseLayerDBType.Number, Nothing)
            For Each ProjectID As String In SelectedProjects
                Dim lProjectID As Long = DBNullLong(ProjectID)
                Dim DocsList As DataTable = Nothing
                projectIDParam(0).Value = lProjectID
                DocsList = Common.GetDataTable(DocsListQuery, projectIDParam)
                If DocsList IsNot Nothing Then
                    ' Docs is sized Rows.Count - 1 as its upper bound. Zero rows give an empty
                    ' array, which still makes Documents non-Nothing below.
                    Dim Docs(DocsList.Rows.Count - 1) As String
                    For i As Integer = 0 To DocsList.Rows.Count - 1
                        Docs(i) = DocsList.Rows(i).Item(0).ToString
                    Next
                    If Documents Is Nothing Then
                        Documents = Docs
                    Else
                        ' Example: with 3 ids already collected and 2 new ones, the array is
                        ' resized to 5 and the new ids are copied from index 5 - 2 = 3.
                        ReDim Preserve Documents(Documents.Length + Docs.Length - 1)
                        Array.Copy(Docs, 0, Documents, Documents.Length - Docs.Length, Docs.Length)
                    End If
                End If
            Next
            If Documents IsNot Nothing Then
                Dim f As New frmDocumentExport
                f.ProjectIDs = SelectedProjects
                f.Documents = Documents

                ' Columns.Add with only a name creates String columns, so the imported rows hold
                ' text versions of the grid's values.
                For Each Column As DataColumn In CType(Grid.DataSource, DataTable).Columns
                    f.dtDocuments.Columns.Add(Column.ColumnName)
                Next
                For Each selectedRow In View.GetSelectedRows
                    f.dtDocuments.ImportRow(View.GetDataRow(selectedRow))
                Next

                CreateTabbedWindow(f, f.Name.ToString, True)
            End If
        End If
    End Sub

    Private Sub repItemBtnProjectDocs_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles repItemBtnProjectDocs.ButtonClick
        GetDocumentsList()
    End Sub

    ''' <summary>
    ''' Sets the result to Cancel before closing, so a caller that shows this form as a dialog sees
    ''' it as cancelled.
    ''' </summary>
    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    ''' <summary>
    ''' Resets the filters to their defaults but does not search again; the grid keeps its rows
    ''' until Trazi runs.
    ''' </summary>
    Private Sub pb_search_clear_Click(sender As Object, e As EventArgs) Handles pb_search_clear.Click
        SearchActive.SelectedIndex = 0
        SearchName.Text = ""
        SearchPartner.Text = ""
        SearchOrganization.Text = ""
    End Sub

    Private Sub pb_export_documents_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_export_documents.ItemClick
        ExportDocuments()

    End Sub

    Private Sub popupmenuExportDocuments_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popupmenuExportDocuments.ItemClick
        ExportDocuments()
    End Sub

#End Region

End Class
