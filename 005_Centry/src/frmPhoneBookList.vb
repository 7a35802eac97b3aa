' Lists phone book entries in a DevExpress grid and lets the user search, add, edit, delete and
' print them. Trazi builds a parameterized SELECT from the search box, checkbox and row limit, and
' binds the result table to the grid. Novi, Otvori and Obrisi each work on the grid's current
' selection. They call EditRecord with a new frmPhoneBook, or Common.DeleteDataRow, and then
' update only the affected grid rows through CreateGridRow or DeleteRow instead of searching
' again. Keyboard, mouse, toolbar and context-menu handlers all route into these few methods.
Imports ObdaBex.Database
Imports ObdaBex.Workspace

Public Class frmPhoneBookList
    Private CurrentAlias As String = ""
    ''' <summary>
    ''' Used by Obrisi as the table to delete from.
    ''' </summary>
    Private CurrentTable As String = "phone_book"
    ''' <summary>
    ''' Given to CreateGridRow as the base query when a single inserted or edited row is loaded back
    ''' into the grid.
    ''' </summary>
    Private CurrentQuery As String = "SELECT * FROM phone_book"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""
    Private PrintName As String = ""

    Private Sub frmPhoneBookList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DatabaseLayer = Common
        ' Default row limit for Trazi, which turns it into TOP 50; entering "-" lifts the limit.
        SearchMax.Text = "50"

    End Sub

    Private Sub Trazi()


        Try
            Call ShowWaitForm("Pretraga u tijeku", "", Me)


            ' The {0} placeholder is filled after the WHERE clause is built, with either "TOP n"
            ' or nothing.
            Dim Q As String = "SELECT {0} * FROM phone_book "

            Dim FindNameQ As String = ""
            Dim searchText As String = Trim(SearchName.Text)
            Dim Prms(0) As DatabaseLayerParameter
            Prms(0) = New DatabaseLayerParameter("@name", Types.DatabaseLayerDBType.String)
            ' Spaces become % wildcards, so "ana kov" gives @name = "ana%kov", used only by the
            ' address, city and phone tests.
            Prms(0).Value = searchText.Replace(" ", "%")

            Dim i As Integer = 0
            ' Each space-separated word becomes its own parameter, and all words must appear in
            ' name. For "ana kov" this gives @p1 = "ana" and @p2 = "kov", joined by AND. An empty
            ' search still yields one word, "", whose LIKE '%%' matches every non-null name.
            For Each si As String In searchText.Split(" ")
                i = i + 1
                ReDim Preserve Prms(i)
                Prms(i) = New DatabaseLayerParameter("@p" & Trim(i.ToString), Types.DatabaseLayerDBType.String)
                Prms(i).Value = Trim(si)
                FindNameQ &= " AND name LIKE '%' + @p" & Trim(i.ToString) & " + '%'"
            Next

            ' Mid(..., 5) strips the leading " AND", and the group is prefixed with " OR" so that
            ' every branch has the same shape.
            If FindNameQ <> "" Then FindNameQ = " OR (" + Mid(FindNameQ, 5) + ")"
            If SearchAll.Checked = True Then
                FindNameQ &= " OR address LIKE '%' + @name + '%' OR city LIKE '%' + @name + '%' OR phone LIKE '%' + @name + '%'"
            End If
            ' Mid(..., 4) strips the first " OR", leaving for example " ( name LIKE ... ) OR
            ' address LIKE ...".
            FindNameQ = Mid(FindNameQ, 4)


            Q = Q & " WHERE " & FindNameQ

            If SearchMax.Text = "-" Then
                Q = String.Format(Q, "")
            Else
                Q = String.Format(Q, "TOP " & SearchMax.Text)
            End If

            ' Prms holds @name plus one @pN per word.
            Dim T As DataTable = Common.GetDataTable(Q, Prms)

            Grid.DataSource = T

            ' The wait form is closed on both the success and the failure path, so it never stays
            ' open.
            Call KillWaitForm()

            ShowMaps()

        Catch ex As Exception
            Call KillWaitForm()
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub Novi()


        Try
            Dim RecordID As Long? = Nothing


            ' EditRecord returns the saved record's id, or Nothing when the editor is left without
            ' saving.
            RecordID = EditRecord(New frmPhoneBook, Nothing, Nothing)
            If RecordID Is Nothing Then Exit Sub

            ' Only the new row is fetched and appended, so the rest of the grid keeps its current
            ' contents.
            Call CreateGridRow(Grid, Nothing, CurrentQuery, RecordID, eActionMode.INSERT, CurrentAlias)

            View.ClearSelection()
            ' The row is looked up by id because its position in the sorted grid is not known in
            ' advance.
            Dim clickedIndex As Integer = GetGridViewRowIndex(View, RecordID, "id")
            View.FocusedRowHandle = clickedIndex
            View.Focus()

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub Otvori()

        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub


            ' Only the first selected row is opened, even when several are selected.
            Dim DRV As DataRow = View.GetDataRow(View.GetSelectedRows(0))

            Dim RecordID As Long? = DRV.Item("id")
            ' The OPEN event is logged before the editor is shown, so it is recorded even if the
            ' user cancels.
            CreateEventLog(DataObjectType.PhoneBook, eActionMode.OPEN, RecordID, 0L, "")

            RecordID = EditRecord(New frmPhoneBook, RecordID, Nothing)
            If RecordID Is Nothing Then Exit Sub

            ' Passing DRV makes CreateGridRow refresh that existing row in place instead of adding
            ' one.
            Call CreateGridRow(Grid, DRV, CurrentQuery, RecordID, eActionMode.UPDATE, CurrentAlias)

            View.RefreshRow(View.GetSelectedRows(0))
            View.SelectRow(View.GetSelectedRows(0))

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    Public Sub Obrisi()

        Try
            If View.SelectedRowsCount <= 0 Then Exit Sub


            If MsgBox("OBRISATI OZNAČENE OSOBE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' IDs are collected before the loop, so removing grid rows does not change the list
            ' being walked.
            Dim IDs() As String = GetGridViewListArray(View, "id", True)

            Dim index As Integer = Nothing
            Dim LatestId As Integer = Nothing
            Dim i As String
            For Each i In IDs

                ' The string id is implicitly converted to Integer here.
                LatestId = i

                ' The row index is looked up again on each pass, because every DeleteRow shifts
                ' the rows that follow.
                index = GetGridViewRowIndex(View, LatestId.ToString, "id")

                ' The DELETE event is logged before the database delete is attempted.
                Call CreateEventLog(DataObjectType.PhoneBook, eActionMode.DELETE, LatestId, 0L, "")

                ' If a delete affects no rows, the loop stops, so later ids stay both in the grid
                ' and in the database.
                If Common.DeleteDataRow(CurrentTable, LatestId.ToString, "") <= 0 Then
                    Exit Sub
                End If


                View.DeleteRow(index)


            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' Enter opens the selected row and Delete removes the selection, matching the toolbar buttons.
    ''' </summary>
    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown

        If e.KeyCode = Keys.Enter Then
            Call Otvori()
            Exit Sub
        End If


        If e.KeyCode = Keys.Delete Then
            Call Obrisi()
            Exit Sub
        End If

    End Sub
    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        ' Only a left double-click opens a row; single clicks just change the selection.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            Call Otvori()
            Exit Sub
        End If
    End Sub
    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuNew.ItemClick, pb_new.ItemClick
        Call Novi()
    End Sub
    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Call Obrisi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuEdit.ItemClick, pb_edit.ItemClick
        Call Otvori()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles contextMenuStatusPrint.ItemClick, pb_print.ItemClick

        PrintName = "Ispis - Imenik"
        PrintGrid(Grid, PrintName, True, Nothing, Nothing, Nothing)
    End Sub
    Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        ' Edit is enabled only when the right-click landed on a row, while New stays available on
        ' empty grid space.
        Dim InRow As Boolean = e.HitInfo.InRow
        contextMenuEdit.Enabled = InRow
        viewPopUpMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Callers that opened this form as a dialog receive Cancel.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        SearchName.Text = ""
    End Sub
    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub
    Private Sub SearchName_EditValueChanged(sender As Object, e As EventArgs) Handles SearchName.EditValueChanged

    End Sub

    Private Sub SearchName_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchName.KeyDown
        ' Enter in the search box runs the same search as the Search button.
        If e.KeyCode = Keys.Enter Then
            Call Trazi()
            Exit Sub
        End If

    End Sub

    Private Sub View_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles View.SelectionChanged
        ShowMaps()
    End Sub

    Private Sub ShowMaps()

    End Sub
    Private Sub IEbrowserFix()
        Try
            Dim is64bitOS As Boolean = Environment.Is64BitOperatingSystem

            'http://msdn.microsoft.com/en-us/library/ee330730(v=vs.85).aspx#browser_emulation

            Dim regKey As Microsoft.Win32.RegistryKey

            'Feature Browser Emulation registry key:
            Dim featureControlREGKEY As String = ""

            ' On a 64-bit OS the key is written under the Wow6432Node branch of HKLM.
            If is64bitOS = True Then
                featureControlREGKEY = "SOFTWARE\Wow6432Node\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION"

            Else
                featureControlREGKEY = "SOFTWARE\Microsoft\Internet Explorer\MAIN\FeatureControl\FEATURE_BROWSER_EMULATION"
            End If

            ' The key is first opened read-only and created only if it is missing.
            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(featureControlREGKEY, False)

            If regKey Is Nothing Then
                'The FEATURE_BROWSER_EMULATION key is missing, so create it.
                regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(featureControlREGKEY)
            End If

            If regKey IsNot Nothing Then

                'Application Name:
                Dim appName As String = System.IO.Path.GetFileName(Environment.GetCommandLineArgs(0))

                Dim oFeatureControlSubKeyValue As Object = regKey.GetValue(appName)

                'Set the emulation value:
                If oFeatureControlSubKeyValue Is Nothing Then
                    'The application name value was not found, so create it.
                    regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(featureControlREGKEY, True)

                    ' CreateSubKey opens the existing key with write access, so SetValue can be
                    ' called on it.
                    oFeatureControlSubKeyValue = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(featureControlREGKEY, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)

                    Dim OS As Version = Environment.OSVersion.Version


                    ' The DWORD written depends on the OS major and minor version; for any other
                    ' version no value is written.
                    If OS.Major = 6 And OS.Minor = 1 Then

                        oFeatureControlSubKeyValue.SetValue(appName, 9000, Microsoft.Win32.RegistryValueKind.DWord)

                    ElseIf OS.Major = 6 And OS.Minor = 2 Then

                        oFeatureControlSubKeyValue.SetValue(appName, 10000, Microsoft.Win32.RegistryValueKind.DWord)

                    ElseIf OS.Major = 5 And OS.Minor = 1 Then

                        oFeatureControlSubKeyValue.SetValue(appName, 8000, Microsoft.Win32.RegistryValueKind.DWord)

                    End If

                    oFeatureControlSubKeyValue.Close()

                End If

            End If

        Catch ex As Exception
            ' Registry failures, for example from lacking write access to HKLM, are reported
            ' through Errors.Message instead of stopping the form.
            Errors.Message(ex, True)
        End Try

    End Sub
End Class
