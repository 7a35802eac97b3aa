' A user control that lists, adds, edits and deletes the contact results of one document person in
' a DevExpress grid. Setting DocumentPersonId enables the toolbar buttons, and Initialize then
' loads that person's rows, newest contact date first. New and edit open a dialog through
' EditRecord, and the returned id is used to fetch or refresh just that grid row rather than
' reloading the list. Delete logs each selected id, removes it from the table, then drops it from
' the view. Keys, double-clicks and toolbar items all call these same methods.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid

Public Class ContactResultControl

    Private CurrentActionAlias As String = ""
    ''' <summary>
    ''' Deletes go to this table, while reads use the view in CurrentActionQuery.
    ''' </summary>
    Private CurrentActionTable As String = "Document_person_contact_result"
    Private CurrentActionQuery As String = "SELECT * FROM vwDocumentPersonContactResult"
    Private CurrentActionWhere As String = ""
    Private CurrentActionOrderBy As String = "ORDER BY contact_date DESC "

    Private _DocumentPersonId As Long?

    Public Property DocumentPersonId As Long?
        Get
            Return _DocumentPersonId
        End Get
        Set(value As Long?)
            _DocumentPersonId = value
            ' Every change of the id updates the button states at once.
            Visiblity()
        End Set
    End Property

    Private Sub Visiblity()
        ' Print is left out, so it stays usable without an id.
        Dim visible = _DocumentPersonId.HasValue
        pb_result_new.Enabled = visible
        pb_result_edit.Enabled = visible
        pb_result_delete.Enabled = visible
        pb_result_refresh.Enabled = visible
    End Sub

    Public Sub Initialize()
        ' A disabled control loads nothing and leaves the grid as it is; otherwise
        ' DocumentPersonId must already hold a value.
        If Me.Enabled = False Then
            Return
        End If

        ResultList()
    End Sub

    Private Sub ResultList()
        Dim LayerQuery As String = CurrentActionQuery & " WHERE "

        Dim LayerWhere As String = ""

        Dim LayerParameters() As DatabaseLayerParameter = Nothing

        AddDabaseLayerParameter(LayerParameters, "document_person_id", DatabaseLayerDBType.Number, DocumentPersonId.Value)
        LayerWhere &= " AND document_person_id=@document_person_id"

        ' Each condition starts with " AND ", so starting at the fifth character drops the leading
        ' " AND". The result is "... WHERE  document_person_id=@document_person_id ORDER BY
        ' contact_date DESC ".
        LayerWhere = Mid(LayerWhere, 5)
        LayerQuery &= LayerWhere & " " & CurrentActionOrderBy

        ResultGrid.DataSource = Common.GetDataTable(LayerQuery, LayerParameters)
    End Sub

    Private Sub ResultNew()
        Try
            Dim NewId As Long? = Nothing

            ' Passes the parent key name and value to the new-record dialog; a result with no
            ' value means nothing was saved.
            NewId = EditRecord(New frmDocumentContactResult, Nothing, Nothing, "document_person_id", DocumentPersonId.Value.ToString)

            If NewId.HasValue Then
                ' Loads only the new row into the grid instead of reloading the whole list.
                CreateGridRow(ResultGrid, Nothing, CurrentActionQuery, CInt(NewId.Value), eActionMode.INSERT, CurrentActionAlias)

                ResultView.ClearSelection()
                ' The new row is found again by its id so that focus lands on it.
                Dim rowIndex As Integer = GetGridViewRowIndex(ResultView, CStr(NewId.Value), "id")
                ResultView.FocusedRowHandle = rowIndex
                ResultView.Focus()
            End If
        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub

    Private Sub ResultEdit()
        Try
            If ResultView.SelectedRowsCount <= 0 Then
                Return
            End If

            ' Only the first selected row is edited, even when several are selected.
            Dim rwSelected As DataRow = ResultView.GetDataRow(ResultView.GetSelectedRows(0))
            Dim CurrentId As Long? = rwSelected("id")

            CreateEventLog(DataObjectType.DocumentPersonContactResult, eActionMode.OPEN, CurrentId.Value)

            CurrentId = EditRecord(New frmDocumentContactResult, CurrentId)

            If CurrentId.HasValue Then
                ' Reloads the selected DataRow in place from the query, using the id that the
                ' dialog returned.
                CreateGridRow(ResultGrid, rwSelected, CurrentActionQuery, CInt(CurrentId.Value), eActionMode.UPDATE, CurrentActionAlias)

                ResultView.RefreshRow(ResultView.GetSelectedRows(0))
                ResultView.SelectRow(ResultView.GetSelectedRows(0))
            End If
        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub

    Private Sub ResultDelete()
        Try
            If ResultView.SelectedRowsCount <= 0 Then
                Return
            End If

            If MsgBox("OBRISATI OZNAČENE REZULTATE?", MsgBoxStyle.YesNo) <> vbYes Then
                Return
            End If

            ' IDS ZAPISA
            Dim Ids = GetGridViewListArray(ResultView, "id")

            ' ISTRIBI 
            Dim RowIndex As Integer = 0
            Dim CurrentId As Integer = 0

            ' Ids are deleted in order. The first delete that affects no rows stops the loop, and
            ' any rows removed before it stay removed.
            For Each Id As String In Ids
                CurrentId = CInt(Id)
                ' The row handle is looked up on each pass because earlier DeleteRow calls shift
                ' positions.
                RowIndex = GetGridViewRowIndex(ResultView, CStr(CurrentId), "id")

                ' The delete is logged before it runs, so it is recorded even if the delete then
                ' fails.
                CreateEventLog(DataObjectType.DocumentPersonContactResult, eActionMode.DELETE, CurrentId)

                If Common.DeleteDataRow(CurrentActionTable, CurrentId.ToString) <= 0 Then
                    Exit For
                End If

                ResultView.DeleteRow(RowIndex)
            Next
        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub

    Private Sub ResultView_KeyDown(sender As Object, e As KeyEventArgs) Handles ResultView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ResultEdit()
        End If

        If e.KeyCode = Keys.Delete Then
            ResultDelete()
        End If
    End Sub

    Private Sub ResultView_MouseDown(sender As Object, e As MouseEventArgs) Handles ResultView.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Only a left double-click opens the editor.
            If e.Clicks = 2 Then
                ResultEdit()
            End If
        End If
    End Sub

    Private Sub pb_result_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_result_new.ItemClick
        ResultNew()
    End Sub

    Private Sub pb_result_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_result_edit.ItemClick
        ResultEdit()
    End Sub

    Private Sub pb_result_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_result_delete.ItemClick
        ResultDelete()
    End Sub

    Private Sub pb_result_refresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_result_refresh.ItemClick
        ' Refresh reloads the full list from the database.
        ResultList()
    End Sub

    Private Sub pb_result_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_result_print.ItemClick
        PrintGrid(ResultGrid, "Ispis - rezultati kontakta")
    End Sub

End Class
