' Shows work-time records, joined with each employee's name and sorted by work date, in a grid
' that a search filter control narrows down. Search puts the base query, the filter's WHERE part
' and the ordering together and binds the resulting table to the grid. New and edit open a record
' dialog, and only when it returns an id is that single row reloaded through CreateGridRow with
' the same base query. Delete removes the selected records one at a time from the database and
' then from the grid, while multi entry re-runs the whole search. Toolbar buttons, the Delete key
' and row double clicks all route to these methods, and exceptions go to Errors.Message.
Imports ObdaBex.Workspace
Imports ObdaBex.Functions

Public Class frmWorkTrack

#Region "VARIABLES"
    ''' <summary>
    ''' Base SELECT with no WHERE or ORDER BY, so the full search and the single-row reloads in new
    ''' and edit get the same columns under the "wt" alias.
    ''' </summary>
    Dim sQuery As String = "SELECT wt.id, wt.employee_id, isnull(u.name, '') + ' ' + isnull(u.surname,'') as employee_name, wt.work_date, wt.work_hour FROM work_track wt INNER JOIN Users u ON u.id = wt.employee_id"
    ''' <summary>
    ''' Kept apart from the query so the filter's WHERE part can sit between the two.
    ''' </summary>
    Dim sOrderBy As String = "ORDER BY work_date"
#End Region

#Region "SEARCH"
    Private Sub Search()
        Try
            Dim sSql As String = "{0} {1} {2}"
            ' The result has the shape "<query> <filter where part> ORDER BY work_date", and the
            ' filter values are passed separately as parameters.
            sSql = String.Format(sSql, sQuery, SearchFilter.GetFilterWherePart("WHERE"), sOrderBy)
            Dim dt As DataTable = Common.GetDataTable(sSql, SearchFilter.GetFilterParameters)

            ' Replacing the data source reloads every row, so any earlier selection is lost.
            gcWorkTrack.DataSource = dt

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub
#End Region

#Region "NEW/EDIT/DELETE"
    Public Sub WorkTrackNew()
        Try
            Dim WiID As Long? = Nothing

            ' A Nothing id opens the dialog for a new record, and a Nothing result means nothing
            ' was saved, so the grid is left alone.
            WiID = EditRecord(New frmWorkRecord, Nothing, Nothing, New String() {})

            If WiID.HasValue Then
                ' Only the new row is loaded and added, which avoids re-running the whole search.
                CreateGridRow(gcWorkTrack, Nothing, sQuery, CInt(WiID.Value), eActionMode.INSERT, "wt")
                gvWorkTrack.ClearSelection()

                ' The new row's position is found by id so it can be selected, focused and
                ' scrolled to.
                Dim index As Integer = GetGridViewRowIndex(gvWorkTrack, CStr(WiID.Value), "id")
                gvWorkTrack.SelectRow(index)
                gvWorkTrack.FocusedRowHandle = index
                gvWorkTrack.Focus()
            End If

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub

    Private Sub WorkTrackEdit()
        Try
            ' When several rows are selected, only the first one is edited.
            If gvWorkTrack.SelectedRowsCount <= 0 Then Exit Sub

            Dim row As DataRow = gvWorkTrack.GetDataRow(gvWorkTrack.GetSelectedRows(0))
            ' Passing the existing id makes the dialog load that record instead of starting a
            ' blank one.
            Dim WiID As Long? = row("id")

            WiID = EditRecord(New frmWorkRecord, WiID, Nothing, New String() {})

            If WiID.HasValue Then
                ' Refreshes the values of the existing DataRow in place.
                CreateGridRow(gcWorkTrack, row, sQuery, CInt(WiID.Value), eActionMode.UPDATE, "wt")
                gvWorkTrack.RefreshRow(gvWorkTrack.GetSelectedRows(0))
                gvWorkTrack.SelectRow(gvWorkTrack.GetSelectedRows(0))
            End If

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub

    Private Sub WorkTrackDelete()
        Try
            If gvWorkTrack.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            Dim iRow As Integer = 0
            Dim iID As Integer = 0

            ' The row index is looked up again for each id, because every DeleteRow shifts the
            ' rows after it.
            For Each sID As String In GetGridViewListArray(gvWorkTrack, "id", True)
                iID = CType(sID, Integer)

                iRow = GetGridViewRowIndex(gvWorkTrack, CStr(iID), "id")

                ' If the database delete reports no rows, the loop stops, and rows already deleted
                ' stay deleted.
                If (Common.DeleteDataRow("work_track", iID.ToString(), "")) <= 0 Then Exit Sub

                gvWorkTrack.DeleteRow(iRow)

            Next

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub

    Private Sub WorkTrackMultiEntry()
        Try
            Using frm As New frmWorkTrackMultiEntry

                ' Several records may have been added, so the grid is reloaded with a full search.
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Search()
                End If
            End Using

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub
#End Region

#Region "PRINT"
    Private Sub Print()
        Try
            Dim sCaption As String = "Ispis - Evidencija rada"
            PrintGrid(gcWorkTrack, sCaption, True, Nothing, Nothing, Nothing)

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub
#End Region

#Region "CONTROL EVENTS"
    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Search()
    End Sub

    Private Sub frmWorkTrack_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Gives the filter control the same Common object that this form queries through.
        SearchFilter.ElreVexDatabaseLayer = Common
    End Sub

    Private Sub gcWorkTrack_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcWorkTrack.ProcessGridKey
        Try
            If e.KeyData = Keys.Delete Then
                WorkTrackDelete()
                ' Marking the key handled stops the grid from doing its own Delete processing.
                e.Handled = True
            End If

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub

    Private Sub gcWorkTrack_DoubleClick(sender As Object, e As EventArgs) Handles gcWorkTrack.DoubleClick  'Row double click function
        Try

            ' The mouse position is converted to grid coordinates, so double clicks on headers or
            ' empty space do not open the editor.
            Dim pt As Point = gvWorkTrack.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvWorkTrack.CalcHitInfo(pt)
            If info.InRow OrElse info.InRowCell Then
                WorkTrackEdit()
            End If

        Catch Ex As Exception
            Errors.Message(Ex, True)
        End Try
    End Sub
#End Region

#Region "NAVIGATION"
    Private Sub pb_close_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_close.ItemClick
        ' A caller that opened this form as a dialog gets Cancel.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick
        WorkTrackNew()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick
        WorkTrackEdit()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        WorkTrackDelete()
    End Sub

    Private Sub pb_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_refresh.ItemClick
        Search()
    End Sub

    Private Sub pb_multi_entry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_multi_entry.ItemClick
        WorkTrackMultiEntry()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        Print()
    End Sub
#End Region

End Class
