' Lists import definitions in a grid. Trazi loads them using the search filter's WHERE part and
' parameters, then rewrites the file_type codes to display text before binding. Toolbar,
' context-menu, keyboard and double-click handlers route to Novi, Otvori, Obrisi and the import
' form. The edit form set in Load reports saves back through the item-changed handler, which
' inserts or refreshes one grid row with CurrentQuery rather than reloading the whole table.
' CurrentQuery must be set before Trazi or CreateGridRow use it, and Load assigns it before its
' first Trazi call.
Imports System.Data.OleDb
Imports System.IO
Imports ObdaBex.Workspace
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmImportProcList
    Inherits ObdaBex.Workspace.ElreVexSearchForm

    Private CurrentAlias As String = ""

    ''' <summary>
    ''' Table name that Obrisi passes to DeleteDataRow; Load assigns it.
    ''' </summary>
    Private CurrentTable As String = ""
    Private CurrentQuery As String = ""
    Private CurrentWhere As String = ""
    ''' <summary>
    ''' Placed after the WHERE part in Trazi; while empty it adds only a trailing space to the SQL.
    ''' </summary>
    Private CurrentOrderBy As String = ""


    ''' <summary>
    ''' Holds the rows from the last Trazi; SetTypeDisplayText edits its file_type values in place
    ''' and then binds it to Grid.
    ''' </summary>
    Private dtGridSource As New DataTable


    ''' <summary>
    ''' The tabbed edit window is keyed by the id's text, or by an empty string when the id is
    ''' Nothing.
    ''' </summary>
    Private Sub frmImportProcList_ElreVexOnEditWindowPositioning(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, ByRef EditForm As ObdaBex.Workspace.ElreVexEditForm, ID As Object) Handles Me.ElreVexOnEditWindowPositioning
        Dim strTemp As String = ""
        If ID IsNot Nothing Then strTemp = ID.ToString
        CreateTabbedWindow(EditForm, strTemp, False)
    End Sub

    Private Sub frmImportProcList_ElreVexOnItemChanged(sender As Object, e As ObdaBex.Workspace.Classes.ElreVexEventArgs, id As Object, newdata As Boolean) Handles Me.ElreVexOnItemChanged
        ' Ids of zero or below are ignored, so no row is inserted or refreshed for them; id is an
        ' Object, so the comparison is late-bound.
        If id <= 0 Then Exit Sub

        Dim dataRow As DataRow
        Dim row As Integer

        ' A new item gets a fresh grid row built from CurrentQuery for that id; the selection is
        ' cleared so that only this row ends up focused.
        If newdata Then
            Call CreateGridRow(Grid, Nothing, CurrentQuery, CInt(id), eActionMode.INSERT, CurrentAlias)
            View.ClearSelection()
            row = mdlFunctions.GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            View.FocusedRowHandle = row
            View.Focus()
        Else
            ' An update applies to the row found by the edited item's id.
            row = mdlFunctions.GetGridViewRowIndex(View, CStr(CInt(id)), "id")
            dataRow = View.GetDataRow(row)
            Call CreateGridRow(Grid, dataRow, CurrentQuery, CInt(id), eActionMode.UPDATE, CurrentAlias)
            ' The updated row is redrawn and added to the selection; this branch does not clear
            ' earlier selections.
            View.RefreshRow(row)
            View.SelectRow(row)
        End If


    End Sub

    Private Sub frmImportProcList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' CurrentTable and CurrentQuery are set before Trazi, because Trazi builds its SQL from
        ' CurrentQuery.
        Me.CurrentTable = "import_definition"

        Me.CurrentQuery = "SELECT * FROM import_definition"

        Trazi()

        Me.ElreVexEditFormReference = New frmImportProc
        Me.DatabaseLayer = Common

    End Sub

    Private Sub Trazi()

        Dim strSQL As String

        Try
            ' For example, with an active filter the text becomes the select statement, then the
            ' filter's WHERE fragment, then the empty order part. The fragment and the parameters
            ' both come from SearchFilter, so the placeholders match the values.
            strSQL = "{0} {1} {2}"
            strSQL = String.Format(strSQL, CurrentQuery, SearchFilter.GetFilterWherePart("WHERE"), CurrentOrderBy)

            dtGridSource = Common.GetDataTable(strSQL, SearchFilter.GetFilterParameters())

            'prilagodba tipova procedura zbog prikaza
            SetTypeDisplayText()


        Catch ex As Exception
            ' If the query fails, dtGridSource is not reassigned and the grid keeps its previous
            ' source.
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub SetTypeDisplayText()

        Dim value As Object

        For Each row As DataRow In dtGridSource.Rows
            ' Rows marked deleted are skipped, because reading a field of a deleted DataRow
            ' throws.
            If row.RowState = DataRowState.Deleted Then
                Continue For
            End If

            value = row("file_type")

            ' Only the three known codes are replaced; for example "xls" becomes "Excel file
            ' (.xls)", while any other value stays as it is.
            If value = "csv" Then
                row("file_type") = "Comma-separated values (.csv)"
            ElseIf value = "xls" Then
                row("file_type") = "Excel file (.xls)"
            ElseIf value = "flt" Then
                row("file_type") = "Fixed-length values (.flt)"
            End If

        Next

        ' Binding happens after the rewrite, so the grid shows the display text; the table no
        ' longer holds the original codes for these rows.
        Grid.DataSource = dtGridSource

    End Sub

    Sub Novi()
        NewItem(Nothing)
    End Sub

    Sub Otvori()

        Dim ID As String

        ' Only the first selected row is opened, even when several are selected; the open is
        ' logged before the window is created.
        If View.SelectedRowsCount > 0 Then

            ID = View.GetDataRow(View.GetSelectedRows()(0))("id")

            mdlFunctions.CreateEventLog(DataObjectType.ImportDefinition, eActionMode.OPEN, CLng(ID), 0, "")
            TabbedWindowItemOpen(Nothing, New System.EventArgs, ID, Nothing)

        End If

    End Sub

    Sub Obrisi()

        Dim strSQL As String

        Try

            If View.SelectedRowsCount <= 0 Then Exit Sub

            If MsgBox("OBRISATI OZNAČENE STAVKE?", vbYesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' Each selected id is handled in turn: first its field rows are deleted, then the
            ' deletion is logged, then the definition row is deleted and removed from the grid.
            Dim ar As String() = GetGridViewListArray(View, "id", True)
            Dim row As Integer = 0
            Dim definitionId As Integer = 0
            For Each ID As String In ar
                definitionId = CInt(ID)

                ' The row handle is looked up while the grid still shows the row, before any
                ' deletes.
                row = mdlFunctions.GetGridViewRowIndex(View, CStr(definitionId), "id")

                'obrisi import_definition_field (onda i tu)
                strSQL = "DELETE FROM import_definition_fields WHERE import_definition_id = " + CStr(definitionId)
                Common.ExecuteSQL(strSQL)


                'ovdje brisanje
                mdlFunctions.CreateEventLog(DataObjectType.ImportDefinition, eActionMode.DELETE, CLng(definitionId), 0, "")
                ' If a definition delete affects no rows, the loop stops. Earlier ids stay
                ' deleted, and this id's field rows have already been removed.
                If Common.DeleteDataRow(Me.CurrentTable, definitionId.ToString, "") <= 0 Then Exit Sub

                View.DeleteRow(row)

            Next


        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

#Region "View"

    Private Sub View_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles View.KeyDown
        ' Enter opens and Delete deletes the current selection.
        If e.KeyCode = Keys.Enter Then Otvori()
        If e.KeyCode = Keys.Delete Then Obrisi()
    End Sub

    Private Sub View_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles View.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Only a left-button double-click opens an item.
            If e.Clicks = 2 Then Otvori()
        End If
    End Sub

#End Region

#Region "Buttons"

    Private Sub SearchFilter_OnFilter(sender As Object, e As System.EventArgs) Handles SearchFilter.OnFilter
        Trazi()
    End Sub

    Private Sub pb_new_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick, contextMenuNewProc.ItemClick
        Novi()
    End Sub

    Private Sub pb_edit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick, contextMenuUpdateProc.ItemClick
        Otvori()
    End Sub

    Private Sub pb_delete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        Obrisi()
    End Sub

    Private Sub pb_print_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick, contextMenuProcPrint.ItemClick
        mdlFunctions.PrintGrid(Grid, "Ispis - Importne procedure", True, Nothing, Nothing, Nothing)
    End Sub
#End Region

    Private Sub View_PopupMenuShowing(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
        ' The edit and import entries are enabled only when the right-click lands on a row; the
        ' menu is shown at the cursor either way.
        Dim eneble As Boolean = e.HitInfo.InRow
        contextMenuUpdateProc.Enabled = eneble
        contextMenuProcImport.Enabled = eneble
        Me.viewPopUpMenu.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub barBtnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub barBtnImport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnImport.ItemClick, contextMenuProcImport.ItemClick
        Dim idProject As Object = Nothing
        If View.SelectedRowsCount > 0 Then
            ' Import needs exactly one selected row. The procedure id is read from that selected
            ' row.
            If View.SelectedRowsCount > 1 Then
                MessageBox.Show("Odaberite samo jednu importnu proceduru.")
                Exit Sub
            End If
            Dim p As Object = View.GetRowCellValue(View.GetSelectedRows()(0), "id")
            Dim form As New Centry.frmImport()
            form.ProjectID = CInt(idProject)
            ' The import form opens only for a positive id; p is an Object, so the comparison is
            ' late-bound.
            If p IsNot Nothing AndAlso p > 0 Then
                form.ProcedureID = CInt(p)
                CreateTabbedWindow(form, form.Name.ToString(), True)
            End If
        End If
    End Sub

End Class
