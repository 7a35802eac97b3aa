' Shows the groups table in a grid and lets the user add, edit and delete groups. Trazi loads the
' whole list and runs again on load and whenever the search filter fires. Novi, Otvori and Obrisi
' open the group editor or delete rows, then patch only the affected grid row instead of
' reloading. They reuse CurrentQuery with a single id to rebuild that row. Keyboard, double-click,
' toolbar and context-menu handlers all route to these same three methods.
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators
Public Class frmGroupsList
    Private CurrentAlias As String = ""
    Private CurrentTable As String = ""
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""

    Private Sub frmGroupsList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CurrentTable names the table Obrisi deletes from. CurrentQuery is also handed to
        ' CreateGridRow after an edit, so its column list should match the grid.
        CurrentTable = "groups"
        CurrentQuery = "SELECT id, name, calling_only FROM groups "
        CurrentOrderBy = "ORDER by name"
        Call Trazi()
    End Sub

    Private Sub Trazi()
        Try
            Dim sSql As String
            Dim dt As DataTable

            sSql = "{0} {1} {2}"
            ' With an empty filter the WHERE slot is blank, so the text is the select, a gap and
            ' then "ORDER by name". The filter's WHERE text and the parameters passed below come
            ' from the same SearchFilter and must stay in step.
            sSql = String.Format(sSql, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)
            dt = mdlVariables.Common.GetDataTable(sSql, SearchFilter.GetFilterParameters)
            Grid.DataSource = dt
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Public Sub Novi()
        Try
            ' A result without a value means nothing was saved, so the grid is left alone.
            Dim id As Long? = mdlFunctions.EditRecord(New frmGroup, Nothing, Nothing)
            If id.HasValue Then
                Call mdlFunctions.CreateGridRow(Grid, Nothing, CurrentQuery, CInt(id.Value), mdlEnumerators.eActionMode.INSERT, CurrentAlias)
                View.ClearSelection()
                ' After the new row is added, it is found again by its id so it can be focused.
                Dim rowIndex As Integer = mdlFunctions.GetGridViewRowIndex(View, CStr(id.Value), "id")
                View.FocusedRowHandle = rowIndex
                View.Focus()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Public Sub Otvori()
        Try
            Dim _row As DataRow
            If View.SelectedRowsCount > 0 Then
                _row = View.GetDataRow(View.GetSelectedRows(0))
                Dim _id As Long? = CType(_row.Item("id"), Long?)
                ' The OPEN event is logged before the editor is shown, so it is recorded even if
                ' the edit is then cancelled.
                mdlFunctions.CreateEventLog(mdlEnumerators.DataObjectType.Group, mdlEnumerators.eActionMode.OPEN, _id.Value, 0L, "")
                _id = mdlFunctions.EditRecord(New frmGroup, _id, Nothing)
                If _id.HasValue Then
                    Call mdlFunctions.CreateGridRow(Grid, _row, CurrentQuery, CInt(_id.Value), mdlEnumerators.eActionMode.UPDATE, CurrentAlias)
                    ' CreateGridRow receives the existing DataRow, so refreshing the selected row
                    ' makes the edited values show.
                    View.RefreshRow(View.GetSelectedRows(0))
                    View.SelectRow(View.GetSelectedRows(0))
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Public Sub Obrisi()
        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE GRUPE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim SelektovaneGrupe() As String
            ' All selected ids are collected first because deleting rows shifts row handles. That
            ' is why each row's index is looked up again by id inside the loop.
            SelektovaneGrupe = mdlFunctions.GetGridViewListArray(View, "id", True)
            Dim rBroj As Integer = 0
            Dim rid As Integer = 0
            For Each _id As String In SelektovaneGrupe
                rid = CInt(_id)
                rBroj = mdlFunctions.GetGridViewRowIndex(View, CStr(rid), "id")
                Call mdlFunctions.CreateEventLog(mdlEnumerators.DataObjectType.Group, mdlEnumerators.eActionMode.DELETE, rid, 0L, "")
                ' When a delete affects no rows, the loop stops. Groups removed earlier stay
                ' deleted, and the DELETE event for the failed id has already been logged.
                If mdlVariables.Common.DeleteDataRow(CurrentTable, rid.ToString, "") <= 0 Then
                    Exit Sub
                End If
                View.DeleteRow(rBroj)
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' Only a left-button double-click opens the record.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuGroupPrint.ItemClick, pb_print.ItemClick
        mdlFunctions.PrintGrid(Grid, "Ispis - Grupe", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuNewGroup.ItemClick, pb_new.ItemClick
        Novi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuUpdateGroup.ItemClick, pb_edit.ItemClick
        Otvori()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        ' The edit item is enabled only when the right-click lands on a row. The menu is shown
        ' either way.
        contextMenuUpdateGroup.Enabled = e.HitInfo.InRow
        viewPopUpMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub pb_app_function_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_app_function.ItemClick
        If View.SelectedRowsCount > 0 Then
            ' Only the first selected row's id is used, even when several rows are selected.
            mdlSecurity.OpenAppFunctionGroupEdit(CType(View.GetDataRow(View.GetSelectedRows(0)).Item("id"), Long?).Value)
        End If
    End Sub
End Class
