' Loads and saves an invoice together with its item rows and payments. The invoice head is saved
' through TM. The rows in dtItems are then stamped with the head's key and written to
' invoice_body, and an event log entry follows. Loading fills the user and tax lookups, reads item
' rows joined with tax, user and document data, lists payments, and sums totals from the stored
' rows. Each method that needs the invoice key copies TM.PrimaryKeyValue into InvoiceID, using 0
' when the key is empty, which means no invoice has been stored yet.
Imports ObdaBex.Database
Imports ObdaBex.Database.QueryBuilder
Imports ObdaBex.Database.QueryBuilder.SqlQueryBuilder
Imports ObdaBex.Database.QueryBuilder.QueryBuilder
Imports ObdaBex.Database.Types
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports ObdaBex.Workspace
Imports ObdaBex.RealEstateLegal
Imports DevExpress.XtraEditors.Controls
Imports Centry.API
Imports ObdaBex.Functions
Imports ObdaBex.Utilities
Imports DevExpress.Utils
Imports Newtonsoft.Json

Partial Public Class frmInvoice
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' Holds the tariff items that LoadDocumentTariffInvoice appends as new item rows; when it is
  ''' Nothing, that method does nothing.
  ''' </summary>
  Public Property DTInvoice As DocumentTariffInvoice

  ''' <summary>
  ''' Overwritten from TM.PrimaryKeyValue by the loading methods, which set it to 0 while the
  ''' invoice is unsaved, and by Save after a successful save.
  ''' </summary>
  Public Property InvoiceID As Long?

  Private Sub Save()
    Try
      Dim Action As eActionMode

      'contoli prije spremanja
      If InvoicePaymentType.ID Is Nothing Then
        MessageBox.Show("Odredite način plaćanja.")
        InvoicePaymentType.Focus()
        Exit Sub
      End If

      If InvoicePaymentDevice.ID Is Nothing Then
        MessageBox.Show("Odredite naplatni uređaj.")
        InvoicePaymentDevice.Focus()
        Exit Sub
      End If

      If InvoiceBusinessSpace.ID Is Nothing Then
        MessageBox.Show("Odredite poslovni prostor.")
        InvoiceBusinessSpace.Focus()
        Exit Sub
      End If

      If DBNullDate(InvoiceDate.EditValue) = Nothing Then
        MessageBox.Show("Odredite datum računa.")
        InvoiceDate.Focus()
        Exit Sub
      End If

      ' The mode must be taken before the save: afterwards the key holds the stored row's id, and
      ' the id read below would make every save look like an update.
      If TM.PrimaryKeyValue <> "" Then
        Action = eActionMode.UPDATE
      Else
        Action = eActionMode.INSERT
      End If

      ' A negative result aborts here, so the item rows and the event log are skipped when the
      ' head was not stored.
      If (TM.Command(TransactionManager.CommandType.Save)) < 0 Then Exit Sub

      If dtItems IsNot Nothing Then
        InvoiceID = CInt(TM.PrimaryKeyValue)
        If InvoiceID > 0 Then

          ' Every row, including rows added before the first save, receives the head id; this
          ' links newly imported tariff rows to the freshly inserted invoice.
          FillDataColumnWithValue(dtItems, "invoice_head_id", InvoiceID)

          ' The listed columns are exactly the ones LoadItems computes or joins from other tables
          ' rather than reading from invoice_body.
          Common.UpdateDataTable("invoice_body", dtItems, "id", New String() {"original_amount", "total_amount", "tax_name", "username", "user_display_name", "document_id", "case_number"}, Nothing, False, DatabaseLayerDBType.Number)
        End If
      End If

      CreateEventLog(DataObjectType.InvoiceHead, Action, CLng(TM.PrimaryKeyValue), 0, "")

      ' Setting DialogResult on a modal form closes it and reports success to the caller.
      DialogResult = Windows.Forms.DialogResult.OK

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try

  End Sub

  Private Sub SaveAndContinue()
    Try
      Dim Action As eActionMode

      'contoli prije spremanja
      If InvoicePaymentType.ID Is Nothing Then
        MessageBox.Show("Odredite način plaćanja.")
        Exit Sub
      End If

      If InvoicePaymentDevice.ID Is Nothing Then
        MessageBox.Show("Odredite naplatni uređaj.")
        Exit Sub
      End If

      If InvoiceBusinessSpace.ID Is Nothing Then
        MessageBox.Show("Odredite poslovni prostor.")
        Exit Sub
      End If

      If TM.PrimaryKeyValue <> "" Then
        Action = eActionMode.UPDATE
      Else
        Action = eActionMode.INSERT
      End If

      If (TM.Command(TransactionManager.CommandType.Save)) < 0 Then Exit Sub

      If dtItems IsNot Nothing Then
        InvoiceID = CInt(TM.PrimaryKeyValue)
        If InvoiceID > 0 Then

          FillDataColumnWithValue(dtItems, "invoice_head_id", InvoiceID)

          Common.UpdateDataTable("invoice_body", dtItems, "id", New String() {"original_amount", "total_amount", "tax_name", "username", "user_display_name", "document_id", "case_number"}, Nothing, False, DatabaseLayerDBType.Number)
        End If
      End If

      CreateEventLog(DataObjectType.InvoiceHead, Action, CLng(TM.PrimaryKeyValue), 0, "")
      ' The head is saved a second time after the event log entry.
      TM.Command(TransactionManager.CommandType.Save)

      Text = "Račun " & InvoiceNumber.Text

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try

  End Sub


  Private Sub GetPayments()
    Try

      InvoiceID = 0
      If TM.PrimaryKeyValue <> "" Then
        InvoiceID = CInt(TM.PrimaryKeyValue)
      End If

      ' With no stored invoice the query is skipped and dtPayments keeps whatever it already held,
      ' which then decides whether the payment group is visible.
      If InvoiceID <> 0 Then

        ' Payments are listed oldest first by payment_date.
        Dim sql As String =
        "SELECT id, payment_date, amount, invoice_head_id, user_id " &
        "FROM invoice_payment " &
        "WHERE invoice_head_id = @invoice_head_id " &
        "ORDER by payment_date"

        Dim dbparam() As DatabaseLayerParameter = Nothing
        AddDabaseLayerParameter(dbparam, "invoice_head_id", DatabaseLayerDBType.Number, InvoiceID)
        dtPayments = Common.GetDataTable(sql, dbparam)

        gcPayments.DataSource = dtPayments
      End If

      If Not dtPayments Is Nothing AndAlso dtPayments.Rows.Count > 0 Then
        group_payments.Visible = True
      Else
        group_payments.Visible = False
      End If


    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  Private Sub InitializeInvoiceItemTable()
    ' Builds the empty schema only once; an existing table, such as one returned by LoadItems, is
    ' kept with its rows.
    If dtItems Is Nothing Then
      dtItems = New DataTable

      dtItems.Columns.Add("id", GetType(Long))

      dtItems.Columns.Add("user_id", GetType(Long))

      dtItems.Columns.Add("document_id", GetType(Long))
      dtItems.Columns.Add("case_number", GetType(String))

      dtItems.Columns.Add("invoice_head_id", GetType(Long))
      dtItems.Columns.Add("position", GetType(Integer))
      dtItems.Columns.Add("item_date", GetType(Date))
      dtItems.Columns.Add("name", GetType(String))
      dtItems.Columns.Add("quantity", GetType(Decimal))
      dtItems.Columns.Add("price", GetType(Decimal))
      dtItems.Columns.Add("original_amount", GetType(Decimal))
      dtItems.Columns.Add("discount", GetType(Decimal))
      dtItems.Columns.Add("tax_id", GetType(Long))
      dtItems.Columns.Add("tax_rate", GetType(Decimal))
      dtItems.Columns.Add("tax_amount", GetType(Decimal))
      dtItems.Columns.Add("amount", GetType(Decimal))
      dtItems.Columns.Add("total_amount", GetType(Decimal))

      'diplay fields
      dtItems.Columns.Add("tax_name", GetType(String))

      dtItems.Columns.Add("username", GetType(String))
      dtItems.Columns.Add("user_display_name", GetType(String))
    End If
  End Sub

  Private Sub LoadItems()
    Try
      InvoiceID = 0
      If TM.PrimaryKeyValue <> "" Then
        InvoiceID = CInt(TM.PrimaryKeyValue)
      End If

      Dim sql As String

      ' The user and tax lookups are reloaded on every call so that the grid editors can resolve
      ' user_id and tax_id to names.
      sql = "select id as user_id, username, display_name as user_display_name FROM vwUsers order by display_name"
      dtUsers = Common.GetDataTable(sql)
      lookup_user.DataSource = dtUsers

      ' For each tax, the outer apply picks the rate with the latest date_from. A tax with no rate
      ' still appears with a NULL rate, which sorts first.
      sql = "select t.id as tax_id, t.name as tax_name, tr.tax_rate " &
            "from Tax t " &
            "outer apply (select top 1 tr.tax_rate from tax_rate tr where tr.tax_id = t.id order by tr.date_from desc) tr " &
            "order by tr.tax_rate"
      dtTax = Common.GetDataTable(sql)
      lookup_tax.DataSource = dtTax

      ' original_amount is quantity times price, for example 2 × 15.00 = 30.00; total_amount is
      ' amount plus tax_amount, for example 24.00 + 6.00 = 30.00. Missing numbers count as 0.
      sql = "select ib.id, ib.user_id, ib.document_tariff_id, dt.document_id, d.case_number, ib.invoice_head_id, ib.position, ib.item_date, ib.name, isnull(ib.quantity,0) as quantity, isnull(ib.price,0) as price, " &
            "isnull(ib.quantity,0) * isnull(ib.price,0) as original_amount, isnull(ib.discount,0) as discount, " &
            "ib.tax_id, isnull(ib.tax_rate,0) as tax_rate, isnull(ib.tax_amount,0) as tax_amount, isnull(ib.amount,0) as amount, isnull(ib.amount,0) + isnull(ib.tax_amount,0) as total_amount, " &
            "t.name as tax_name, u.username, u.display_name as user_display_name " &
            "from Invoice_body ib " &
            "left join tax t on t.id = ib.tax_id " &
            "left join vwUsers u on u.id = ib.user_id " &
            "left join Document_tariff dt on dt.id = ib.document_tariff_id " &
            "left join Document d on d.id = dt.document_id " &
            "where ib.invoice_head_id = @invoice_head_id"
      Dim dbParam() As DatabaseLayerParameter = Nothing
      AddDabaseLayerParameter(dbParam, "invoice_head_id", DatabaseLayerDBType.Number, InvoiceID)
      ' With InvoiceID 0 no rows match, but the result still carries the full column set, so the
      ' grid can accept new rows.
      dtItems = Common.GetDataTable(sql, dbParam)

      gcItems.DataSource = dtItems

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  Private Sub LoadDocumentTariffInvoice()
    Try
      If DTInvoice Is Nothing Then Exit Sub

      ' New rows are appended to any rows already in dtItems; the table is only created if it is
      ' missing.
      InitializeInvoiceItemTable()

      'PersonId
      If DTInvoice.PersonId IsNot Nothing Then
        InvoicePerson.ID = DTInvoice.PersonId
      End If

      For Each item As DocumentTariff In DTInvoice.Items
        Dim R As DataRow = dtItems.NewRow

        R("document_tariff_id") = item.Id
        ' Imported rows are attributed to the logged-in user, and their discount starts at 0.
        R("user_id") = LoggedUserID

        ' A missing document id or an empty case number is stored as DBNull rather than as 0 or an
        ' empty string.
        R("document_id") = If(item.DocumentId.HasValue, CObj(item.DocumentId.Value), DBNull.Value)
        R("case_number") = If(String.IsNullOrEmpty(item.CaseNumber), DBNull.Value, CObj(item.CaseNumber))

        ' Positions continue the existing numbering: with 3 rows already present, the first
        ' imported item gets position 4.
        R("position") = dtItems.Rows.Count + 1
        R("item_date") = item.TariffDate
        R("name") = item.Name
        R("quantity") = item.Quantity
        R("price") = item.Price
        R("discount") = 0
        R("tax_id") = item.TaxId

        dtItems.Rows.Add(R)

      Next

      ' Amount, tax and total columns are not set in the loop; they are left to
      ' RecalculateAmounts, which runs once after all rows are added.
      RecalculateAmounts()
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub


  Private Sub SetTotalAmounts()
    Try
      InvoiceID = 0
      If TM.PrimaryKeyValue <> "" Then
        InvoiceID = CInt(TM.PrimaryKeyValue)
      End If

      ' Totals come only from stored rows, so an unsaved invoice leaves the labels unchanged.
      If InvoiceID = 0 Then Exit Sub

      ' The outer apply sums all stored body rows of the head. For example, quantity 2 at price 50
      ' with amount 90 and tax 22.50 gives original 100, discount 10, discounted 90 and total
      ' 112.50.
      Dim sql As String = "select ih.invoice_number, isnull(ih.id,0) as id, " &
                          "isnull(ib.original_amount,0) as original_amount, " &
                          "isnull(ib.original_amount,0) - isnull(ib.discounted_amount,0) as discount_amount, " &
                          "isnull(ib.discounted_amount,0) as discounted_amount, " &
                          "isnull(ib.tax_amount,0) as tax_amount, " &
                          "isnull(ib.total_amount,0) as total_amount " &
                          "from invoice_head ih " &
                          "outer apply (select sum(isnull(ib.quantity,0) * isnull(ib.price,0)) as original_amount, " &
                                        "sum(isnull(ib.amount,0)) as discounted_amount, " &
                                        "sum(isnull(ib.tax_amount,0)) as tax_amount, " &
                                        "sum(isnull(ib.amount,0) + isnull(ib.tax_amount,0)) as total_amount " &
                                        "from Invoice_body ib where ib.invoice_head_id = ih.id) ib " &
                          "where ih.id = @invoice_head_id"
      Dim DBParam() As DatabaseLayerParameter = Nothing
      AddDabaseLayerParameter(DBParam, "invoice_head_id", DatabaseLayerDBType.Number, InvoiceID)

      Dim R As DataRow = Common.GetDataRow(sql, DBParam)

      ' No row means the head id does not exist, and the caption and labels keep their previous
      ' values.
      If R Is Nothing Then Exit Sub

      Dim invoice_number As String = DBNullStr(R("invoice_number"))
      Dim original_amount As Decimal = DBNullDec(R("original_amount"))
      Dim discount_amount As Decimal = DBNullDec(R("discount_amount"))
      Dim discounted_amount As Decimal = DBNullDec(R("discounted_amount"))
      Dim tax_amount As Decimal = DBNullDec(R("tax_amount"))
      Dim total_amount As Decimal = DBNullDec(R("total_amount"))

      Text = "Račun " & invoice_number

      ' The "n2" format shows two decimals with group separators of the current culture.
      lbl_total_original_amount.Text = original_amount.ToString("n2")
      lbl_total_discount_amount.Text = discount_amount.ToString("n2")
      lbl_total_discounted_amount.Text = discounted_amount.ToString("n2")
      lbl_total_tax_amount.Text = tax_amount.ToString("n2")
      lbl_total_amount.Text = total_amount.ToString("n2")

    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

End Class
