' Lists contact records from vwContacting in a DevExpress grid and lets the user search, add,
' edit, delete, print and turn a contact into a case. Ribbon buttons, the grid's context menu,
' double-click and the Delete key all call the same small set of private routines. After a dialog
' saves a record, CreateGridRow re-reads just that record with sQuery, so the grid is not
' reloaded. SearchFilter supplies both the WHERE clause and its parameters, and the Load handler
' must connect it to the database layer before the first search.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Ribbon
Imports ObdaBex.Functions
Imports CentryInterface

Public Class frmContactingList
    ''' <summary>
    ''' Base query used by Search and by every CreateGridRow call to re-read a single record.
    ''' </summary>
    Private sQuery As String = "SELECT * FROM vwContacting"

    Private Sub Search()
        Try
            Dim sTmpQuery = "{0} {1}"
            ' For example, a filter part "WHERE name LIKE @name" gives "SELECT * FROM vwContacting
            ' WHERE name LIKE @name".
            sTmpQuery = String.Format(sTmpQuery, sQuery, SearchFilter.GetFilterWherePart("WHERE"))
            ' Parameters come from the same filter, so the placeholders in the WHERE part have
            ' matching values.
            Dim dt As DataTable = Common.GetDataTable(sTmpQuery, SearchFilter.GetFilterParameters)
            gcContacting.DataSource = dt
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ContactingNew()
        Try
            ' ID starts as Nothing, so EditRecord opens frmContacting for a new record. The grid
            ' is updated only when an ID comes back.
            Dim ID? As Long = Nothing
            ID = EditRecord(New frmContacting, Nothing, Nothing)
            If ID.HasValue Then
                ' INSERT with no existing row adds the newly saved record to the grid.
                CreateGridRow(gcContacting, Nothing, sQuery, ID, eActionMode.INSERT, "")

                gvContacting.ClearSelection()
                ' The added row is found again by its id value and then selected and focused.
                Dim iRowIndex = GetGridViewRowIndex(gvContacting, ID, "id")
                gvContacting.SelectRow(iRowIndex)
                gvContacting.FocusedRowHandle = iRowIndex
                gvContacting.Focus()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ContactingEdit()
        Try
            If gvContacting.SelectedRowsCount <= 0 Then Exit Sub

            ' Only the first selected row is edited, even when several rows are selected.
            Dim dr As DataRow = gvContacting.GetDataRow(gvContacting.GetSelectedRows(0))
            Dim ID? As Long = dr("id")
            ID = EditRecord(New frmContacting, ID, Nothing)
            If ID.HasValue Then

                ' UPDATE writes the re-read values into the existing DataRow in place.
                CreateGridRow(gcContacting, dr, sQuery, ID, eActionMode.UPDATE, "")
                gvContacting.RefreshRow(gvContacting.GetSelectedRows(0))
                gvContacting.SelectRow(gvContacting.GetSelectedRows(0))
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub ContactingDelete()
        Try
            If gvContacting.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE KONTAKTE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim iRow As Integer = 0
            Dim ID As Integer = 0
            ' IDs of all selected rows are collected before any deletion. Each row index is then
            ' looked up again by id, because deleting rows shifts the row handles.
            Dim sIDs As String() = GetGridViewListArray(gvContacting, "id", True)
            For Each sID As String In sIDs
                ' Implicit string-to-Integer conversion. A value that does not convert throws, and
                ' the Catch below reports it.
                ID = sID
                iRow = GetGridViewRowIndex(gvContacting, ID, "id")

                Dim parameters() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(parameters, "contacting_id", DatabaseLayerDBType.Number, ID)
                ' The contact's action rows are deleted before the contact row itself. This local
                ' sQuery hides the form's field.
                Dim sQuery As String = "DELETE FROM Contacting_action WHERE contacting_id = @contacting_id"
                Common.ExecuteSQL(sQuery, parameters)

                ' If no Contacting row is deleted, the loop stops. Rows already processed stay
                ' deleted, including this contact's action rows.
                If Common.DeleteDataRow("Contacting", ID.ToString, "") <= 0 Then Exit Sub

                ' The grid row is removed only after the database delete reported success.
                gvContacting.DeleteRow(iRow)
            Next

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub Print()
        Try
            Dim sCaption As String = "Ispis - Kontaktiranje"
            PrintGrid(gcContacting, sCaption, True, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub CreateCase()
        Try
            If gvContacting.SelectedRowsCount <= 0 Then Exit Sub

            Dim dr As DataRow = gvContacting.GetDataRow(gvContacting.GetSelectedRows(0))
            Dim iContactingID As Long = DBNullLong(dr("id"))
            Dim iProjectID As Long = DBNullLong(dr("project_id"))
            Dim iCaseID As Long = DBNullLong(dr("case_id"))
            ' A non-zero case_id means a case already exists, so a second one is not created.
            If iCaseID <> 0 Then
                ShowMessage("Predmet već postoji za ovaj kontakt.", "")
                Exit Sub
            End If

            Dim frm As New frmContactingCase
            frm.ContactingID = iContactingID
            ' The project chooser is preset only when the contact has a project.
            If iProjectID <> 0 Then frm.chooserProject.ID = iProjectID
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                iCaseID = frm.CaseID
                ' OK with a CaseID of 0 means no case was made, and the grid is left unchanged.
                If iCaseID = 0 Then Exit Sub

                ' Re-reading the row picks up the new case_id, so a later CreateCase on this row
                ' shows the message above.
                CreateGridRow(gcContacting, dr, sQuery, iContactingID, eActionMode.UPDATE, "")
                gvContacting.RefreshRow(gvContacting.GetSelectedRows(0))
                gvContacting.SelectRow(gvContacting.GetSelectedRows(0))

                Dim dlg = New frmDialog("", "Predmet je kreiran. Otvoriti predmet?", "Otvori")
                If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The open event is logged before the case is opened in a tab.
                    CreateEventLog(DataObjectType.Document, eActionMode.OPEN, iCaseID, 0, "")
                    TabbedWindowItemOpen(Nothing, New System.EventArgs, iCaseID, Nothing)
                End If
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_close_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_close.ItemClick
        ' Cancel is returned to any caller that showed this form as a dialog.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_print.ItemClick
        Print()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_edit.ItemClick
        ContactingEdit()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_new.ItemClick
        ContactingNew()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_delete.ItemClick
        ContactingDelete()
    End Sub

    Private Sub pb_create_case_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_create_case.ItemClick
        CreateCase()
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Search()
    End Sub

    Private Sub frmContactingList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The designer leaves ElreVexDatabaseLayer as Nothing; it has to be set before the first
        ' filter runs.
        SearchFilter.ElreVexDatabaseLayer = Common
        ElreVexEditFormReference = New frmDocument()
    End Sub

    Private Sub gcContacting_DoubleClick(sender As Object, e As EventArgs) Handles gcContacting.DoubleClick
        Try
            ' MousePosition is in screen coordinates and is converted to grid client coordinates
            ' for the hit test. Double-clicks on headers or empty space do not open the editor.
            Dim pt As Point = gvContacting.GridControl.PointToClient(MousePosition)
            Dim hi As GridHitInfo = gvContacting.CalcHitInfo(pt)
            If hi.InRow OrElse hi.InRowCell Then
                ContactingEdit()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub gcContacting_ProcessGridKey(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles gcContacting.ProcessGridKey
        Try
            ' Only a plain Delete with no modifier keys deletes rows. Handled stops the grid from
            ' also processing the key.
            If e.KeyData = Keys.Delete Then
                ContactingDelete()
                e.Handled = True
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub gvContacting_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gvContacting.PopupMenuShowing
        ' Row-dependent menu items are disabled when the right-click is not on a row. The menu
        ' itself is shown either way.
        Dim bHasRows As Boolean = e.HitInfo.InRow
        If bHasRows Then
            pb_menu_edit.Enabled = True
        Else
            pb_menu_edit.Enabled = False
        End If
        If bHasRows Then
            pb_menu_delete.Enabled = True
        Else
            pb_menu_delete.Enabled = False
        End If
        If bHasRows Then
            pb_menu_create_case.Enabled = True
        Else
            pb_menu_create_case.Enabled = False
        End If
        ViewPopupMenu.ShowPopup(MousePosition)
    End Sub

    Private Sub pb_menu_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_edit.ItemClick
        ContactingEdit()
    End Sub

    Private Sub pb_menu_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_delete.ItemClick
        ContactingDelete()
    End Sub

    Private Sub pb_menu_create_case_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_create_case.ItemClick
        CreateCase()
    End Sub

End Class
