' Manages five sub-grids of records tied to one person (real estate, movable property, assets,
' leadership and data) and keeps a panel of summary labels in step with them. The person is
' identified by TM.PrimaryKeyValue. Each List method binds its grid to rows filtered by that key.
' New and Edit open an editor form and then add or refresh just the one affected grid row. Delete
' removes the selected ids one at a time, logging each. After every change, DocumentInfo re-reads
' the summary texts from vwPerson. The menu items, Enter and Delete keys, left double-click and
' add buttons all route into these same methods.
Imports Centry.MDIMain
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports ObdaBex.Database
Imports DevExpress.XtraEditors
Imports Centry.mdlEnumerators
Imports ObdaBex.Functions
Imports ObdaBex.Reporting
Imports Centry.CustomTypes

Partial Public Class PersonControl
    Inherits XtraUserControl

#Region "Subtable - RealEstate"
    ''' <summary>
    ''' Deletes the selected real-estate rows after a Yes/No prompt. With no selection, or any
    ''' answer but Yes, it returns before the database is touched. For each id the order is:
    ''' database delete, event log, grid removal, summary refresh.
    ''' </summary>
    Private Sub RealEstateDelete()
        Try
            If RealEstateView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENA PRIMANJA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            ' The ids of the selected rows are collected as strings before any row is removed, so
            ' later grid removals do not change the set of ids the loop walks through.
            Dim vListID() As String = GetGridViewListArray(RealEstateView, "id", True)
            Dim vRow As Integer = 0
            Dim vID As Integer = 0
            For Each sID As String In vListID
                ' The string id is converted implicitly to Integer. A value that does not convert
                ' throws, and the Catch reports it through Message and abandons the ids not yet
                ' processed.
                vID = sID
                ' The row position is looked up again by id on every pass, because each DeleteRow
                ' before it can move the rows that remain. An index taken once before the loop
                ' could then point at a different row.
                vRow = GetGridViewRowIndex(RealEstateView, vID, "id")
                ' The person key is converted on each pass and given to the event log as the
                ' owning record. An empty key fails this conversion and throws before that id is
                ' deleted.
                Dim vPersonID As Long = CLng(TM.PrimaryKeyValue)
                ' The event log entry is written only after the delete reports a row. If the delete
                ' reports zero or fewer rows, that id gets no DELETE entry, the loop stops, and the
                ' remaining selected rows stay in both the table and the grid.
                If Common.DeleteDataRow(CurrentRealEstateTable, vID.ToString, "") <= 0 Then Exit Sub
                ' The log entry carries the object type, the DELETE action, the deleted id and the
                ' person id, together with the literal "person" naming the owner.
                CreateEventLog(DataObjectType.PersonRealEstate, eActionMode.DELETE, vID, vPersonID, "person")
                RealEstateView.DeleteRow(vRow)
                ' Because the summary is refreshed after each single delete, the labels already
                ' show the partial result if a later id stops the loop.
                DocumentInfo()
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Every handler in this region only forwards to RealEstateNew, RealEstateEdit or
    ''' RealEstateDelete, so any change in behavior belongs in those methods.
    ''' </summary>
    Private Sub menu_RealEstate_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_RealEstate_new.ItemClick
        RealEstateNew()
    End Sub
    Private Sub menu_RealEstate_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_RealEstate_edit.ItemClick
        RealEstateEdit()
    End Sub
    Private Sub menu_RealEstate_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_RealEstate_delete.ItemClick
        RealEstateDelete()
    End Sub
    ''' <summary>
    ''' These are two independent tests: Enter opens the editor for the first selected row, and
    ''' Delete runs the confirmed delete of all selected rows.
    ''' </summary>
    Private Sub RealEstateView_KeyDown(sender As Object, e As KeyEventArgs) Handles RealEstateView.KeyDown
        If e.KeyCode = Keys.Enter Then RealEstateEdit()
        If e.KeyCode = Keys.Delete Then RealEstateDelete()
    End Sub
    Private Sub RealEstateView_MouseDown(sender As Object, e As MouseEventArgs) Handles RealEstateView.MouseDown
        ' Only the second press of a left-button double-click opens the editor; a single click or
        ' a right click leaves the record alone.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then RealEstateEdit()
    End Sub
    Private Sub pb_info_RealEstate_add_Click(sender As Object, e As EventArgs) Handles pb_info_RealEstate_add.Click
        RealEstateNew()
    End Sub
#End Region

#Region "Subtable - MovableProperty"
    ''' <summary>
    ''' Rebinds the grid to a new DataTable holding the current person's rows. With key "42" the
    ''' filter becomes "WHERE person_id=42". With an empty key it becomes "WHERE person_id=NULL",
    ''' which matches no row in SQL, so the grid shows empty instead of the query failing.
    ''' </summary>
    Private Sub MovablePropertyList()
        Dim vSQL As String = CurrentMovablePropertyQuery & " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)
        MovablePropertyGrid.DataSource = Common.GetDataTable(vSQL)
    End Sub
    ''' <summary>
    ''' Opens the movable-property editor with no id and the pair person_id / current key, binding
    ''' the new record to this person. A returned id means a record was saved; Nothing leaves the
    ''' grid as it was.
    ''' </summary>
    Private Sub MovablePropertyNew()
        Try
            Dim vID As Long? = Nothing
            vID = EditRecord(New frmDocumentMovableProperty, Nothing, ParentForm, New String() {"person_id", TM.PrimaryKeyValue})
            If vID IsNot Nothing Then
                ' Rather than reloading the whole list, CreateGridRow adds only the row for vID in
                ' INSERT mode, using the same query and alias as the list.
                CreateGridRow(MovablePropertyGrid, Nothing, CurrentMovablePropertyQuery, vID, eActionMode.INSERT, CurrentMovablePropertyAlias)
                ' The selection is cleared and focus moves to the new row, which is found by its
                ' id. This leaves the added record as the one the user sees focused.
                MovablePropertyView.ClearSelection()
                Dim vRow As Integer = GetGridViewRowIndex(MovablePropertyView, vID, "id")
                MovablePropertyView.FocusedRowHandle = vRow
                MovablePropertyView.Focus()
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Only the first selected row is edited, even when several are selected. If the editor returns
    ''' an id, that same DataRow goes to CreateGridRow in UPDATE mode, so its values are replaced in
    ''' place rather than a new row being added.
    ''' </summary>
    Private Sub MovablePropertyEdit()
        Try
            If MovablePropertyView.SelectedRowsCount <= 0 Then Exit Sub
            Dim row As DataRow = MovablePropertyView.GetDataRow(MovablePropertyView.GetSelectedRows()(0))
            Dim vID As Long? = CType(row("id"), Long?)
            vID = EditRecord(New frmDocumentMovableProperty, vID)
            If vID IsNot Nothing Then
                CreateGridRow(MovablePropertyGrid, row, CurrentMovablePropertyQuery, vID, eActionMode.UPDATE, CurrentMovablePropertyAlias)
                ' RefreshRow redraws the edited row and SelectRow keeps it selected. Both use the
                ' first selected handle, the same one that supplied the row above.
                MovablePropertyView.RefreshRow(MovablePropertyView.GetSelectedRows()(0))
                MovablePropertyView.SelectRow(MovablePropertyView.GetSelectedRows()(0))
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same order as RealEstateDelete: delete, log, remove the grid row, refresh the
    ''' summary. It stops at the first delete that reports zero or fewer rows.
    ''' </summary>
    Private Sub MovablePropertyDelete()
        Try
            If MovablePropertyView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENA VOZILA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim vListID() As String = GetGridViewListArray(MovablePropertyView, "id", True)
            Dim vRow As Integer = 0
            Dim vID As Integer = 0
            For Each sID As String In vListID
                vID = sID
                vRow = GetGridViewRowIndex(MovablePropertyView, vID, "id")
                Dim vPersonID As Long = CLng(TM.PrimaryKeyValue)
                If Common.DeleteDataRow(CurrentMovablePropertyTable, vID.ToString, "") <= 0 Then Exit Sub
                CreateEventLog(DataObjectType.PersonMovableProperty, eActionMode.DELETE, vID, vPersonID, "person")
                MovablePropertyView.DeleteRow(vRow)
                DocumentInfo()
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    Private Sub menu_MovableProperty_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_MovableProperty_new.ItemClick
        MovablePropertyNew()
    End Sub
    Private Sub menu_MovableProperty_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_MovableProperty_edit.ItemClick
        MovablePropertyEdit()
    End Sub
    Private Sub menu_MovableProperty_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_MovableProperty_delete.ItemClick
        MovablePropertyDelete()
    End Sub
    Private Sub MovablePropertyView_KeyDown(sender As Object, e As KeyEventArgs) Handles MovablePropertyView.KeyDown
        If e.KeyCode = Keys.Enter Then MovablePropertyEdit()
        If e.KeyCode = Keys.Delete Then MovablePropertyDelete()
    End Sub
    Private Sub MovablePropertyView_MouseDown(sender As Object, e As MouseEventArgs) Handles MovablePropertyView.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then MovablePropertyEdit()
    End Sub
    Private Sub pb_info_MovableProperty_add_Click(sender As Object, e As EventArgs) Handles pb_info_MovableProperty_add.Click
        MovablePropertyNew()
    End Sub
#End Region
#Region "Subtable - Assets"
    ''' <summary>
    ''' Same filter pattern as the other list methods: the person key, or NULL when the key is
    ''' empty, decides which rows are bound to AssetsGrid.
    ''' </summary>
    Private Sub AssetsList()
        Dim vSQL As String = CurrentAssetsQuery & " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)
        AssetsGrid.DataSource = Common.GetDataTable(vSQL)
    End Sub
    ''' <summary>
    ''' Follows the same steps as the other New methods, with frmDocumentAssets as the editor. Only
    ''' a non-Nothing result adds and focuses a grid row.
    ''' </summary>
    Private Sub AssetsNew()
        Try
            Dim vID As Long? = Nothing
            vID = EditRecord(New frmDocumentAssets, Nothing, ParentForm, New String() {"person_id", TM.PrimaryKeyValue})
            If vID IsNot Nothing Then
                CreateGridRow(AssetsGrid, Nothing, CurrentAssetsQuery, vID, eActionMode.INSERT, CurrentAssetsAlias)
                AssetsView.ClearSelection()
                Dim vRow As Integer = GetGridViewRowIndex(AssetsView, vID, "id")
                AssetsView.FocusedRowHandle = vRow
                AssetsView.Focus()
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' If the selected row's id is DBNull, the cast to Long? throws. The Catch then shows the error
    ''' instead of opening the editor.
    ''' </summary>
    Private Sub AssetsEdit()
        Try
            If AssetsView.SelectedRowsCount <= 0 Then Exit Sub
            Dim row As DataRow = AssetsView.GetDataRow(AssetsView.GetSelectedRows()(0))
            Dim vID As Long? = CType(row("id"), Long?)
            vID = EditRecord(New frmDocumentAssets, vID)
            If vID IsNot Nothing Then
                CreateGridRow(AssetsGrid, row, CurrentAssetsQuery, vID, eActionMode.UPDATE, CurrentAssetsAlias)
                AssetsView.RefreshRow(AssetsView.GetSelectedRows()(0))
                AssetsView.SelectRow(AssetsView.GetSelectedRows()(0))
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same per-id loop as the other deletes, with entries logged as PersonAssets. Because
    ''' each id is deleted and logged on its own, ids handled before a stop or an exception stay
    ''' deleted and logged.
    ''' </summary>
    Private Sub AssetsDelete()
        Try
            If AssetsView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE IMOVINE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim vListID() As String = GetGridViewListArray(AssetsView, "id", True)
            Dim vRow As Integer = 0
            Dim vID As Integer = 0
            For Each sID As String In vListID
                vID = sID
                vRow = GetGridViewRowIndex(AssetsView, vID, "id")
                Dim vPersonID As Long = CLng(TM.PrimaryKeyValue)
                If Common.DeleteDataRow(CurrentAssetsTable, vID.ToString, "") <= 0 Then Exit Sub
                CreateEventLog(DataObjectType.PersonAssets, eActionMode.DELETE, vID, vPersonID, "person")
                AssetsView.DeleteRow(vRow)
                DocumentInfo()
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    Private Sub menu_Assets_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Assets_new.ItemClick
        AssetsNew()
    End Sub
    Private Sub menu_Assets_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Assets_edit.ItemClick
        AssetsEdit()
    End Sub
    Private Sub menu_Assets_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Assets_delete.ItemClick
        AssetsDelete()
    End Sub
    Private Sub AssetsView_KeyDown(sender As Object, e As KeyEventArgs) Handles AssetsView.KeyDown
        If e.KeyCode = Keys.Enter Then AssetsEdit()
        If e.KeyCode = Keys.Delete Then AssetsDelete()
    End Sub
    Private Sub AssetsView_MouseDown(sender As Object, e As MouseEventArgs) Handles AssetsView.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then AssetsEdit()
    End Sub
    Private Sub pb_info_Assets_add_Click(sender As Object, e As EventArgs) Handles pb_info_assets_add.Click
        AssetsNew()
    End Sub
#End Region
#Region "Subtable - Leadership"
    ''' <summary>
    ''' Loads the leadership rows for the current person. An empty key turns into a NULL comparison,
    ''' which returns no rows.
    ''' </summary>
    Private Sub LeadershipList()
        Dim vSQL As String = CurrentLeadershipQuery & " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)
        LeadershipGrid.DataSource = Common.GetDataTable(vSQL)
    End Sub
    ''' <summary>
    ''' Opens frmDocumentLeadership with person_id preset to the current key. On a saved id it
    ''' inserts, focuses and summarizes exactly like the other New methods.
    ''' </summary>
    Private Sub LeadershipNew()
        Try
            Dim vID As Long? = Nothing
            vID = EditRecord(New frmDocumentLeadership, Nothing, ParentForm, New String() {"person_id", TM.PrimaryKeyValue})
            If vID IsNot Nothing Then
                CreateGridRow(LeadershipGrid, Nothing, CurrentLeadershipQuery, vID, eActionMode.INSERT, CurrentLeadershipAlias)
                LeadershipView.ClearSelection()
                Dim vRow As Integer = GetGridViewRowIndex(LeadershipView, vID, "id")
                LeadershipView.FocusedRowHandle = vRow
                LeadershipView.Focus()
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Edits the first selected leadership row and refreshes it in place. A Nothing result from the
    ''' editor leaves the row and the summary unchanged.
    ''' </summary>
    Private Sub LeadershipEdit()
        Try
            If LeadershipView.SelectedRowsCount <= 0 Then Exit Sub
            Dim row As DataRow = LeadershipView.GetDataRow(LeadershipView.GetSelectedRows()(0))
            Dim vID As Long? = CType(row("id"), Long?)
            vID = EditRecord(New frmDocumentLeadership, vID)
            If vID IsNot Nothing Then
                CreateGridRow(LeadershipGrid, row, CurrentLeadershipQuery, vID, eActionMode.UPDATE, CurrentLeadershipAlias)
                LeadershipView.RefreshRow(LeadershipView.GetSelectedRows()(0))
                LeadershipView.SelectRow(LeadershipView.GetSelectedRows()(0))
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' The confirmation, the id list and the per-id order match the other deletes; here the log
    ''' entries are tagged PersonLeadership.
    ''' </summary>
    Private Sub LeadershipDelete()
        Try
            If LeadershipView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENA VOZILA?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim vListID() As String = GetGridViewListArray(LeadershipView, "id", True)
            Dim vRow As Integer = 0
            Dim vID As Integer = 0
            For Each sID As String In vListID
                vID = sID
                vRow = GetGridViewRowIndex(LeadershipView, vID, "id")
                Dim vPersonID As Long = CLng(TM.PrimaryKeyValue)
                If Common.DeleteDataRow(CurrentLeadershipTable, vID.ToString, "") <= 0 Then Exit Sub
                CreateEventLog(DataObjectType.PersonLeadership, eActionMode.DELETE, vID, vPersonID, "person")
                LeadershipView.DeleteRow(vRow)
                DocumentInfo()
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    Private Sub menu_Leadership_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Leadership_new.ItemClick
        LeadershipNew()
    End Sub
    Private Sub menu_Leadership_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Leadership_edit.ItemClick
        LeadershipEdit()
    End Sub
    Private Sub menu_Leadership_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Leadership_delete.ItemClick
        LeadershipDelete()
    End Sub
    Private Sub LeadershipView_KeyDown(sender As Object, e As KeyEventArgs) Handles LeadershipView.KeyDown
        If e.KeyCode = Keys.Enter Then LeadershipEdit()
        If e.KeyCode = Keys.Delete Then LeadershipDelete()
    End Sub
    Private Sub LeadershipView_MouseDown(sender As Object, e As MouseEventArgs) Handles LeadershipView.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then LeadershipEdit()
    End Sub
    Private Sub pb_info_Leadership_add_Click(sender As Object, e As EventArgs) Handles pb_info_leadership_add.Click
        LeadershipNew()
    End Sub
#End Region
#Region "Subtable - Data"
    ''' <summary>
    ''' Loads the data rows for the current person with the same key-or-NULL filter used by the
    ''' other grids.
    ''' </summary>
    Private Sub DataList()
        Dim vSQL As String = CurrentDataQuery & " WHERE person_id=" & IIf(TM.PrimaryKeyValue = "", "NULL", TM.PrimaryKeyValue)
        DataGrid.DataSource = Common.GetDataTable(vSQL)
    End Sub
    ''' <summary>
    ''' Unlike the other New methods, creation goes through AddNewPersonData with the key converted
    ''' to Long. An empty key therefore throws here and is reported by the Catch before anything is
    ''' added.
    ''' </summary>
    Private Sub DataNew()
        Try
            Dim vID As Long? = AddNewPersonData(CLng(TM.PrimaryKeyValue), ParentForm, False, Nothing)
            If vID IsNot Nothing Then
                CreateGridRow(DataGrid, Nothing, CurrentDataQuery, vID, eActionMode.INSERT, CurrentDataAlias)
                DataView.ClearSelection()
                Dim vRow As Integer = GetGridViewRowIndex(DataView, vID, "id")
                DataView.FocusedRowHandle = vRow
                DataView.Focus()
                DocumentInfo()
                ' DataAdded is raised only after the new row is shown and the summary refreshed.
                ' It is the only event raised in this file, and it fires for additions alone.
                RaiseEvent DataAdded(Me, New EventArgs)
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Data edits use EditRecord with frmDocumentData, the same path as the other regions, and
    ''' raise no event.
    ''' </summary>
    Private Sub DataEdit()
        Try
            If DataView.SelectedRowsCount <= 0 Then Exit Sub
            Dim row As DataRow = DataView.GetDataRow(DataView.GetSelectedRows()(0))
            Dim vID As Long? = CType(row("id"), Long?)
            vID = EditRecord(New frmDocumentData, vID)
            If vID IsNot Nothing Then
                CreateGridRow(DataGrid, row, CurrentDataQuery, vID, eActionMode.UPDATE, CurrentDataAlias)
                DataView.RefreshRow(DataView.GetSelectedRows()(0))
                DataView.SelectRow(DataView.GetSelectedRows()(0))
                DocumentInfo()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Removing data records runs the usual per-id delete and log sequence but does not raise
    ''' DataAdded or any other event.
    ''' </summary>
    Private Sub DataDelete()
        Try
            If DataView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE PODATKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim vListID() As String = GetGridViewListArray(DataView, "id", True)
            Dim vRow As Integer = 0
            Dim vID As Integer = 0
            For Each sID As String In vListID
                vID = sID
                vRow = GetGridViewRowIndex(DataView, vID, "id")
                Dim vPersonID As Long = CLng(TM.PrimaryKeyValue)
                If Common.DeleteDataRow(CurrentDataTable, vID.ToString, "") <= 0 Then Exit Sub
                CreateEventLog(DataObjectType.PersonData, eActionMode.DELETE, vID, vPersonID, "person")
                DataView.DeleteRow(vRow)
                DocumentInfo()
            Next
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub
    Private Sub menu_Data_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Data_new.ItemClick
        DataNew()
    End Sub
    Private Sub menu_Data_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Data_edit.ItemClick
        DataEdit()
    End Sub
    Private Sub menu_Data_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_Data_delete.ItemClick
        DataDelete()
    End Sub
    ''' <summary>
    ''' Enter edits the first selected data row; Delete asks for confirmation and removes all
    ''' selected data rows.
    ''' </summary>
    Private Sub DataView_KeyDown(sender As Object, e As KeyEventArgs) Handles DataView.KeyDown
        If e.KeyCode = Keys.Enter Then DataEdit()
        If e.KeyCode = Keys.Delete Then DataDelete()
    End Sub
    Private Sub DataView_MouseDown(sender As Object, e As MouseEventArgs) Handles DataView.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then DataEdit()
    End Sub
    Private Sub pb_info_Data_add_Click(sender As Object, e As EventArgs) Handles pb_info_data_add.Click
        DataNew()
    End Sub
#End Region
#Region "Info sektor"
    ''' <summary>
    ''' Reloads the summary labels from a single vwPerson row for the current person. It runs after
    ''' every insert, update and single-row delete in this file, so the labels follow each change.
    ''' With an empty key, or when no row comes back, it does nothing and the labels keep their
    ''' previous text.
    ''' </summary>
    Private Sub DocumentInfo()
        If TM.PrimaryKeyValue <> "" Then
            ' The key is appended unquoted, so it must be numeric text: for "42" this gives
            ' "SELECT * FROM vwPerson WHERE id=42".
            Dim vSQL As String = "SELECT * FROM vwPerson WHERE id=" & TM.PrimaryKeyValue
            Dim row As DataRow = Common.GetDataRow(vSQL)
            If row IsNot Nothing Then
                ' Each of the nine labels takes one preview column through DBNullStr, so a null
                ' column is converted first rather than assigned to Text as DBNull.
                InfoAdEarnings.Text = DBNullStr(row("additional_earnings_preview"))
                InfoRealEstate.Text = DBNullStr(row("real_estate_preview"))
                InfoMovableProperty.Text = DBNullStr(row("movable_property_preview"))
                InfoLeadership.Text = DBNullStr(row("leadership_preview"))
                InfoAssets.Text = DBNullStr(row("assets_preview"))
                InfoAccount.Text = DBNullStr(row("account_preview"))
                InfoPhone.Text = DBNullStr(row("phone_preview"))
                InfoCellPhone.Text = DBNullStr(row("cell_phone_preview"))
                InfoEmail.Text = DBNullStr(row("email_preview"))
            End If
        End If
    End Sub
#End Region
End Class
