' Edits an organization and its member list using two DataTables shown side by side: members (from
' Organization_user joined to Users) and candidates (from a name search over Users). Moving a user
' copies its user_id and user_name into the other table and marks the source row Deleted, so
' removals stay in the table as row states. Members must be loaded before the first search,
' because the search drops users already listed as members. On save, the organization record is
' saved through TM first, then the member table is stamped with the organization id and written to
' Organization_user, and finally an event is logged.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Database.Types.DatabaseLayerDBType
Imports ObdaBex.Functions

Public Class frmOrganization

    ''' <summary>
    ''' Member rows, both loaded and newly added. Removed members stay here with Deleted state until
    ''' the table is written on save.
    ''' </summary>
    Dim dtSelectedUsers As New DataTable
    ''' <summary>
    ''' Candidate rows, rebuilt from the database on every search.
    ''' </summary>
    Dim dtUnselectedUsers As New DataTable
    Dim sSQL As String = ""

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Dim actionMode As eActionMode

        If txtName.Text = "" Then
            ShowMessage("Odredite naziv.", "")
            txtName.Focus()
            Exit Sub
        End If

        ' The mode comes from the key as it stands before saving: an empty key means a new
        ' organization.
        If TM.PrimaryKeyValue <> "" Then
            actionMode = eActionMode.UPDATE
        Else
            actionMode = eActionMode.INSERT
        End If

        ' A negative Save result skips the member write, the log entry and the OK result, so the
        ' form stays open.
        If (TM.Command(TransactionManager.CommandType.Save) >= 0) Then
            Dim organizationId As Integer
            If dtSelectedUsers IsNot Nothing Then
                ' The key is read again after Save, so an insert that has just produced an id can
                ' still attach members.
                If (TM.PrimaryKeyValue <> "") Then
                    organizationId = CInt(TM.PrimaryKeyValue)
                    If (organizationId > 0) Then

                        ' Rows copied in by SelectUser carry only user_id and user_name, so
                        ' organization_id has to be set before the table is written.
                        Functions.FillDataColumnWithValue(dtSelectedUsers, "organization_id", organizationId)
                        Common.UpdateDataTable("Organization_user", dtSelectedUsers, "id", New String() {"user_name"}, Nothing, False, Number)

                    End If
                End If
            End If

            CreateEventLog(DataObjectType.Organization, actionMode, CType(TM.PrimaryKeyValue, Long), 0L, "")
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub UnselectUser()
        Try
            ' Only the first selected row moves, even if several are selected.
            If (ViewSelectedUsers.SelectedRowsCount = 0) Then
                Exit Sub
            End If
            Dim rowIndex As Integer, drBusinessPartner As DataRow, newRow As DataRow

            rowIndex = ViewSelectedUsers.GetSelectedRows()(0)
            drBusinessPartner = ViewSelectedUsers.GetDataRow(rowIndex)

            ' Only user_id and user_name are copied. Member-only columns such as administrator are
            ' not carried over.
            newRow = dtUnselectedUsers.NewRow()
            newRow("user_id") = drBusinessPartner("user_id")
            newRow("user_name") = drBusinessPartner("user_name")
            dtUnselectedUsers.Rows.Add(newRow)

            ' A member loaded from the database is kept with Deleted state so the save can see it
            ' was removed. A row added in this session is removed outright by Delete.
            drBusinessPartner.Delete()

            grid_unselected_users.DataSource = dtUnselectedUsers
            pb_select_user.Enabled = True

            ' Deleted rows are hidden from the view, so RowCount reflects only visible members.
            If (ViewSelectedUsers.RowCount = 0) Then
                pb_unselect_user.Enabled = False
            Else
                pb_unselect_user.Enabled = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SelectUser()
        Try
            If (ViewUnselectedUsers.SelectedRowsCount = 0) Then
                Exit Sub
            End If
            Dim rowIndex As Integer, drBusinessPartner As DataRow, newRow As DataRow

            rowIndex = ViewUnselectedUsers.GetSelectedRows()(0)
            drBusinessPartner = ViewUnselectedUsers.GetDataRow(rowIndex)

            ' The new row has Added state and no id, which marks it as a new Organization_user
            ' record.
            newRow = dtSelectedUsers.NewRow()
            newRow("user_id") = drBusinessPartner("user_id")
            newRow("user_name") = drBusinessPartner("user_name")
            dtSelectedUsers.Rows.Add(newRow)

            ' The candidate row is only marked Deleted. The next search replaces this table
            ' anyway.
            drBusinessPartner.Delete()

            grid_selected_users.DataSource = dtSelectedUsers
            pb_unselect_user.Enabled = True

            If (ViewUnselectedUsers.RowCount = 0) Then
                pb_select_user.Enabled = False
            Else
                pb_select_user.Enabled = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub UnselectAllUsers()
        Try
            ' The move-all runs only if some row is selected in the member grid, even though every
            ' row moves.
            If (ViewSelectedUsers.SelectedRowsCount = 0) Then
                Exit Sub
            End If
            Dim drBusinessPartner As DataRow, newRow As DataRow

            ' The loop runs backwards because Delete on an Added row takes it out of Rows, which
            ' shifts the later indexes.
            For i As Integer = dtSelectedUsers.Rows.Count - 1 To 0 Step -1
                drBusinessPartner = dtSelectedUsers.Rows(i)

                ' Reading a field of a Deleted row throws, so rows that were already removed are
                ' skipped.
                If (drBusinessPartner.RowState = DataRowState.Deleted) Then
                    Continue For
                End If

                newRow = dtUnselectedUsers.NewRow()
                newRow("user_id") = drBusinessPartner("user_id")
                newRow("user_name") = drBusinessPartner("user_name")
                dtUnselectedUsers.Rows.Add(newRow)

                drBusinessPartner.Delete()
            Next

            grid_unselected_users.DataSource = dtUnselectedUsers
            pb_select_user.Enabled = True

            If (ViewSelectedUsers.RowCount = 0) Then
                pb_unselect_user.Enabled = False
            Else
                pb_unselect_user.Enabled = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SelectAllUsers()
        Try
            ' As in UnselectAllUsers, a selected row is required before all candidates move.
            If (ViewUnselectedUsers.SelectedRowsCount = 0) Then
                Exit Sub
            End If
            Dim drBusinessPartner As DataRow, newRow As DataRow

            ' Backwards for the same index-shift reason as UnselectAllUsers.
            For i As Integer = dtUnselectedUsers.Rows.Count - 1 To 0 Step -1
                drBusinessPartner = dtUnselectedUsers.Rows(i)

                If (drBusinessPartner.RowState = DataRowState.Deleted) Then
                    Continue For
                End If

                newRow = dtSelectedUsers.NewRow()
                newRow("user_id") = drBusinessPartner("user_id")
                newRow("user_name") = drBusinessPartner("user_name")
                dtSelectedUsers.Rows.Add(newRow)

                drBusinessPartner.Delete()
            Next

            grid_selected_users.DataSource = dtSelectedUsers
            pb_unselect_user.Enabled = True

            If (ViewUnselectedUsers.RowCount = 0) Then
                pb_select_user.Enabled = False
            Else
                pb_select_user.Enabled = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchUsers()
        Try
            Dim sKeyword As String = txt_search_user.Text

            ' The keyword is passed as a parameter and matched anywhere in "name surname". For
            ' example, "ana" matches both Ana Horvat and Ivana Babić.
            sSQL = "SELECT id as user_id, isnull(name,'') + ' ' + isnull(surname,'') as user_name " &
                    "FROM Users " &
                    "WHERE isnull(name,'') + ' ' + isnull(surname,'') LIKE '%' + @search_keyword + '%' " &
                    "ORDER BY name, surname"

            Dim parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(parameters, "search_keyword", DatabaseLayerDBType.STRING, sKeyword)

            ' Replacing the table discards candidates moved in since the last search. Users just
            ' removed from the members show up again only if they match the keyword.
            dtUnselectedUsers = Common.GetDataTable(sSQL, parameters)

            If (dtUnselectedUsers Is Nothing) Then Exit Sub

            ' Users already among the active members are dropped from the results. If the search
            ' returns user_ids 3, 5 and 7 and 5 is a member, only 3 and 7 remain. The loop goes
            ' backwards so RemoveAt does not skip rows.
            For i As Integer = dtUnselectedUsers.Rows.Count - 1 To 0 Step -1
                For Each selRow As DataRow In dtSelectedUsers.Rows
                    ' A Deleted member no longer counts, so that user can appear as a candidate
                    ' again.
                    If selRow.RowState = DataRowState.Deleted Then Continue For
                    If selRow("user_id") = dtUnselectedUsers.Rows(i)("user_id") Then
                        dtUnselectedUsers.Rows.RemoveAt(i)
                        Exit For
                    End If
                Next
            Next

            grid_unselected_users.DataSource = dtUnselectedUsers

            If (ViewUnselectedUsers.RowCount = 0) Then
                pb_select_user.Enabled = False
            Else
                pb_select_user.Enabled = True
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub GetOrganizationUsers()
        Try
            Dim organizationId As Integer = 0

            ' A new organization has an empty key, so id 0 is used. The query then returns no rows
            ' but still gives a table with the right columns for SelectUser to add to.
            If TM.PrimaryKeyValue <> "" Then
                organizationId = CInt(TM.PrimaryKeyValue)
            End If

            sSQL = "SELECT ou.id, ou.user_id, ou.organization_id, " &
                        " isnull(u.name,'') + ' ' + isnull(u.surname,'') as user_name, " &
                        "ou.administrator, ou.case_new, ou.case_view, ou.calendar_view " &
                    "FROM Organization_user ou " &
                        "INNER JOIN Users u ON u.id = ou.user_id " &
                    "WHERE ou.organization_id = @organization_id " &
                    "ORDER BY u.name, u.surname"

            Dim parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(parameters, "organization_id", Number, organizationId)

            dtSelectedUsers = Common.GetDataTable(sSQL, parameters)

            grid_selected_users.DataSource = dtSelectedUsers

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmOrganization_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters: SearchUsers filters its results against dtSelectedUsers, which must
        ' already be loaded.
        GetOrganizationUsers()
        SearchUsers()
    End Sub

    Private Sub pb_select_user_Click(sender As Object, e As EventArgs) Handles pb_select_user.Click
        SelectUser()
    End Sub

    Private Sub pb_unselect_user_Click(sender As Object, e As EventArgs) Handles pb_unselect_user.Click
        UnselectUser()
    End Sub

    Private Sub pb_search_user_Click(sender As Object, e As EventArgs) Handles pb_search_user.Click
        SearchUsers()
    End Sub

    Private Sub pb_unselect_all_users_Click(sender As Object, e As EventArgs) Handles pb_unselect_all_users.Click
        UnselectAllUsers()
    End Sub

    Private Sub pb_select_all_users_Click(sender As Object, e As EventArgs) Handles pb_select_all_users.Click
        SelectAllUsers()
    End Sub

    Private Sub grid_unselected_users_DoubleClick(sender As Object, e As EventArgs) Handles grid_unselected_users.DoubleClick
        Dim point As Point, info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

        point = ViewUnselectedUsers.GridControl.PointToClient(MousePosition)
        info = ViewUnselectedUsers.CalcHitInfo(point)

        ' Double-clicking a header or an empty area does nothing. Only a hit on a row moves the
        ' user.
        If (info.InRow OrElse info.InRowCell) Then
            SelectUser()
        End If
    End Sub

    Private Sub txt_search_user_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_search_user.KeyDown
        ' Enter in the search box runs the same search as the search button.
        If (e.KeyCode = Keys.Enter) Then
            SearchUsers()
        End If
    End Sub
End Class
