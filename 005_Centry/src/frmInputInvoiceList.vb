' Lists input invoices in a grid and lets the user search, add, edit, delete and print them.
' Search joins the search filter's WHERE part and parameters to a fixed query. New and edit open
' frmInputInvoice, then reload only the affected grid row through CreateGridRow with the same
' query, so the grid is never fully reloaded. Delete removes each selected invoice and its
' payments in a separate transaction. Toolbar buttons, double-click and the Delete key all lead
' into these same routines.
Imports ObdaBex.Database
Imports ObdaBex.Database.Types

Public Class frmInputInvoiceList

    ''' <summary>
    ''' Nulls count as 0. paid_amount is the sum of the invoice's payments from OUTER APPLY. For
    ''' example, amount 100, tax 25, taxable 100 and payments 50 give non_taxable 25, unpaid_amount
    ''' 75 and total_amount 125. The alias iih is passed to CreateGridRow, so single-row reloads
    ''' return the same columns.
    ''' </summary>
    Private sQuery As String = "SELECT iih.id, it.name as invoice_type_name, iih.invoice_number, iih.invoice_date, iih.due_date, p.name as person_name, c.code as currency_code, iih.description, isnull(iih.amount,0) as amount, isnull(iih.tax_amount,0) as tax_amount, isnull(iih.taxable,0) as taxable, isnull(iih.amount,0) + isnull(iih.tax_amount,0) - isnull(iih.taxable,0) as non_taxable, isnull(iip.paid_amount,0) as paid_amount, isnull(iih.amount,0) + isnull(iih.tax_amount,0) - isnull(iip.paid_amount,0) as unpaid_amount, isnull(iih.amount,0) + isnull(iih.tax_amount,0) as total_amount FROM input_invoice_head iih LEFT JOIN Person p on p.id = iih.person_id LEFT JOIN Currency c on c.id = iih.currency_id LEFT JOIN Invoice_type it on it.id = iih.invoice_type_id OUTER APPLY (SELECT SUM(ISNULL(iip.amount,0)) as paid_amount FROM input_invoice_payment iip WHERE iip.input_invoice_id = iih.id) iip"
    ''' <summary>
    ''' Kept separate from sQuery so the filter's WHERE part can go between them.
    ''' </summary>
    Private sOrderBy As String = "ORDER BY iih.invoice_date"

    Private Sub Search()
        Try
            Dim sSql As String

            sSql = "{0} {1} {2}"
            ' The placeholders are the query, the filter's WHERE part and the ordering. The
            ' parameters below must match the names used in that WHERE part.
            sSql = String.Format(sSql, sQuery, SearchFilter.GetFilterWherePart("WHERE"), sOrderBy)

            Dim dtInputInvoice As DataTable = Common.GetDataTable(sSql, SearchFilter.GetFilterParameters())

            ' Replaces the whole data source, so earlier rows and selection are lost.
            gcInputInvoice.DataSource = dtInputInvoice
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InputInvoiceNew()
        Try
            Dim iInputInvoiceId As Long? = Nothing

            ' A Nothing id opens the form for a new record. A result without a value leaves the
            ' grid unchanged.
            iInputInvoiceId = EditRecord(New frmInputInvoice, Nothing, Nothing)

            If iInputInvoiceId.HasValue Then
                CreateGridRow(gcInputInvoice, Nothing, sQuery, iInputInvoiceId.Value, eActionMode.INSERT, "iih")

                gvInputInvoice.ClearSelection()
                ' The new row's position isn't known, so it is found by id before being selected
                ' and focused.
                Dim iGridViewRowIndex As Integer = mdlFunctions.GetGridViewRowIndex(gvInputInvoice, iInputInvoiceId.Value, "id")
                gvInputInvoice.SelectRow(iGridViewRowIndex)
                gvInputInvoice.FocusedRowHandle = iGridViewRowIndex
                gvInputInvoice.Focus()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InputInvoiceEdit()
        Try
            If gvInputInvoice.SelectedRowsCount <= 0 Then
                Exit Sub
            End If

            ' Only the first selected row is edited, even if several are selected.
            Dim drInputInvoice As DataRow = gvInputInvoice.GetDataRow(gvInputInvoice.GetSelectedRows(0))
            Dim iInputInvoiceID As Long? = drInputInvoice.Item("id")

            iInputInvoiceID = EditRecord(New frmInputInvoice, iInputInvoiceID, Nothing)

            If iInputInvoiceID.HasValue Then
                ' UPDATE with the existing DataRow refreshes that row's values in place, without
                ' adding a row.
                CreateGridRow(gcInputInvoice, drInputInvoice, sQuery, iInputInvoiceID.Value, eActionMode.UPDATE, "iih")
                gvInputInvoice.RefreshRow(gvInputInvoice.GetSelectedRows(0))
                gvInputInvoice.SelectRow(gvInputInvoice.GetSelectedRows(0))
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InputInvoiceDelete()
        Try
            If gvInputInvoice.SelectedRowsCount <= 0 Then
                Exit Sub
            End If

            If MsgBox("OBRISATI OZNAČENE ULAZNE RAČUNE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                Exit Sub
            End If

            Dim iRowIndex, iID As Integer

            iRowIndex = 0
            iID = 0

            ' The index is looked up again for each id, because deleting earlier rows shifts the
            ' positions of later ones.
            For Each iID In GetGridViewListArray(gvInputInvoice, "id", True)
                iRowIndex = GetGridViewRowIndex(gvInputInvoice, iID, "id")

                Dim dParams() As DatabaseLayerParameter = Nothing
                AddDabaseLayerParameter(dParams, "input_invoice_id", DatabaseLayerDBType.Number, iID)
                ' Payments are removed before the head row so no payment is left for a deleted
                ' invoice, in one transaction with it so an invoice that stays keeps its payments.
                Common.BeginTransaction()
                Dim sSql As String = "DELETE FROM input_invoice_payment WHERE input_invoice_id = @input_invoice_id"
                Common.ExecuteSQL(sSql, dParams)

                ' A count of zero or less means no head row was deleted. The payment delete is
                ' rolled back and the loop stops. Invoices already committed stay deleted, and
                ' later ones are left untouched.
                If Common.DeleteDataRow("input_invoice_head", iID.ToString, "") <= 0 Then
                    Common.RollbackTransaction()
                    Exit Sub
                End If
                Common.CommitTransaction()

                ' The grid row is removed only after the commit.
                gvInputInvoice.DeleteRow(iRowIndex)
            Next iID
        Catch ex As Exception
            ' Undoes the open transaction if a statement fails partway through an invoice.
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Search()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_new.ItemClick
        InputInvoiceNew()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_edit.ItemClick
        InputInvoiceEdit()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_delete.ItemClick
        InputInvoiceDelete()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_print.ItemClick
        Try
            Dim sReportTitle As String = "Ispis - Ulazni računi"
            PrintGrid(gcInputInvoice, sReportTitle, True, Nothing, Nothing, Nothing)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_close_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_close.ItemClick
        ' Cancel tells a caller showing this as a dialog that nothing was chosen.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub gcInputInvoice_DoubleClick(sender As Object, e As EventArgs) Handles gcInputInvoice.DoubleClick
        Try
            ' The screen mouse position is converted to grid coordinates, so double-clicks on
            ' headers or empty space don't open the editor.
            Dim pt As Point = gvInputInvoice.GridControl.PointToClient(MousePosition)
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gvInputInvoice.CalcHitInfo(pt)

            If hi.InRow OrElse hi.InRowCell Then
                InputInvoiceEdit()
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub gcInputInvoice_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcInputInvoice.ProcessGridKey
        Try
            If e.KeyData = Keys.Delete Then
                InputInvoiceDelete()

                ' Stops the grid's own handling of Delete once the invoices have been handled
                ' here.
                e.Handled = True
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

End Class
