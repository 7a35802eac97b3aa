' Lists persons from vwPerson in a grid where they can be filtered, opened, deleted and printed.
' Trazi builds a parameterised WHERE clause from the search controls, loads the result into Grid
' and adds an image column that flags rows with data_check_requested. Editing happens in
' frmPerson. When the base form raises ElreVexOnItemChanged, ItemChanged inserts or refreshes that
' single grid row using CurrentQuery and the row id. Each selection change feeds the first
' selected person's id to the PersonCase panel through ShowInfo. The Load handler must run before
' any of this, because it sets the data layer and the edit form.
Imports ObdaBex.Database.Types
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports ObdaBex.Reporting.Types
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views

Public Class frmPersonList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    Private CurrentAlias As String = ""
    Private CurrentTable As String = "person"
    ''' <summary>
    ''' Base query that CreateGridRow uses to fetch the one changed person when ItemChanged inserts
    ''' or refreshes a row.
    ''' </summary>
    Private CurrentQuery As String = "SELECT * FROM vwPerson"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""
    Private PrintName As String = ""

    ''' <summary>
    ''' PNG bytes of the check icon, put into the image column of every row whose
    ''' data_check_requested is true.
    ''' </summary>
    Private bCheck As Byte() = ImageToByteArray((My.Resources.user_data_check_16), Imaging.ImageFormat.Png)

    ''' <summary>
    ''' Gives the base search form the Common data layer and a frmPerson instance as its edit form
    ''' reference.
    ''' </summary>
    Private Sub frmPersonList_Load(sender As Object, e As EventArgs) Handles Me.Load
        DatabaseLayer = Common
        ElreVexEditFormReference = New frmPerson
    End Sub
    Private Sub Trazi()
        Try
            Call ShowWaitForm("Pretraga u tijeku", "", Me)
            Dim sSQL As String = "SELECT * FROM vwPerson "
            Dim sWhere As String = ""
            Dim sName As String = Trim(SearchName.Text)

            Dim cPar As DatabaseLayerParameter() = Nothing

            ' The whole name, with spaces turned into %, is used only by the SearchAll branch, so
            ' "Ana Kovač" becomes "Ana%Kovač".
            AddDabaseLayerParameter(cPar, "name", DatabaseLayerDBType.String, sName.Replace(" ", "%"))

            Dim iWp As Integer = 0
            ' Every word must appear somewhere in name. An empty search still yields one empty
            ' word, so the loop always leaves sWhere non-empty.
            For Each sW As String In sName.Split(" "c)
                iWp += 1
                AddDabaseLayerParameter(cPar, "p" & Trim(iWp.ToString), DatabaseLayerDBType.String, Trim(sW))

                sWhere &= " AND name LIKE '%' + @p" & Trim(iWp.ToString) & " + '%'"
            Next

            If sWhere <> "" Then
                ' Mid(...,5) drops the leading " AND". For "Ana Kovač" this gives " OR ( name LIKE
                ' '%' + @p1 + '%' AND name LIKE '%' + @p2 + '%')".
                sWhere = " OR (" & Mid(sWhere, 5) & ")"
            End If

            If SearchAll.Checked Then
                ' The name clause and these three are kept in one parenthesis, so the AND filters
                ' below apply to every match.
                sWhere = " OR (" & Mid(sWhere, 4) & " OR address LIKE '%' + @name + '%' OR city_name LIKE '%' + @name + '%' OR phone_preview LIKE '%' + @name + '%')"
            End If

            If DataCheckRequested.Checked Then
                AddDabaseLayerParameter(cPar, "data_check_requested", DatabaseLayerDBType.Boolean, True)
                ' Every following filter is appended with AND. The leading " OR" is stripped only
                ' once, at the end.
                sWhere &= " AND data_check_requested=@data_check_requested "
            End If

            If Trim(SearchCase.Text) <> "" Then
                AddDabaseLayerParameter(cPar, "case", DatabaseLayerDBType.String, Trim(SearchCase.Text))
                ' Keeps persons linked through document_person to any document whose case number
                ' contains the typed text.
                sWhere &= " AND id IN (SELECT person_id FROM document_person dp INNER JOIN document d ON dp.document_id=d.id AND d.case_number LIKE '%' + @case + '%')"
            End If

            If Trim(SearchMBG.Text) <> "" Then
                AddDabaseLayerParameter(cPar, "mbg", DatabaseLayerDBType.String, Trim(SearchMBG.Text))
                sWhere &= " AND id_number2 LIKE '%' + @mbg + '%'"
            End If

            If Trim(SearchOIB.Text) <> "" Then
                AddDabaseLayerParameter(cPar, "oib", DatabaseLayerDBType.String, Trim(SearchOIB.Text))
                sWhere &= " AND id_number LIKE '%' + @oib + '%'"
            End If

            If Trim(SearchContact.Text) <> "" Then
                AddDabaseLayerParameter(cPar, "contact", DatabaseLayerDBType.String, Trim(SearchContact.Text))
                ' Null contact fields are turned into empty strings before joining, so a single
                ' null does not null out the whole concatenation and drop the row.
                sWhere &= " AND isnull(email_preview,'') + isnull(phone_preview,'') + isnull(cell_phone_preview,'') LIKE '%' + @contact + '%'"
            End If

            If SearchCity.IdExists Then
                AddDabaseLayerParameter(cPar, "city_id", DatabaseLayerDBType.Number, Trim(SearchCity.ID))
                sWhere &= " AND city_id = @city_id"
            End If

            If SearchResidenceCity.IdExists Then
                AddDabaseLayerParameter(cPar, "residence_city_id", DatabaseLayerDBType.Number, Trim(SearchResidenceCity.ID))
                sWhere &= " AND residence_city_id = @residence_city_id"
            End If

            If SearchPersonBehavior.IdExists Then
                AddDabaseLayerParameter(cPar, "person_behavior_id", DatabaseLayerDBType.Number, Trim(SearchPersonBehavior.ID))
                sWhere &= " AND person_behavior_id = @person_behavior_id"
            End If

            If SearchImportanceStatus.IdExists Then
                AddDabaseLayerParameter(cPar, "importance_status_id", DatabaseLayerDBType.Number, Trim(SearchImportanceStatus.ID))
                sWhere &= " AND importance_status_id = @importance_status_id"
            End If

            If SearchDebtorStatus.IdExists Then
                AddDabaseLayerParameter(cPar, "debtor_status_id", DatabaseLayerDBType.Number, Trim(SearchDebtorStatus.ID))
                sWhere &= " AND debtor_status_id = @debtor_status_id"
            End If

            ' Removes the leading " OR", so the clause starts with the name group followed by any
            ' AND filters, e.g. "( name LIKE ...) AND id_number LIKE '%' + @oib + '%'".
            sWhere = Mid(sWhere, 4)
            sSQL &= " WHERE " & sWhere

            Dim oTable As DataTable = Common.GetDataTable(sSQL, cPar)
            ' The image column is added only when the view does not already return one, then
            ' filled row by row with the icon or DBNull.
            If oTable.Columns("image") Is Nothing Then oTable.Columns.Add("image", GetType(Object))
            For Each row As DataRow In oTable.Rows
                If DBNullBool(row("data_check_requested")) Then
                    row("image") = bCheck
                Else
                    row("image") = DBNull.Value
                End If
            Next

            Grid.DataSource = oTable
            ' With no rows, ShowInfo runs so PersonCase is reinitialised from the empty selection
            ' instead of keeping the previous person.
            If oTable Is Nothing OrElse oTable.Rows.Count <= 0 Then
                Call ShowInfo()
            End If
            Call KillWaitForm()
        Catch ex As Exception
            Call KillWaitForm()
            Message(ex, True)
        End Try

    End Sub

    Private Sub frmPersonList_ElreVexOnItemChanged(ByVal sender As Object, ByVal e As EventArgs, ByVal id As Object, ByVal newdata As Boolean) Handles Me.ElreVexOnItemChanged
        Call ItemChanged(id, newdata)
    End Sub

    ''' <summary>
    ''' Keeps the grid in step with frmPerson without reloading the whole search. Nothing, or an id
    ''' of zero or less, is ignored.
    ''' </summary>
    Private Sub ItemChanged(ByVal id As Object, ByVal newdata As Boolean)
        If id Is Nothing Then Exit Sub
        Dim iID As Integer = id
        If iID <= 0 Then Exit Sub

        Dim hRow As Integer, dRow As DataRow

        If newdata Then  ' NEW ROW
            ' INSERT adds the new person's row by running CurrentQuery for that id. The row is
            ' then found by id and focused.
            Call CreateGridRow(Grid, Nothing, CurrentQuery, iID, eActionMode.INSERT, CurrentAlias)
            View.ClearSelection()
            hRow = GetGridViewRowIndex(View, iID, "id")
            View.FocusedRowHandle = hRow
            View.Focus()
        Else
            ' The row is found by id before updating, because its DataRow is what CreateGridRow
            ' overwrites in UPDATE mode.
            hRow = GetGridViewRowIndex(View, iID, "id")
            View.FocusedRowHandle = hRow
            dRow = View.GetDataRow(View.FocusedRowHandle)
            Call CreateGridRow(Grid, dRow, CurrentQuery, iID, eActionMode.UPDATE, CurrentAlias)
            View.RefreshRow(View.FocusedRowHandle)
            View.FocusedRowHandle = hRow
        End If
    End Sub

    Public Sub Novi()
        Try

            Call SearchWindowNewItemAction()
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    Public Sub Otvori()
        Try
            'DO NOT RETURN GridView.GetRowCellValue because it is BUG ON FILTER

            If View.SelectedRowsCount <= 0 Then Exit Sub
            ' Only the first selected row is opened, even when several rows are selected.
            Dim sId As String = View.GetDataRow(View.GetSelectedRows()(0))("id")
            ' The OPEN event is logged before the tab opens, so it is recorded even if opening
            ' then fails.
            Call CreateEventLog(mdlEnumerators.DataObjectType.Person, eActionMode.OPEN, View.GetDataRow(View.GetSelectedRows()(0))("id"), 0L, "")
            Call TabbedWindowItemOpen(Nothing, New EventArgs(), sId, Nothing)
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    Public Sub Obrisi()
        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub

            If Not ModalDelete("Brisanjem osobe će biti obrisani svi podaci i povjesnost povezana s tom osobom.", ProgramItemType.PERSON) Then Exit Sub

            ' Collects the ids of the selected rows up front, so deleting grid rows during the
            ' loop does not change what gets deleted.
            Dim aList As String() = GetGridViewListArray(View, "id", True)

            Dim iHandle As Integer = 0
            Dim ID As Integer = 0
            Dim qPar As DatabaseLayerParameter() = Nothing
            Call ShowWaitForm("Brisanje u tijeku", "", Me)

            For Each s As String In aList
                ID = s
                ' The handle is looked up again for each id, because every DeleteRow shifts the
                ' handles of the rows after it.
                iHandle = GetGridViewRowIndex(View, ID, "id")

                Try
                    qPar = Nothing
                    AddDabaseLayerParameter(qPar, "PersonId", DatabaseLayerDBType.Number, ID)
                    ' The DELETE event is logged before the transaction starts, so it is written
                    ' even when the procedure then fails.
                    Call CreateEventLog(mdlEnumerators.DataObjectType.Person, eActionMode.DELETE, ID, 0L, "")

                    ' Each person is deleted in a separate transaction. If one fails, only that
                    ' one is rolled back, the loop stops, and earlier deletions stay committed and
                    ' off the grid.
                    Common.BeginTransaction()
                    Call Common.ExecuteProc("DeletePerson", qPar)
                    Common.CommitTransaction()

                    View.DeleteRow(iHandle)
                Catch ex As Exception
                    Call KillWaitForm()
                    Common.RollbackTransaction()
                    Call Message(ex, True)
                    Exit Sub
                End Try
            Next
            Call KillWaitForm()
        Catch ex As Exception
            Call KillWaitForm()
            Call Message(ex, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Enter opens the selected person and Delete deletes the selected persons, through the same
    ''' paths as the toolbar.
    ''' </summary>
    Private Sub View_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call Otvori()
        End If

        If e.KeyCode = Windows.Forms.Keys.Delete Then
            Call Obrisi()
        End If
    End Sub

    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Only a left double click opens the person.
            If e.Clicks = 2 Then
                Call Otvori()
            End If
        End If
    End Sub

    Private Sub pb_new_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick, contextMenuNew.ItemClick
        Call Novi()
    End Sub

    Private Sub pb_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Call Obrisi()
    End Sub

    Private Sub pb_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick, contextMenuEdit.ItemClick
        Call Otvori()
    End Sub

    Private Sub pb_print_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextMenuStatusPrint.ItemClick
        ' PRINT GRID
        PrintName = "Ispis - Osobe"
        Call PrintGrid(Grid, PrintName, True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        ' Edit is enabled only when the right click lands on a row. New stays available anywhere
        ' in the grid.
        Dim bEditEnabled As Boolean = e.HitInfo.InRow
        Me.contextMenuEdit.Enabled = bEditEnabled
        Me.viewPopUpMenu.ShowPopup(Windows.Forms.Control.MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets every search control but does not run a new search, so the grid keeps its last result
    ''' until Trazi runs again.
    ''' </summary>
    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        SearchName.Text = ""
        SearchCase.Text = ""
        DataCheckRequested.Checked = False
        SearchMBG.Text = ""
        SearchOIB.Text = ""
        SearchContact.Text = ""

        SearchImportanceStatus.Clear()
        SearchPersonBehavior.Clear()
        SearchDebtorStatus.Clear()
        SearchResidenceCity.Clear()
        SearchCity.Clear()

    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Call Trazi()
    End Sub
    ''' <summary>
    ''' Enter starts a search from the name and case fields only.
    ''' </summary>
    Private Sub SearchName_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchName.KeyDown, SearchCase.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call Trazi()
        End If
    End Sub

    Private Sub View_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles View.SelectionChanged
        Call ShowInfo()
    End Sub

    ''' <summary>
    ''' Points PersonCase at the first selected person's id, or at Nothing when nothing is selected,
    ''' and then reinitialises the panel.
    ''' </summary>
    Private Sub ShowInfo()
        If View.SelectedRowsCount > 0 Then
            PersonCase.PersonId = View.GetDataRow(View.GetSelectedRows()(0))("id")
        Else
            PersonCase.PersonId = Nothing
        End If
        PersonCase.Initialize()

    End Sub
End Class
