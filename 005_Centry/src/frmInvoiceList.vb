' Lists outgoing invoices in a grid and shows running totals, and sends new, edit, payment and
' delete actions from the toolbar, context menu, double-click and Delete key to private routines.
' Search joins the shared query text with the filter control's WHERE part and the status choice,
' loads the result into the form-level table and binds it to the grid. After each change to the
' rows, SetTotalAmounts and then SetInvoiceAmounts recompute the summary labels from that table
' and the selected row. New and edited invoices are merged into the grid through CreateGridRow
' using the same query text, while a new payment re-runs the whole search.
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Workspace.Classes
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraPivotGrid
Imports ObdaBex.Database.Types
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports ObdaBex.VoIP.Conversation
Imports ObdaBex.VoIP.Manager
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base

Public Class frmInvoiceList

    ''' <summary>
    ''' Holds the rows last loaded by Search and is read by both summary routines; while it is
    ''' Nothing or empty, every total shows zero.
    ''' </summary>
    Dim tb As DataTable = Nothing
    ''' <summary>
    ''' Wraps the invoice query in an outer select aliased ih, so filters can name computed columns
    ''' such as invoice_status and open_amount directly. The two OUTER APPLY subqueries sum body
    ''' lines and payments per head, and ISNULL turns invoices without either into zeros. Example:
    ''' total 120 and paid 50 give open_amount 70 and status 'O'; paid 120 gives 0 and 'Z', and an
    ''' overpayment giving a negative open amount is also 'Z'.
    ''' </summary>
    Dim sQuery As String = "select * from " _
        & "(select ih.id, ih.invoice_number, ih.invoice_date, ih.due_date" _
        & ", ih.reference_number, p.name as person_name, ih.description" _
        & ", c.code as currency_code, o.name as organization_name" _
        & ", isnull(ib.original_amount,0) as original_amount, isnull(ib.amount,0) as amount, isnull(ib.tax_amount,0) as tax_amount, isnull(ib.total_amount,0) as total_amount" _
        & ", isnull(ip.amount,0) as paid_amount, isnull(ib.total_amount,0) - isnull(ip.amount,0) as open_amount" _
        & ", case when isnull(ib.total_amount,0) - isnull(ip.amount,0) > 0 then 'O' else 'Z' end as invoice_status" _
        & " from invoice_head ih" _
        & " left join person p" _
        & " on p.id = ih.person_id" _
        & " left join currency c" _
        & " on c.id = ih.currency_id" _
        & " left join Organization o" _
        & " on o.id = ih.organization_id" _
        & " outer apply" _
        & " (select sum(isnull(ib.quantity,0) * isnull(ib.price,0)) as original_amount, sum(isnull(ib.amount,0)) as amount" _
        & ", sum(isnull(ib.tax_amount,0)) as tax_amount, sum(isnull(ib.amount,0) + isnull(ib.tax_amount,0)) as total_amount" _
        & " from Invoice_body ib where ib.invoice_head_id = ih.id) ib" _
        & " outer apply (select sum(isnull(ip.amount,0)) as amount from Invoice_payment ip where ip.invoice_head_id = ih.id) ip" _
        & ") ih"

    Private Sub Search()

        Try

            ' The "{0} {1}" pattern places the WHERE text after the query; with no filter and
            ' status "Svi" the second part is empty and every invoice loads.
            Dim sBaseQuery As String = "{0} {1}",
                sWhere As String = SearchFilter.GetFilterWherePart("WHERE"),
                strStatus As String = combo_invoice_status.EditValue

            ' "Otvoreni" adds status 'O' and "Zatvoreni" adds 'Z'; any other value, including
            ' "Svi", adds no condition. The empty check decides whether to open a WHERE clause or
            ' append with AND.
            Select Case strStatus
                Case "Otvoreni"
                    If sWhere = "" Then sWhere = "WHERE invoice_status = 'O'" Else sWhere &= " AND invoice_status = 'O'"
                Case "Zatvoreni"
                    If sWhere = "" Then sWhere = "WHERE invoice_status = 'Z'" Else sWhere &= " AND invoice_status = 'Z'"
            End Select

            sBaseQuery = String.Format(sBaseQuery, sQuery, sWhere)

            ' Parameters come from the same filter control that produced the WHERE text, so
            ' placeholders and values stay matched.
            tb = Common.GetDataTable(sBaseQuery, SearchFilter.GetFilterParameters)
            gcInvoice.DataSource = tb
            ' Both summaries must run after rebinding, since they read the new table and the
            ' grid's current selection.
            SetTotalAmounts()
            SetInvoiceAmounts()

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub SetTotalAmounts()

        Dim decTotalAmount As Decimal = 0,
            decTotalTaxAmount As Decimal = 0,
            decTotalTotalAmount As Decimal = 0,
            decTotalPaidAmount As Decimal = 0,
            decTotalOpenAmount As Decimal = 0,
            intRowCount As Integer = 0

        If Not tb Is Nothing AndAlso tb.Rows.Count > 0 Then

            ' Select() leaves out deleted rows, so the count matches the rows summed by the loop
            ' below.
            intRowCount = tb.Select().Length

            For Each dtrRow As DataRow In tb.Rows

                ' Rows deleted from the grid can remain in the table marked Deleted, and reading
                ' their current values throws, so they are skipped.
                If dtrRow.RowState <> DataRowState.Deleted Then

                    decTotalAmount += DBNullDec(dtrRow("amount"))
                    decTotalTaxAmount += DBNullDec(dtrRow("tax_amount"))
                    decTotalTotalAmount += DBNullDec(dtrRow("total_amount"))
                    decTotalPaidAmount += DBNullDec(dtrRow("paid_amount"))
                    decTotalOpenAmount += DBNullDec(dtrRow("open_amount"))

                End If

            Next

        End If

        lbl_total_amount.Text = decTotalAmount.ToString("n2")
        lbl_total_tax_amount.Text = decTotalTaxAmount.ToString("n2")
        lbl_total_total_amount.Text = decTotalTotalAmount.ToString("n2")

        ' The payment group repeats the grand total beside paid and open; since each row's open
        ' amount is total minus paid, the three sums keep that same relation.
        lbl_payment_total_amount.Text = decTotalTotalAmount.ToString("n2")
        lbl_payment_total_paid_amount.Text = decTotalPaidAmount.ToString("n2")
        lbl_payment_total_open_amount.Text = decTotalOpenAmount.ToString("n2")

        group_total_amounts.Text = "Ukupno stavaka: " & intRowCount.ToString

    End Sub

    Private Sub SetInvoiceAmounts()

        Try

            Dim decInvoiceAmount As Decimal = 0,
                decInvoiceTaxAmount As Decimal = 0,
                decInvoiceTotalAmount As Decimal = 0,
                decInvoicePaidAmount As Decimal = 0,
                decInvoiceOpenAmount As Decimal = 0,
                strText As String = "Račun: "

            ' With no selection or an empty table, every label falls back to zero and the caption
            ' to the bare prefix.
            If gvInvoice.SelectedRowsCount > 0 AndAlso Not tb Is Nothing AndAlso tb.Rows.Count > 0 Then

                ' Only the first selected row is summarized, even when several rows are selected.
                Dim drInvoiceRow As DataRow = gvInvoice.GetDataRow(gvInvoice.GetSelectedRows(0))

                decInvoiceAmount = DBNullDec(drInvoiceRow("amount"))
                decInvoiceTaxAmount = DBNullDec(drInvoiceRow("tax_amount"))
                decInvoiceTotalAmount = DBNullDec(drInvoiceRow("total_amount"))
                decInvoicePaidAmount = DBNullDec(drInvoiceRow("paid_amount"))
                decInvoiceOpenAmount = DBNullDec(drInvoiceRow("open_amount"))
                strText = strText & DBNullStr(drInvoiceRow("invoice_number"))

            End If

            lbl_invoice_amount.Text = decInvoiceAmount.ToString("n2")
            lbl_invoice_tax_amount.Text = decInvoiceTaxAmount.ToString("n2")
            lbl_invoice_total_amount.Text = decInvoiceTotalAmount.ToString("n2")
            lbl_invoice_paid_amount.Text = decInvoicePaidAmount.ToString("n2")
            lbl_invoice_open_amount.Text = decInvoiceOpenAmount.ToString("n2")
            group_invoice_summary.Text = strText

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub InvoiceNew()

        Try

            Dim invoiceId As Nullable(Of Long) = Nothing

            ' A value back from the invoice form is the id to show; without one the grid is left
            ' untouched.
            invoiceId = EditRecord(New frmInvoice, Nothing, Nothing)

            If invoiceId.HasValue Then

                ' Reads just the new invoice through the shared query under alias ih and adds it
                ' to the grid, avoiding a full reload.
                CreateGridRow(gcInvoice, Nothing, sQuery, invoiceId.Value, mdlEnumerators.eActionMode.INSERT, "ih")
                gvInvoice.ClearSelection()
                ' The row handle is looked up by id, because the position of the inserted row is
                ' not known here.
                Dim intFocusedRow As Integer = GetGridViewRowIndex(gvInvoice, invoiceId.Value, "id")
                gvInvoice.SelectRow(intFocusedRow)
                gvInvoice.FocusedRowHandle = intFocusedRow
                gvInvoice.Focus()

                SetTotalAmounts()
                SetInvoiceAmounts()

            End If

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub InvoiceEdit()

        Try

            If gvInvoice.SelectedRowsCount <= 0 Then Exit Sub

            Dim invoiceId As Nullable(Of Long) = Nothing,
                drInvoiceHead As DataRow = gvInvoice.GetDataRow(gvInvoice.GetSelectedRows(0))

            ' The id is taken before the dialog so the form opens on this invoice; the returned
            ' value then replaces it.
            invoiceId = CType(drInvoiceHead("id"), Long?)
            invoiceId = EditRecord(New frmInvoice, invoiceId, Nothing)

            If invoiceId.HasValue Then

                ' UPDATE mode passes the existing data row so its columns are overwritten in
                ' place, after which the row is redrawn and reselected.
                CreateGridRow(gcInvoice, drInvoiceHead, sQuery, invoiceId.Value, mdlEnumerators.eActionMode.UPDATE, "ih")
                gvInvoice.RefreshRow(gvInvoice.GetSelectedRows(0))
                gvInvoice.SelectRow(gvInvoice.GetSelectedRows(0))

                SetTotalAmounts()
                SetInvoiceAmounts()

            End If

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' With SpecificInvoice the payment form is tied to the first selected invoice; otherwise it
    ''' opens without one, and only the selected row handle is remembered for after the reload.
    ''' </summary>
    Private Sub PaymentNew(Optional ByVal SpecificInvoice As Boolean = False)

        Try

            Dim intRow As Integer = 0,
                frm As New frmInvoicePayment

            If SpecificInvoice Then

                If gvInvoice.SelectedRowsCount = 0 Then Exit Sub

                Dim lngInvoiceID As Long = 0
                intRow = gvInvoice.GetSelectedRows(0)
                lngInvoiceID = gvInvoice.GetDataRow(gvInvoice.GetSelectedRows(0))("id")
                frm.InvoiceID = lngInvoiceID

            Else

                If gvInvoice.SelectedRowsCount > 0 Then

                    intRow = gvInvoice.GetSelectedRows(0)

                End If

            End If

            ' On OK the full search runs again, because a payment changes paid and open amounts
            ' and possibly the status; the remembered handle is then reselected, which is whatever
            ' row now sits at that position.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                Search()
                gvInvoice.ClearSelection()
                gvInvoice.FocusedRowHandle = intRow
                gvInvoice.SelectRow(intRow)
                SetTotalAmounts()
                SetInvoiceAmounts()

            End If

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub InvoiceDelete()

        Try

            If gvInvoice.SelectedRowsCount > 0 Then

                ' A single confirmation covers every selected invoice.
                If MsgBox("OBRISATI OZNAČENE RAČUNE?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

                Dim intRow As Integer = 0,
                    lngIHDeleteID As Integer = 0

                ' Selected ids arrive as strings; each is converted and its grid row located
                ' before anything is deleted.
                For Each strHeadID As String In GetGridViewListArray(gvInvoice, "id", True)

                    lngIHDeleteID = CInt(strHeadID)
                    intRow = GetGridViewRowIndex(gvInvoice, lngIHDeleteID, "id")

                    Dim DLPs As DatabaseLayerParameter() = Nothing

                    'CISTI PLACANJA
                    ' Payments, body lines, the tariff links and the head row go in one
                    ' transaction, so an invoice whose head row stays keeps them all.
                    Common.BeginTransaction()
                    AddDabaseLayerParameter(DLPs, "invoice_head_id", DatabaseLayerDBType.Number, lngIHDeleteID)
                    Dim sDM As String = "DELETE FROM invoice_payment WHERE invoice_head_id = @invoice_head_id"
                    Common.ExecuteSQL(sDM, DLPs)

                    'CISTI TROSKOVE... NA DOKUMENTE ... 
                    DLPs = Nothing
                    AddDabaseLayerParameter(DLPs, "invoice_head_id", DatabaseLayerDBType.Number, lngIHDeleteID)
                    sDM = "DELETE FROM invoice_body WHERE invoice_head_id = @invoice_head_id"
                    Common.ExecuteSQL(sDM, DLPs)

                    DLPs = Nothing
                    AddDabaseLayerParameter(DLPs, "invoice_head_id", DatabaseLayerDBType.Number, lngIHDeleteID)
                    ' Document tariff rows are kept and only unlinked from the invoice, unlike
                    ' payments and body lines, which are removed.
                    sDM = "UPDATE Document_tariff SET invoice_head_id = NULL WHERE invoice_head_id = @invoice_head_id"
                    Common.ExecuteSQL(sDM, DLPs)

                    ' Commits only when at least one head row was deleted; otherwise it rolls back
                    ' and leaves the loop, so invoices committed earlier stay deleted and the
                    ' totals are not recomputed.
                    If Common.DeleteDataRow("invoice_head", lngIHDeleteID.ToString, "") > 0 Then

                        Common.CommitTransaction()
                        ' The grid row is removed only after the commit, so an invoice that was
                        ' rolled back stays visible.
                        gvInvoice.DeleteRow(intRow)

                    Else

                        Common.RollbackTransaction()
                        Exit Sub

                    End If

                Next

                SetTotalAmounts()
                SetInvoiceAmounts()

            End If

        Catch ex As Exception

            ' An exception inside the loop rolls back the current invoice's transaction; invoices
            ' already committed remain deleted.
            Common.RollbackTransaction()
            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub SearchFilter_OnFilter(sender As Object, e As EventArgs) Handles SearchFilter.OnFilter
        Search()
    End Sub

    Private Sub pb_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_new.ItemClick
        InvoiceNew()
    End Sub

    Private Sub pb_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_edit.ItemClick
        InvoiceEdit()
    End Sub

    Private Sub pb_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_delete.ItemClick
        InvoiceDelete()
    End Sub

    Private Sub pb_print_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_print.ItemClick

        Try

            Dim sCaption As String = "Ispis - Izlazni računi"
            PrintGrid(gcInvoice, sCaption, True, Nothing, Nothing, Nothing)

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub pb_close_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_close.ItemClick
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub gcInvoice_DoubleClick(sender As Object, e As EventArgs) Handles gcInvoice.DoubleClick

        Try

            ' The cursor is converted to grid coordinates and hit-tested, so double-clicks on
            ' headers or empty space do not open the editor.
            Dim pt As Point = gvInvoice.GridControl.PointToClient(Control.MousePosition)
            Dim info As GridHitInfo = gvInvoice.CalcHitInfo(pt)

            If info.InRow OrElse info.InRowCell Then InvoiceEdit()

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub gcInvoice_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcInvoice.ProcessGridKey

        Try

            ' Marking the key handled stops the grid from processing Delete itself after the
            ' invoices are removed.
            If e.KeyData = Keys.Delete Then

                InvoiceDelete()
                e.Handled = True

            End If

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub gvInvoice_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvInvoice.PopupMenuShowing

        ' Edit and payment items are enabled only when the menu opens over a row; the new-invoice
        ' item stays available everywhere.
        If e.HitInfo.InRow Then

            pb_invoice_edit.Enabled = True

        Else

            pb_invoice_edit.Enabled = False

        End If

        If e.HitInfo.InRow Then

            pb_invoice_payment.Enabled = True

        Else

            pb_invoice_payment.Enabled = False

        End If

        ' The form's own popup menu opens at the cursor instead of the grid's default menu.
        ViewPopupMenu.ShowPopup(Control.MousePosition)

    End Sub

    Private Sub pb_invoice_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_invoice_new.ItemClick
        InvoiceNew()
    End Sub

    Private Sub pb_invoice_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_invoice_edit.ItemClick
        InvoiceEdit()
    End Sub

    Private Sub pb_invoice_payment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_invoice_payment.ItemClick
        PaymentNew(True)
    End Sub

    Private Sub pb_payment_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_payment.ItemClick

        Try

            PaymentNew()

        Catch ex As Exception

            Errors.Message(ex, True)

        End Try

    End Sub

    Private Sub frmInvoiceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The filter control must get the database layer before the first search, since Search
        ' reads its WHERE part and parameters.
        SearchFilter.ElreVexDatabaseLayer = Common


        combo_invoice_status.Properties.Items.Add("Svi")
        combo_invoice_status.Properties.Items.Add("Otvoreni")
        combo_invoice_status.Properties.Items.Add("Zatvoreni")
        ' The default "Svi" makes Search add no status condition.
        combo_invoice_status.EditValue = "Svi"

    End Sub

    ''' <summary>
    ''' Keeps the per-invoice group in step with whichever row is first in the selection.
    ''' </summary>
    Private Sub gvInvoice_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvInvoice.SelectionChanged
        SetInvoiceAmounts()
    End Sub
End Class
