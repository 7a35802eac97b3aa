' Lists the stored documents of one content type in a grid, and searches them. The type chooser's
' OnIdChanged handler reads that type's field definitions and uses them to rebuild both the grid
' columns and the search filter fields, then lays the form out again. When the filter raises
' OnFilter, Search joins the filter's WHERE part to the type id and binds the result to the grid.
' Toolbar, popup menu, Delete key, double-click and the open button all call the same new, edit,
' delete and open routines. After each change, those routines update or remove single grid rows
' instead of running the query again.
Imports ObdaBex.Database.Types
Imports ObdaBex.Database
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Workspace.Enumerators
Imports ObdaBex.Functions.Functions
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports CentryInterface
Imports CentryInterface.Enumerators
Imports CentryInterface.Classes
Imports Centry.FileSystem

Public Class frmContentList
    ''' <summary>
    ''' Holds the table from the last search, which is the grid's data source; it is reset whenever
    ''' the content type changes.
    ''' </summary>
    Dim dtContent As DataTable = Nothing
    ''' <summary>
    ''' Parameter array that the type-change handler rebuilds from Nothing before each
    ''' field-definition query.
    ''' </summary>
    Dim p() As DatabaseLayerParameter = Nothing
    ''' <summary>
    ''' Base select used by Search; it is also handed to CreateGridRow, which builds inserted or
    ''' updated rows from the same query.
    ''' </summary>
    Dim sQuery As String = "SELECT * FROM Content"
    ''' <summary>
    ''' Does nothing until a type is chosen. With type id 3 and an empty filter, the text becomes
    ''' "SELECT * FROM Content  WHERE content_type_id = 3".
    ''' </summary>
    Private Sub Search()
        Try
            If ContentType.ID Is Nothing Then
                Exit Sub
            End If

            Dim SQL As String = "{0} {1}"
            Dim part As String = SearchFilter.GetFilterWherePart("WHERE")
            ' When the filter adds no conditions, the type condition must open the WHERE clause
            ' itself; otherwise it is joined with AND. Either way, results stay limited to the
            ' chosen type.
            If String.IsNullOrEmpty(part) Then
                part = part & " WHERE content_type_id = " & ContentType.ID.Value.ToString
            Else
                part = part & " AND content_type_id = " & ContentType.ID.Value.ToString
            End If
            SQL = String.Format(SQL, sQuery, part)

            ' The type id is written into the SQL text, so only the filter's own parameters are
            ' passed with the query.
            dtContent = Common.GetDataTable(SQL, SearchFilter.GetFilterParameters)
            Me.gcContent.DataSource = dtContent
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the document of the first selected row, using that row's path and file_name. The file
    ''' is checked first so that a missing file gives a message instead of a failed open.
    ''' </summary>
    Private Sub FileOpen()
        Dim dr As DataRow
        Try
            If gvContent.SelectedRowsCount <= 0 Then Exit Sub
            dr = gvContent.GetDataRow(gvContent.GetSelectedRows(0))
            If Not FileExists(DBNullStr(dr.Item("path")), DBNullStr(dr.Item("file_name"))) Then
                ShowMessage("Dokument nije ispravan ili ne postoji.", "")
                Exit Sub
            End If
            Open_Document(DBNullStr(dr.Item("path")), DBNullStr(dr.Item("file_name")), True, False, False, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' The type chooser comes first: a cancelled dialog or a dialog with no type leaves
    ''' contentTypeId empty and ends the routine. Otherwise the editor opens with that type already
    ''' set. EditRecord also gets a content_type_id name/value pair, and it returns the new id only
    ''' when a record was saved.
    ''' </summary>
    Private Sub ContentNew()
        Try
            Dim id As Long? = Nothing
            Dim contentTypeId As Long? = Nothing

            Dim frm As New frmContentTypeChooser
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                contentTypeId = frm.ContentTypeId
            End If
            If Not contentTypeId.HasValue Then
                Exit Sub
            End If

            Dim frmC As New frmContent
            frmC.ContentTypeId = contentTypeId
            id = EditRecord(frmC, Nothing, Nothing, New String() {"content_type_id", CStr(contentTypeId.Value)})
            If id.HasValue Then
                ' A row is added to the grid only while the new document's type is the one listed,
                ' because the grid has that type's columns (and none while no type is selected).
                If ContentType.ID.HasValue AndAlso ContentType.ID.Value = contentTypeId.Value Then
                    ' Inserts the saved record as a grid row built through sQuery. The row is then
                    ' found again by its id column, selected and focused, so the new document is
                    ' highlighted.
                    CreateGridRow(gcContent, Nothing, sQuery, id.Value, eActionMode.INSERT, "")
                    gvContent.ClearSelection()
                    Dim rowIndex As Integer = GetGridViewRowIndex(gvContent, CStr(id.Value), "id")
                    gvContent.SelectRow(rowIndex)
                    gvContent.FocusedRowHandle = rowIndex
                    gvContent.Focus()
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Edits the first selected row. If EditRecord returns an id, the same DataRow is refreshed in
    ''' place in UPDATE mode, and the grid row is redrawn and reselected.
    ''' </summary>
    Private Sub ContentEdit()
        Dim dr As DataRow
        Try
            If gvContent.SelectedRowsCount <= 0 Then Exit Sub
            dr = gvContent.GetDataRow(gvContent.GetSelectedRows(0))
            Dim id As Long? = dr.Item("id")
            ' The editor's content type is read from the row itself; DBNullLong turns a DBNull
            ' value into a value the Long? property accepts.
            id = EditRecord(New frmContent With {.ContentTypeId = DBNullLong(dr.Item("content_type_id"))}, id, Nothing)
            If id.HasValue Then
                CreateGridRow(gcContent, dr, sQuery, id.Value, eActionMode.UPDATE, "")
                gvContent.RefreshRow(gvContent.GetSelectedRows(0))
                gvContent.SelectRow(gvContent.GetSelectedRows(0))
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Asks once for confirmation, then takes the id of every selected row. For each one, the file
    ''' on disk is deleted first, then the database record. The grid row is removed only when
    ''' DeleteDataRow reports at least one deleted row, so a failed record deletion leaves its row
    ''' visible.
    ''' </summary>
    Private Sub ContentDelete()
        Dim rowIndex As Integer = 0

        Try
            If gvContent.SelectedRowsCount <= 0 Then Exit Sub
            Dim dr As DataRow
            If MsgBox("OBRISATI OZNAČENE DOKUMENTE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            Dim id As Integer = 0

            ' Ids are gathered before anything is deleted. Removing a grid row shifts the handles
            ' of later rows, so each id is turned into a row handle again inside the loop.
            Dim selectedRows As String() = GetGridViewListArray(gvContent, "id", True)

            For Each selectedRowId As String In selectedRows
                id = selectedRowId
                rowIndex = GetGridViewRowIndex(gvContent, CStr(id), "id")
                dr = gvContent.GetDataRow(rowIndex)
                If FileExists(DBNullStr(dr.Item("path")), DBNullStr(dr.Item("file_name"))) Then
                    FileDelete(DBNullStr(dr.Item("path")), DBNullStr(dr.Item("file_name")), Nothing)
                End If
                If Common.DeleteDataRow("Content", id.ToString, "") > 0 Then
                    gvContent.DeleteRow(rowIndex)
                End If
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the data, the columns and the filter fields first, so nothing from the previous type
    ''' is left. With no type chosen, the grid and the filter stay disabled. A type with no field
    ''' definitions leaves an empty, enabled grid and does no layout pass. Otherwise the columns are
    ''' added in this order: hidden id, open button, one column per field in field_position order,
    ''' then the file name.
    ''' </summary>
    Private Sub ContentType_OnIdChanged(sender As Object, e As EventArgs) Handles ContentType.OnIdChanged
        Dim query As String
        Dim dt As DataTable
        Dim col As GridColumn
        Try
            dtContent = Nothing
            gcContent.DataSource = Nothing
            gvContent.Columns.Clear()
            SearchFilter.ElreVexFilterFields.Clear()

            If ContentType.ID Is Nothing Then
                gcContent.Enabled = False
                SearchFilter.Enabled = False
                Exit Sub
            End If

            SearchFilter.Enabled = True
            gcContent.Enabled = True

            query = "SELECT * FROM Content_type_field ctf" &
                         " WHERE content_type_id = @content_type_id" &
                        " ORDER BY field_position"
            p = Nothing
            Call AddDabaseLayerParameter(p, "content_type_id", DatabaseLayerDBType.Number, ContentType.ID.Value)
            dt = Common.GetDataTable(query, p)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Exit Sub
            End If

            ' The hidden id column gives GetGridViewRowIndex and GetGridViewListArray the "id"
            ' field they look rows up by.
            col = New GridColumn()
            col.Caption = "ID"
            col.FieldName = "id"
            col.UnboundType = UnboundColumnType.Bound
            col.Visible = False

            gvContent.Columns.Add(col)

            ' Button column whose editor's Click event opens the selected row's file.
            col = New GridColumn()
            col.OptionsColumn.ShowCaption = False

            col.FieldName = "file_open"
            col.Visible = True
            col.ColumnEdit = repItemBtnFileOpen

            gvContent.Columns.Add(col)

            For Each dr As DataRow In dt.Rows
                Dim flt As New ElreVexFilterField()
                flt.Caption = DBNullStr(dr.Item("field_name"))
                flt.Level = ElreVexFilterLevelType.Level0
                flt.Visible = True
                ' This default name stays on the filter for a field_type that no case matches. In
                ' that case the grid column gets a caption but no field name.
                flt.FieldName = "text" & dr.Item("field_index").ToString
                ' Each case sets the filter label to the caption width plus 30; a caption measured
                ' at 70 px gets a 100 px label.
                Dim textSize As Size = Windows.Forms.TextRenderer.MeasureText(flt.Caption, SearchFilter.Font)

                col = New GridColumn()
                col.Caption = DBNullStr(dr.Item("field_name"))
                col.UnboundType = UnboundColumnType.Bound
                col.Visible = True
                col.OptionsColumn.AllowEdit = False
                col.OptionsColumn.ReadOnly = True

                ' The type name is upper-cased, so matching ignores case. It picks the column
                ' prefix, which is followed by field_index: a NUMBER field with index 2 binds to
                ' "num2", and a TEXT field with index 1 binds to "text1".
                Select Case dr.Item("field_type").ToString.ToUpper
                    Case "TEXT"
                        flt.FieldName = "text" & dr.Item("field_index").ToString
                        flt.ColumnType = DatabaseLayerDBType.String
                        flt.FilterType = ElreVexFilterColumnType.Text
                        flt.Compare1 = ElreVexFilterCompareType.XLikeX
                        ' For text fields, field_length sets both the filter input width and the
                        ' grid column's minimum width; the other types use a fixed 100.
                        flt.Width = DBNullLong(dr.Item("field_length"))
                        flt.RangedValue = False
                        flt.LabelWidth = textSize.Width + 30

                        col.FieldName = "text" & dr.Item("field_index").ToString
                        col.MinWidth = DBNullLong(dr.Item("field_length"))


                    Case "NUMBER"
                        flt.FieldName = "num" & dr.Item("field_index").ToString
                        flt.ColumnType = DatabaseLayerDBType.Number
                        flt.FilterType = ElreVexFilterColumnType.Number
                        ' Number and date filters take a range, value ≥ the first bound and ≤ the
                        ' second. Text filters use XLikeX, and bit filters test for equality with
                        ' a single value.
                        flt.Compare1 = ElreVexFilterCompareType.GreaterOrEqual
                        flt.Compare2 = ElreVexFilterCompareType.LessOrEqual
                        flt.Width = 100
                        flt.LabelWidth = textSize.Width + 30
                        flt.RangedValue = True
                        flt.NumberDecimals = DBNullLong(dr.Item("field_decimals"))

                        col.FieldName = "num" & dr.Item("field_index").ToString
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        ' The format string is "N" followed by the field's decimals, so 2 decimals
                        ' gives "N2": two decimal places with group separators.
                        col.DisplayFormat.FormatString = "N" & DBNullStr(dr.Item("field_decimals"))
                        col.MinWidth = 100

                        ' Numbers are right-aligned in both the header and the cells; the
                        ' alignment takes effect only because UseTextOptions is switched on for
                        ' both.
                        col.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Far
                        col.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                        col.AppearanceHeader.Options.UseTextOptions = True
                        col.AppearanceCell.Options.UseTextOptions = True

                    Case "DATE"
                        flt.FieldName = "date" & dr.Item("field_index").ToString
                        flt.ColumnType = DatabaseLayerDBType.DateTime
                        flt.FilterType = ElreVexFilterColumnType.Date
                        flt.Compare1 = ElreVexFilterCompareType.GreaterOrEqual
                        flt.Compare2 = ElreVexFilterCompareType.LessOrEqual
                        flt.Width = 100
                        flt.LabelWidth = textSize.Width + 30
                        flt.RangedValue = True

                        col.FieldName = "date" & dr.Item("field_index").ToString
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        ' "d" shows the short date pattern of the current culture.
                        col.DisplayFormat.FormatString = "d"
                        col.MinWidth = 100

                    Case "BIT"
                        flt.FieldName = "bit" & dr.Item("field_index").ToString
                        flt.ColumnType = DatabaseLayerDBType.Boolean
                        flt.FilterType = ElreVexFilterColumnType.Boolean
                        flt.Compare1 = ElreVexFilterCompareType.Equal
                        flt.Width = 100
                        flt.LabelWidth = textSize.Width + 30
                        flt.RangedValue = False

                        col.FieldName = "bit" & dr.Item("field_index").ToString
                        col.MinWidth = 100
                End Select
                SearchFilter.ElreVexFilterFields.Add(flt)

                gvContent.Columns.Add(col)

            Next

            col = New GridColumn()
            col.Caption = "Datoteka"
            col.FieldName = "file_name"
            col.UnboundType = UnboundColumnType.Bound
            col.Visible = True
            col.MinWidth = 300
            col.OptionsColumn.AllowEdit = False
            col.OptionsColumn.ReadOnly = True

            gvContent.Columns.Add(col)

            ' A flow panel size of 0×0 skips the layout pass, so a filter with nothing laid out
            ' does not shrink the form's controls.
            Dim sFlowSize As Size = SearchFilter.FlowPanelSize
            If sFlowSize.Width = 0 AndAlso sFlowSize.Height = 0 Then
                Exit Sub
            End If
            ' The filter is sized to its flow panel plus 35 and placed 5 px under the type
            ' chooser. The group then wraps the filter with 5 px to spare, and the grid starts 5
            ' px below the group and ends 12 px above the bottom of the client area, as designed.
            ' For example, a flow height of 60 gives a filter height of 95.
            SearchFilter.Height = sFlowSize.Height + 35
            SearchFilter.Location = New System.Drawing.Point(SearchFilter.Location.X, Me.ContentType.Location.Y + Me.ContentType.Height + 5)
            Me.ElreVexGroupControl1.Height = SearchFilter.Location.Y + SearchFilter.Height + 5
            Me.gcContent.Location = New Point(gcContent.Location.X, ElreVexGroupControl1.Location.Y + ElreVexGroupControl1.Height + 5)
            Me.gcContent.Height = ClientSize.Height - 12 - gcContent.Location.Y

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Every filter request runs a new search with the current type and filter values.
    ''' </summary>
    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Search()
    End Sub

    Private Sub pb_menu_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_print.ItemClick
        Try
            Dim sTitle As String = "Ispis - Arhiva dokumenata"
            ' Prints the grid as it is shown, under a fixed title.
            Call PrintGrid(gcContent, sTitle, True, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_menu_close_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_close.ItemClick
        ' Closing from the menu reports Cancel to whatever opened the form.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The row menu appears only when the click is on a row; elsewhere this handler shows nothing.
    ''' </summary>
    Private Sub gvContent_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvContent.PopupMenuShowing
        If e.HitInfo.InRow Then
            ViewPopupMenu.ShowPopup(Control.MousePosition)
        End If
    End Sub

    Private Sub gcContent_DoubleClick(sender As Object, e As EventArgs) Handles gcContent.DoubleClick
        Try
            Dim positionGridControl As Point
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

            ' The mouse position is converted into grid coordinates for the hit test. Only
            ' double-clicks on a row or a cell start editing, so headers and empty space are
            ' ignored.
            positionGridControl = gvContent.GridControl.PointToClient(Control.MousePosition)
            hitInfo = gvContent.CalcHitInfo(positionGridControl)

            If hitInfo.InRow OrElse hitInfo.InRowCell Then
                ContentEdit()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_menu_file_open_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_file_open.ItemClick
        FileOpen()
    End Sub

    Private Sub pb_menu_content_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_content_edit.ItemClick
        ContentEdit()
    End Sub

    Private Sub pb_menu_content_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_content_delete.ItemClick
        ContentDelete()
    End Sub

    Private Sub pb_content_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_content_new.ItemClick
        ContentNew()
    End Sub

    Private Sub pb_content_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_content_edit.ItemClick
        ContentEdit()
    End Sub

    Private Sub pb_content_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_content_delete.ItemClick
        ContentDelete()
    End Sub

    Private Sub gcContent_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcContent.ProcessGridKey
        Try
            ' Marking the key as handled stops the grid from acting on Delete after the records
            ' have been removed.
            If e.KeyData = Keys.Delete Then
                ContentDelete()
                e.Handled = True
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub repItemBtnFileOpen_Click(sender As Object, e As EventArgs) Handles repItemBtnFileOpen.Click
        FileOpen()
    End Sub

    ''' <summary>
    ''' Repeats the layout from the end of the type-change handler with the same offsets, so
    ''' resizing and changing the type give the same arrangement. It is skipped while the flow panel
    ''' is 0×0.
    ''' </summary>
    Private Sub frmContentList_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Try
            Dim sFlowSize As Size = SearchFilter.FlowPanelSize
            If sFlowSize.Width <> 0 OrElse sFlowSize.Height <> 0 Then
                SearchFilter.Height = sFlowSize.Height + 35
                SearchFilter.Location = New System.Drawing.Point(SearchFilter.Location.X, Me.ContentType.Location.Y + Me.ContentType.Height + 5)
                Me.ElreVexGroupControl1.Height = SearchFilter.Location.Y + SearchFilter.Height + 5
                Me.gcContent.Location = New Point(gcContent.Location.X, ElreVexGroupControl1.Location.Y + ElreVexGroupControl1.Height + 5)
                Me.gcContent.Height = ClientSize.Height - 12 - gcContent.Location.Y
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
End Class
