Imports Centry
Imports Xunit

''' <summary>
''' A project's access list (frmProjectSecurity): users and groups are granted by their own ids,
''' so a user and a group may share an id.
''' </summary>
Public Class ProjectsSecurityTests

    <Fact> Public Sub Access_AGroupIsGrantedOnlyOnce_EvenWhenAUserHasItsId()
        Using form As New frmProjectSecurity
            Dim granted As New DataTable
            granted.Columns.Add("user_id", GetType(Long)) : granted.Columns.Add("group_id", GetType(Long)) : granted.Columns.Add("name")
            granted.Rows.Add(7L, DBNull.Value, "Ana Horvat")
            granted.Rows.Add(DBNull.Value, 3L, "Pravna služba")
            form.ProjectPermissionTB = granted

            ' The list offers groups (the form's start): group 7 is not granted, group 3 is.
            Assert.Equal(1, form.radioGroup.SelectedIndex)
            Assert.False(CBool(CallPrivate(form, "CheckUserGroupExists", 7)))
            Assert.True(CBool(CallPrivate(form, "CheckUserGroupExists", 3)))
        End Using
    End Sub

End Class
