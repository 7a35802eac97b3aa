Partial Class frmInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoice))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.InvoiceNumber = New ObdaBex.Workspace.ElreVexTextEdit
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.InvoiceDate = New ObdaBex.Workspace.ElreVexDateEdit
        Me.InvoiceDueDate = New ObdaBex.Workspace.ElreVexDateEdit
        Me.InvoicePerson = New ChooserControl
        Me.InvoiceReferenceNumber = New ObdaBex.Workspace.ElreVexTextEdit
        Me.InvoiceCurrency = New ChooserControl
        Me.InvoiceOrganization = New ChooserControl
        Me.InvoiceDiscount = New DevExpress.XtraEditors.SpinEdit
        Me.InvoiceDescription = New ObdaBex.Workspace.ElreVexMemoEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tab_invoice_items = New DevExpress.XtraTab.XtraTabPage
        Me.gcItems = New DevExpress.XtraGrid.GridControl
        Me.gvItems = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.ColInvoiceItemId = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceItemPosition = New DevExpress.XtraGrid.Columns.GridColumn
        Me.spin_position = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
        Me.ColInvoiceItemDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.date_invoice_date = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.ColInvoiceItemName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.memo_invoice_name = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.ColInvoiceItemQuantity = New DevExpress.XtraGrid.Columns.GridColumn
        Me.calc_quantity = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.ColInvoiceItemPrice = New DevExpress.XtraGrid.Columns.GridColumn
        Me.calc_price = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.ColInvoiceItemDiscount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.calc_discount = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.ColInvoiceItemTaxName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lookup_tax = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ColInvoiceItemTaxAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceItemTotalAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceItemUser = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lookup_user = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ColInvoiceOriginalAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceDiscountedAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceItemCaseNumber = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColInvoiceItemDocumentId = New DevExpress.XtraGrid.Columns.GridColumn
        Me.tab_invoice_documents = New DevExpress.XtraTab.XtraTabPage
        Me.BC = New BrowserControl
        Me.group_total = New DevExpress.XtraEditors.GroupControl
        Me.lbl_total_tax_amount = New DevExpress.XtraEditors.LabelControl
        Me.lbl_total_amount = New DevExpress.XtraEditors.LabelControl
        Me.lbl_total_discounted_amount = New DevExpress.XtraEditors.LabelControl
        Me.lbl_total_discount_amount = New DevExpress.XtraEditors.LabelControl
        Me.lbl_total_original_amount = New DevExpress.XtraEditors.LabelControl
        Me.group_payments = New DevExpress.XtraEditors.GroupControl
        Me.gcPayments = New DevExpress.XtraGrid.GridControl
        Me.gvPayments = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.ColPaymentId = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ElreVexGridSupportControl1 = New GridSupportControl
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.ElreVexSimpleButton1 = New ObdaBex.Workspace.ElreVexSimpleButton
        Me.UserId = New ChooserControl
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.InvoicePaymentDevice = New ChooserControl
        Me.InvoiceBusinessSpace = New ChooserControl
        Me.InvoicePaymentType = New ChooserControl
        Me.ElreVexSpaceLabel7 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.popupMenuItem = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.pb_item_delete = New DevExpress.XtraBars.BarButtonItem
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel16 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexSpaceLabel17 = New ObdaBex.Workspace.ElreVexSpaceLabel
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl
        CType(Me.InvoiceNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceReferenceNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tab_invoice_items.SuspendLayout()
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spin_position, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date_invoice_date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date_invoice_date.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memo_invoice_name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calc_quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calc_price, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calc_discount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookup_tax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookup_user, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_invoice_documents.SuspendLayout()
        CType(Me.group_total, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_total.SuspendLayout()
        CType(Me.group_payments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_payments.SuspendLayout()
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupMenuItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Glava računa"
        Me.TM.SettmBindableProperty(Me.LabelControl1, "")
        Me.TM.SettmColumnName(Me.LabelControl1, "")
        Me.TM.SettmDataFormatString(Me.LabelControl1, "")
        Me.TM.SettmDefaultValue(Me.LabelControl1, "")
        Me.TM.SettmGroupBy(Me.LabelControl1, "")
        Me.TM.SettmHaving(Me.LabelControl1, "")
        Me.TM.SettmNullValue(Me.LabelControl1, "")
        Me.TM.SettmSelectExpression(Me.LabelControl1, "")
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(1046, 13)
        Me.LabelControl2.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.LabelControl2, "")
        Me.TM.SettmColumnName(Me.LabelControl2, "")
        Me.TM.SettmDataFormatString(Me.LabelControl2, "")
        Me.TM.SettmDefaultValue(Me.LabelControl2, "")
        Me.TM.SettmGroupBy(Me.LabelControl2, "")
        Me.TM.SettmHaving(Me.LabelControl2, "")
        Me.TM.SettmNullValue(Me.LabelControl2, "")
        Me.TM.SettmSelectExpression(Me.LabelControl2, "")
        '
        'InvoiceNumber
        '
        Me.InvoiceNumber.EnterMoveNextControl = True
        Me.InvoiceNumber.Location = New System.Drawing.Point(111, 48)
        Me.InvoiceNumber.Name = "InvoiceNumber"
        Me.InvoiceNumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InvoiceNumber.Properties.Appearance.Options.UseBackColor = True
        Me.InvoiceNumber.Properties.MaxLength = 200
        Me.InvoiceNumber.Properties.ReadOnly = True
        Me.InvoiceNumber.Size = New System.Drawing.Size(200, 20)
        Me.InvoiceNumber.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.InvoiceNumber, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceNumber, "invoice_number")
        Me.TM.SettmDataFormatString(Me.InvoiceNumber, "")
        Me.TM.SettmDefaultValue(Me.InvoiceNumber, "")
        Me.TM.SettmGroupBy(Me.InvoiceNumber, "")
        Me.TM.SettmHaving(Me.InvoiceNumber, "")
        Me.TM.SettmNullValue(Me.InvoiceNumber, "")
        Me.TM.SettmSelectExpression(Me.InvoiceNumber, "")
        Me.TM.SettmUseInInsert(Me.InvoiceNumber, True)
        Me.TM.SettmUseInSelect(Me.InvoiceNumber, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceNumber, True)
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(687, 76)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 314
        Me.ElreVexSpaceLabel5.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(347, 130)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 313
        Me.ElreVexSpaceLabel10.Text = "Popust"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(347, 103)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 312
        Me.ElreVexSpaceLabel9.Text = "Valuta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(347, 77)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 311
        Me.ElreVexSpaceLabel8.Text = "Poziv na broj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(347, 52)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(95, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 309
        Me.ElreVexSpaceLabel6.Text = "Org. jed."
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(13, 130)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 307
        Me.ElreVexSpaceLabel4.Text = "Primatelj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(13, 103)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 306
        Me.ElreVexSpaceLabel3.Text = "Dospijeće"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(13, 77)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 305
        Me.ElreVexSpaceLabel2.Text = "Datum"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(13, 51)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(92, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 304
        Me.ElreVexSpaceLabel1.Text = "Broj računa"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel1, "")
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "invoice_head"
        '
        'InvoiceDate
        '
        Me.InvoiceDate.EditValue = Nothing
        Me.InvoiceDate.Location = New System.Drawing.Point(111, 74)
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.InvoiceDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceDate.Size = New System.Drawing.Size(150, 20)
        Me.InvoiceDate.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.InvoiceDate, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceDate, "invoice_date")
        Me.TM.SettmDataFormatString(Me.InvoiceDate, "")
        Me.TM.SettmDataFormatting(Me.InvoiceDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.InvoiceDate, "")
        Me.TM.SettmGroupBy(Me.InvoiceDate, "")
        Me.TM.SettmHaving(Me.InvoiceDate, "")
        Me.TM.SettmNullValue(Me.InvoiceDate, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDate, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDate, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDate, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDate, True)
        '
        'InvoiceDueDate
        '
        Me.InvoiceDueDate.EditValue = Nothing
        Me.InvoiceDueDate.Location = New System.Drawing.Point(111, 100)
        Me.InvoiceDueDate.Name = "InvoiceDueDate"
        Me.InvoiceDueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.InvoiceDueDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceDueDate.Size = New System.Drawing.Size(150, 20)
        Me.InvoiceDueDate.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.InvoiceDueDate, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceDueDate, "due_date")
        Me.TM.SettmDataFormatString(Me.InvoiceDueDate, "")
        Me.TM.SettmDataFormatting(Me.InvoiceDueDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.InvoiceDueDate, "")
        Me.TM.SettmGroupBy(Me.InvoiceDueDate, "")
        Me.TM.SettmHaving(Me.InvoiceDueDate, "")
        Me.TM.SettmNullValue(Me.InvoiceDueDate, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDueDate, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDueDate, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDueDate, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDueDate, True)
        '
        'InvoicePerson
        '
        Me.InvoicePerson.CentryAddNewAllowed = False
        Me.InvoicePerson.CentryAutoFetchDataOnPopup = False
        Me.InvoicePerson.CentryDataObjectType = mdlEnumerators.DataObjectType.Person
        Me.InvoicePerson.CentryEnabledEntry = True
        Me.InvoicePerson.CentryEnabledFinder = True
        Me.InvoicePerson.CentryReadOnly = False
        Me.InvoicePerson.CentryReadOnlyShowLabel = False
        Me.InvoicePerson.CentryRemoveAllowed = True
        Me.InvoicePerson.CentryShowOnlyButton = False
        Me.InvoicePerson.CentryWhere = ""
        Me.InvoicePerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoicePerson.ID = New Long?
        Me.InvoicePerson.IDArray = CType(resources.GetObject("InvoicePerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoicePerson.Location = New System.Drawing.Point(111, 126)
        Me.InvoicePerson.MultiSelect = False
        Me.InvoicePerson.Name = "InvoicePerson"
        Me.InvoicePerson.Size = New System.Drawing.Size(200, 20)
        Me.InvoicePerson.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.InvoicePerson, "ID")
        Me.TM.SettmColumnName(Me.InvoicePerson, "person_id")
        Me.TM.SettmDataFormatString(Me.InvoicePerson, "")
        Me.TM.SettmDataFormatting(Me.InvoicePerson, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoicePerson, "")
        Me.TM.SettmGroupBy(Me.InvoicePerson, "")
        Me.TM.SettmHaving(Me.InvoicePerson, "")
        Me.TM.SettmNullValue(Me.InvoicePerson, "")
        Me.TM.SettmSelectExpression(Me.InvoicePerson, "")
        Me.TM.SettmUseInInsert(Me.InvoicePerson, True)
        Me.TM.SettmUseInSelect(Me.InvoicePerson, True)
        Me.TM.SettmUseInUpdate(Me.InvoicePerson, True)
        '
        'InvoiceReferenceNumber
        '
        Me.InvoiceReferenceNumber.EnterMoveNextControl = True
        Me.InvoiceReferenceNumber.Location = New System.Drawing.Point(448, 74)
        Me.InvoiceReferenceNumber.Name = "InvoiceReferenceNumber"
        Me.InvoiceReferenceNumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.InvoiceReferenceNumber.Properties.Appearance.Options.UseBackColor = True
        Me.InvoiceReferenceNumber.Properties.MaxLength = 200
        Me.InvoiceReferenceNumber.Properties.ReadOnly = True
        Me.InvoiceReferenceNumber.Size = New System.Drawing.Size(200, 20)
        Me.InvoiceReferenceNumber.TabIndex = 6
        Me.TM.SettmBindableProperty(Me.InvoiceReferenceNumber, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceReferenceNumber, "reference_number")
        Me.TM.SettmDataFormatString(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmDefaultValue(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmGroupBy(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmHaving(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmNullValue(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmSelectExpression(Me.InvoiceReferenceNumber, "")
        Me.TM.SettmUseInInsert(Me.InvoiceReferenceNumber, True)
        Me.TM.SettmUseInSelect(Me.InvoiceReferenceNumber, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceReferenceNumber, True)
        '
        'InvoiceCurrency
        '
        Me.InvoiceCurrency.CentryAddNewAllowed = False
        Me.InvoiceCurrency.CentryAutoFetchDataOnPopup = True
        Me.InvoiceCurrency.CentryDataObjectType = mdlEnumerators.DataObjectType.Currency
        Me.InvoiceCurrency.CentryEnabledEntry = True
        Me.InvoiceCurrency.CentryEnabledFinder = True
        Me.InvoiceCurrency.CentryReadOnly = False
        Me.InvoiceCurrency.CentryReadOnlyShowLabel = False
        Me.InvoiceCurrency.CentryRemoveAllowed = True
        Me.InvoiceCurrency.CentryShowOnlyButton = False
        Me.InvoiceCurrency.CentryWhere = ""
        Me.InvoiceCurrency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoiceCurrency.ID = New Long?
        Me.InvoiceCurrency.IDArray = CType(resources.GetObject("InvoiceCurrency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceCurrency.Location = New System.Drawing.Point(448, 100)
        Me.InvoiceCurrency.MultiSelect = False
        Me.InvoiceCurrency.Name = "InvoiceCurrency"
        Me.InvoiceCurrency.Size = New System.Drawing.Size(200, 20)
        Me.InvoiceCurrency.TabIndex = 7
        Me.TM.SettmBindableProperty(Me.InvoiceCurrency, "ID")
        Me.TM.SettmColumnName(Me.InvoiceCurrency, "currency_id")
        Me.TM.SettmDataFormatString(Me.InvoiceCurrency, "")
        Me.TM.SettmDataFormatting(Me.InvoiceCurrency, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceCurrency, "")
        Me.TM.SettmGroupBy(Me.InvoiceCurrency, "")
        Me.TM.SettmHaving(Me.InvoiceCurrency, "")
        Me.TM.SettmNullValue(Me.InvoiceCurrency, "")
        Me.TM.SettmSelectExpression(Me.InvoiceCurrency, "")
        Me.TM.SettmUseInInsert(Me.InvoiceCurrency, True)
        Me.TM.SettmUseInSelect(Me.InvoiceCurrency, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceCurrency, True)
        '
        'InvoiceOrganization
        '
        Me.InvoiceOrganization.CentryAddNewAllowed = False
        Me.InvoiceOrganization.CentryAutoFetchDataOnPopup = True
        Me.InvoiceOrganization.CentryDataObjectType = mdlEnumerators.DataObjectType.Organization
        Me.InvoiceOrganization.CentryEnabledEntry = True
        Me.InvoiceOrganization.CentryEnabledFinder = True
        Me.InvoiceOrganization.CentryReadOnly = False
        Me.InvoiceOrganization.CentryReadOnlyShowLabel = False
        Me.InvoiceOrganization.CentryRemoveAllowed = True
        Me.InvoiceOrganization.CentryShowOnlyButton = False
        Me.InvoiceOrganization.CentryWhere = ""
        Me.InvoiceOrganization.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoiceOrganization.ID = New Long?
        Me.InvoiceOrganization.IDArray = CType(resources.GetObject("InvoiceOrganization.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceOrganization.Location = New System.Drawing.Point(448, 48)
        Me.InvoiceOrganization.MultiSelect = False
        Me.InvoiceOrganization.Name = "InvoiceOrganization"
        Me.InvoiceOrganization.Size = New System.Drawing.Size(200, 20)
        Me.InvoiceOrganization.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.InvoiceOrganization, "ID")
        Me.TM.SettmColumnName(Me.InvoiceOrganization, "organization_id")
        Me.TM.SettmDataFormatString(Me.InvoiceOrganization, "")
        Me.TM.SettmDataFormatting(Me.InvoiceOrganization, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceOrganization, "")
        Me.TM.SettmGroupBy(Me.InvoiceOrganization, "")
        Me.TM.SettmHaving(Me.InvoiceOrganization, "")
        Me.TM.SettmNullValue(Me.InvoiceOrganization, "")
        Me.TM.SettmSelectExpression(Me.InvoiceOrganization, "")
        Me.TM.SettmUseInInsert(Me.InvoiceOrganization, True)
        Me.TM.SettmUseInSelect(Me.InvoiceOrganization, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceOrganization, True)
        '
        'InvoiceDiscount
        '
        Me.InvoiceDiscount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InvoiceDiscount.Location = New System.Drawing.Point(448, 127)
        Me.InvoiceDiscount.Name = "InvoiceDiscount"
        Me.InvoiceDiscount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDiscount.Properties.DisplayFormat.FormatString = "N2"
        Me.InvoiceDiscount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.InvoiceDiscount.Properties.Mask.EditMask = "N2"
        Me.InvoiceDiscount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceDiscount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.InvoiceDiscount.Size = New System.Drawing.Size(150, 20)
        Me.InvoiceDiscount.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.InvoiceDiscount, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceDiscount, "discount")
        Me.TM.SettmDataFormatString(Me.InvoiceDiscount, "")
        Me.TM.SettmDefaultValue(Me.InvoiceDiscount, "0")
        Me.TM.SettmGroupBy(Me.InvoiceDiscount, "")
        Me.TM.SettmHaving(Me.InvoiceDiscount, "")
        Me.TM.SettmNullValue(Me.InvoiceDiscount, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDiscount, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDiscount, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDiscount, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDiscount, True)
        '
        'InvoiceDescription
        '
        Me.InvoiceDescription.Location = New System.Drawing.Point(799, 74)
        Me.InvoiceDescription.Name = "InvoiceDescription"
        Me.InvoiceDescription.Size = New System.Drawing.Size(250, 47)
        Me.InvoiceDescription.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.InvoiceDescription, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceDescription, "description")
        Me.TM.SettmDataFormatString(Me.InvoiceDescription, "")
        Me.TM.SettmDefaultValue(Me.InvoiceDescription, "")
        Me.TM.SettmGroupBy(Me.InvoiceDescription, "")
        Me.TM.SettmHaving(Me.InvoiceDescription, "")
        Me.TM.SettmNullValue(Me.InvoiceDescription, "")
        Me.TM.SettmSelectExpression(Me.InvoiceDescription, "")
        Me.TM.SettmUseInInsert(Me.InvoiceDescription, True)
        Me.TM.SettmUseInSelect(Me.InvoiceDescription, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceDescription, True)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(13, 163)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tab_invoice_items
        Me.XtraTabControl1.Size = New System.Drawing.Size(1359, 227)
        Me.XtraTabControl1.TabIndex = 325
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tab_invoice_items, Me.tab_invoice_documents})
        Me.TM.SettmBindableProperty(Me.XtraTabControl1, "")
        Me.TM.SettmColumnName(Me.XtraTabControl1, "")
        Me.TM.SettmDataFormatString(Me.XtraTabControl1, "")
        Me.TM.SettmDefaultValue(Me.XtraTabControl1, "")
        Me.TM.SettmGroupBy(Me.XtraTabControl1, "")
        Me.TM.SettmHaving(Me.XtraTabControl1, "")
        Me.TM.SettmNullValue(Me.XtraTabControl1, "")
        Me.TM.SettmSelectExpression(Me.XtraTabControl1, "")
        '
        'tab_invoice_items
        '
        Me.tab_invoice_items.Controls.Add(Me.gcItems)
        Me.tab_invoice_items.Name = "tab_invoice_items"
        Me.tab_invoice_items.Size = New System.Drawing.Size(1353, 199)
        Me.tab_invoice_items.Text = "Stavke računa"
        Me.TM.SettmBindableProperty(Me.tab_invoice_items, "")
        Me.TM.SettmColumnName(Me.tab_invoice_items, "")
        Me.TM.SettmDataFormatString(Me.tab_invoice_items, "")
        Me.TM.SettmDefaultValue(Me.tab_invoice_items, "")
        Me.TM.SettmGroupBy(Me.tab_invoice_items, "")
        Me.TM.SettmHaving(Me.tab_invoice_items, "")
        Me.TM.SettmNullValue(Me.tab_invoice_items, "")
        Me.TM.SettmSelectExpression(Me.tab_invoice_items, "")
        '
        'gcItems
        '
        Me.gcItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcItems.Location = New System.Drawing.Point(0, 0)
        Me.gcItems.MainView = Me.gvItems
        Me.gcItems.Name = "gcItems"
        Me.gcItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.lookup_tax, Me.lookup_user, Me.calc_price, Me.calc_quantity, Me.calc_discount, Me.date_invoice_date, Me.spin_position, Me.memo_invoice_name})
        Me.gcItems.Size = New System.Drawing.Size(1353, 199)
        Me.gcItems.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.gcItems, "")
        Me.TM.SettmColumnName(Me.gcItems, "")
        Me.TM.SettmDataFormatString(Me.gcItems, "")
        Me.TM.SettmDefaultValue(Me.gcItems, "")
        Me.TM.SettmGroupBy(Me.gcItems, "")
        Me.TM.SettmHaving(Me.gcItems, "")
        Me.TM.SettmNullValue(Me.gcItems, "")
        Me.TM.SettmSelectExpression(Me.gcItems, "")
        Me.gcItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvItems})
        '
        'gvItems
        '
        Me.gvItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColInvoiceItemId, Me.ColInvoiceItemPosition, Me.ColInvoiceItemDate, Me.ColInvoiceItemName, Me.ColInvoiceItemQuantity, Me.ColInvoiceItemPrice, Me.ColInvoiceItemDiscount, Me.ColInvoiceItemTaxName, Me.ColInvoiceItemTaxAmount, Me.ColInvoiceItemTotalAmount, Me.ColInvoiceItemUser, Me.ColInvoiceOriginalAmount, Me.ColInvoiceDiscountedAmount, Me.ColInvoiceItemCaseNumber, Me.ColInvoiceItemDocumentId})
        Me.gvItems.GridControl = Me.gcItems
        Me.gvItems.Name = "gvItems"
        Me.gvItems.NewItemRowText = "Nova stavka"
        Me.gvItems.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvItems.OptionsCustomization.AllowFilter = False
        Me.gvItems.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvItems.OptionsSelection.MultiSelect = True
        Me.gvItems.OptionsView.ColumnAutoWidth = False
        Me.gvItems.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.gvItems.OptionsView.ShowGroupPanel = False
        Me.gvItems.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColInvoiceItemPosition, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColInvoiceItemId
        '
        Me.ColInvoiceItemId.Caption = "Id"
        Me.ColInvoiceItemId.FieldName = "id"
        Me.ColInvoiceItemId.Name = "ColInvoiceItemId"
        '
        'ColInvoiceItemPosition
        '
        Me.ColInvoiceItemPosition.Caption = "Pozicija"
        Me.ColInvoiceItemPosition.ColumnEdit = Me.spin_position
        Me.ColInvoiceItemPosition.DisplayFormat.FormatString = "f0"
        Me.ColInvoiceItemPosition.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemPosition.FieldName = "position"
        Me.ColInvoiceItemPosition.Name = "ColInvoiceItemPosition"
        Me.ColInvoiceItemPosition.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.ColInvoiceItemPosition.Visible = True
        Me.ColInvoiceItemPosition.VisibleIndex = 0
        '
        'spin_position
        '
        Me.spin_position.AutoHeight = False
        Me.spin_position.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spin_position.DisplayFormat.FormatString = "f0"
        Me.spin_position.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spin_position.IsFloatValue = False
        Me.spin_position.Mask.EditMask = "f0"
        Me.spin_position.Mask.UseMaskAsDisplayFormat = True
        Me.spin_position.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spin_position.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spin_position.Name = "spin_position"
        '
        'ColInvoiceItemDate
        '
        Me.ColInvoiceItemDate.Caption = "Datum"
        Me.ColInvoiceItemDate.ColumnEdit = Me.date_invoice_date
        Me.ColInvoiceItemDate.DisplayFormat.FormatString = "d"
        Me.ColInvoiceItemDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColInvoiceItemDate.FieldName = "item_date"
        Me.ColInvoiceItemDate.Name = "ColInvoiceItemDate"
        Me.ColInvoiceItemDate.Visible = True
        Me.ColInvoiceItemDate.VisibleIndex = 1
        Me.ColInvoiceItemDate.Width = 100
        '
        'date_invoice_date
        '
        Me.date_invoice_date.AutoHeight = False
        Me.date_invoice_date.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date_invoice_date.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date_invoice_date.Name = "date_invoice_date"
        '
        'ColInvoiceItemName
        '
        Me.ColInvoiceItemName.Caption = "Naziv"
        Me.ColInvoiceItemName.ColumnEdit = Me.memo_invoice_name
        Me.ColInvoiceItemName.FieldName = "name"
        Me.ColInvoiceItemName.Name = "ColInvoiceItemName"
        Me.ColInvoiceItemName.Visible = True
        Me.ColInvoiceItemName.VisibleIndex = 2
        Me.ColInvoiceItemName.Width = 100
        '
        'memo_invoice_name
        '
        Me.memo_invoice_name.AutoHeight = False
        Me.memo_invoice_name.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.memo_invoice_name.Name = "memo_invoice_name"
        Me.memo_invoice_name.ShowIcon = False
        '
        'ColInvoiceItemQuantity
        '
        Me.ColInvoiceItemQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemQuantity.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemQuantity.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemQuantity.Caption = "Količina"
        Me.ColInvoiceItemQuantity.ColumnEdit = Me.calc_quantity
        Me.ColInvoiceItemQuantity.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceItemQuantity.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemQuantity.FieldName = "quantity"
        Me.ColInvoiceItemQuantity.Name = "ColInvoiceItemQuantity"
        Me.ColInvoiceItemQuantity.Visible = True
        Me.ColInvoiceItemQuantity.VisibleIndex = 3
        Me.ColInvoiceItemQuantity.Width = 100
        '
        'calc_quantity
        '
        Me.calc_quantity.AutoHeight = False
        Me.calc_quantity.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calc_quantity.DisplayFormat.FormatString = "n2"
        Me.calc_quantity.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_quantity.EditFormat.FormatString = "n2"
        Me.calc_quantity.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_quantity.Mask.EditMask = "n2"
        Me.calc_quantity.Mask.UseMaskAsDisplayFormat = True
        Me.calc_quantity.Name = "calc_quantity"
        '
        'ColInvoiceItemPrice
        '
        Me.ColInvoiceItemPrice.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemPrice.Caption = "Cijena"
        Me.ColInvoiceItemPrice.ColumnEdit = Me.calc_price
        Me.ColInvoiceItemPrice.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceItemPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemPrice.FieldName = "price"
        Me.ColInvoiceItemPrice.Name = "ColInvoiceItemPrice"
        Me.ColInvoiceItemPrice.Visible = True
        Me.ColInvoiceItemPrice.VisibleIndex = 4
        Me.ColInvoiceItemPrice.Width = 100
        '
        'calc_price
        '
        Me.calc_price.AutoHeight = False
        Me.calc_price.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calc_price.DisplayFormat.FormatString = "n2"
        Me.calc_price.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_price.EditFormat.FormatString = "n2"
        Me.calc_price.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_price.Mask.EditMask = "n2"
        Me.calc_price.Mask.UseMaskAsDisplayFormat = True
        Me.calc_price.Name = "calc_price"
        '
        'ColInvoiceItemDiscount
        '
        Me.ColInvoiceItemDiscount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemDiscount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemDiscount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemDiscount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemDiscount.Caption = "Popust %"
        Me.ColInvoiceItemDiscount.ColumnEdit = Me.calc_discount
        Me.ColInvoiceItemDiscount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceItemDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemDiscount.FieldName = "discount"
        Me.ColInvoiceItemDiscount.Name = "ColInvoiceItemDiscount"
        Me.ColInvoiceItemDiscount.Visible = True
        Me.ColInvoiceItemDiscount.VisibleIndex = 6
        Me.ColInvoiceItemDiscount.Width = 100
        '
        'calc_discount
        '
        Me.calc_discount.AutoHeight = False
        Me.calc_discount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calc_discount.DisplayFormat.FormatString = "n2"
        Me.calc_discount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_discount.EditFormat.FormatString = "n2"
        Me.calc_discount.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calc_discount.Mask.EditMask = "n2"
        Me.calc_discount.Mask.UseMaskAsDisplayFormat = True
        Me.calc_discount.Name = "calc_discount"
        '
        'ColInvoiceItemTaxName
        '
        Me.ColInvoiceItemTaxName.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemTaxName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColInvoiceItemTaxName.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemTaxName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColInvoiceItemTaxName.Caption = "Porez"
        Me.ColInvoiceItemTaxName.ColumnEdit = Me.lookup_tax
        Me.ColInvoiceItemTaxName.FieldName = "tax_id"
        Me.ColInvoiceItemTaxName.Name = "ColInvoiceItemTaxName"
        Me.ColInvoiceItemTaxName.Visible = True
        Me.ColInvoiceItemTaxName.VisibleIndex = 8
        Me.ColInvoiceItemTaxName.Width = 100
        '
        'lookup_tax
        '
        Me.lookup_tax.AutoHeight = False
        Me.lookup_tax.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookup_tax.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tax_id", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tax_name", "Naziv"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tax_rate", "Stopa", 20, DevExpress.Utils.FormatType.Numeric, "n2", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.lookup_tax.DisplayMember = "tax_name"
        Me.lookup_tax.Name = "lookup_tax"
        Me.lookup_tax.NullText = ""
        Me.lookup_tax.ValueMember = "tax_id"
        '
        'ColInvoiceItemTaxAmount
        '
        Me.ColInvoiceItemTaxAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemTaxAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemTaxAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemTaxAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemTaxAmount.Caption = "Iznos poreza"
        Me.ColInvoiceItemTaxAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceItemTaxAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemTaxAmount.FieldName = "tax_amount"
        Me.ColInvoiceItemTaxAmount.Name = "ColInvoiceItemTaxAmount"
        Me.ColInvoiceItemTaxAmount.OptionsColumn.AllowEdit = False
        Me.ColInvoiceItemTaxAmount.OptionsColumn.ReadOnly = True
        Me.ColInvoiceItemTaxAmount.Visible = True
        Me.ColInvoiceItemTaxAmount.VisibleIndex = 9
        Me.ColInvoiceItemTaxAmount.Width = 100
        '
        'ColInvoiceItemTotalAmount
        '
        Me.ColInvoiceItemTotalAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceItemTotalAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemTotalAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceItemTotalAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceItemTotalAmount.Caption = "Ukupno"
        Me.ColInvoiceItemTotalAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceItemTotalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceItemTotalAmount.FieldName = "total_amount"
        Me.ColInvoiceItemTotalAmount.Name = "ColInvoiceItemTotalAmount"
        Me.ColInvoiceItemTotalAmount.OptionsColumn.AllowEdit = False
        Me.ColInvoiceItemTotalAmount.OptionsColumn.ReadOnly = True
        Me.ColInvoiceItemTotalAmount.Visible = True
        Me.ColInvoiceItemTotalAmount.VisibleIndex = 10
        Me.ColInvoiceItemTotalAmount.Width = 100
        '
        'ColInvoiceItemUser
        '
        Me.ColInvoiceItemUser.Caption = "Djelatnik"
        Me.ColInvoiceItemUser.ColumnEdit = Me.lookup_user
        Me.ColInvoiceItemUser.FieldName = "user_id"
        Me.ColInvoiceItemUser.Name = "ColInvoiceItemUser"
        Me.ColInvoiceItemUser.Visible = True
        Me.ColInvoiceItemUser.VisibleIndex = 11
        Me.ColInvoiceItemUser.Width = 100
        '
        'lookup_user
        '
        Me.lookup_user.AutoHeight = False
        Me.lookup_user.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookup_user.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("user_id", "Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("username", "username"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("user_display_name", "Naziv")})
        Me.lookup_user.DisplayMember = "user_display_name"
        Me.lookup_user.Name = "lookup_user"
        Me.lookup_user.NullText = ""
        Me.lookup_user.ValueMember = "user_id"
        '
        'ColInvoiceOriginalAmount
        '
        Me.ColInvoiceOriginalAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceOriginalAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOriginalAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceOriginalAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOriginalAmount.Caption = "Iznos"
        Me.ColInvoiceOriginalAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceOriginalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceOriginalAmount.FieldName = "original_amount"
        Me.ColInvoiceOriginalAmount.Name = "ColInvoiceOriginalAmount"
        Me.ColInvoiceOriginalAmount.OptionsColumn.AllowEdit = False
        Me.ColInvoiceOriginalAmount.OptionsColumn.ReadOnly = True
        Me.ColInvoiceOriginalAmount.Visible = True
        Me.ColInvoiceOriginalAmount.VisibleIndex = 5
        Me.ColInvoiceOriginalAmount.Width = 100
        '
        'ColInvoiceDiscountedAmount
        '
        Me.ColInvoiceDiscountedAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceDiscountedAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceDiscountedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceDiscountedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceDiscountedAmount.Caption = "Iznos s popustom"
        Me.ColInvoiceDiscountedAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceDiscountedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceDiscountedAmount.FieldName = "amount"
        Me.ColInvoiceDiscountedAmount.Name = "ColInvoiceDiscountedAmount"
        Me.ColInvoiceDiscountedAmount.OptionsColumn.AllowEdit = False
        Me.ColInvoiceDiscountedAmount.OptionsColumn.ReadOnly = True
        Me.ColInvoiceDiscountedAmount.Visible = True
        Me.ColInvoiceDiscountedAmount.VisibleIndex = 7
        Me.ColInvoiceDiscountedAmount.Width = 100
        '
        'ColInvoiceItemCaseNumber
        '
        Me.ColInvoiceItemCaseNumber.Caption = "Predmet"
        Me.ColInvoiceItemCaseNumber.FieldName = "case_number"
        Me.ColInvoiceItemCaseNumber.Name = "ColInvoiceItemCaseNumber"
        Me.ColInvoiceItemCaseNumber.OptionsColumn.AllowEdit = False
        Me.ColInvoiceItemCaseNumber.OptionsColumn.ReadOnly = True
        Me.ColInvoiceItemCaseNumber.Visible = True
        Me.ColInvoiceItemCaseNumber.VisibleIndex = 12
        Me.ColInvoiceItemCaseNumber.Width = 100
        '
        'ColInvoiceItemDocumentId
        '
        Me.ColInvoiceItemDocumentId.Caption = "Document id"
        Me.ColInvoiceItemDocumentId.FieldName = "document_id"
        Me.ColInvoiceItemDocumentId.Name = "ColInvoiceItemDocumentId"
        Me.ColInvoiceItemDocumentId.OptionsColumn.AllowEdit = False
        Me.ColInvoiceItemDocumentId.OptionsColumn.ReadOnly = True
        '
        'tab_invoice_documents
        '
        Me.tab_invoice_documents.Controls.Add(Me.BC)
        Me.tab_invoice_documents.Name = "tab_invoice_documents"
        Me.tab_invoice_documents.Size = New System.Drawing.Size(1353, 199)
        Me.tab_invoice_documents.Text = "Dokumenti"
        Me.TM.SettmBindableProperty(Me.tab_invoice_documents, "")
        Me.TM.SettmColumnName(Me.tab_invoice_documents, "")
        Me.TM.SettmDataFormatString(Me.tab_invoice_documents, "")
        Me.TM.SettmDefaultValue(Me.tab_invoice_documents, "")
        Me.TM.SettmGroupBy(Me.tab_invoice_documents, "")
        Me.TM.SettmHaving(Me.tab_invoice_documents, "")
        Me.TM.SettmNullValue(Me.tab_invoice_documents, "")
        Me.TM.SettmSelectExpression(Me.tab_invoice_documents, "")
        '
        'BC
        '
        Me.BC.AllowAction = True
        Me.BC.CurrentStatus = Nothing
        Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BC.ExecuteEventOnDoubleClick = False
        Me.BC.Location = New System.Drawing.Point(0, 0)
        Me.BC.Name = "BC"
        Me.BC.NewDocumentType = BrowserControl.eNewDocumentType.ALL
        Me.BC.ParentId = Nothing
        Me.BC.ShowOnlyFolders = False
        Me.BC.Size = New System.Drawing.Size(1353, 199)
        Me.BC.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.BC, "")
        Me.TM.SettmColumnName(Me.BC, "")
        Me.TM.SettmDataFormatString(Me.BC, "")
        Me.TM.SettmDefaultValue(Me.BC, "")
        Me.TM.SettmGroupBy(Me.BC, "")
        Me.TM.SettmHaving(Me.BC, "")
        Me.TM.SettmNullValue(Me.BC, "")
        Me.TM.SettmSelectExpression(Me.BC, "")
        '
        'group_total
        '
        Me.group_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.group_total.Controls.Add(Me.ElreVexLabelControl2)
        Me.group_total.Controls.Add(Me.ElreVexLabelControl1)
        Me.group_total.Controls.Add(Me.lbl_total_tax_amount)
        Me.group_total.Controls.Add(Me.lbl_total_amount)
        Me.group_total.Controls.Add(Me.lbl_total_discounted_amount)
        Me.group_total.Controls.Add(Me.lbl_total_discount_amount)
        Me.group_total.Controls.Add(Me.lbl_total_original_amount)
        Me.group_total.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.group_total.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.group_total.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.group_total.Controls.Add(Me.ElreVexSpaceLabel16)
        Me.group_total.Controls.Add(Me.ElreVexSpaceLabel17)
        Me.group_total.Location = New System.Drawing.Point(14, 396)
        Me.group_total.Name = "group_total"
        Me.group_total.Size = New System.Drawing.Size(300, 160)
        Me.group_total.TabIndex = 326
        Me.group_total.Text = "Ukupno"
        Me.TM.SettmBindableProperty(Me.group_total, "")
        Me.TM.SettmColumnName(Me.group_total, "")
        Me.TM.SettmDataFormatString(Me.group_total, "")
        Me.TM.SettmDefaultValue(Me.group_total, "")
        Me.TM.SettmGroupBy(Me.group_total, "")
        Me.TM.SettmHaving(Me.group_total, "")
        Me.TM.SettmNullValue(Me.group_total, "")
        Me.TM.SettmSelectExpression(Me.group_total, "")
        '
        'lbl_total_tax_amount
        '
        Me.lbl_total_tax_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_tax_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_total_tax_amount.Location = New System.Drawing.Point(120, 83)
        Me.lbl_total_tax_amount.Name = "lbl_total_tax_amount"
        Me.lbl_total_tax_amount.Size = New System.Drawing.Size(158, 13)
        Me.lbl_total_tax_amount.TabIndex = 334
        Me.lbl_total_tax_amount.Text = "0.00"
        Me.TM.SettmBindableProperty(Me.lbl_total_tax_amount, "")
        Me.TM.SettmColumnName(Me.lbl_total_tax_amount, "")
        Me.TM.SettmDataFormatString(Me.lbl_total_tax_amount, "")
        Me.TM.SettmDefaultValue(Me.lbl_total_tax_amount, "")
        Me.TM.SettmGroupBy(Me.lbl_total_tax_amount, "")
        Me.TM.SettmHaving(Me.lbl_total_tax_amount, "")
        Me.TM.SettmNullValue(Me.lbl_total_tax_amount, "")
        Me.TM.SettmSelectExpression(Me.lbl_total_tax_amount, "")
        '
        'lbl_total_amount
        '
        Me.lbl_total_amount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_total_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_total_amount.Location = New System.Drawing.Point(120, 106)
        Me.lbl_total_amount.Name = "lbl_total_amount"
        Me.lbl_total_amount.Size = New System.Drawing.Size(158, 13)
        Me.lbl_total_amount.TabIndex = 332
        Me.lbl_total_amount.Text = "0.00"
        Me.TM.SettmBindableProperty(Me.lbl_total_amount, "")
        Me.TM.SettmColumnName(Me.lbl_total_amount, "")
        Me.TM.SettmDataFormatString(Me.lbl_total_amount, "")
        Me.TM.SettmDefaultValue(Me.lbl_total_amount, "")
        Me.TM.SettmGroupBy(Me.lbl_total_amount, "")
        Me.TM.SettmHaving(Me.lbl_total_amount, "")
        Me.TM.SettmNullValue(Me.lbl_total_amount, "")
        Me.TM.SettmSelectExpression(Me.lbl_total_amount, "")
        '
        'lbl_total_discounted_amount
        '
        Me.lbl_total_discounted_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_discounted_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_total_discounted_amount.Location = New System.Drawing.Point(120, 64)
        Me.lbl_total_discounted_amount.Name = "lbl_total_discounted_amount"
        Me.lbl_total_discounted_amount.Size = New System.Drawing.Size(158, 13)
        Me.lbl_total_discounted_amount.TabIndex = 331
        Me.lbl_total_discounted_amount.Text = "0.00"
        Me.TM.SettmBindableProperty(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmColumnName(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmDataFormatString(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmDefaultValue(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmGroupBy(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmHaving(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmNullValue(Me.lbl_total_discounted_amount, "")
        Me.TM.SettmSelectExpression(Me.lbl_total_discounted_amount, "")
        '
        'lbl_total_discount_amount
        '
        Me.lbl_total_discount_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_discount_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_total_discount_amount.Location = New System.Drawing.Point(120, 43)
        Me.lbl_total_discount_amount.Name = "lbl_total_discount_amount"
        Me.lbl_total_discount_amount.Size = New System.Drawing.Size(158, 13)
        Me.lbl_total_discount_amount.TabIndex = 330
        Me.lbl_total_discount_amount.Text = "0.00"
        Me.TM.SettmBindableProperty(Me.lbl_total_discount_amount, "")
        Me.TM.SettmColumnName(Me.lbl_total_discount_amount, "")
        Me.TM.SettmDataFormatString(Me.lbl_total_discount_amount, "")
        Me.TM.SettmDefaultValue(Me.lbl_total_discount_amount, "")
        Me.TM.SettmGroupBy(Me.lbl_total_discount_amount, "")
        Me.TM.SettmHaving(Me.lbl_total_discount_amount, "")
        Me.TM.SettmNullValue(Me.lbl_total_discount_amount, "")
        Me.TM.SettmSelectExpression(Me.lbl_total_discount_amount, "")
        '
        'lbl_total_original_amount
        '
        Me.lbl_total_original_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_original_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbl_total_original_amount.Location = New System.Drawing.Point(120, 24)
        Me.lbl_total_original_amount.Name = "lbl_total_original_amount"
        Me.lbl_total_original_amount.Size = New System.Drawing.Size(158, 13)
        Me.lbl_total_original_amount.TabIndex = 329
        Me.lbl_total_original_amount.Text = "0.00"
        Me.TM.SettmBindableProperty(Me.lbl_total_original_amount, "")
        Me.TM.SettmColumnName(Me.lbl_total_original_amount, "")
        Me.TM.SettmDataFormatString(Me.lbl_total_original_amount, "")
        Me.TM.SettmDefaultValue(Me.lbl_total_original_amount, "")
        Me.TM.SettmGroupBy(Me.lbl_total_original_amount, "")
        Me.TM.SettmHaving(Me.lbl_total_original_amount, "")
        Me.TM.SettmNullValue(Me.lbl_total_original_amount, "")
        Me.TM.SettmSelectExpression(Me.lbl_total_original_amount, "")
        '
        'group_payments
        '
        Me.group_payments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.group_payments.Controls.Add(Me.gcPayments)
        Me.group_payments.Location = New System.Drawing.Point(320, 396)
        Me.group_payments.Name = "group_payments"
        Me.group_payments.Size = New System.Drawing.Size(300, 160)
        Me.group_payments.TabIndex = 327
        Me.group_payments.Text = "Uplate"
        Me.TM.SettmBindableProperty(Me.group_payments, "")
        Me.TM.SettmColumnName(Me.group_payments, "")
        Me.TM.SettmDataFormatString(Me.group_payments, "")
        Me.TM.SettmDefaultValue(Me.group_payments, "")
        Me.TM.SettmGroupBy(Me.group_payments, "")
        Me.TM.SettmHaving(Me.group_payments, "")
        Me.TM.SettmNullValue(Me.group_payments, "")
        Me.TM.SettmSelectExpression(Me.group_payments, "")
        '
        'gcPayments
        '
        Me.gcPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPayments.Location = New System.Drawing.Point(2, 20)
        Me.gcPayments.MainView = Me.gvPayments
        Me.gcPayments.Name = "gcPayments"
        Me.gcPayments.Size = New System.Drawing.Size(296, 138)
        Me.gcPayments.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.gcPayments, "")
        Me.TM.SettmColumnName(Me.gcPayments, "")
        Me.TM.SettmDataFormatString(Me.gcPayments, "")
        Me.TM.SettmDefaultValue(Me.gcPayments, "")
        Me.TM.SettmGroupBy(Me.gcPayments, "")
        Me.TM.SettmHaving(Me.gcPayments, "")
        Me.TM.SettmNullValue(Me.gcPayments, "")
        Me.TM.SettmSelectExpression(Me.gcPayments, "")
        Me.gcPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPayments})
        '
        'gvPayments
        '
        Me.gvPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColPaymentId, Me.ColPaymentDate, Me.ColPaymentAmount})
        Me.gvPayments.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvPayments.GridControl = Me.gcPayments
        Me.gvPayments.Name = "gvPayments"
        Me.gvPayments.OptionsBehavior.Editable = False
        Me.gvPayments.OptionsBehavior.ReadOnly = True
        Me.gvPayments.OptionsCustomization.AllowFilter = False
        Me.gvPayments.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvPayments.OptionsFilter.AllowFilterEditor = False
        Me.gvPayments.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvPayments.OptionsFilter.AllowMRUFilterList = False
        Me.gvPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvPayments.OptionsSelection.MultiSelect = True
        Me.gvPayments.OptionsView.ShowFooter = True
        Me.gvPayments.OptionsView.ShowGroupPanel = False
        '
        'ColPaymentId
        '
        Me.ColPaymentId.Caption = "Id"
        Me.ColPaymentId.FieldName = "id"
        Me.ColPaymentId.Name = "ColPaymentId"
        '
        'ColPaymentDate
        '
        Me.ColPaymentDate.Caption = "Datum"
        Me.ColPaymentDate.FieldName = "payment_date"
        Me.ColPaymentDate.Name = "ColPaymentDate"
        Me.ColPaymentDate.Visible = True
        Me.ColPaymentDate.VisibleIndex = 0
        '
        'ColPaymentAmount
        '
        Me.ColPaymentAmount.Caption = "Iznos"
        Me.ColPaymentAmount.DisplayFormat.FormatString = "n2"
        Me.ColPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColPaymentAmount.FieldName = "amount"
        Me.ColPaymentAmount.Name = "ColPaymentAmount"
        Me.ColPaymentAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "amount", "{0:n2}")})
        Me.ColPaymentAmount.Visible = True
        Me.ColPaymentAmount.VisibleIndex = 1
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcItems
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1310, 8)
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 21
        Me.TM.SettmBindableProperty(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGridSupportControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGridSupportControl1, "")
        '
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(1160, 529)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(100, 25)
        Me.pb_save.TabIndex = 102
        Me.pb_save.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_save, "")
        Me.TM.SettmColumnName(Me.pb_save, "")
        Me.TM.SettmDataFormatString(Me.pb_save, "")
        Me.TM.SettmDefaultValue(Me.pb_save, "")
        Me.TM.SettmGroupBy(Me.pb_save, "")
        Me.TM.SettmHaving(Me.pb_save, "")
        Me.TM.SettmNullValue(Me.pb_save, "")
        Me.TM.SettmSelectExpression(Me.pb_save, "")
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(1266, 529)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(100, 25)
        Me.pb_cancel.TabIndex = 103
        Me.pb_cancel.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_cancel, "")
        Me.TM.SettmColumnName(Me.pb_cancel, "")
        Me.TM.SettmDataFormatString(Me.pb_cancel, "")
        Me.TM.SettmDefaultValue(Me.pb_cancel, "")
        Me.TM.SettmGroupBy(Me.pb_cancel, "")
        Me.TM.SettmHaving(Me.pb_cancel, "")
        Me.TM.SettmNullValue(Me.pb_cancel, "")
        Me.TM.SettmSelectExpression(Me.pb_cancel, "")
        '
        'ElreVexSimpleButton1
        '
        Me.ElreVexSimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexSimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexSimpleButton1.Image = My.Resources.Resources.save_16
        Me.ElreVexSimpleButton1.Location = New System.Drawing.Point(1034, 529)
        Me.ElreVexSimpleButton1.Name = "ElreVexSimpleButton1"
        Me.ElreVexSimpleButton1.Size = New System.Drawing.Size(120, 25)
        Me.ElreVexSimpleButton1.TabIndex = 101
        Me.ElreVexSimpleButton1.Text = "Spremi i nastavi"
        Me.TM.SettmBindableProperty(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmColumnName(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmGroupBy(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmHaving(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmNullValue(Me.ElreVexSimpleButton1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSimpleButton1, "")
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = New Long?
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(799, 126)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(95, 20)
        Me.UserId.TabIndex = 345
        Me.TM.SettmBindableProperty(Me.UserId, "ID")
        Me.TM.SettmColumnName(Me.UserId, "user_id")
        Me.TM.SettmDataFormatString(Me.UserId, "")
        Me.TM.SettmDataFormatting(Me.UserId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.UserId, "")
        Me.TM.SettmGroupBy(Me.UserId, "")
        Me.TM.SettmHaving(Me.UserId, "")
        Me.TM.SettmNullValue(Me.UserId, "")
        Me.TM.SettmSelectExpression(Me.UserId, "")
        Me.TM.SettmUseInInsert(Me.UserId, True)
        Me.TM.SettmUseInSelect(Me.UserId, True)
        Me.TM.SettmUseInUpdate(Me.UserId, True)
        Me.UserId.Visible = False
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1383, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlTop, "")
        Me.TM.SettmColumnName(Me.barDockControlTop, "")
        Me.TM.SettmDataFormatString(Me.barDockControlTop, "")
        Me.TM.SettmDefaultValue(Me.barDockControlTop, "")
        Me.TM.SettmGroupBy(Me.barDockControlTop, "")
        Me.TM.SettmHaving(Me.barDockControlTop, "")
        Me.TM.SettmNullValue(Me.barDockControlTop, "")
        Me.TM.SettmSelectExpression(Me.barDockControlTop, "")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 561)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1383, 0)
        Me.TM.SettmBindableProperty(Me.barDockControlBottom, "")
        Me.TM.SettmColumnName(Me.barDockControlBottom, "")
        Me.TM.SettmDataFormatString(Me.barDockControlBottom, "")
        Me.TM.SettmDefaultValue(Me.barDockControlBottom, "")
        Me.TM.SettmGroupBy(Me.barDockControlBottom, "")
        Me.TM.SettmHaving(Me.barDockControlBottom, "")
        Me.TM.SettmNullValue(Me.barDockControlBottom, "")
        Me.TM.SettmSelectExpression(Me.barDockControlBottom, "")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 561)
        Me.TM.SettmBindableProperty(Me.barDockControlLeft, "")
        Me.TM.SettmColumnName(Me.barDockControlLeft, "")
        Me.TM.SettmDataFormatString(Me.barDockControlLeft, "")
        Me.TM.SettmDefaultValue(Me.barDockControlLeft, "")
        Me.TM.SettmGroupBy(Me.barDockControlLeft, "")
        Me.TM.SettmHaving(Me.barDockControlLeft, "")
        Me.TM.SettmNullValue(Me.barDockControlLeft, "")
        Me.TM.SettmSelectExpression(Me.barDockControlLeft, "")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1383, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 561)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(1105, 13)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl8.TabIndex = 350
        Me.LabelControl8.Text = "Fiskalizacija"
        Me.TM.SettmBindableProperty(Me.LabelControl8, "")
        Me.TM.SettmColumnName(Me.LabelControl8, "")
        Me.TM.SettmDataFormatString(Me.LabelControl8, "")
        Me.TM.SettmDefaultValue(Me.LabelControl8, "")
        Me.TM.SettmGroupBy(Me.LabelControl8, "")
        Me.TM.SettmHaving(Me.LabelControl8, "")
        Me.TM.SettmNullValue(Me.LabelControl8, "")
        Me.TM.SettmSelectExpression(Me.LabelControl8, "")
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl9.LineVisible = True
        Me.LabelControl9.Location = New System.Drawing.Point(1055, 32)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(310, 13)
        Me.LabelControl9.TabIndex = 351
        Me.TM.SettmBindableProperty(Me.LabelControl9, "")
        Me.TM.SettmColumnName(Me.LabelControl9, "")
        Me.TM.SettmDataFormatString(Me.LabelControl9, "")
        Me.TM.SettmDefaultValue(Me.LabelControl9, "")
        Me.TM.SettmGroupBy(Me.LabelControl9, "")
        Me.TM.SettmHaving(Me.LabelControl9, "")
        Me.TM.SettmNullValue(Me.LabelControl9, "")
        Me.TM.SettmSelectExpression(Me.LabelControl9, "")
        '
        'InvoicePaymentDevice
        '
        Me.InvoicePaymentDevice.CentryAddNewAllowed = False
        Me.InvoicePaymentDevice.CentryAutoFetchDataOnPopup = True
        Me.InvoicePaymentDevice.CentryDataObjectType = mdlEnumerators.DataObjectType.PaymentDevice
        Me.InvoicePaymentDevice.CentryEnabledEntry = True
        Me.InvoicePaymentDevice.CentryEnabledFinder = True
        Me.InvoicePaymentDevice.CentryReadOnly = False
        Me.InvoicePaymentDevice.CentryReadOnlyShowLabel = False
        Me.InvoicePaymentDevice.CentryRemoveAllowed = True
        Me.InvoicePaymentDevice.CentryShowOnlyButton = False
        Me.InvoicePaymentDevice.CentryWhere = ""
        Me.InvoicePaymentDevice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoicePaymentDevice.ID = New Long?
        Me.InvoicePaymentDevice.IDArray = CType(resources.GetObject("InvoicePaymentDevice.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoicePaymentDevice.Location = New System.Drawing.Point(1217, 48)
        Me.InvoicePaymentDevice.MultiSelect = False
        Me.InvoicePaymentDevice.Name = "InvoicePaymentDevice"
        Me.InvoicePaymentDevice.Size = New System.Drawing.Size(150, 20)
        Me.InvoicePaymentDevice.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.InvoicePaymentDevice, "ID")
        Me.TM.SettmColumnName(Me.InvoicePaymentDevice, "payment_device_id")
        Me.TM.SettmDataFormatString(Me.InvoicePaymentDevice, "")
        Me.TM.SettmDataFormatting(Me.InvoicePaymentDevice, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoicePaymentDevice, "")
        Me.TM.SettmGroupBy(Me.InvoicePaymentDevice, "")
        Me.TM.SettmHaving(Me.InvoicePaymentDevice, "")
        Me.TM.SettmNullValue(Me.InvoicePaymentDevice, "")
        Me.TM.SettmSelectExpression(Me.InvoicePaymentDevice, "")
        Me.TM.SettmUseInInsert(Me.InvoicePaymentDevice, True)
        Me.TM.SettmUseInSelect(Me.InvoicePaymentDevice, True)
        Me.TM.SettmUseInUpdate(Me.InvoicePaymentDevice, True)
        '
        'InvoiceBusinessSpace
        '
        Me.InvoiceBusinessSpace.CentryAddNewAllowed = False
        Me.InvoiceBusinessSpace.CentryAutoFetchDataOnPopup = True
        Me.InvoiceBusinessSpace.CentryDataObjectType = mdlEnumerators.DataObjectType.BusinessSpace
        Me.InvoiceBusinessSpace.CentryEnabledEntry = True
        Me.InvoiceBusinessSpace.CentryEnabledFinder = True
        Me.InvoiceBusinessSpace.CentryReadOnly = False
        Me.InvoiceBusinessSpace.CentryReadOnlyShowLabel = False
        Me.InvoiceBusinessSpace.CentryRemoveAllowed = True
        Me.InvoiceBusinessSpace.CentryShowOnlyButton = False
        Me.InvoiceBusinessSpace.CentryWhere = ""
        Me.InvoiceBusinessSpace.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoiceBusinessSpace.ID = New Long?
        Me.InvoiceBusinessSpace.IDArray = CType(resources.GetObject("InvoiceBusinessSpace.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceBusinessSpace.Location = New System.Drawing.Point(1217, 74)
        Me.InvoiceBusinessSpace.MultiSelect = False
        Me.InvoiceBusinessSpace.Name = "InvoiceBusinessSpace"
        Me.InvoiceBusinessSpace.Size = New System.Drawing.Size(150, 20)
        Me.InvoiceBusinessSpace.TabIndex = 12
        Me.TM.SettmBindableProperty(Me.InvoiceBusinessSpace, "ID")
        Me.TM.SettmColumnName(Me.InvoiceBusinessSpace, "business_space_id")
        Me.TM.SettmDataFormatString(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmDataFormatting(Me.InvoiceBusinessSpace, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmGroupBy(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmHaving(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmNullValue(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmSelectExpression(Me.InvoiceBusinessSpace, "")
        Me.TM.SettmUseInInsert(Me.InvoiceBusinessSpace, True)
        Me.TM.SettmUseInSelect(Me.InvoiceBusinessSpace, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceBusinessSpace, True)
        '
        'InvoicePaymentType
        '
        Me.InvoicePaymentType.CentryAddNewAllowed = False
        Me.InvoicePaymentType.CentryAutoFetchDataOnPopup = True
        Me.InvoicePaymentType.CentryDataObjectType = mdlEnumerators.DataObjectType.PaymentType
        Me.InvoicePaymentType.CentryEnabledEntry = True
        Me.InvoicePaymentType.CentryEnabledFinder = True
        Me.InvoicePaymentType.CentryReadOnly = False
        Me.InvoicePaymentType.CentryReadOnlyShowLabel = False
        Me.InvoicePaymentType.CentryRemoveAllowed = True
        Me.InvoicePaymentType.CentryShowOnlyButton = False
        Me.InvoicePaymentType.CentryWhere = ""
        Me.InvoicePaymentType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoicePaymentType.ID = New Long?
        Me.InvoicePaymentType.IDArray = CType(resources.GetObject("InvoicePaymentType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoicePaymentType.Location = New System.Drawing.Point(799, 48)
        Me.InvoicePaymentType.MultiSelect = False
        Me.InvoicePaymentType.Name = "InvoicePaymentType"
        Me.InvoicePaymentType.Size = New System.Drawing.Size(150, 20)
        Me.InvoicePaymentType.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.InvoicePaymentType, "ID")
        Me.TM.SettmColumnName(Me.InvoicePaymentType, "payment_type_id")
        Me.TM.SettmDataFormatString(Me.InvoicePaymentType, "")
        Me.TM.SettmDataFormatting(Me.InvoicePaymentType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoicePaymentType, "")
        Me.TM.SettmGroupBy(Me.InvoicePaymentType, "")
        Me.TM.SettmHaving(Me.InvoicePaymentType, "")
        Me.TM.SettmNullValue(Me.InvoicePaymentType, "")
        Me.TM.SettmSelectExpression(Me.InvoicePaymentType, "")
        Me.TM.SettmUseInInsert(Me.InvoicePaymentType, True)
        Me.TM.SettmUseInSelect(Me.InvoicePaymentType, True)
        Me.TM.SettmUseInUpdate(Me.InvoicePaymentType, True)
        '
        'ElreVexSpaceLabel7
        '
        Me.ElreVexSpaceLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel7.FillEmptySpace = True
        Me.ElreVexSpaceLabel7.Location = New System.Drawing.Point(687, 51)
        Me.ElreVexSpaceLabel7.Name = "ElreVexSpaceLabel7"
        Me.ElreVexSpaceLabel7.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel7.TabIndex = 355
        Me.ElreVexSpaceLabel7.Text = "Način plaćanja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel7, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel7, "")
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(1105, 52)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 356
        Me.ElreVexSpaceLabel11.Text = "Napl. uređaj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(1105, 77)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(106, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 357
        Me.ElreVexSpaceLabel12.Text = "Posl. prostor"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'popupMenuItem
        '
        Me.popupMenuItem.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_item_delete)})
        Me.popupMenuItem.Manager = Me.BM
        Me.popupMenuItem.Name = "popupMenuItem"
        '
        'pb_item_delete
        '
        Me.pb_item_delete.Caption = "Makni iz računa"
        Me.pb_item_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_item_delete.Id = 0
        Me.pb_item_delete.Name = "pb_item_delete"
        '
        'BM
        '
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_item_delete})
        Me.BM.MaxItemId = 1
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(5, 24)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 304
        Me.ElreVexSpaceLabel13.Text = "Iznos"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(5, 43)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 304
        Me.ElreVexSpaceLabel14.Text = "Popust"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        '
        'ElreVexSpaceLabel15
        '
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.ElreVexSpaceLabel15.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(7, 64)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 304
        Me.ElreVexSpaceLabel15.Text = "Iznos s popustom"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel15, "")
        '
        'ElreVexSpaceLabel16
        '
        Me.ElreVexSpaceLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel16.FillEmptySpace = True
        Me.ElreVexSpaceLabel16.Location = New System.Drawing.Point(7, 83)
        Me.ElreVexSpaceLabel16.Name = "ElreVexSpaceLabel16"
        Me.ElreVexSpaceLabel16.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel16.TabIndex = 304
        Me.ElreVexSpaceLabel16.Text = "Porez"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel16, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel16, "")
        '
        'ElreVexSpaceLabel17
        '
        Me.ElreVexSpaceLabel17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel17.FillEmptySpace = True
        Me.ElreVexSpaceLabel17.Location = New System.Drawing.Point(7, 106)
        Me.ElreVexSpaceLabel17.Name = "ElreVexSpaceLabel17"
        Me.ElreVexSpaceLabel17.Size = New System.Drawing.Size(109, 13)
        Me.ElreVexSpaceLabel17.TabIndex = 304
        Me.ElreVexSpaceLabel17.Text = "Ukupno"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel17, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel17, "")
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexLabelControl1.LineColor = System.Drawing.Color.Silver
        Me.ElreVexLabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.ElreVexLabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.ElreVexLabelControl1.LineVisible = True
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(7, 56)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(271, 10)
        Me.ElreVexLabelControl1.TabIndex = 362
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexLabelControl2.LineColor = System.Drawing.Color.Silver
        Me.ElreVexLabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.ElreVexLabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.ElreVexLabelControl2.LineVisible = True
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(7, 96)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(271, 10)
        Me.ElreVexLabelControl2.TabIndex = 362
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'frmInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(1383, 561)
        Me.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.Controls.Add(Me.ElreVexSpaceLabel7)
        Me.Controls.Add(Me.InvoicePaymentType)
        Me.Controls.Add(Me.InvoiceBusinessSpace)
        Me.Controls.Add(Me.InvoicePaymentDevice)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.ElreVexSimpleButton1)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.Controls.Add(Me.group_payments)
        Me.Controls.Add(Me.group_total)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.InvoiceDescription)
        Me.Controls.Add(Me.InvoiceDiscount)
        Me.Controls.Add(Me.InvoiceOrganization)
        Me.Controls.Add(Me.InvoiceCurrency)
        Me.Controls.Add(Me.InvoiceReferenceNumber)
        Me.Controls.Add(Me.InvoicePerson)
        Me.Controls.Add(Me.InvoiceDueDate)
        Me.Controls.Add(Me.InvoiceDate)
        Me.Controls.Add(Me.InvoiceNumber)
        Me.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmInvoice"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Račun"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.InvoiceNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceReferenceNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tab_invoice_items.ResumeLayout(False)
        CType(Me.gcItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spin_position, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date_invoice_date.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date_invoice_date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memo_invoice_name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calc_quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calc_price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calc_discount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookup_tax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookup_user, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_invoice_documents.ResumeLayout(False)
        CType(Me.group_total, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_total.ResumeLayout(False)
        CType(Me.group_payments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_payments.ResumeLayout(False)
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupMenuItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
