Imports Centry
Imports ObdaBex.Database
Public Class frmUser
    ''' <summary>
    ''' CurrentQuery and CurrentOrderBy are the pieces Trazi joins into the group list query;
    ''' CurrentTable is set alongside them.
    ''' </summary>
    Dim CurrentAlias As String = ""
    Dim CurrentTable As String = ""
    Dim CurrentQuery As String = ""
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""

    ''' <summary>
    ''' Validates the form, saves the user row through TM inside one transaction, rewrites the
    ''' user's group memberships, logs the event and commits; any exception rolls everything back
    ''' and reports the error.
    ''' </summary>
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        Try

            If Not Me.IsFieldValueValid(txtIme) Then
                MsgBox("Odredite ime korisnika.")
                Exit Sub
            End If

            ' An empty primary key means a new user, so choosing a group is required only when
            ' inserting.
            If TM.PrimaryKeyValue = "" Then
                If CheckBoxUserGroups.CheckedItems.Count = 0 Then
                    MsgBox("Niste odabrali grupu korisnika.")
                    Exit Sub
                End If
            End If

            ' The mode must be read before the save, because afterwards the key is read as the new
            ' user's id and is no longer empty.
            Dim actionMode As mdlEnumerators.eActionMode = If(TM.PrimaryKeyValue <> "", mdlEnumerators.eActionMode.UPDATE, mdlEnumerators.eActionMode.INSERT)

            Common.BeginTransaction()

            ' A negative result from the save rolls back and leaves the dialog open without
            ' setting DialogResult.
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then
                Common.RollbackTransaction()
                Exit Sub
            End If
            Dim query As String
            Dim whereUser As String = "user_id = " & CLng(TM.PrimaryKeyValue)
            Dim groupId As Integer
            Dim whereId As String
            ' Each INSERT fills only slots 0 and 1 of this array, then resets zaIndeks so the next
            ' statement overwrites the same slots.
            Dim parameters(CheckBoxUserGroups.CheckedItemsCount) As DatabaseLayerParameter
            Dim zaIndeks As Integer = 0
            ' A zero result means no membership rows were found, so the checked groups are only
            ' inserted; otherwise the old rows are deleted first.
            If CInt(Common.GetSingleValue("UsersGroups", "user_id", Nothing, whereUser, Nothing)) = 0 Then
                For Each checkedItemData As DevExpress.XtraEditors.Controls.CheckedListBoxItem In CheckBoxUserGroups.CheckedItems
                    query = "INSERT INTO [UsersGroups]([user_id],[group_id]) VALUES (@user_id, @groups_id)"
                    ' The list holds group names only, so each id is looked up by name; quotes are
                    ' doubled so a name like O'Neil becomes 'O''Neil' inside the SQL literal.
                    whereId = "name = '" & Replace(CStr(checkedItemData.Value), "'", "''") & "'"
                    groupId = CInt(Common.GetSingleValue("groups", "id", Nothing, whereId, Nothing))

                    parameters(zaIndeks) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
                    parameters(zaIndeks).Value = TM.PrimaryKeyValue
                    zaIndeks += 1
                    parameters(zaIndeks) = New DatabaseLayerParameter("@groups_id", Types.DatabaseLayerDBType.Number)
                    parameters(zaIndeks).Value = groupId
                    Common.ExecuteSQL(query, parameters)
                    zaIndeks = 0
                Next
            Else

                ' Deleting every row for the user before reinserting makes the checked items the
                ' complete new set, so unchecked groups are dropped.
                query = "DELETE FROM [UsersGroups] WHERE user_id = @user_id"
                parameters(zaIndeks) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
                parameters(zaIndeks).Value = TM.PrimaryKeyValue
                Common.ExecuteSQL(query, parameters)
                zaIndeks = 0

                For Each checkedItemData As DevExpress.XtraEditors.Controls.CheckedListBoxItem In CheckBoxUserGroups.CheckedItems
                    If CheckBoxUserGroups.CheckedItemsCount = 0 Then Exit For
                    query = "INSERT INTO [UsersGroups]([user_id],[group_id]) VALUES (@user_id, @groups_id)"
                    whereId = "name = '" & Replace(CStr(checkedItemData.Value), "'", "''") & "'"
                    groupId = CInt(Common.GetSingleValue("groups", "id", Nothing, whereId, Nothing))

                    parameters(zaIndeks) = New DatabaseLayerParameter("@user_id", Types.DatabaseLayerDBType.Number)
                    parameters(zaIndeks).Value = TM.PrimaryKeyValue
                    zaIndeks += 1
                    parameters(zaIndeks) = New DatabaseLayerParameter("@groups_id", Types.DatabaseLayerDBType.Number)
                    parameters(zaIndeks).Value = groupId
                    Common.ExecuteSQL(query, parameters)
                    zaIndeks = 0
                Next
            End If
            ' The log entry is written before the commit, so it is kept or discarded together with
            ' the user and group changes.
            CreateEventLog(mdlEnumerators.DataObjectType.User, actionMode, CLng(TM.PrimaryKeyValue), 0L, "")
            Common.CommitTransaction()
            ' Reached only when every step succeeded, which lets the caller treat OK as a
            ' committed save.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the groups query and its name ordering, then Trazi loads the names into the check list.
    ''' </summary>
    Public Sub PopulateCheckBox()
        CurrentTable = "groups"
        CurrentQuery = "SELECT id, name FROM groups "
        CurrentOrderBy = "ORDER by name"
        Trazi()
    End Sub
    Private Sub FillCheckBox()
        CurrentQuery = "SELECT u.id AS uID, u.name AS uNAME, u.surname AS uSUR, g.name AS gNAME FROM users u JOIN UsersGroups ON(u.id = user_id) JOIN Groups g ON(g.id = group_id)"
        Common.GetDataTable(CurrentQuery)
    End Sub
    Private Sub Trazi()
        Dim SQLString As String
        Dim Where As String

        Try
            ' With an empty filter this yields "SELECT id, name FROM groups  ORDER by name".
            SQLString = "{0} {1} {2}"
            Where = ""
            SQLString = String.Format(SQLString, CurrentQuery, Where, CurrentOrderBy)
            Dim dt As DataTable = Common.GetDataTable(SQLString)

            For Each dr As DataRow In dt.Rows
                ' Only the name column is added, so item values are group names and the ids are
                ' not kept.
                CheckBoxUserGroups.Items.Add(dr.Item("name"))
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after TM binds the record; for an existing user, it checks each list item whose text
    ''' equals one of the user's group names.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        PopulateCheckBox()

        If TM.PrimaryKeyValue <> "" Then
            Dim sql As String
            sql = "SELECT ug.user_id, ug.group_id, g.name FROM UsersGroups ug JOIN Groups g ON(ug.group_id = g.id) WHERE ug.user_id = " & CLng(TM.PrimaryKeyValue)
            Dim DT As DataTable = Common.GetDataTable(sql)

            For Each r As DataRow In DT.Rows

                For i As Integer = 0 To CheckBoxUserGroups.Items.Count - 1
                    If CheckBoxUserGroups.GetItemValue(i) = r.Item("name") Then
                        CheckBoxUserGroups.SetItemChecked(i, True)
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Windows authentication needs no password, so the password label and field are disabled while
    ''' it is checked.
    ''' </summary>
    Private Sub WindowsAuth_CheckedChanged(sender As Object, e As EventArgs) Handles WindowsAuth.CheckedChanged
        lblPassword.Enabled = Not WindowsAuth.Checked
        Password.Enabled = Not WindowsAuth.Checked
    End Sub
End Class
