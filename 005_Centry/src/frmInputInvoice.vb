' Edits one input invoice header and its list of payments. The amount editors (total, tax,
' principal, taxable) are kept in step by CalculateAmounts. The EditValueChanging handlers reject
' values over their limits, and the EditValueChanged handlers recalculate; the UIupdating flag
' stops this from looping. Payments are loaded into dtPayments after binding when a key exists,
' changed only in memory by add, edit and delete, and summed into PaidAmount. Save checks the
' date, runs the save command, writes the payments in update mode, logs the event, and then either
' reopens the record (insert) or closes with OK (update).
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

Public Class frmInputInvoice

    ''' <summary>
    ''' Stays Nothing until GetPayments runs, which happens only after binding a record that has a
    ''' key. Deleted rows remain in the table so that Save can pass the deletions on.
    ''' </summary>
    Private dtPayments As DataTable
    ''' <summary>
    ''' True while code writes the amount editors, so the change and changing handlers skip their
    ''' work instead of calling CalculateAmounts again.
    ''' </summary>
    Private UIupdating As Boolean
    ''' <summary>
    ''' Sum of the non-deleted payment amounts, as returned by GetTotalPayment. It is subtracted
    ''' from the total to give the unpaid figure.
    ''' </summary>
    Public PaidAmount As Decimal = 0


#Region " M E T H O D S "

    Private Sub Save()
        Try
            ' The invoice date is the only field checked here before the save command runs.
            If DBNullDate(InvoiceDate.EditValue) = Nothing Then
                ShowMessage("Odredite datum računa.")
                InvoiceDate.Focus()
                Return
            End If

            ' The mode is taken from the key before the save command, so the steps after it follow
            ' the state the form had when Save was called.
            Dim ActionMode As eActionMode
            If TM.PrimaryKeyValue <> "" Then
                ActionMode = eActionMode.UPDATE
            Else
                ActionMode = eActionMode.INSERT
            End If

            'Pokusat ćemo s update-(insert) podataka
            If TM.Command(ObdaBex.Database.TransactionManager.CommandType.Save) < 0 Then Exit Sub

            'Ako je prošlo update-insert slobodno možemo unjeti detalje
            groupPayments.Enabled = True
            groupDocuments.Enabled = True

            ' Payment rows are written only in update mode. For a new record, dtPayments is
            ' normally still Nothing, because GetPayments runs only when a key exists.
            If dtPayments IsNot Nothing AndAlso ActionMode = eActionMode.UPDATE Then
                Dim headId As Integer
                headId = CInt(TM.PrimaryKeyValue)
                If headId > 0 Then
                    ' Stamps every row with the header id, because rows added by PaymentAdd leave
                    ' input_invoice_id empty.
                    FillDataColumnWithValue(dtPayments, "input_invoice_id", headId)
                    Common.UpdateDataTable("Input_invoice_payment", dtPayments, "id")
                End If
            End If

            CreateEventLog(DataObjectType.InputInvoiceHead, ActionMode, CType(TM.PrimaryKeyValue, Long))

            ' After an insert the form stays open and the Open command is issued. After an update
            ' the dialog closes with OK.
            If ActionMode = eActionMode.INSERT Then
                If Not TM Is Nothing Then
                    'Ažurirali smo Update-Insertom stavku, ako TM nije nothing puštamo ga na rad 
                    TM.Command(ObdaBex.Database.TransactionManager.CommandType.Open)
                End If
            Else
                DialogResult = Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub

    Private Sub GetPayments()
        Try
            ' With no key the id stays 0, so the query returns no rows and the grid shows an empty
            ' list.
            Dim invoiceId As Integer = 0
            If TM.PrimaryKeyValue <> "" Then
                invoiceId = CInt(TM.PrimaryKeyValue)
            End If
            Dim queryString As String = "SELECT id, payment_date, amount, input_invoice_id, user_id FROM input_invoice_payment WHERE input_invoice_id = @input_invoice_id ORDER by payment_date"
            Dim fParam As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(fParam, "input_invoice_id", ObdaBex.Database.Types.DatabaseLayerDBType.Number, invoiceId)
            dtPayments = Common.GetDataTable(queryString, fParam)
            GridPayments.DataSource = dtPayments
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub SetAmounts()
        Try
            UIupdating = True
            ' Reads the values stored for each editor rather than the editor contents, then
            ' derives the display figures. Example: amount 100, tax 25, taxable 80, paid 40 gives
            ' total 125, non-taxable 45, unpaid 85.
            Dim producedAmount As Decimal = CType(TM.GetCurrentValue(InvoiceAmount), Decimal)
            Dim producedTax As Decimal = CType(TM.GetCurrentValue(InvoiceTax), Decimal)
            Dim producedTaxable As Decimal = CType(TM.GetCurrentValue(InvoiceTaxable), Decimal)

            ' Calculate the produced amount of the invoice
            Dim producedTotal As Decimal = producedAmount + producedTax
            ' Calculate produced non taxable
            Dim producedNonTaxable As Decimal = producedTotal - producedTaxable

            ' NOTE
            ' PaidAmount Variable Containes payment already done (paid amount)

            ' Calculate produced total and unpayed amount
            Dim producedUnpaid As Decimal = producedTotal - PaidAmount

            ' Set produced values to UI
            InvoiceTotalAmount.EditValue = producedTotal
            InvoiceNonTaxable.Text = producedNonTaxable.ToString("n2")
            InvoicePaidAmount.Text = PaidAmount.ToString("n2")
            InvoiceUnpaidAmount.Text = producedUnpaid.ToString("n2")
            UIupdating = False
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The total is taken as given. When changedAmount is "principal_amount", tax becomes total
    ''' minus amount. Otherwise amount becomes total minus tax, and if that is negative the amount
    ''' is set to 0 and tax to the total. Example: total 125, tax 150 gives amount 0, tax 125.
    ''' Taxable is then capped at the amount; with amount 100 and taxable 120, taxable becomes 100.
    ''' </summary>
    Private Sub CalculateAmounts(Optional ByVal changedAmount As String = "")
        Try
            UIupdating = True
            Dim producedTotal As Decimal = CType(InvoiceTotalAmount.EditValue, Decimal)
            Dim producedTax As Decimal = CType(InvoiceTax.EditValue, Decimal)
            Dim producedAmount As Decimal = CType(InvoiceAmount.EditValue, Decimal)
            Dim producedTaxable As Decimal = CType(InvoiceTaxable.EditValue, Decimal)
            Dim producedNonTaxable As Decimal = 0
            Dim producedUnpaid As Decimal = 0

            If changedAmount = "principal_amount" Then
                producedTax = producedTotal - producedAmount
            Else
                producedAmount = producedTotal - producedTax
                If producedAmount < 0 Then
                    producedAmount = 0
                    producedTax = producedTotal
                End If
            End If

            If producedTaxable > producedAmount Then producedTaxable = producedAmount

            producedUnpaid = producedTotal - PaidAmount

            producedNonTaxable = producedTotal - producedTaxable

            ' Set produced values to UI
            InvoiceTotalAmount.EditValue = producedTotal
            InvoiceTax.EditValue = producedTax
            InvoiceAmount.EditValue = producedAmount
            InvoiceTaxable.EditValue = producedTaxable

            InvoiceNonTaxable.Text = producedNonTaxable.ToString("n2")
            InvoicePaidAmount.Text = PaidAmount.ToString("n2")
            InvoiceUnpaidAmount.Text = producedUnpaid.ToString("n2")

            UIupdating = False
        Catch ex As Exception
            ' Clears the flag on failure so the editor handlers are not left switched off.
            UIupdating = False
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub PaymentAdd()
        Try
            Dim dialog As New frmInputInvoicePayment
            If dialog.ShowDialog = DialogResult.OK Then
                ' The new row has no id and no input_invoice_id; Save fills the invoice id before
                ' writing.
                Dim dataRow As DataRow = dtPayments.NewRow
                dataRow("payment_date") = dialog.PDate
                dataRow("amount") = dialog.PAmount
                dataRow("user_id") = LoggedUserID
                dtPayments.Rows.Add(dataRow)
                GridPayments.DataSource = dtPayments

                '// Recalculate the total payment and the unpaid invoice amount 
                '// Amount has no effect on the payment calculation
                PaidAmount = GetTotalPayment()
                CalculateAmounts()

            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub PaymentEdit()
        Try

            ' Only the first selected row is edited, even when several are selected.
            If ViewPayments.SelectedRowsCount <= 0 Then Exit Sub
            Dim PosRow As Integer = ViewPayments.GetSelectedRows(0)
            Dim paymentRow As DataRow = ViewPayments.GetDataRow(PosRow)

            Dim dialog As New frmInputInvoicePayment
            ' The dialog is preloaded with the row's current date and amount.
            dialog.PaymentDate.EditValue = DBNullDate(paymentRow("payment_date"))
            dialog.PaymentAmount.EditValue = DBNullDec(paymentRow("amount"))

            If dialog.ShowDialog = DialogResult.OK Then
                paymentRow("payment_date") = dialog.PDate
                paymentRow("amount") = dialog.PAmount
                GridPayments.DataSource = dtPayments
                ' Restores the selection and focus to the edited row after the DataSource is set
                ' again.
                ViewPayments.ClearSelection()
                ViewPayments.SelectRow(PosRow)
                ViewPayments.FocusedRowHandle = PosRow
                ViewPayments.Focus()

                '// Recalculate the total payment and the unpaid invoice amount 
                '// Amount has no effect on the payment calculation
                PaidAmount = GetTotalPayment()
                CalculateAmounts()
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub PaymentDelete()
        Try
            If ViewPayments.SelectedRowsCount <= 0 Then Exit Sub
            Dim PosRow As Integer = ViewPayments.GetSelectedRows(0)
            Dim paymentRow As DataRow = ViewPayments.GetDataRow(PosRow)

            ' DataRow.Delete marks a loaded row as Deleted, and removes a row added since loading
            ' outright. GetTotalPayment skips Deleted rows, and Save's table update sees the
            ' deletions.
            paymentRow.Delete()
            '// Recalculate the total payment and the unpaid invoice amount 
            '// Amount has no effect on the payment calculation
            PaidAmount = GetTotalPayment()
            CalculateAmounts()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns the Decimal boxed as Object. Example: rows of 50
    ''' and 30 plus a deleted row of 20 give 80.
    ''' </summary>
    Private Function GetTotalPayment()
        Dim totalPayment As Decimal = 0
        If dtPayments Is Nothing Then Return totalPayment

        If dtPayments.Rows.Count > 0 Then
            For Each row As DataRow In dtPayments.Rows
                If row.RowState <> DataRowState.Deleted Then
                    totalPayment += DBNullDec(row("amount"))
                End If
            Next
        End If
        Return totalPayment
    End Function

#End Region

#Region " E V E N T S "

    ''' <summary>
    ''' A change to the total keeps the tax and moves the principal amount.
    ''' </summary>
    Private Sub InvoiceTotalAmount_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceTotalAmount.EditValueChanged
        If Not UIupdating Then CalculateAmounts()
    End Sub

    Private Sub InvoiceTax_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceTax.EditValueChanged
        ' Avoid UI Loop 
        If Not UIupdating Then
            CalculateAmounts()
        End If
    End Sub

    ''' <summary>
    ''' Only a principal change passes "principal_amount", so tax absorbs the difference instead.
    ''' </summary>
    Private Sub InvoiceAmount_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceAmount.EditValueChanged
        ' Avoid UI Loop 
        If Not UIupdating Then
            CalculateAmounts("principal_amount")
        End If

    End Sub

    Private Sub InvoiceTaxable_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceTaxable.EditValueChanged
        ' Avoid UI Loop 
        If Not UIupdating Then
            CalculateAmounts()
        End If

    End Sub

    ''' <summary>
    ''' Rejects a tax above the current total before the value is accepted. Example: total 125,
    ''' typed 130 is cancelled.
    ''' </summary>
    Private Sub InvoiceTax_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles InvoiceTax.EditValueChanging
        If Not UIupdating Then
            Dim producedNewTax As Decimal = 0
            If TypeOf e.NewValue Is String Then
                ' Typed text is parsed with the current culture rules. On a
                ' parse failure the value stays 0 and the change is allowed.
                Decimal.TryParse(e.NewValue.ToString, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, producedNewTax)
            Else
                ' Non-string values, such as a spin step, are converted directly.
                producedNewTax = CType(e.NewValue, Decimal)
            End If

            If producedNewTax > InvoiceTotalAmount.EditValue Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub InvoiceAmount_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles InvoiceAmount.EditValueChanging
        If Not UIupdating Then
            Dim producedNewAmount As Decimal = 0
            If TypeOf e.NewValue Is String Then
                Decimal.TryParse(e.NewValue.ToString, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, producedNewAmount)
            Else
                producedNewAmount = CType(e.NewValue, Decimal)
            End If

            If producedNewAmount > InvoiceTotalAmount.EditValue Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub InvoiceTaxable_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles InvoiceTaxable.EditValueChanging
        If Not UIupdating Then
            Dim producedNewTaxable As Decimal = 0
            If TypeOf e.NewValue Is String Then
                Decimal.TryParse(e.NewValue.ToString, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, producedNewTaxable)
            Else
                producedNewTaxable = CType(e.NewValue, Decimal)
            End If

            ' Taxable is limited by the principal amount, not by the total, matching the cap
            ' applied in CalculateAmounts.
            If producedNewTaxable > InvoiceAmount.EditValue Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub pb_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_save.Click
        Save()
    End Sub

    Private Sub pb_menu_payment_add_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_payment_add.ItemClick
        PaymentAdd()
    End Sub

    Private Sub pb_menu_payment_edit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_payment_edit.ItemClick
        PaymentEdit()
    End Sub

    Private Sub pb_menu_payment_delete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles pb_menu_payment_delete.ItemClick
        PaymentDelete()
    End Sub

    ''' <summary>
    ''' Runs before binding. For a new record (empty key), it seeds the user, invoice date and due
    ''' date with the logged-in user and today.
    ''' </summary>
    Private Sub TM_TM_Pre_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Pre_Bind
        'u slučaju unosa novog šifranta, defaultne vrijednosti koje moramo prvo definirati su u varijablama TM.defaultValues ili u vezama
        If TM.PrimaryKeyValue = "" Then    'ako se pune podaci gledaj polje id radi li se o unosu novog zapisa?
            TM.SettmDefaultValue(UserId, CStr(LoggedUserID))
            TM.SettmDefaultValue(InvoiceDate, Now.Date)
            TM.SettmDefaultValue(InvoiceDueDate, Now.Date)
        End If
    End Sub

    ''' <summary>
    ''' Runs after binding. With a key present, it loads the payments, sums them, shows the amounts,
    ''' enables the payment and document groups, and sets BC from the object GUID of this invoice.
    ''' SetAmounts must follow the PaidAmount assignment, since it uses it for the unpaid figure.
    ''' </summary>
    Private Sub TM_TM_Post_Bind(ByVal source As Object, ByVal e As ObdaBex.Database.TransactionManager.DataSetEventArgs) Handles TM.TM_Post_Bind
        If TM.PrimaryKeyValue <> "" Then
            GetPayments()

            '// Get total payment
            PaidAmount = CDec(GetTotalPayment)

            SetAmounts()

            groupPayments.Enabled = True
            groupDocuments.Enabled = True

            BC.ParentId = GetDataObjectGuid(DataObjectType.InputInvoiceHead, CInt(TM.PrimaryKeyValue)).ToString
            BC.FolderType = FolderType.Other
            BC.Inicijaliziraj()

        End If
    End Sub

    Private Sub GridPayments_ProcessGridKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridPayments.ProcessGridKey
        Try
            ' The Delete key removes the selected payment. Marking it handled keeps the grid from
            ' processing the key itself.
            If e.KeyData = Keys.Delete Then
                PaymentDelete()
                e.Handled = True
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub GridPayments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridPayments.DoubleClick
        Try
            Dim gridPoint As System.Drawing.Point
            ' The mouse position is converted to grid coordinates. Only a double-click on a row or
            ' cell opens the editor, not one on a header or on empty space.
            gridPoint = GridPayments.PointToClient(MousePosition)
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            hitInfo = ViewPayments.CalcHitInfo(gridPoint)
            If hitInfo.InRow OrElse hitInfo.InRowCell Then PaymentEdit()
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

#End Region

End Class
