' Lists users in a grid and lets the user search, add, edit, delete and print them. On load the
' form fixes a base SELECT and calls Trazi, which appends the search filter's WHERE part and an
' ORDER BY and binds the result to the grid; each later filter change runs Trazi again. Adding and
' editing open frmUser through EditRecord and then patch the one affected grid row through
' CreateGridRow instead of reloading. Keyboard, double-click, toolbar and context-menu handlers
' all route into Novi, Otvori and Obrisi.
Imports ObdaBex.Database
Imports ObdaBex.Functions

Public Class frmUserList
    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""

    Private Sub frmUserList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The filter needs the Common database layer before Trazi runs, because Trazi asks it for
        ' both the WHERE text and its parameter values.
        SearchFilter.ElreVexDatabaseLayer = Common
        CurrentTable = "vwUsers"
        CurrentQuery = ""
        CurrentQuery = "SELECT us.id, us.name, us.surname, us.address, us.city, us.zip, us.phone, us.fax, us.mobile, us.email, us.description, us.organization_id FROM Users us"
        Trazi()
    End Sub

    Private Sub Trazi()
        Try

            ' The placeholders take, in order, the base query, the filter's WHERE clause and
            ' CurrentOrderBy; filter values are passed as parameters rather than written into the
            ' SQL text.
            Dim strSQL As String = "{0} {1} {2}"
            Dim dt As DataTable

            strSQL = String.Format(strSQL, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)
            dt = Common.GetDataTable(strSQL, SearchFilter.GetFilterParameters())
            Grid.DataSource = dt

        Catch ex As Exception
            ' On failure the error is reported and the grid keeps its previous data source.
            Errors.Message(ex, True)

        End Try

    End Sub

    Public Sub Novi()
        Try
            Dim DRI_saved As Long?

            ' A saved record comes back as its id; Nothing skips every grid update below.
            DRI_saved = EditRecord(New frmUser, Nothing, Nothing, New String() {})
            If DRI_saved IsNot Nothing Then


                ' INSERT mode adds a single row for the new id, built from CurrentQuery. The new
                ' row is then found by its id so that focus can move to it.
                CreateGridRow(Grid, Nothing, CurrentQuery, CType(DRI_saved, Integer), eActionMode.INSERT, CurrentAlias)
                View.ClearSelection()
                Dim intRowHandle As Integer = GetGridViewRowIndex(View, CStr(DRI_saved), "id")
                View.FocusedRowHandle = intRowHandle

                View.Focus()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)

        End Try
    End Sub

    Public Sub Otvori()
        Try
            Dim DRI_row As DataRow
            Dim DRI_saved As Long?

            If View.SelectedRowsCount > 0 Then
                ' Only the first selected row is opened, even when several rows are selected.
                DRI_row = View.GetDataRow(View.GetSelectedRows(0))
                DRI_saved = DRI_row.Item("id")
                ' The OPEN event is logged before the editor is shown, whether or not anything is
                ' saved later.
                CreateEventLog(DataObjectType.User, eActionMode.OPEN, DRI_saved, 0, "")
                DRI_saved = EditRecord(New frmUser, DRI_saved, Nothing, New String() {})

                If DRI_saved IsNot Nothing Then

                    ' UPDATE mode refills the existing DRI_row in place, so its grid position
                    ' stays the same.
                    CreateGridRow(Grid, DRI_row, CurrentQuery, CType(DRI_saved, Integer), eActionMode.UPDATE, CurrentAlias)

                    View.RefreshRow(View.GetSelectedRows(0))
                    View.SelectRow(View.GetSelectedRows(0))
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Public Sub Obrisi()
        Dim AdminCount As Integer
        Dim AdminID As Integer
        Dim LastAdminId As Integer
        Dim i As Integer
        Dim DeleteQuery As String

        Try

            ' AdminCount holds the id read from groups whose name starts with "admin", not a
            ' count; it is later used as the group_id to count members.
            AdminCount = CType(Common.GetSingleValue("groups", "id", "", "name LIKE 'admin%'", ""), Integer)

            If View.SelectedRowsCount > 0 Then
                If (MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes) Then
                    Return
                End If

                Dim Items As String() = GetGridViewListArray(View, "id", True)
                Dim Row As DataRow

                i = 0
                AdminID = 0

                ' A Return inside this loop ends the whole deletion, so users earlier in the list
                ' stay deleted.
                For Each StrID As String In Items
                    AdminID = CInt(StrID)
                    If AdminID = LoggedUserID Then
                        MessageBox.Show("Ne možete obrisati sebe.")
                        Return
                    End If

                    ' The row index is looked up fresh for each id so that View.DeleteRow removes
                    ' the right row after earlier removals.
                    i = GetGridViewRowIndex(View, CStr(AdminID), "id")

                    DeleteQuery = "SELECT u.name + ' ' + u.surname FROM Users u WHERE id = " & AdminID
                    Dim UserName As String = CStr(Common.GetSingleValue(DeleteQuery))

                    ' If the user belongs to an admin group, that group's id is stored in
                    ' LastAdminId.
                    DeleteQuery = "SELECT g.id, g.name FROM Users u JOIN UsersGroups ug ON(u.id = ug.user_id) JOIN Groups g ON(g.id = ug.group_id) WHERE u.id = " & AdminID & " AND g.name LIKE 'admin%'"
                    Row = Common.GetDataRow(DeleteQuery)
                    If Row IsNot Nothing Then
                        LastAdminId = CInt(Row.Item(0))
                        Dim GroupName As String = Row.Item(1).ToString
                    End If

                    ' The guard applies only when that group id is 1. For example, if group
                    ' AdminCount has one member, the count is 1 and deletion stops with a message.
                    If LastAdminId = 1 AndAlso AdminCount > 0 Then
                        DeleteQuery = "SELECT COUNT('group_id') FROM UsersGroups WHERE group_id = " & AdminCount
                        Row = Common.GetDataRow(DeleteQuery)
                        LastAdminId = CInt(Row.Item(0))

                        'ako je samo jedan admin onda ne možeš brisati
                        If LastAdminId <= 1 Then
                            MessageBox.Show("Postoji samo jedan administrator, ne možete ga obrisati.")
                            Return
                        End If

                    End If
                    ' Group memberships and project permissions are removed before the user row
                    ' itself; both deletes share one parameter array bound to the same id.
                    Dim SQL As String = "DELETE FROM UsersGroups WHERE user_id = @user_id"
                    Dim Params(1) As DatabaseLayerParameter
                    Params(0) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
                    Params(0).Value = AdminID
                    Common.ExecuteSQL(SQL, Params)

                    SQL = "DELETE FROM Project_permission WHERE user_id = @user_id"
                    Common.ExecuteSQL(SQL, Params)

                    ' The DELETE event is logged before the delete is attempted.
                    CreateEventLog(DataObjectType.User, eActionMode.DELETE, AdminID, 0, "")
                    ' If no user row is deleted, the loop ends and the grid row is kept.
                    If Common.DeleteDataRow("users", AdminID.ToString, "") <= 0 Then Return
                    View.DeleteRow(i)
                Next
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            Otvori()
        End If
        ' Delete runs the same confirmed deletion as the toolbar button.
        If e.KeyCode = Keys.Delete Then
            Obrisi()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' A left double-click opens the record, the same as Enter.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            Otvori()
        End If
    End Sub

    Private Sub MailEdit_Click(sender As Object, e As EventArgs) Handles MailEdit.Click
    End Sub

    Private Sub MailEdit_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles MailEdit.OpenLink
        ' DBNull values become an empty string, so empty addresses launch nothing; otherwise the
        ' mailto: link opens the system mail handler.
        Dim MailTo As String = Functions.DBNullStr(e.EditValue)

        If MailTo <> "" Then
            Process.Start("mailto:" & MailTo)
        End If
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As System.EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick, contextMenuNewUser.ItemClick
        Novi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick, contextMenuUpdateUser.ItemClick
        Otvori()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub
    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextMenuPrintUser.ItemClick
        ' The grid is printed as shown, under the given title.
        PrintGrid(Grid, "Ispis - Korisnici", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        Dim rowSelected As Boolean
        rowSelected = e.HitInfo.InRow
        ' The edit entry is enabled only when the right-click lands on a row; the menu then opens
        ' at the cursor.
        contextMenuUpdateUser.Enabled = rowSelected
        viewPopUpMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Cancel is set before Close so that a caller that opened the form as a dialog gets Cancel
        ' as its result.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
