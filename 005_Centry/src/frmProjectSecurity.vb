' Lets the user grant users or groups access to a project by editing a permission table supplied
' by the caller. The add grid lists candidate users or groups loaded from the database, and the
' radio group picks which. The current grid shows ProjectPermissionTB. Adding copies each selected
' candidate's id and name into that table, and removing deletes the selected rows.
' ProjectPermissionTB must be assigned before Initialize is called.
Imports ObdaBex.Database

Public Class frmProjectSecurity

    Private sAddQuery As String = ""
    ''' <summary>
    ''' Holds the candidate list for the add grid and is replaced on each reload, so a RowFilter set
    ''' on it is lost when the list is reloaded.
    ''' </summary>
    Dim dtAdd As New DataTable

    ''' <summary>
    ''' Needs user_id, group_id and name columns, because each added row sets either user_id or
    ''' group_id together with name.
    ''' </summary>
    Public ProjectPermissionTB As DataTable = Nothing
    Public Property ProjectId As Long?

    Public Sub Initialize()

        GetGroups()

        ' Binds the caller's table directly, so additions and deletions in the grid change that
        ' table in place.
        gcCurrent.DataSource = Me.ProjectPermissionTB
    End Sub

    Private Sub radioGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioGroup.SelectedIndexChanged
        If radioGroup.SelectedIndex = 0 Then
            Call GetUsers()
        End If

        If radioGroup.SelectedIndex = 1 Then
            Call GetGroups()
        End If
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Call SearchUserOrGroup()
    End Sub

    Private Sub SearchUserOrGroup()
        Select Case CInt(radioGroup.EditValue)
            Case 1
                ' Filters the loaded rows in memory and doubles single quotes, so O'Neil becomes
                ' 'O''Neil' inside the filter expression.
                dtAdd.DefaultView.RowFilter = "name LIKE '%" & txtSearchTerm.Text.Replace("'", "''") & "%'"
            Case 2
                Call GetGroups()
        End Select

    End Sub

    Private Sub AddUserOrGroup()

        Dim UGId As Integer
        Dim UGName As String

        For Each iRowHandle As Integer In gvAdd.GetSelectedRows()

            If radioGroup.SelectedIndex = 0 Then
                UGId = gvAdd.GetRowCellValue(iRowHandle, "id")
                UGName = gvAdd.GetRowCellValue(iRowHandle, "name")


                If Me.CheckUserGroupExists(UGId) Then
                    ShowMessage("Odabranom korisniku je već odobren pristup.", "")
                    ' A duplicate ends the whole loop, so any selected rows after it are not
                    ' added.
                    Exit Sub
                End If

                Dim newrow As DataRow = ProjectPermissionTB.NewRow
                newrow.Item("user_id") = UGId
                newrow.Item("name") = UGName

                ProjectPermissionTB.Rows.Add(newrow)

            End If


            If radioGroup.SelectedIndex = 1 Then

                UGId = gvAdd.GetRowCellValue(iRowHandle, "id")
                UGName = gvAdd.GetRowCellValue(iRowHandle, "name")

                If Me.CheckUserGroupExists(UGId) Then
                    ShowMessage("Odabranoj grupi je već odobren pristup.", "")
                    Exit Sub
                End If

                Dim newrow As DataRow = ProjectPermissionTB.NewRow
                newrow.Item("group_id") = UGId
                newrow.Item("name") = UGName

                ProjectPermissionTB.Rows.Add(newrow)
            End If

        Next

    End Sub

    Private Function CheckUserGroupExists(id As Integer) As Boolean

        ' The id is compared against user_id or group_id, depending on the selected option.
        Dim sIdColumn As String = If(radioGroup.SelectedIndex = 0, "user_id", "group_id")

        For Each RowDta As DataRow In Me.ProjectPermissionTB.Rows

            ' Deleted rows are skipped because reading a field of a deleted DataRow throws an
            ' exception.
            If RowDta.RowState = DataRowState.Deleted Then
                Continue For
            End If

            If ObdaBex.Functions.Functions.DBNullLong(RowDta(sIdColumn)) = id Then
                Return True
            End If

        Next

        Return False

    End Function

    Private Sub DeleteUserOrGroup()
        If gvCurrent.SelectedRowsCount > 0 Then
            ' Rows that came from the database are only marked Deleted rather than removed, which
            ' is why the duplicate check skips that state.
            gvCurrent.DeleteSelectedRows()
        End If
    End Sub

    Private Sub txtSearchTerm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearchTerm.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call SearchUserOrGroup()
        End If
    End Sub

    Private Sub gvAdd_DoubleClick(sender As Object, e As EventArgs) Handles gvAdd.DoubleClick
        Call Me.AddUserOrGroup()
    End Sub

    Private Sub gvCurrent_DoubleClick(sender As Object, e As EventArgs) Handles gvCurrent.DoubleClick
        Call Me.DeleteUserOrGroup()
    End Sub


    Private Sub GetGroups()
        sAddQuery = "SELECT id, name FROM groups"

        If txtSearchTerm.Text.Trim() <> "" Then
            Dim ParList(0) As DatabaseLayerParameter
            ParList(0) = New DatabaseLayerParameter("@name", ObdaBex.Database.Types.DatabaseLayerDBType.String)
            ' Spaces become wildcards, so "ana marija" gives LIKE '%ana%marija%' and matches names
            ' that contain both words in that order.
            ParList(0).Value = txtSearchTerm.Text.Trim().Replace(" ", "%")

            sAddQuery += " WHERE name LIKE '%' + @name + '%'"

            dtAdd = mdlVariables.Common.GetDataTable(sAddQuery, ParList)
        Else
            dtAdd = mdlVariables.Common.GetDataTable(sAddQuery)
        End If

        gcAdd.DataSource = dtAdd
    End Sub

    Private Sub GetUsers()
        ' The name column is the first name and surname joined by a space, with a missing part
        ' treated as empty.
        sAddQuery = "SELECT id, ISNULL(u.name,'') + ' ' + ISNULL(u.surname,'') AS name FROM users u"
        dtAdd = mdlVariables.Common.GetDataTable(sAddQuery)

        gcAdd.DataSource = dtAdd
    End Sub

    Private Sub pb_add_Click(sender As Object, e As EventArgs) Handles pb_add.Click
        Call AddUserOrGroup()
    End Sub

    Private Sub pb_remove_Click(sender As Object, e As EventArgs) Handles pb_remove.Click
        Call DeleteUserOrGroup()
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ' This only closes the dialog with OK, and the edited ProjectPermissionTB is not saved
        ' here.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
