' Shows the documentation records in a DevExpress grid, optionally narrowed to one document, and
' lets the user add, edit, delete, accept, refresh and print them. Setting DocumentId enables or
' disables the toolbar buttons, and Initialize or the refresh button reloads the grid from the
' view query. Add, edit and accept rebuild only the affected grid row through CreateGridRow, not
' the whole grid. Edit, delete and accept each write an event log entry before they act, and that
' entry carries the parent document id looked up from document_documentation.
Imports ObdaBex.Database
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class DocumentationControl

    Private CurrentDocumentationAlias As String = ""
    Private CurrentDocumentationTable As String = "document_documentation"
    Private CurrentDocumentationQuery As String = "SELECT * FROM vwDocumentDocumentation"
    Private CurrentDocumentationWhere As String = ""
    Private CurrentDocumentationOrderBy As String = "ORDER BY time_stamp DESC "
    ''' <summary>
    ''' The setter calls Visiblity, so assigning or clearing the id toggles the toolbar buttons
    ''' immediately.
    ''' </summary>
    Public Property DocumentId As Long?
        Set(ByVal value As Long?)
            _DocumentId = value
            Visiblity()
        End Set
        Get
            Return _DocumentId
        End Get
    End Property
    Private _DocumentId As Long?

    ''' <summary>
    ''' The new, edit, delete and refresh buttons are usable only while a document id is set. This
    ''' guards DocumentationNew, which reads DocumentId.Value.
    ''' </summary>
    Private Sub Visiblity()
        Dim value As Boolean = _DocumentId.HasValue

        pb_documentation_new.Enabled = value
        pb_documentation_edit.Enabled = value
        pb_documentation_delete.Enabled = value
        pb_documentation_refresh.Enabled = value
    End Sub

    Public Sub Initialize()
        ' A disabled control skips the database query entirely.
        If Not Me.Enabled Then Exit Sub
        DocumentationList()
    End Sub

    Private Sub DocumentationList()
        Dim strSQL As String = CurrentDocumentationQuery
        Dim strWhere As String = ""
        Dim DAL_param() As DatabaseLayerParameter = Nothing

        If DocumentId.HasValue Then
            AddDabaseLayerParameter(DAL_param, "document_id", Types.DatabaseLayerDBType.Number, DocumentId.Value)
            strWhere += " AND document_id=@document_id"
        End If

        ' ALL - no filter 

        strWhere = Mid(strWhere, 5)
        If strWhere <> "" Then strSQL += " WHERE " + strWhere

        DocumentationGrid.DataSource = Common.GetDataTable(strSQL, DAL_param)
    End Sub


    ''' <summary>
    ''' Opens the editor with the current document id preset as document_id. When the editor returns
    ''' an id, the new row is fetched through the view query and added to the grid.
    ''' </summary>
    Private Sub DocumentationNew()
        Try
            ' Insert new Documentation
            Dim DocumentationId As Long? = Nothing

            DocumentationId = EditRecord(New frmDocumentDocumentation(), Nothing, Nothing, {"document_id", DocumentId.Value.ToString()})

            If DocumentationId.HasValue = True Then
                CreateGridRow(DocumentationGrid, Nothing, CurrentDocumentationQuery, CInt(DocumentationId.Value), eActionMode.INSERT, CurrentDocumentationAlias)

                ' Set focus on the new inserted row
                DocumentationView.ClearSelection()
                ' The row is located by its "id" column after insertion, because its handle is not
                ' known until CreateGridRow adds it.
                Dim RowHandle As Integer = GetGridViewRowIndex(DocumentationView, CStr(DocumentationId.Value), "id")
                DocumentationView.FocusedRowHandle = RowHandle
                DocumentationView.Focus()
            End If
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Works only on the first selected row. It logs an OPEN event before the editor is shown, so
    ''' the event is recorded even if the user cancels.
    ''' </summary>
    Private Sub DocumentationEdit()
        Try
            ' Get selected Documentation row and open editor 
            If DocumentationView.SelectedRowsCount <= 0 Then Exit Sub
            Dim SelectedRow As DataRow = DocumentationView.GetDataRow(DocumentationView.GetSelectedRows(0))
            Dim DocumentationId As Long? = SelectedRow("id")

            Dim DocumentId As Long
            ' If the parent document_id cannot be read as a Long, the event is logged with 0 and
            ' an empty string instead of the document id and "case".
            If Long.TryParse(Common.GetSingleValue("document_documentation", "document_id", CStr(DocumentationId.Value), "", "").ToString(), DocumentId) Then CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.OPEN, DocumentationId.Value, DocumentId, "case") Else CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.OPEN, DocumentationId.Value, 0, "")

            ' An empty argument array is passed, so no field is preset, unlike DocumentationNew. A
            ' returned id means the existing grid row is rebuilt from the view query.
            DocumentationId = EditRecord(New frmDocumentDocumentation(), DocumentationId, Nothing, New String() {})
            If DocumentationId.HasValue = True Then


                ' Update grid row 
                CreateGridRow(DocumentationGrid, SelectedRow, CurrentDocumentationQuery, CInt(DocumentationId.Value), eActionMode.UPDATE, CurrentDocumentationAlias)
                DocumentationView.RefreshRow(DocumentationView.GetSelectedRows(0))
                DocumentationView.SelectRow(DocumentationView.GetSelectedRows(0))

            End If
        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Deletes every selected row after a Yes/No confirmation, one id at a time. Each delete is
    ''' logged before the database call.
    ''' </summary>
    Private Sub DocumentationDelete()
        Try
            ' Delete selected Documentation database record and grid row
            If DocumentationView.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            Dim ArrDocumentationId() As String = GetGridViewListArray(DocumentationView, "id", True)
            Dim i As Integer = 0
            Dim DocumentationId As Integer = 0

            For Each DocumentationId In ArrDocumentationId

                ' The row handle is looked up again on each pass because every DeleteRow shifts
                ' the handles of the remaining rows.
                i = GetGridViewRowIndex(DocumentationView, CStr(DocumentationId), "id")

                Dim DocumentId As Long
                If Long.TryParse(Common.GetSingleValue("document_Documentation", "document_id", CStr(DocumentationId), "", "").ToString(), DocumentId) Then CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.DELETE, DocumentationId, DocumentId, "case") Else CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.DELETE, DocumentationId, 0, "")
                ' A positive result removes the grid row. Any other result stops the loop, so the
                ' remaining selected ids are neither deleted nor logged.
                Select Case Common.DeleteDataRow(CurrentDocumentationTable, DocumentationId.ToString(), "")
                    Case Is > 0
                        DocumentationView.DeleteRow(i)
                    Case Else
                        Exit Sub
                End Select
            Next
        Catch ex As Exception
            Call Message(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Marks the first selected record as accepted and stamps it with the server's current time
    ''' (GETDATE). It logs an UPDATE event before running the statement.
    ''' </summary>
    Private Sub DocumentationAccept()
        Try
            If DocumentationView.SelectedRowsCount <= 0 Then Exit Sub
            Dim SelectedRow As DataRow = DocumentationView.GetDataRow(DocumentationView.GetSelectedRows(0))
            Dim DocumentationId As Long? = SelectedRow("id")

            Dim DocumentId As Long
            If Long.TryParse(Common.GetSingleValue("document_documentation", "document_id", CStr(DocumentationId.Value), "", "").ToString(), DocumentId) Then CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.UPDATE, DocumentationId.Value, DocumentId, "case") Else CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.UPDATE, DocumentationId.Value, 0, "")

            Dim strSQL As String = "UPDATE Document_documentation SET accepted = 1, accepted_date = GETDATE() WHERE id = @id"
            Dim DAL_parameters() As DatabaseLayerParameter = Nothing
            AddDabaseLayerParameter(DAL_parameters, "id", Types.DatabaseLayerDBType.Number, DocumentationId.Value)

            Common.ExecuteSQL(strSQL, DAL_parameters)

            If DocumentationId.HasValue = True Then

                ' The row is rebuilt from the view query so the grid shows the new accepted values
                ' without a full reload.
                CreateGridRow(DocumentationGrid, SelectedRow, CurrentDocumentationQuery, CInt(DocumentationId.Value), eActionMode.UPDATE, CurrentDocumentationAlias)
                DocumentationView.RefreshRow(DocumentationView.GetSelectedRows(0))
                DocumentationView.SelectRow(DocumentationView.GetSelectedRows(0))

            End If

        Catch ex As Exception
            Call Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enter opens the editor and Delete removes the selected rows, matching the toolbar and popup
    ''' actions.
    ''' </summary>
    Private Sub DocumentationView_KeyDown(sender As Object, e As KeyEventArgs) Handles DocumentationView.KeyDown
        ' Edit Documentation
        If e.KeyCode = Keys.Enter Then DocumentationEdit()
        ' Delete Documentation
        If e.KeyCode = Keys.Delete Then DocumentationDelete()
    End Sub

    Private Sub DocumentationView_MouseDown(sender As Object, e As MouseEventArgs) Handles DocumentationView.MouseDown
        ' Only a left-button double click opens the editor. Single clicks and other buttons keep
        ' the grid's normal selection behaviour.
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            DocumentationEdit()
        End If
    End Sub

    Private Sub pb_documentation_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documentation_new.ItemClick
        DocumentationNew()
    End Sub

    Private Sub pb_documentation_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documentation_edit.ItemClick
        DocumentationEdit()
    End Sub

    Private Sub pb_documentation_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documentation_delete.ItemClick
        DocumentationDelete()
    End Sub

    Private Sub pb_documentation_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documentation_refresh.ItemClick
        DocumentationList()
    End Sub


    Private Sub pb_documentation_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_documentation_print.ItemClick
        Call PrintGrid(DocumentationGrid, "Ispis - dokumentacija", True, Nothing, Nothing, Nothing)
    End Sub

    Private Sub pb_menu_open_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_open.ItemClick
        DocumentationEdit()
    End Sub

    Private Sub pb_menu_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_delete.ItemClick
        DocumentationDelete()
    End Sub

    Private Sub pb_menu_accept_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_accept.ItemClick
        DocumentationAccept()
    End Sub

    Private Sub DocumentationGrid_MouseUp(sender As Object, e As MouseEventArgs) Handles DocumentationGrid.MouseUp
        If e.Button = MouseButtons.Right Then

            ' Control.MousePosition is in screen coordinates, so it is converted to the grid's
            ' client coordinates before the hit test.
            Dim Point As Point = DocumentationView.GridControl.PointToClient(Control.MousePosition)
            Dim Info As GridHitInfo = DocumentationView.CalcHitInfo(Point)

            ' The popup menu (open, delete, accept) appears only when the right click lands on a
            ' row or cell, so clicks on headers or empty space show nothing.
            If Info.InRow OrElse Info.InRowCell Then
                popupOptions.ShowPopup(Control.MousePosition)
            End If
        End If
    End Sub

End Class
