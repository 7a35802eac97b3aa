' Records a payment against one invoice or against all invoices of a payer. It loads per-invoice
' totals into dtInvoices, which feed the summary labels. It spreads the entered amount over those
' invoices, oldest first, into dtPayments, and shows that preview in the grid. Save inserts
' exactly what the last preview put into dtPayments, and any change of payer or invoice clears
' that preview. UIUpdating stops the change handlers from reacting to values this form sets
' itself.
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports ObdaBex.Database
Imports DevExpress.XtraEditors.Controls

Public Class frmInvoicePayment

    ''' <summary>
    ''' Zero means no single invoice is chosen, so SetTotalAmounts filters by the payer instead; a
    ''' non-zero id takes precedence over the payer.
    ''' </summary>
    Private _InvoiceID As Long = 0
    Public Property InvoiceID() As Long
        Get
            Return _InvoiceID
        End Get
        Set(ByVal value As Long)
            _InvoiceID = value
        End Set
    End Property

    ''' <summary>
    ''' Holds one row per invoice with net amount, tax and the sum of existing payments, ordered by
    ''' invoice_date; SetTotalAmounts rebuilds it and SetPayments reads it.
    ''' </summary>
    Private dtInvoices As DataTable = Nothing
    Private dtPayments As DataTable = Nothing

    ''' <summary>
    ''' Every handler that changes the payer or invoice editors sets this first, so the resulting
    ''' OnIdChanged or EditValueChanged events return at once instead of reloading again.
    ''' </summary>
    Private UIUpdating As Boolean = False

    ''' <summary>
    ''' Inserts one Invoice_payment row per previewed allocation and then closes the dialog with OK,
    ''' even when there was nothing to insert. The inserts share one transaction, so on an exception
    ''' none of them is kept and the dialog stays open.
    ''' </summary>
    Private Sub Save()
        Try

            If dtPayments IsNot Nothing Then
                If dtPayments.Rows.Count > 0 Then
                    Dim par() As DatabaseLayerParameter = Nothing
                    Dim sql As String = "INSERT INTO Invoice_payment (user_id, invoice_head_id, payment_date, amount) VALUES (@user_id, @invoice_head_id, @payment_date, @amount)"

                    Dim r As Object
                    Common.BeginTransaction()
                    For Each r In dtPayments.Rows

                        par = Nothing
                        ' Each inserted payment carries the logged-in user; the date comes from
                        ' the preview row, so it is the date in effect when the preview was built.
                        AddDabaseLayerParameter(par, "user_id", Types.DatabaseLayerDBType.Number, LoggedUserID)
                        AddDabaseLayerParameter(par, "invoice_head_id", Types.DatabaseLayerDBType.Number, r("invoice_head_id"))
                        AddDabaseLayerParameter(par, "payment_date", Types.DatabaseLayerDBType.DateTime, r("payment_date"))
                        AddDabaseLayerParameter(par, "amount", Types.DatabaseLayerDBType.Number, r("payment_amount"))

                        Common.ExecuteSQL(sql, par)

                    Next
                    Common.CommitTransaction()

                End If
            End If

            ' Also reached when the preview is empty, so an OK result does not by itself mean a
            ' payment was stored.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Common.RollbackTransaction()
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtInvoices and fills the summary labels. Example: net 100, tax 25, already paid 50
    ''' gives total 125 and open 75; an entered payment of 100 is shown as 75, and the amount after
    ''' payment as 0.
    ''' </summary>
    Private Sub SetTotalAmounts()
        Try

            ' Cleared first so that, when neither an invoice nor a payer is set, SetPayments finds
            ' no invoices to allocate to.
            dtInvoices = Nothing

            Dim par() As DatabaseLayerParameter = Nothing

            ' Each outer apply aggregates one invoice's lines or payments, and isnull turns an
            ' invoice with no lines or no payments into zeros instead of dropping it.
            Dim sql_start As String = "select ih.id, ih.invoice_number, ih.invoice_date, p.id as person_id, p.name as person_name, isnull(ib.amount,0) as invoice_amount, isnull(ib.tax_amount,0) as invoice_tax_amount, isnull(ip.amount,0) as paid_amount " & _
                                        "from invoice_head ih " & _
                                        "left join person p on p.id = ih.person_id " & _
                                        "outer apply (select sum(isnull(ib.amount, 0)) as amount, sum(isnull(ib.tax_amount,0)) as tax_amount from Invoice_body ib where ib.invoice_head_id = ih.id) ib " & _
                                        "outer apply (select sum(isnull(ip.amount,0)) as amount from Invoice_payment ip where ip.invoice_head_id = ih.id) ip "

            Dim sql_end As String = " order by ih.invoice_date"

            Dim ia As Decimal = 0
            Dim ita As Decimal = 0
            Dim ta As Decimal = 0
            Dim pa As Decimal = 0
            Dim oa As Decimal = 0
            Dim upa As Decimal = 0
            Dim noa As Decimal = 0

            Dim sql_where As String = ""

            If InvoiceID <> 0 Then
                sql_where = "where ih.id = @invoice_head_id"
                AddDabaseLayerParameter(par, "invoice_head_id", Types.DatabaseLayerDBType.Number, InvoiceID)
            Else
                If InvoiceID = 0 AndAlso InvoicePayer.ID.HasValue Then
                    sql_where = "where ih.person_id = @person_id"
                    AddDabaseLayerParameter(par, "person_id", Types.DatabaseLayerDBType.Number, InvoicePayer.ID)
                Else
                    Exit Sub
                End If
            End If

            Dim sql As String = sql_start & sql_where & sql_end

            dtInvoices = Common.GetDataTable(sql, par)
            If dtInvoices IsNot Nothing AndAlso dtInvoices.Rows.Count > 0 Then

                Dim row As Object
                For Each row In dtInvoices.Rows

                    ' With a single invoice chosen, the payer control is synced to that invoice's
                    ' person; callers hold UIUpdating, so OnPayerIDChanged does not then reset the
                    ' invoice.
                    If InvoiceID <> 0 Then
                        Invoice.EditValue = InvoiceID
                        InvoicePayer.ID = row("person_id")
                    End If

                    ia += DBNullDec(row("invoice_amount"))
                    ita += DBNullDec(row("invoice_tax_amount"))
                    ta = ta + (DBNullDec(row("invoice_amount")) + DBNullDec(row("invoice_tax_amount")))
                    upa = upa + DBNullDec(row("paid_amount"))
                    ' A credit note or an overpaid invoice gives a negative open amount here,
                    ' which lowers the summed open total.
                    oa = oa + ((DBNullDec(row("invoice_amount")) + DBNullDec(row("invoice_tax_amount"))) - DBNullDec(row("paid_amount")))

                Next

                ' Read only when rows exist; otherwise pa and noa stay 0.
                pa = PaymentAmount.EditValue
                noa = oa - pa

            End If


            ' The displayed payment is capped at the total open amount, and the remainder below is
            ' floored at zero, so an overpayment shows as fully settling the open total.
            If pa > oa Then
                pa = oa
            End If

            If noa < 0 Then
                noa = 0
            End If

            ' All figures use the "n2" format, two decimals with the current culture's separators.
            lblInvoiceAmount.Text = ia.ToString("n2")
            lblInvoiceTaxAmount.Text = ita.ToString("n2")
            lblInvoiceTotalAmount.Text = ta.ToString("n2")
            lblInvoicePaidAmount.Text = upa.ToString("n2")
            lblInvoiceOpenAmount.Text = oa.ToString("n2")
            lblPaymentAmount.Text = pa.ToString("n2")
            lblInvoiceAfterPaymentAmount.Text = noa.ToString("n2")


        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Save reads invoice_head_id, payment_date and payment_amount; the other columns serve only
    ''' the preview grid.
    ''' </summary>
    Private Sub InitializePaymentsTable()
        dtPayments = New DataTable

        dtPayments.Columns.Add("invoice_head_id", GetType(Long))
        dtPayments.Columns.Add("invoice_number", GetType(String))
        dtPayments.Columns.Add("invoice_date", GetType(DateTime))
        dtPayments.Columns.Add("payment_date", GetType(DateTime))
        dtPayments.Columns.Add("total_amount", GetType(Decimal))
        dtPayments.Columns.Add("paid_amount", GetType(Decimal))
        dtPayments.Columns.Add("open_amount", GetType(Decimal))
        dtPayments.Columns.Add("payment_amount", GetType(Decimal))
        dtPayments.Columns.Add("after_payment_amount", GetType(Decimal))

    End Sub

    ''' <summary>
    ''' Fills the invoice lookup with the payer's invoices, or with every invoice when no payer is
    ''' set.
    ''' </summary>
    Private Sub InitializeInvoices()
        Try

            Dim sql As String = "select id, invoice_number from invoice_head "

            Dim par() As DatabaseLayerParameter = Nothing
            If InvoicePayer.ID.HasValue Then
                sql = sql & "WHERE person_id = @person_id "
                AddDabaseLayerParameter(par, "person_id", Types.DatabaseLayerDBType.Number, InvoicePayer.ID)
            End If

            sql = sql & "order by invoice_date"

            Dim dt As DataTable = Common.GetDataTable(sql, par)

            Invoice.Properties.DataSource = dt

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Allocates the entered amount greedily in dtInvoices order, which is oldest invoice_date
    ''' first.
    ''' </summary>
    Private Sub SetPayments()
        Try
            ' Emptied before any early exit, so an invalid input leaves no stale allocation for
            ' Save to insert.
            dtPayments.Rows.Clear()

            ' Without a payment date the user is prompted and focus moves to the date editor, and
            ' no allocation is built.
            If PaymentDate.EditValue = Nothing Then
                ShowMessage("Odredite datum uplate.", "")
                PaymentDate.Focus()
                Exit Sub
            End If

            Dim pa As Decimal = PaymentAmount.EditValue
            If pa = 0 Then
                Exit Sub
            End If

            If dtInvoices Is Nothing OrElse dtInvoices.Rows.Count = 0 Then
                Exit Sub
            Else
                For ri As Integer = 0 To dtInvoices.Rows.Count - 1
                    ' Stops once the whole amount is allocated; any amount left after the last
                    ' invoice is not recorded anywhere.
                    If pa = 0 Then
                        Exit For
                    End If

                    Dim row As DataRow = dtInvoices.Rows(ri)

                    Dim ta As Decimal = DBNullDec(row("invoice_amount")) + DBNullDec(row("invoice_tax_amount"))
                    Dim oa As Decimal = (DBNullDec(row("invoice_amount")) + DBNullDec(row("invoice_tax_amount"))) - DBNullDec(row("paid_amount"))
                    Dim uta As Decimal = 0
                    Dim ua As Decimal = 0

                    ' Invoices with nothing open, or a negative open amount (a credit note or an
                    ' overpaid invoice), get no payment row and do not consume any of the amount.
                    If oa > 0 Then

                        ' Example: payment 100 over open amounts 60 then 75. The first invoice
                        ' gives ua = -40, floored to 0, so uta = 60 and 40 remains. The second
                        ' gives ua = 35 and uta = 40, leaving 0.
                        ua = oa - pa
                        If ua < 0 Then
                            ua = 0
                        End If

                        uta = oa - ua
                        pa = pa - uta

                        Dim dr As DataRow = dtPayments.NewRow()

                        dr("invoice_head_id") = row("id")
                        dr("invoice_number") = row("invoice_number")
                        dr("invoice_date") = row("invoice_date")
                        dr("payment_date") = PaymentDate.EditValue
                        dr("total_amount") = ta
                        dr("paid_amount") = DBNullDec(row("paid_amount"))
                        dr("open_amount") = oa
                        dr("payment_amount") = uta
                        dr("after_payment_amount") = ua
                        dtPayments.Rows.Add(dr)

                    End If

                Next

            End If

            ' Rebinding shows the rows just added to the grid.
            gcPayments.DataSource = dtPayments

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The payments table must exist before any handler clears it. The date defaults to today, and
    ''' UIUpdating keeps editor events raised during loading from running the change handlers.
    ''' </summary>
    Private Sub frmInvoicePayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        UIUpdating = True

        PaymentDate.EditValue = Now.Date

        Call InitializeInvoices()
        Call InitializePaymentsTable()
        Call SetTotalAmounts()

        UIUpdating = False
    End Sub

    ''' <summary>
    ''' SetPayments allocates over the dtInvoices already loaded; SetTotalAmounts then reloads it
    ''' and updates the labels for the current payment amount.
    ''' </summary>
    Private Sub pb_payment_preview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_payment_preview.Click
        UIUpdating = True

        Call SetPayments()
        Call SetTotalAmounts()

        UIUpdating = False
    End Sub

    ''' <summary>
    ''' A new payer invalidates the chosen invoice, the lookup list, the totals and any preview, so
    ''' all four are reset.
    ''' </summary>
    Private Sub OnPayerIDChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicePayer.OnIdChanged
        If Not UIUpdating Then
            UIUpdating = True

            Invoice.EditValue = Nothing
            Me.InvoiceID = 0

            Call InitializeInvoices()
            Call SetTotalAmounts()

            dtPayments.Rows.Clear()
            gcPayments.DataSource = dtPayments

            UIUpdating = False
        End If
    End Sub

    ''' <summary>
    ''' A cleared editor gives InvoiceID 0, so the totals fall back to the payer's invoices. The
    ''' preview is discarded because it was built for the previous selection.
    ''' </summary>
    Private Sub Invoice_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Invoice.EditValueChanged
        If Not UIUpdating Then
            UIUpdating = True

            Me.InvoiceID = Invoice.EditValue
            Call SetTotalAmounts()

            dtPayments.Rows.Clear()
            gcPayments.DataSource = dtPayments

            UIUpdating = False
        End If
    End Sub

    ''' <summary>
    ''' Writes whatever the last preview produced; preview is not run again here.
    ''' </summary>
    Private Sub pb_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_save.Click
        Call Save()
    End Sub

    Private Sub Invoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Invoice.KeyDown
        Try
            ' Clearing the editor raises EditValueChanged, which resets InvoiceID to 0 and reloads
            ' the payer's totals.
            If e.KeyData = Keys.Delete Then Invoice.EditValue = Nothing
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub Invoice_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Invoice.ButtonClick
        Try
            Dim e1 As DevExpress.XtraEditors.ButtonEdit = CType(sender, DevExpress.XtraEditors.ButtonEdit)

            ' The clear button has the same effect as the Delete key.
            If e.Button.Kind = ButtonPredefines.Clear Then
                Invoice.EditValue = Nothing
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

End Class
