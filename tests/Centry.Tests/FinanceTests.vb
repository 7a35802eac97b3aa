Imports System.Reflection
Imports Centry
Imports Xunit

''' <summary>
''' Finance: the invoice's line and total sums with their taxes, the input invoice's
''' amounts, the invoice list's totals, a payment spread over the open invoices, the tariff's kind
''' of value and the interest rate entry.
''' </summary>
Public Class FinanceTests

    ''' <summary>
    ''' Finds a method by name among public and non-public instance members and invokes it with
    ''' args. A Sub returns Nothing, and an overloaded name makes GetMethod throw
    ''' AmbiguousMatchException.
    ''' </summary>
    Private Shared Function CallPrivate(owner As Object, name As String, ParamArray args() As Object) As Object
        Return owner.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(owner, args)
    End Function

    ''' <summary>
    ''' Returns Nothing when no instance field has that name, and the caller's GetValue or SetValue
    ''' then throws NullReferenceException.
    ''' </summary>
    Private Shared Function Field(owner As Object, name As String) As FieldInfo
        Return owner.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
    End Function

    ''' <summary>
    ''' Formats with two decimals in the thread's current culture. This class never changes that
    ''' culture, so the expected label texts follow the machine's locale.
    ''' </summary>
    Private Shared Function N2(value As Decimal) As String
        Return value.ToString("n2")
    End Function

    <Fact> Public Sub Invoice_DiscountsCompound_TaxComesFromTheLookup_DeletedLinesLeaveTheTotals()
        Using form As New frmInvoice
            ' A 5 % invoice-wide discount, applied after each line's own discount.
            form.InvoiceDiscount.EditValue = 5D
            Dim taxes As New DataTable
            taxes.Columns.Add("tax_id", GetType(Long)) : taxes.Columns.Add("tax_name") : taxes.Columns.Add("tax_rate", GetType(Decimal))
            taxes.Rows.Add(1L, "PDV 25%", 25D)
            ' The lookup knows only tax id 1 at 25 %, and each line's rate is taken from here by
            ' its tax id.
            form.lookup_tax.DataSource = taxes

            ' Creates dtItems with the column order that the positional Rows.Add calls below rely
            ' on.
            CallPrivate(form, "InitializeInvoiceItemTable")
            Dim items = DirectCast(Field(form, "dtItems").GetValue(form), DataTable)
            Dim gone = items.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing, 3, Nothing, "Storno", 9D, 9D, Nothing, 0D, 1L)
            ' After AcceptChanges the row is Unchanged, so Delete only marks it Deleted instead of
            ' removing it. The recalculation then has to skip a row whose current values can no
            ' longer be read.
            items.AcceptChanges()
            gone.Delete()
            ' 2 x 50 with 10% off the line and 5% off the invoice: 85.50 and 25% tax on it.
            Dim taxed = items.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing, 1, Nothing, "Opomena", 2D, 50D, Nothing, 10D, 1L)
            ' A tax the lookup does not know carries no tax.
            Dim untaxed = items.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing, 2, Nothing, "Poštarina", 1D, 20D, Nothing, 0D, 99L)

            ' 2 × 50 = 100, less 10 % = 90, less 5 % = 85.5, tax 25 % = 21.375, total 106.875. The
            ' second line is 20, less 5 % = 19; tax id 99 is unknown, so its rate is 0.
            CallPrivate(form, "RecalculateAmounts")

            Assert.Equal({100D, 85.5D, 25D, 21.375D, 106.875D}, {taxed("original_amount"), taxed("amount"), taxed("tax_rate"), taxed("tax_amount"), taxed("total_amount")}.Cast(Of Decimal))
            Assert.Equal({20D, 19D, 0D, 0D, 19D}, {untaxed("original_amount"), untaxed("amount"), untaxed("tax_rate"), untaxed("tax_amount"), untaxed("total_amount")}.Cast(Of Decimal))
            ' Original 100 + 20 = 120; discount 14.5 + 1 = 15.5; discounted 85.5 + 19 = 104.5; tax
            ' 21.375 from the first line only; total 125.875. The deleted 9 × 9 line adds nothing.
            Assert.Equal({N2(120D), N2(15.5D), N2(104.5D), N2(21.375D), N2(125.875D)},
                         {form.lbl_total_original_amount.Text, form.lbl_total_discount_amount.Text, form.lbl_total_discounted_amount.Text, form.lbl_total_tax_amount.Text, form.lbl_total_amount.Text})
        End Using
    End Sub

    <Fact> Public Sub Invoice_DeletingSeveralSelectedLines_DeletesJustThose()
        ' The guard answers Yes to the question before the lines are deleted.
        Using form As New frmInvoice, yes As New ModalGuard(DialogResult.Yes)
            CallPrivate(form, "InitializeInvoiceItemTable")
            Dim items = DirectCast(Field(form, "dtItems").GetValue(form), DataTable)
            For Each line In {"Opomena", "Poštarina", "Trošak", "Kamata"}
                items.Rows.Add(Nothing, Nothing, Nothing, Nothing, Nothing, 1, Nothing, line, 1D, 10D, Nothing, 0D, 1L)
            Next
            ' The grid is bound so that its selection maps onto rows of items; rows 1 and 2 are
            ' the second and third lines.
            form.gcItems.DataSource = items
            form.gvItems.ClearSelection()
            form.gvItems.SelectRow(1)
            form.gvItems.SelectRow(2)

            ' Only the two selected rows are expected to go, leaving the first and fourth in
            ' order.
            CallPrivate(form, "ItemDelete")

            Assert.Equal({"Opomena", "Kamata"}, items.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))))
        End Using
    End Sub

    <Fact> Public Sub InputInvoice_TaxSplitsTheTotal_AndATotalBelowTheTaxLeavesNoNetAmount()
        Using form As New frmInputInvoice
            ' The amount already paid, used by the unpaid text below.
            form.PaidAmount = 30D
            form.InvoiceTotalAmount.EditValue = 125D
            form.InvoiceTax.EditValue = 25D
            form.InvoiceTaxable.EditValue = 80D
            ' Net is total less tax, 125 - 25 = 100; the non-taxable part is 125 - 80 = 45, and
            ' the unpaid amount is 125 - 30 = 95.
            Assert.Equal(100D, CDec(form.InvoiceAmount.EditValue))
            Assert.Equal(N2(45D), form.InvoiceNonTaxable.Text)
            Assert.Equal(N2(95D), form.InvoiceUnpaidAmount.Text)

            ' Editing the net amount moves the difference into the tax; a tax above the total is refused.
            form.InvoiceAmount.EditValue = 110D
            ' The tax takes the difference: 125 - 110 = 15.
            Assert.Equal(15D, CDec(form.InvoiceTax.EditValue))
            form.InvoiceTax.EditValue = 200D
            ' 200 exceeds the total of 125, so the tax editor keeps 15.
            Assert.Equal(15D, CDec(form.InvoiceTax.EditValue))

            ' 20 against a tax of 15 leaves 5 net, which also caps the taxable part.
            form.InvoiceTotalAmount.EditValue = 20D
            Assert.Equal({5D, 15D, 5D}, {form.InvoiceAmount.EditValue, form.InvoiceTax.EditValue, form.InvoiceTaxable.EditValue}.Cast(Of Decimal))
            ' 10 against the tax of 15: the net amount stops at 0 and the tax takes the whole total.
            form.InvoiceTotalAmount.EditValue = 10D
            Assert.Equal({0D, 10D}, {form.InvoiceAmount.EditValue, form.InvoiceTax.EditValue}.Cast(Of Decimal))
            ' Unpaid is total less paid even below zero: 10 - 30 = -20.
            Assert.Equal(N2(-20D), form.InvoiceUnpaidAmount.Text)
        End Using
    End Sub

    <Fact> Public Sub InvoiceList_TotalsSumTheListedInvoices_WithoutTheDeletedOnes()
        Using form As New frmInvoiceList
            Dim tb As New DataTable
            For Each c In {"amount", "tax_amount", "total_amount", "paid_amount", "open_amount"}
                tb.Columns.Add(c, GetType(Decimal))
            Next
            ' The second row's DBNull tax is expected to count as 0 in the tax total.
            tb.Rows.Add(100D, 25D, 125D, 125D, 0D)
            tb.Rows.Add(40D, DBNull.Value, 40D, 10D, 30D)
            Dim gone = tb.Rows.Add(1000D, 250D, 1250D, 0D, 1250D)
            tb.AcceptChanges()
            gone.Delete()
            ' The rows go straight into the form's tb field, which SetTotalAmounts reads, with no
            ' grid binding involved.
            Field(form, "tb").SetValue(form, tb)

            CallPrivate(form, "SetTotalAmounts")

            ' Only the kept rows count: amount 100 + 40 = 140, tax 25, total 125 + 40 = 165, paid
            ' 125 + 10 = 135, open 0 + 30 = 30. The payment total repeats 165.
            Assert.Equal({N2(140D), N2(25D), N2(165D), N2(165D), N2(135D), N2(30D)},
                         {form.lbl_total_amount.Text, form.lbl_total_tax_amount.Text, form.lbl_total_total_amount.Text,
                          form.lbl_payment_total_amount.Text, form.lbl_payment_total_paid_amount.Text, form.lbl_payment_total_open_amount.Text})
            ' The count leaves the deleted invoice out too.
            Assert.Equal("Ukupno stavaka: 2", form.group_total_amounts.Text)
        End Using
    End Sub

    <Fact> Public Sub InvoicePayment_ACreditNoteGetsNoPayment_AndAddsNothingToTheAmountSpread()
        Using guard As New ModalGuard, form As New frmInvoicePayment
            CallPrivate(form, "InitializePaymentsTable")
            Dim invoices As New DataTable
            invoices.Columns.Add("id", GetType(Long)) : invoices.Columns.Add("invoice_number") : invoices.Columns.Add("invoice_date", GetType(DateTime))
            For Each c In {"invoice_amount", "invoice_tax_amount", "paid_amount"}
                invoices.Columns.Add(c, GetType(Decimal))
            Next
            ' A credit note of -50, then invoices with 125 and 80 open.
            invoices.Rows.Add(1L, "1/2024", #1/10/2024#, -40D, -10D, 0D)
            ' Invoice 2 is open for 100 + 25 = 125, and invoice 3 for 80.
            invoices.Rows.Add(2L, "2/2024", #2/10/2024#, 100D, 25D, 0D)
            invoices.Rows.Add(3L, "3/2024", #3/10/2024#, 80D, 0D, 0D)
            Field(form, "dtInvoices").SetValue(form, invoices)
            form.PaymentDate.EditValue = #4/1/2024#
            ' Had the credit note's 50 been added to the 150, the 200 would pay 125 and 75; the
            ' expected 125 and 25 rule that out.
            form.PaymentAmount.EditValue = 150D

            ' Writes one dtPayments row for each invoice that gets money; the credit note gets no
            ' row.
            CallPrivate(form, "SetPayments")

            ' 150 pays the first invoice in full and 25 of the second.
            Dim payments = DirectCast(Field(form, "dtPayments").GetValue(form), DataTable)
            Assert.Equal({2L, 3L}, payments.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("invoice_head_id"))))
            Assert.Equal({125D, 25D}, payments.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("payment_amount"))))
        End Using
    End Sub

    <Fact> Public Sub Tariff_AFixedAmountOrATable_TheOtherIsClearedAndLocked()
        Using form As New frmTariff
            form.Show()
            ' A new tariff starts as type "A", with the amount editable and the calculation type
            ' chooser locked.
            Assert.Equal("A", form.radioTariffType.EditValue)
            Assert.True(form.spinTariffAmount.Enabled)
            Assert.False(form.chooserTariffCalculationType.Enabled)

            form.spinTariffAmount.EditValue = 120D
            ' Switching to "C" sets the entered 120 to 0 and swaps which editor is enabled.
            form.radioTariffType.EditValue = "C"
            Assert.Equal(0D, CDec(form.spinTariffAmount.EditValue))
            Assert.False(form.spinTariffAmount.Enabled)
            Assert.True(form.chooserTariffCalculationType.Enabled)

            ' Back on "A", the amount is editable again and the chooser is locked.
            form.radioTariffType.EditValue = "A"
            Assert.True(form.spinTariffAmount.Enabled)
            Assert.False(form.chooserTariffCalculationType.Enabled)
        End Using
    End Sub

    <Fact> Public Sub InterestRate_NeedsItsDate_ThenHandsBackDateRateMarkAndType()
        Using guard As New ModalGuard, form As New frmInterestRate
            form.Show()
            ' New rates start yearly (G) on the simple method (J).
            Assert.Equal({"G", "J"}, {form.Mark.EditValue, form.InterestType.EditValue})
            ' The handler is called directly with the form as sender. With no date, a message
            ' window opens and closes through the guard, no rate is built, and the dialog stays
            ' open.
            CallPrivate(form, "pb_spremi_Click", form, EventArgs.Empty)
            Assert.Equal({"frmMessage"}, guard.Closed)
            Assert.Null(form.InterestRate)
            Assert.Equal(DialogResult.None, form.DialogResult)

            ' Only date, rate and mark are set, so the interest type keeps its default of J.
            form.ItemDate.EditValue = #7/1/2024#
            form.Rate.EditValue = 8.25D
            form.Mark.EditValue = "M"
            CallPrivate(form, "pb_spremi_Click", form, EventArgs.Empty)
            ' With a date, save closes with OK, and the returned rate carries the date, rate, mark
            ' and type from the editors.
            Assert.Equal(DialogResult.OK, form.DialogResult)
            Assert.Equal(#7/1/2024#, form.InterestRate.ItemDate)
            Assert.Equal(8.25D, form.InterestRate.Rate)
            Assert.Equal({"M", "J"}, {form.InterestRate.Mark, form.InterestRate.InterestType})
        End Using
    End Sub

    <Fact> Public Sub InterestRate_AnEditedRateShowsItsValues()
        Dim rate As New InterestRatePrototypeViewModel With {.ItemDate = #1/1/2023#, .Rate = 11.5D, .Mark = "D", .InterestType = "K"}
        ' The rate is assigned before Show, and its four values are expected in the editors once
        ' the form is shown.
        Using form As New frmInterestRate With {.InterestRate = rate}
            form.Show()
            Assert.Equal(#1/1/2023#, form.ItemDate.DateTime)
            Assert.Equal(11.5D, form.Rate.Value)
            Assert.Equal({"D", "K"}, {form.Mark.EditValue, form.InterestType.EditValue})
        End Using
    End Sub

End Class
