' Computes the invoice line amounts and totals and wires the form's grid, button and binding
' events to that calculation. RecalculateAmounts walks every non-deleted row of dtItems, writes
' the per-row amounts back into the row and shows the summed totals in the labels. The cell edit,
' invoice-discount and delete paths all end in RecalculateAmounts. The shared UIupdating flag
' blocks recalculation while rows are being loaded or initialised, so bulk changes do not trigger
' it row by row.
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Collections.Generic

Partial Public Class frmInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The per-row amounts are stored in the DataRow at full precision, and only the totals shown
    ''' in the labels are formatted to two decimals.
    ''' </summary>
    Private Sub RecalculateAmounts()
        Try
            ' Returning here skips the reset at the end, so a flag the caller raised stays raised.
            If UIupdating Then Return
            UIupdating = True
            Dim total_original_amount As Decimal = 0
            Dim total_discount_amount As Decimal = 0
            Dim total_disounted_amount As Decimal = 0
            Dim total_tax_amount As Decimal = 0
            Dim total_amount As Decimal = 0

            If dtItems IsNot Nothing AndAlso dtItems.Rows.Count > 0 Then
                For Each row As DataRow In dtItems.Rows
                    If row.RowState <> DataRowState.Deleted Then
                        Dim quantity As Decimal = DBNullDec(row("quantity"))
                        Dim price As Decimal = DBNullDec(row("price"))
                        Dim discount As Decimal = DBNullDec(row("discount"))
                        ' The invoice-wide discount is applied on top of each line's own discount,
                        ' so both act multiplicatively.
                        Dim invoice_discount As Decimal = CDec(InvoiceDiscount.EditValue)
                        Dim tax_id As Long = DBNullLong(row("tax_id"))
                        Dim lookup_tax_row As DataRowView = lookup_tax.GetDataSourceRowByKeyValue(tax_id)
                        Dim tax_rate As Decimal = 0
                        ' A tax_id with no matching lookup row is taxed at rate 0 instead of
                        ' failing.
                        If lookup_tax_row IsNot Nothing Then
                            tax_rate = DBNullDec(lookup_tax_row("tax_rate"))
                        End If

                        Dim original_amount As Decimal = quantity * price
                        ' Worked example: quantity 2, price 50, line discount 10 and invoice
                        ' discount 5 give original 100 and discounted 100 × 0.9 × 0.95 = 85.5. The
                        ' discount amount is then 14.5, and a 25 tax rate adds 21.375 for a line
                        ' total of 106.875, which the label shows as 106.88.
                        Dim discounted_amount As Decimal = original_amount * (1 - discount / 100) * (1 - invoice_discount / 100)
                        Dim calculated_discount_amount As Decimal = original_amount - discounted_amount
                        Dim tax_amount As Decimal = (discounted_amount * tax_rate) / 100
                        Dim totalamount As Decimal = discounted_amount + tax_amount

                        row("original_amount") = original_amount
                        row("amount") = discounted_amount
                        row("tax_rate") = tax_rate
                        row("tax_amount") = tax_amount
                        row("total_amount") = totalamount

                        total_original_amount += original_amount
                        total_discount_amount += calculated_discount_amount
                        total_disounted_amount += discounted_amount
                        total_tax_amount += tax_amount
                        total_amount += totalamount
                    End If
                Next
            End If
            ' The grid is rebound to dtItems so it shows the values just written into the rows.
            gcItems.DataSource = dtItems
            lbl_total_original_amount.Text = total_original_amount.ToString("n2")
            lbl_total_discount_amount.Text = total_discount_amount.ToString("n2")
            lbl_total_discounted_amount.Text = total_disounted_amount.ToString("n2")
            lbl_total_tax_amount.Text = total_tax_amount.ToString("n2")
            lbl_total_amount.Text = total_amount.ToString("n2")
        Catch ex As Exception ' DA NE PUCA
            Errors.Message(ex, True)
        End Try
        ' This sits outside the Try, so the flag is cleared even when an exception was caught and
        ' reported.
        UIupdating = False
    End Sub

    Private Sub ItemDelete()
        Try
            If gvItems.SelectedRowsCount = 0 Then Return
            If MsgBox("OBRISATI OZNAČENE STAVKE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return
            Dim rowsToDelete As New List(Of DataRow)
            ' The selected handles are turned into DataRows before anything is deleted, because
            ' deleting while reading handles could shift which rows they point to.
            For Each RowNumber As String In gvItems.GetSelectedRows()
                rowsToDelete.Add(gvItems.GetDataRow(CInt(RowNumber)))
            Next
            For Each row As DataRow In rowsToDelete
                ' Delete only marks the rows as Deleted, and RecalculateAmounts skips rows in that
                ' state when it sums the totals.
                row.Delete()
            Next
            RecalculateAmounts()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#Region "Events"

    Private Sub pb_save_Click(sender As Object, e As EventArgs) Handles pb_save.Click
        Save()
    End Sub

    Private Sub TM_TM_Pre_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        ' An empty primary key value marks a new record, which gets the logged user and today's
        ' date as defaults.
        If TM.PrimaryKeyValue = "" Then
            Me.Text = "Novi račun"
            TM.SettmDefaultValue(DirectCast(UserId, Control), CStr(LoggedUserID))
            TM.SettmDefaultValue(DirectCast(InvoiceDate, Control), Now.Date)
            TM.SettmDefaultValue(DirectCast(InvoiceDueDate, Control), Now.Date)
        End If
    End Sub

    Private Sub TM_TM_Post_Bind(source As Object, e As TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        ' The flag is raised while items, payments and totals load, so cell and discount change
        ' events fired during binding do not recalculate.
        UIupdating = True
        LoadItems()
        GetPayments()
        SetTotalAmounts()
        UIupdating = False
    End Sub

    Private Sub ElreVexSimpleButton1_Click(sender As Object, e As EventArgs) Handles ElreVexSimpleButton1.Click
        SaveAndContinue()
    End Sub

    Private Sub gvItems_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvItems.CellValueChanged
        Try
            If UIupdating Then Return
            Dim current_focused_row As Integer = e.RowHandle
            ' The edited value is committed to the underlying DataRow first, because
            ' RecalculateAmounts reads the DataRow and not the editor.
            gvItems.UpdateCurrentRow()
            If e.Column.FieldName = "quantity" OrElse e.Column.FieldName = "price" OrElse e.Column.FieldName = "discount" OrElse e.Column.FieldName = "tax_id" Then
                RecalculateAmounts()
            End If
            ' Focus and selection are put back on the edited row handle after the recalculation
            ' has rebound the grid.
            gvItems.FocusedRowHandle = current_focused_row
            gvItems.SelectRow(current_focused_row)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try

    End Sub

    Private Sub InvoiceDiscount_EditValueChanged(sender As Object, e As EventArgs) Handles InvoiceDiscount.EditValueChanged
        RecalculateAmounts()
    End Sub

    Private Sub gvItems_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles gvItems.InitNewRow
        Try
            ' The flag suppresses CellValueChanged recalculation while each default below is set.
            UIupdating = True
            Dim gv As GridView = TryCast(sender, GridView)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "user_id")) Then gv.SetRowCellValue(e.RowHandle, "user_id", LoggedUserID)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "item_date")) Then gv.SetRowCellValue(e.RowHandle, "item_date", Now.Date)
            ' New lines get the first tax row in dtTax as their default tax.
            If dtTax IsNot Nothing AndAlso dtTax.Rows.Count > 0 AndAlso IsDBNull(gv.GetRowCellValue(e.RowHandle, "tax_id")) Then gv.SetRowCellValue(e.RowHandle, "tax_id", dtTax.Rows(0)("tax_id"))
            ' Rows.Count still includes rows marked Deleted, so after deletions the position may
            ' be higher than the number of visible lines.
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "position")) AndAlso dtItems IsNot Nothing Then gv.SetRowCellValue(e.RowHandle, "position", dtItems.Rows.Count + 1)
            ' Numeric fields start at 0 so that later arithmetic never reads a null.
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "quantity")) Then gv.SetRowCellValue(e.RowHandle, "quantity", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "price")) Then gv.SetRowCellValue(e.RowHandle, "price", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "original_amount")) Then gv.SetRowCellValue(e.RowHandle, "original_amount", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "discount")) Then gv.SetRowCellValue(e.RowHandle, "discount", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "amount")) Then gv.SetRowCellValue(e.RowHandle, "amount", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "tax_rate")) Then gv.SetRowCellValue(e.RowHandle, "tax_rate", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "tax_amount")) Then gv.SetRowCellValue(e.RowHandle, "tax_amount", 0)
            If IsDBNull(gv.GetRowCellValue(e.RowHandle, "total_amount")) Then gv.SetRowCellValue(e.RowHandle, "total_amount", 0)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
        UIupdating = False
    End Sub

    Private Sub gcItems_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcItems.ProcessGridKey
        If e.KeyData = Keys.Delete Then
            ' The Delete key deletes rows only when no cell editor is open, so pressing Delete
            ' inside an editor still edits its text.
            If gvItems.ActiveEditor Is Nothing Then
                ItemDelete()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub gvItems_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gvItems.PopupMenuShowing
        ' The item menu appears only when the right-click lands on a row.
        If e.HitInfo.InRow Then popupMenuItem.ShowPopup(Control.MousePosition)
    End Sub

    Private Sub pb_item_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_item_delete.ItemClick
        ItemDelete()
    End Sub

#End Region

    Private Sub SetDefaultValues()
        Try

            ' Defaults are read only for a new invoice, and a missing Config row leaves the
            ' editors untouched.
            If TM.PrimaryKeyValue = "" Then
                Dim sql As String = "SELECT TOP 1 invoice_default_payment_type_id, invoice_default_payment_device_id, invoice_default_business_space_id FROM Config"
                Dim dr As DataRow = Common.GetDataRow(sql)
                If dr Is Nothing Then Return

                ' A null config column sets the ID to Nothing and does not keep any earlier value.
                InvoicePaymentType.ID = If(Not IsDBNull(dr("invoice_default_payment_type_id")), dr("invoice_default_payment_type_id"), Nothing)
                InvoicePaymentDevice.ID = If(Not IsDBNull(dr("invoice_default_payment_device_id")), dr("invoice_default_payment_device_id"), Nothing)
                InvoiceBusinessSpace.ID = If(Not IsDBNull(dr("invoice_default_business_space_id")), dr("invoice_default_business_space_id"), Nothing)

            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub gvItems_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvItems.ShowingEditor
        Try
            Dim gv As GridView = TryCast(sender, GridView)
            ' Quantity, price and tax are locked for lines that carry a non-zero document_id or
            ' document_tariff_id, while discount stays editable on those lines.
            If gv.FocusedColumn.FieldName = "quantity" OrElse gv.FocusedColumn.FieldName = "price" OrElse gv.FocusedColumn.FieldName = "tax_id" Then
                Dim document_id_col As DevExpress.XtraGrid.Columns.GridColumn = gv.Columns("document_id")
                Dim document_tariff_id_col As DevExpress.XtraGrid.Columns.GridColumn = gv.Columns("document_tariff_id")

                Dim document_id As Long = DBNullLong(gv.GetRowCellValue(gv.FocusedRowHandle, document_id_col))
                Dim document_tariff_id As Long = DBNullLong(gv.GetRowCellValue(gv.FocusedRowHandle, document_tariff_id_col))
                If document_id <> 0 OrElse document_tariff_id <> 0 Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub frmInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' SetDefaultValues runs after LoadDocumentTariffInvoice, so the Config defaults are the
        ' last values written to the payment type, device and business space editors.
        LoadDocumentTariffInvoice()
        SetDefaultValues()
    End Sub
End Class
