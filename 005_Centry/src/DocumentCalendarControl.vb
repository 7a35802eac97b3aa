' Shows the calendar entries linked to a document, a document person or a parent record in a
' DevExpress grid, and lets the user add, open, delete and change the solved status of them.
' GetList builds a parameterised query over vwCalendar, filtered by whichever of the three ids are
' set, and loads the result into the grid. Adding and opening go through frmCalendar via
' EditRecord and then patch only the affected grid row with CreateGridRow instead of reloading.
' Deleting writes an event log entry and removes rows one at a time, while status changes reload
' the whole list. The host sets the ids before calling Initialize and can listen to
' NewCalendarCreated and ItemCountChanged.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports ObdaBex.Functions

Public Class DocumentCalendarControl

    'Events
    Public Event NewCalendarCreated As NewCalendarCreatedEventHandler
    ''' <summary>
    ''' Raised after a calendar is saved from AddNewCalendar, carrying the new record's id.
    ''' </summary>
    Delegate Sub NewCalendarCreatedEventHandler(ByVal sender As Object, ByVal e As EventArgs, ByVal CalendarId As Long?)
    Public Event ItemCountChanged As ItemCountChangedEventHandler
    ''' <summary>
    ''' Receives the grid's visible row count whenever it changes, after a load, an insert or a
    ''' delete.
    ''' </summary>
    Delegate Sub ItemCountChangedEventHandler(ByVal ItemCount As Integer)

    'Variables 
    Private CurrentAlias As String = ""    'Required for createing GridRows
    Private CurrentTable As String = "calendar" 'Required for Deleting Calendars
    Private CurrentQuery As String = "SELECT * FROM vwCalendar"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = "ORDER BY calendar_date DESC"

    ''' <summary>
    ''' PNG bytes of the check icon, stored in the "image" column of each solved row by
    ''' ArrangeDataRow.
    ''' </summary>
    Private bCheck As Byte() = Functions.ImageToByteArray(My.Resources.check_16, System.Drawing.Imaging.ImageFormat.Png)

    'Properties
    <System.ComponentModel.Browsable(False)> _
    Public Property DocumentId() As Long?

    <System.ComponentModel.Browsable(False)> _
    Public Property DocumentPersonId() As Long?

    <System.ComponentModel.Browsable(False)> _
    Public Property ParentId() As Long?

    'Public Functions
    Public Sub Initialize()
        ' A disabled control loads nothing, so the grid stays empty until Initialize is called
        ' while it is enabled.
        If Me.Enabled Then
            GetList()
        End If
    End Sub

    'Private Functions
    Private Sub GetList()
        If Not Me.DesignMode Then
            ' With none of the three ids set, no query runs and the grid keeps whatever data
            ' source it already had.
            If DocumentId IsNot Nothing OrElse DocumentPersonId IsNot Nothing OrElse ParentId IsNot Nothing Then
                Try
                    Dim SQL As String = "{0} {1} {2}"
                    Dim SQLWhere As String = ""
                    Dim parameters() As ObdaBex.Database.DatabaseLayerParameter = Nothing

                    If DocumentId IsNot Nothing Then
                        SQLWhere &= " AND document_id=@document_id"
                        AddDabaseLayerParameter(parameters, "document_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, DocumentId)
                    End If

                    If DocumentPersonId IsNot Nothing Then
                        SQLWhere &= " AND document_person_id=@document_person_id"
                        AddDabaseLayerParameter(parameters, "document_person_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, DocumentPersonId)
                    End If

                    If ParentId IsNot Nothing Then
                        SQLWhere &= " AND parent_id = @parent_id"
                        AddDabaseLayerParameter(parameters, "parent_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, ParentId)
                    End If

                    ' Each condition starts with " AND", so Mid from position 5 drops the first "
                    ' AND". With only DocumentId set, this gives " WHERE
                    ' document_id=@document_id", and the final SQL is "SELECT * FROM vwCalendar
                    ' WHERE  document_id=@document_id ORDER BY calendar_date DESC".
                    If SQLWhere <> "" Then SQLWhere = " WHERE " & Mid(SQLWhere, 5)

                    SQL = String.Format(SQL, CurrentQuery, SQLWhere, CurrentOrderBy)
                    Dim Tb As DataTable = Common.GetDataTable(SQL, parameters)
                    ' The image column is filled in before binding, so solved rows show their icon
                    ' as soon as the grid displays them.
                    ArrangeDataTable(Tb)
                    Grid.DataSource = Tb
                Catch ex As Exception
                    Errors.Message(ex, True)
                End Try
            End If
        End If
    End Sub

    Public Sub AddNewCalendar()
        Try
            Dim CalendarId As Long? = Nothing

            ' Name/value pairs in alternating order, e.g. {"document_id", "7"}, passed to the edit
            ' form so that a new calendar is created already linked to the same ids as this list.
            Dim parameters() As String = Nothing

            If Me.DocumentId IsNot Nothing Then
                AddToArray(parameters, "document_id")
                AddToArray(parameters, DocumentId.Value.ToString)
            End If

            If Me.DocumentPersonId IsNot Nothing Then
                AddToArray(parameters, "document_person_id")
                AddToArray(parameters, DocumentPersonId.Value.ToString)
            End If

            If Me.ParentId IsNot Nothing Then
                AddToArray(parameters, "parent_id")
                AddToArray(parameters, ParentId.Value.ToString)
            End If

            ' An id of 0 opens the form for a new record, and only a returned id means a record
            ' was saved.
            CalendarId = EditRecord(New frmCalendar, 0, Nothing, parameters)
            If CalendarId IsNot Nothing Then
                ' Appends just the new row from CurrentQuery instead of re-running GetList, so the
                ' user's current grid state is kept.
                Dim NewRow As DataRow = mdlFunctions.CreateGridRow(Grid, Nothing, CurrentQuery, CInt(CalendarId.Value), eActionMode.INSERT, CurrentAlias)

                View.ClearSelection()
                ' The new row is looked up by its id because its position in the grid depends on
                ' the grid's sorting.
                Dim Index As Integer = GetGridViewRowIndex(View, CStr(CalendarId.Value), "id")
                View.FocusedRowHandle = Index
                View.Focus()

                ArrangeDataRow(NewRow)

                RaiseEvent NewCalendarCreated(Me, New EventArgs(), CalendarId.Value)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub AddToArray(ByRef Array As String(), ByVal Value As String)
        Dim n As Integer = 0
        If Array IsNot Nothing Then
            n = Array.Length
        End If

        ' Grows the array by one slot and keeps its contents; a Nothing array becomes length 1, so
        ' the first call needs no setup.
        ReDim Preserve Array(n)
        Array(n) = Value
    End Sub

    Private Sub OpenCalendar()
        Try
            ' Only the first selected row is opened, even when several are selected.
            If View.SelectedRowsCount <= 0 Then Exit Sub
            Dim tb As DataRow = View.GetDataRow(View.GetSelectedRows(0))
            Dim ID As Long? = tb.Item("id")

            ID = EditRecord(New frmCalendar, ID, Nothing, New String() {})
            If ID IsNot Nothing Then
                Dim NewRow As DataRow = Nothing

                ' Passing the existing row with UPDATE refreshes that row in place from
                ' CurrentQuery rather than adding a new one.
                NewRow = mdlFunctions.CreateGridRow(Grid, tb, CurrentQuery, CInt(ID.Value), eActionMode.UPDATE, CurrentAlias)

                View.RefreshRow(View.GetSelectedRows(0))
                View.SelectRow(View.GetSelectedRows(0))

                ArrangeDataRow(NewRow)
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub DeleteCalendar()
        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim msg As MsgBoxResult = MsgBox("OBRISATI OZNAČENE KALENDARE?", MsgBoxStyle.YesNo)
            If msg <> MsgBoxResult.Yes Then Exit Sub

            ' Ids of the selected rows as strings; each one is converted to Integer by the loop
            ' variable.
            Dim ItemsRows As String() = GetGridViewListArray(View, "id", True)

            Dim RowIndex As Integer = 0
            Dim DeleteId As Integer = 0
            Dim DocId As Long

            For Each DeleteId In ItemsRows
                ' The row index is looked up again for each id because every deletion shifts the
                ' handles of the remaining rows.
                RowIndex = GetGridViewRowIndex(View, CStr(DeleteId), "id")

                'Events
                If Long.TryParse(Common.GetSingleValue("calendar", "document_id", CStr(DeleteId), "", "").ToString, DocId) Then
                    CreateEventLog(DataObjectType.Calendar, eActionMode.DELETE, DeleteId, DocId, "case")
                Else
                    CreateEventLog(DataObjectType.Calendar, eActionMode.DELETE, DeleteId, 0, "")
                End If

                ' When a delete affects no rows, the loop stops and the remaining selected
                ' calendars are left as they are.
                If Common.DeleteDataRow(CurrentTable, DeleteId.ToString, "") > 0 Then
                    View.DeleteRow(RowIndex)
                Else
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub View_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then OpenCalendar()
        If e.KeyCode = Keys.Delete Then DeleteCalendar()
    End Sub

    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        ' e.Clicks = 2 makes a left double-click open the selected calendar.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then OpenCalendar()
    End Sub

    Private Sub pb_calendar_add_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_calendar_add.ItemClick
        AddNewCalendar()
    End Sub

    Private Sub pb_calendar_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_calendar_edit.ItemClick
        OpenCalendar()
    End Sub

    Private Sub pb_calendar_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_calendar_delete.ItemClick
        DeleteCalendar()
    End Sub

    Private Sub pb_calendar_refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_calendar_refresh.ItemClick
        GetList()
    End Sub

    Private Sub pb_popup_delete_Click(sender As Object, e As EventArgs) Handles pb_popup_delete.Click
        DeleteCalendar()
    End Sub

    Private Sub pb_popup_open_Click(sender As Object, e As EventArgs) Handles pb_popup_open.Click
        OpenCalendar()
    End Sub

    Private Sub CalendarStatusUnSolved()
        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim ItemsRows As Integer() = View.GetSelectedRows
            For Each Row As Integer In ItemsRows
                ' Each selected row is updated by its id, then a single GetList rebuilds the grid
                ' and the check icons from the database.
                SetCalendarSolved(CLng(View.GetDataRow(Row).Item("id")), False)
            Next

            GetList()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub CalendarStatusSolved()
        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            Dim ItemsRows As Integer() = View.GetSelectedRows
            For Each Row As Integer In ItemsRows
                SetCalendarSolved(CLng(View.GetDataRow(Row).Item("id")), True)
            Next

            GetList()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_popup_status_solved_Click(sender As Object, e As EventArgs) Handles pb_popup_status_solved.Click
        CalendarStatusUnSolved()
    End Sub

    Private Sub pb_popup_status_unsolved_Click(sender As Object, e As EventArgs) Handles pb_popup_status_unsolved.Click
        CalendarStatusSolved()
    End Sub

    Private Sub ArrangeDataTable(ByRef tb As DataTable)
        ' Adds the unbound image column when the view does not supply it, so the grid always has a
        ' column to bind the icon to.
        If tb.Columns("image") Is Nothing Then tb.Columns.Add("image", GetType(Object))

        For Each Row As DataRow In tb.Rows
            ArrangeDataRow(Row)
        Next
    End Sub

    Private Sub ArrangeDataRow(ByRef row As DataRow)
        ' Fields of a deleted DataRow cannot be read, so such rows are skipped.
        If row.RowState = DataRowState.Deleted Then Exit Sub

        ' Rows added through CreateGridRow may belong to a table without the image column, so it
        ' is added here as well.
        If row.Table.Columns("image") Is Nothing Then row.Table.Columns.Add("image", GetType(Object))

        ' A solved row gets the check icon and any other row gets DBNull, so a row that changes
        ' back to unsolved loses its icon.
        If Functions.DBNullBool(row.Item("solved")) Then
            row.Item("image") = bCheck
        Else
            row.Item("image") = DBNull.Value
        End If
    End Sub

    Private Sub View_RowCountChanged(ByVal sender As Object, ByVal e As EventArgs) Handles View.RowCountChanged
        RaiseEvent ItemCountChanged(View.RowCount)
    End Sub
End Class
