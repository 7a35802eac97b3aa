' A user control that shows the tariff (cost) rows of one document in a DevExpress grid and lets
' the user add, edit, delete, print, flag rows for calculation and turn rows into invoices.
' Setting DocumentId only enables the menus; rows load when Initialize or refresh calls
' TariffList, which fills dtDocumentTariff and binds it to the grid. Add, edit, delete and flag
' changes patch single grid rows through CreateGridRow, recompute the image column with
' RearangeTable and raise OnTariffChange. The two invoice routines instead stamp invoice_head_id
' into dtDocumentTariff, save the table back and reload it.
Imports DevExpress.XtraBars
Imports ObdaBex.Functions.Functions
Imports DevExpress.Utils
Imports DevExpress.XtraGrid

<System.ComponentModel.DefaultEvent("OnTariffChange")> _
Partial Public Class DocumentTariffControl

    Dim CurrentAlias As String = ""
    ''' <summary>
    ''' Table used for deleting rows and for saving dtDocumentTariff after invoicing.
    ''' </summary>
    Dim CurrentTable As String = "document_tariff"
    ''' <summary>
    ''' Base select over the view; TariffList appends a WHERE clause, and CreateGridRow receives it
    ''' to re-read a single changed row.
    ''' </summary>
    Dim CurrentQuery As String = "SELECT * FROM vwDocumentTariff"
    Dim CurrentWhere As String = ""
    Dim CurrentOrderBy As String = ""
    Public Event OnTariffChange(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' Setting the id only re-evaluates menu enablement and does not load rows, so the host must
    ''' call Initialize afterwards.
    ''' </summary>
    Public Property DocumentId As Long?
        Get
            Return _DocumentId
        End Get
        Set(value As Long?)
            _DocumentId = value
            Visiblity()
        End Set
    End Property
    Private _DocumentId As Long?
    Private dtDocumentTariff As DataTable = Nothing
    ''' <summary>
    ''' PNG bytes of the check icon, built once per control instance and placed in the image column
    ''' of every row flagged for_calculation.
    ''' </summary>
    Private bForCalculation() As Byte = ObdaBex.Functions.Functions.ImageToByteArray(My.Resources.check_16, System.Drawing.Imaging.ImageFormat.Png)

#Region "PROCEDURES"
    ''' <summary>
    ''' The add, edit, delete, refresh and print items are enabled only while DocumentId has a
    ''' value; the invoice and flag menu items are not changed here.
    ''' </summary>
    Private Sub Visiblity()
        Dim blnEnabled As Boolean = _DocumentId IsNot Nothing
        menu_add.Enabled = blnEnabled
        menu_edit.Enabled = blnEnabled
        menu_delete.Enabled = blnEnabled
        menu_refresh.Enabled = blnEnabled
        menu_print.Enabled = blnEnabled
    End Sub
    Public Sub Initialize()
        ' A disabled control skips the load and keeps whatever the grid already shows.
        If Me.Enabled = True Then TariffList()
    End Sub
    Private Sub TariffList()
        If DocumentId Is Nothing Then Exit Sub
        ' The clause is built by appending " AND condition" parts and cutting the first four
        ' characters, so with the one condition the SQL becomes "SELECT * FROM vwDocumentTariff
        ' WHERE  document_id=@document_id".
        Dim sSQL As String = CurrentQuery & " WHERE "
        Dim sWhere As String = ""
        Dim params() As ObdaBex.Database.DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(params, "document_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, DocumentId.Value)
        sWhere &= " AND document_id=@document_id"
        sWhere = Mid(sWhere, 5)
        sSQL = sSQL & sWhere
        dtDocumentTariff = Common.GetDataTable(sSQL, params)
        ' The image column is filled before binding so the grid sees it on the first bind.
        RearangeTable()
        TariffGrid.DataSource = dtDocumentTariff
    End Sub

    Private Sub TariffAdd()
        Try
            If DocumentId Is Nothing Then Exit Sub
            Dim id As Long? = Nothing
            Dim frmEdit As New frmDocumentTariff()
            ' The edit form gets document_id preset for the new record; it returns the new id, or
            ' Nothing when nothing was saved.
            id = EditRecord(frmEdit, Nothing, Nothing, _
                            New String() {"document_id", DocumentId.Value.ToString()})
            If id IsNot Nothing Then
                ' INSERT mode re-reads the new record with CurrentQuery and adds it to the grid;
                ' the Long id is narrowed with CInt.
                CreateGridRow(TariffGrid, Nothing, CurrentQuery, CInt(id.Value), eActionMode.INSERT, CurrentAlias)
                TariffView.ClearSelection()
                ' The new row is located by its id value so it can be focused.
                Dim RowIndex As Integer = GetGridViewRowIndex(TariffView, CStr(id.Value), "id")
                TariffView.FocusedRowHandle = RowIndex
                TariffView.Focus()
                RearangeTable()
                RaiseChangeEvent()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub TariffEdit()
        Try
            If DocumentId Is Nothing Then Exit Sub
            If TariffView.SelectedRowsCount <= 0 Then Exit Sub
            ' Only the first selected row is edited, even when several are selected.
            Dim row As DataRow = TariffView.GetDataRow(TariffView.GetSelectedRows()(0))
            Dim id As Long? = row("id")
            Dim CaseId As Long
            ' The tariff's document_id is looked up for the event log; if the value cannot be
            ' parsed as Long the entry is written with 0 and an empty tag.
            If Long.TryParse(Common.GetSingleValue("document_tariff", "document_id", CStr(id.Value), "", "").ToString(), CaseId) Then
                CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.OPEN, id.Value, CaseId, "case")
            Else
                CreateEventLog(DataObjectType.DocumentDocumentation, eActionMode.OPEN, id.Value, 0, "")
            End If
            Dim frmEdit As New frmDocumentTariff()
            id = EditRecord(frmEdit, id, Nothing, New String() {})
            If id IsNot Nothing Then
                ' UPDATE mode refreshes the existing DataRow in place from the database.
                CreateGridRow(TariffGrid, row, CurrentQuery, CInt(id.Value), eActionMode.UPDATE, CurrentAlias)
                TariffView.RefreshRow(TariffView.GetSelectedRows()(0))
                TariffView.SelectRow(TariffView.GetSelectedRows()(0))
                RearangeTable()
                RaiseChangeEvent()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub TariffDelete()
        Try
            If DocumentId Is Nothing Then Exit Sub
            If TariffView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

            ' Ids come back as strings and are converted to Integer by the For Each loop variable.
            Dim SelectedTariffIds() As String = GetGridViewListArray(TariffView, "id", True)
            Dim RowIndex As Integer = 0
            Dim TariffId As Integer = 0
            For Each TariffId In SelectedTariffIds
                RowIndex = GetGridViewRowIndex(TariffView, CStr(TariffId), "id")
                ' This local shadows the DocumentId property inside the loop body.
                Dim DocumentId As Long
                If Long.TryParse(Common.GetSingleValue("document_tariff", "document_id", CStr(TariffId), "", "").ToString(), DocumentId) Then
                    CreateEventLog(DataObjectType.DocumentTariff, eActionMode.DELETE, TariffId, DocumentId, "case")
                Else
                    CreateEventLog(DataObjectType.DocumentTariff, eActionMode.DELETE, TariffId, 0, "")
                End If
                Dim myParams() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(myParams, "document_tariff_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, TariffId)
                ' Dependent invoice_body rows for the tariff are removed before the tariff row
                ' itself.
                Dim strSQL As String = "DELETE FROM invoice_body WHERE document_tariff_id = @document_tariff_id"
                Common.ExecuteSQL(strSQL, myParams)
                ' When no row is deleted the whole routine ends: earlier deletions stay, remaining
                ' selected rows are left alone, and neither RearangeTable nor the change event
                ' runs.
                If Common.DeleteDataRow(CurrentTable, TariffId.ToString(), "") > 0 Then
                    TariffView.DeleteRow(RowIndex)
                Else
                    Exit Sub
                End If
            Next
            RearangeTable()
            RaiseChangeEvent()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub CreateInvoiceAll()
        Try
            If DocumentId Is Nothing Then Exit Sub
            ' Works on the loaded table, so nothing happens before TariffList has run or when the
            ' document has no rows.
            If dtDocumentTariff Is Nothing OrElse dtDocumentTariff.Rows.Count = 0 Then Exit Sub
            If MsgBox("FAKTURIRATI SVE NEFAKTURIRANE TROŠKOVE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim DocumentTariffInvoice As New DocumentTariffInvoice()
            DocumentTariffInvoice.Items = New List(Of DocumentTariff)
            Dim FocusedRowHanle As Integer = TariffView.FocusedRowHandle
            For Each row As DataRow In dtDocumentTariff.Rows
                ' A row qualifies only when it has no invoice head yet and is flagged for
                ' calculation; e.g. three rows with one already invoiced and one unflagged give a
                ' single item.
                If IsDBNull(row("invoice_head_id")) AndAlso DBNullBool(row("for_calculation")) Then
                    Dim DocumentTariff As New DocumentTariff
                    DocumentTariff.Id = DBNullLong(row("id"))
                    DocumentTariff.Name = DBNullStr(row("name"))
                    DocumentTariff.TariffDate = DBNullDate(row("tariff_date"))
                    DocumentTariff.Price = DBNullDec(row("price"))
                    DocumentTariff.Quantity = DBNullDec(row("quantity"))
                    DocumentTariff.TaxId = DBNullLong(row("tax_id"))
                    DocumentTariffInvoice.Items.Add(DocumentTariff)
                End If
            Next
            If DocumentTariffInvoice.Items.Count = 0 Then
                MessageBox.Show("Označeni troškovi su već fakturirani ili nisu označeni za fakturiranje.")
            End If
            ' Nothing from the financial module ends the routine with the table unchanged.
            Dim InvoiceHeadId As Long? = mdlFinancial.CreateDocumentTariffInvoice(DocumentTariffInvoice)
            If InvoiceHeadId Is Nothing Then Exit Sub
            ' Every table row whose id matches an invoiced item gets the new invoice head id.
            For Each row As DataRow In dtDocumentTariff.Rows
                Dim TariffId As Long = DBNullLong(row("id"))
                Dim itemTariff = DocumentTariffInvoice.Items.Where(Function(t) t.Id = TariffId).FirstOrDefault()
                If itemTariff IsNot Nothing Then
                    row("invoice_head_id") = InvoiceHeadId
                End If
            Next
            ' Changed rows are saved back to document_tariff by id, leaving out the listed columns
            ' such as the view fields and the image column.
            Common.UpdateDataTable(CurrentTable, dtDocumentTariff, "id",
                                   New String() {"tax_name", "currency_name", "invoice_date", "invoice_number", "total", "image"}, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            ' Reloading replaces the rows, so focus is restored by the row handle remembered
            ' before invoicing.
            TariffList()
            TariffView.ClearSelection()
            TariffView.SelectRow(FocusedRowHanle)
            TariffView.FocusedRowHandle = FocusedRowHanle
            TariffView.Focus()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Sub CreateInvoice()
        Try
            If DocumentId Is Nothing Then Exit Sub
            If TariffView.SelectedRowsCount <= 0 Then Exit Sub
            If MsgBox("FAKTURIRATI OZNAČENE TROŠKOVE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
            Dim DocumentTariffInvoice As New DocumentTariffInvoice()
            DocumentTariffInvoice.Items = New List(Of DocumentTariff)
            ' Row handles of the selected rows, kept so the selection can be restored after the
            ' reload.
            Dim lstRowIndexes As New List(Of Integer)

            Dim RowIndex As Integer = 0
            Dim TariffId As Integer = 0
            For Each TariffId In GetGridViewListArray(TariffView, "id", True)
                RowIndex = GetGridViewRowIndex(TariffView, CStr(TariffId), "id")
                lstRowIndexes.Add(RowIndex)
                Dim row As DataRow = TariffView.GetDataRow(RowIndex)
                ' Same qualification as for all rows, but applied only to the selected rows.
                If IsDBNull(row("invoice_head_id")) AndAlso DBNullBool(row("for_calculation")) Then
                    Dim DocumentTariff As New DocumentTariff
                    DocumentTariff.Id = DBNullLong(row("id"))
                    DocumentTariff.Name = DBNullStr(row("name"))
                    DocumentTariff.TariffDate = DBNullDate(row("tariff_date"))
                    DocumentTariff.Price = DBNullDec(row("price"))
                    DocumentTariff.Quantity = DBNullDec(row("quantity"))
                    DocumentTariff.TaxId = DBNullLong(row("tax_id"))
                    DocumentTariffInvoice.Items.Add(DocumentTariff)
                End If
            Next
            If DocumentTariffInvoice.Items.Count = 0 Then
                MessageBox.Show("Označeni troškovi su već fakturirani ili nisu za fakturiranje.")
            End If
            Dim InvoiceHeadId As Long? = mdlFinancial.CreateDocumentTariffInvoice(DocumentTariffInvoice)
            If InvoiceHeadId Is Nothing Then Exit Sub
            ' Matching runs over the whole table by id, so only rows that went into the invoice
            ' are stamped.
            For Each row As DataRow In dtDocumentTariff.Rows
                Dim itemTariffId As Long = DBNullLong(row("id"))
                Dim itemTariff = DocumentTariffInvoice.Items.Where(Function(t) t.Id = itemTariffId).FirstOrDefault()
                If itemTariff IsNot Nothing Then
                    row("invoice_head_id") = InvoiceHeadId
                End If
            Next
            Common.UpdateDataTable(CurrentTable, dtDocumentTariff, "id",
                                   New String() {"tax_name", "currency_name", "invoice_date", "invoice_number", "total", "image"}, Nothing, False, ObdaBex.Database.Types.DatabaseLayerDBType.Number)
            TariffList()
            TariffView.ClearSelection()
            ' The range runs from the first to the last remembered handle; with handles 1 and 4
            ' selected, rows 1 through 4 end up selected.
            TariffView.SelectRows(lstRowIndexes.First(), lstRowIndexes.Last())
            TariffView.FocusedRowHandle = lstRowIndexes.Last()
            TariffView.Focus()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
#End Region

#Region "EVENTS"
    Private Sub TariffView_KeyDown(sender As Object, e As KeyEventArgs) Handles TariffView.KeyDown
        ' Enter edits the selected row and Delete deletes the selected rows.
        If e.KeyCode = Keys.Enter Then TariffEdit()
        If e.KeyCode = Keys.Delete Then TariffDelete()
    End Sub
    Private Sub TariffView_MouseDown(sender As Object, e As MouseEventArgs) Handles TariffView.MouseDown
        ' A left double click on the view opens the editor.
        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then TariffEdit()
    End Sub
    Private Sub menu_add_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_add.ItemClick
        TariffAdd()
    End Sub
    Private Sub menu_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_edit.ItemClick
        TariffEdit()
    End Sub
    Private Sub menu_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_delete.ItemClick
        TariffDelete()
    End Sub
    Private Sub menu_refresh_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_refresh.ItemClick
        TariffList()
    End Sub
    Private Sub menu_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_print.ItemClick
        PrintGrid(TariffGrid, "Ispis - troškovi", True, Nothing, Nothing, Nothing)
    End Sub
    Private Sub TariffGrid_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TariffGrid.MouseUp
    End Sub
    Private Sub pb_menu_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_delete.ItemClick
        TariffDelete()
    End Sub
    Private Sub pb_menu_create_invoice_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_create_invoice.ItemClick
        CreateInvoice()
    End Sub
    Private Sub pb_menu_create_invoices_all_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_create_invoices_all.ItemClick
        CreateInvoiceAll()
    End Sub
    Private Sub TariffView_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles TariffView.PopupMenuShowing
        ' The view's built-in menu is replaced by the control's own popup at the cursor position.
        ViewPopupMenu.ShowPopup(MousePosition)
    End Sub
    Private Sub menu_create_invoice_all_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_create_invoice_all.ItemClick
        CreateInvoiceAll()
    End Sub
#End Region

#Region "MINE AREA - FOR FUNCTIONS"
    ''' <summary>
    ''' Adds the image column on first use and then sets it from for_calculation for every row, so
    ''' it must run after any change to that flag.
    ''' </summary>
    Private Sub RearangeTable()
        If dtDocumentTariff IsNot Nothing Then
            If dtDocumentTariff.Columns("image") Is Nothing Then dtDocumentTariff.Columns.Add("image", GetType(Object))
            For Each row As DataRow In dtDocumentTariff.Rows
                If DBNullBool(row("for_calculation")) Then
                    row("image") = bForCalculation
                Else
                    row("image") = DBNull.Value
                End If
            Next
        End If
    End Sub
    Private Sub menu_for_calculation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_for_calculation.ItemClick
        CheckForCalculation(True)
    End Sub
    Private Sub menu_not_for_calculation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_not_for_calculation.ItemClick
        CheckForCalculation(False)
    End Sub
    ''' <summary>
    ''' Sets or clears for_calculation on each selected row directly in the database; rows that are
    ''' already invoiced are skipped without a message.
    ''' </summary>
    Private Sub CheckForCalculation(ForCalculation As Boolean)
        Try
            If TariffView.SelectedRowsCount <= 0 Then Exit Sub
            Dim SelectedTariffIds() As String = GetGridViewListArray(TariffView, "id", True)
            Dim RowIndex As Integer = 0
            Dim TariffId As Integer = 0
            Dim selRow As DataRow = Nothing
            For Each TariffId In SelectedTariffIds
                RowIndex = GetGridViewRowIndex(TariffView, CStr(TariffId), "id")
                ' The invoiced check is asked of the financial module per row rather than read
                ' from the grid's invoice_head_id.
                If Not mdlFinancial.IsDocumentTariffInvoiced(TariffId) Then

                    selRow = TariffView.GetDataRow(RowIndex)
                    ' The document id for the log comes from the grid row and is converted with
                    ' CLng, which throws on a DBNull value.
                    CreateEventLog(DataObjectType.DocumentTariff, eActionMode.UPDATE, TariffId, CLng(selRow("document_id")), "case")
                    Dim myParams() As ObdaBex.Database.DatabaseLayerParameter = Nothing
                    AddDabaseLayerParameter(myParams, "id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, TariffId)
                    AddDabaseLayerParameter(myParams, "for_calculation", ObdaBex.Database.Types.DatabaseLayerDBType.Boolean, ForCalculation)
                    Dim strSQL As String = "UPDATE Document_Tariff SET for_calculation = @for_calculation WHERE id = @id"
                    Common.ExecuteSQL(strSQL, myParams)
                    ' The row is re-read so the grid shows the new flag before RearangeTable
                    ' recomputes its icon.
                    CreateGridRow(TariffGrid, selRow, CurrentQuery, TariffId, eActionMode.UPDATE, CurrentAlias)
                End If
            Next
            RearangeTable()
            RaiseChangeEvent()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Public so the host can also trigger OnTariffChange.
    ''' </summary>
    Public Sub RaiseChangeEvent()
        RaiseEvent OnTariffChange(Me, New EventArgs())
    End Sub
#End Region

End Class
