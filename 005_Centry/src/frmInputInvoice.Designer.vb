<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInputInvoice))
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.groupPayments = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.GridPayments = New ObdaBex.Workspace.ElreVexGridControl()
        Me.ViewPayments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColPaymentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.groupDocuments = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.BC = New BrowserControl()
        Me.pb_cancel = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_save = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.txtInvoiceNumber = New ObdaBex.Workspace.ElreVexTextEdit()
        Me.InvoiceDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceDueDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel5 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceDescription = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceTotalAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.ElreVexSpaceLabel9 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceTax = New DevExpress.XtraEditors.SpinEdit()
        Me.ElreVexSpaceLabel10 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.ElreVexSpaceLabel11 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceTaxable = New DevExpress.XtraEditors.SpinEdit()
        Me.ElreVexSpaceLabel12 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel13 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoicePaidAmount = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel14 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceUnpaidAmount = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexSpaceLabel15 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.InvoiceNonTaxable = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexGroupControl1 = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.InvoiceCurrency = New ChooserControl()
        Me.InvoicePerson = New ChooserControl()
        Me.InvoiceType = New ChooserControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.UserId = New ChooserControl()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.pb_menu_payment_add = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_payment_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_menu_payment_delete = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.groupPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPayments.SuspendLayout()
        CType(Me.GridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDocuments.SuspendLayout()
        CType(Me.txtInvoiceNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceTax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceTaxable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexGroupControl1.SuspendLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TM.TableViewName = "input_invoice_head"
        '
        'groupPayments
        '
        Me.groupPayments.Controls.Add(Me.GridPayments)
        Me.groupPayments.Controls.Add(Me.StandaloneBarDockControl1)
        Me.groupPayments.Enabled = False
        Me.groupPayments.Location = New System.Drawing.Point(476, 7)
        Me.groupPayments.Name = "groupPayments"
        Me.groupPayments.Size = New System.Drawing.Size(301, 192)
        Me.groupPayments.TabIndex = 1
        Me.groupPayments.Text = "Uplate"
        Me.TM.SettmBindableProperty(Me.groupPayments, "")
        Me.TM.SettmColumnName(Me.groupPayments, "")
        Me.TM.SettmDataFormatString(Me.groupPayments, "")
        Me.TM.SettmDefaultValue(Me.groupPayments, "")
        Me.TM.SettmGroupBy(Me.groupPayments, "")
        Me.TM.SettmHaving(Me.groupPayments, "")
        Me.TM.SettmNullValue(Me.groupPayments, "")
        Me.TM.SettmSelectExpression(Me.groupPayments, "")
        '
        'GridPayments
        '
        Me.GridPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPayments.Location = New System.Drawing.Point(2, 43)
        Me.GridPayments.MainView = Me.ViewPayments
        Me.GridPayments.Name = "GridPayments"
        Me.GridPayments.Size = New System.Drawing.Size(297, 147)
        Me.GridPayments.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.GridPayments, "")
        Me.TM.SettmColumnName(Me.GridPayments, "")
        Me.TM.SettmDataFormatString(Me.GridPayments, "")
        Me.TM.SettmDefaultValue(Me.GridPayments, "")
        Me.TM.SettmGroupBy(Me.GridPayments, "")
        Me.TM.SettmHaving(Me.GridPayments, "")
        Me.TM.SettmNullValue(Me.GridPayments, "")
        Me.TM.SettmSelectExpression(Me.GridPayments, "")
        Me.GridPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewPayments})
        '
        'ViewPayments
        '
        Me.ViewPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColPaymentId, Me.ColPaymentDate, Me.ColPaymentAmount})
        Me.ViewPayments.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewPayments.GridControl = Me.GridPayments
        Me.ViewPayments.Name = "ViewPayments"
        Me.ViewPayments.OptionsBehavior.Editable = False
        Me.ViewPayments.OptionsBehavior.ReadOnly = True
        Me.ViewPayments.OptionsCustomization.AllowFilter = False
        Me.ViewPayments.OptionsFilter.AllowColumnMRUFilterList = False
        Me.ViewPayments.OptionsFilter.AllowFilterEditor = False
        Me.ViewPayments.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.ViewPayments.OptionsFilter.AllowMRUFilterList = False
        Me.ViewPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewPayments.OptionsView.ShowGroupPanel = False
        Me.ViewPayments.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColPaymentDate, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        Me.ColPaymentAmount.DisplayFormat.FormatString = "N2"
        Me.ColPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColPaymentAmount.FieldName = "amount"
        Me.ColPaymentAmount.Name = "ColPaymentAmount"
        Me.ColPaymentAmount.Visible = True
        Me.ColPaymentAmount.VisibleIndex = 1
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 20)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(297, 23)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        Me.TM.SettmBindableProperty(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmColumnName(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDataFormatString(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmDefaultValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmGroupBy(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmHaving(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmNullValue(Me.StandaloneBarDockControl1, "")
        Me.TM.SettmSelectExpression(Me.StandaloneBarDockControl1, "")
        '
        'groupDocuments
        '
        Me.groupDocuments.Controls.Add(Me.BC)
        Me.groupDocuments.Enabled = False
        Me.groupDocuments.Location = New System.Drawing.Point(476, 203)
        Me.groupDocuments.Name = "groupDocuments"
        Me.groupDocuments.Size = New System.Drawing.Size(301, 217)
        Me.groupDocuments.TabIndex = 2
        Me.groupDocuments.Text = "Dokumenti"
        Me.TM.SettmBindableProperty(Me.groupDocuments, "")
        Me.TM.SettmColumnName(Me.groupDocuments, "")
        Me.TM.SettmDataFormatString(Me.groupDocuments, "")
        Me.TM.SettmDefaultValue(Me.groupDocuments, "")
        Me.TM.SettmGroupBy(Me.groupDocuments, "")
        Me.TM.SettmHaving(Me.groupDocuments, "")
        Me.TM.SettmNullValue(Me.groupDocuments, "")
        Me.TM.SettmSelectExpression(Me.groupDocuments, "")
        '
        'BC
        '
        Me.BC.AllowAction = True
        Me.BC.CurrentStatus = Nothing
        Me.BC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BC.ExecuteEventOnDoubleClick = False
        Me.BC.Location = New System.Drawing.Point(2, 20)
        Me.BC.Name = "BC"
        Me.BC.NewDocumentType = BrowserControl.eNewDocumentType.ALL
        Me.BC.ShowOnlyFolders = False
        Me.BC.Size = New System.Drawing.Size(297, 195)
        Me.BC.TabIndex = 20
        Me.TM.SettmBindableProperty(Me.BC, "")
        Me.TM.SettmColumnName(Me.BC, "")
        Me.TM.SettmDataFormatString(Me.BC, "")
        Me.TM.SettmDefaultValue(Me.BC, "")
        Me.TM.SettmGroupBy(Me.BC, "")
        Me.TM.SettmHaving(Me.BC, "")
        Me.TM.SettmNullValue(Me.BC, "")
        Me.TM.SettmSelectExpression(Me.BC, "")
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_cancel.Image = My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(700, 429)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 102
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
        'pb_save
        '
        Me.pb_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_save.Image = My.Resources.Resources.save_16
        Me.pb_save.Location = New System.Drawing.Point(619, 429)
        Me.pb_save.Name = "pb_save"
        Me.pb_save.Size = New System.Drawing.Size(75, 23)
        Me.pb_save.TabIndex = 101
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
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(10, 30)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 303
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
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.EnterMoveNextControl = True
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(88, 27)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtInvoiceNumber.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceNumber.Properties.MaxLength = 200
        Me.txtInvoiceNumber.Properties.ReadOnly = True
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(372, 20)
        Me.txtInvoiceNumber.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.txtInvoiceNumber, "EditValue")
        Me.TM.SettmColumnName(Me.txtInvoiceNumber, "invoice_number")
        Me.TM.SettmDataFormatString(Me.txtInvoiceNumber, "")
        Me.TM.SettmDefaultValue(Me.txtInvoiceNumber, "")
        Me.TM.SettmGroupBy(Me.txtInvoiceNumber, "")
        Me.TM.SettmHaving(Me.txtInvoiceNumber, "")
        Me.TM.SettmNullValue(Me.txtInvoiceNumber, "")
        Me.TM.SettmSelectExpression(Me.txtInvoiceNumber, "")
        Me.TM.SettmUseInInsert(Me.txtInvoiceNumber, True)
        Me.TM.SettmUseInSelect(Me.txtInvoiceNumber, True)
        Me.TM.SettmUseInUpdate(Me.txtInvoiceNumber, True)
        '
        'InvoiceDate
        '
        Me.InvoiceDate.EditValue = Nothing
        Me.InvoiceDate.Location = New System.Drawing.Point(88, 53)
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.InvoiceDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceDate.Size = New System.Drawing.Size(135, 20)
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
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(10, 56)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 307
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
        'InvoiceDueDate
        '
        Me.InvoiceDueDate.EditValue = Nothing
        Me.InvoiceDueDate.Location = New System.Drawing.Point(89, 79)
        Me.InvoiceDueDate.Name = "InvoiceDueDate"
        Me.InvoiceDueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.InvoiceDueDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceDueDate.Size = New System.Drawing.Size(135, 20)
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
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(10, 82)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 309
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
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(10, 109)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(72, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 311
        Me.ElreVexSpaceLabel4.Text = "Vrsta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'ElreVexSpaceLabel5
        '
        Me.ElreVexSpaceLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel5.FillEmptySpace = True
        Me.ElreVexSpaceLabel5.Location = New System.Drawing.Point(10, 135)
        Me.ElreVexSpaceLabel5.Name = "ElreVexSpaceLabel5"
        Me.ElreVexSpaceLabel5.Size = New System.Drawing.Size(73, 13)
        Me.ElreVexSpaceLabel5.TabIndex = 313
        Me.ElreVexSpaceLabel5.Text = "Pošiljatelj"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel5, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel5, "")
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(10, 159)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(73, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 314
        Me.ElreVexSpaceLabel6.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'InvoiceDescription
        '
        Me.InvoiceDescription.Location = New System.Drawing.Point(89, 157)
        Me.InvoiceDescription.Name = "InvoiceDescription"
        Me.InvoiceDescription.Size = New System.Drawing.Size(371, 39)
        Me.InvoiceDescription.TabIndex = 6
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
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(10, 227)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 320
        Me.ElreVexSpaceLabel8.Text = "Valuta"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'InvoiceTotalAmount
        '
        Me.InvoiceTotalAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InvoiceTotalAmount.Location = New System.Drawing.Point(133, 265)
        Me.InvoiceTotalAmount.Name = "InvoiceTotalAmount"
        Me.InvoiceTotalAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceTotalAmount.Properties.DisplayFormat.FormatString = "N2"
        Me.InvoiceTotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.InvoiceTotalAmount.Properties.Mask.EditMask = "N2"
        Me.InvoiceTotalAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceTotalAmount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.InvoiceTotalAmount.Size = New System.Drawing.Size(135, 20)
        Me.InvoiceTotalAmount.TabIndex = 8
        Me.TM.SettmBindableProperty(Me.InvoiceTotalAmount, "")
        Me.TM.SettmColumnName(Me.InvoiceTotalAmount, "")
        Me.TM.SettmDataFormatString(Me.InvoiceTotalAmount, "")
        Me.TM.SettmDefaultValue(Me.InvoiceTotalAmount, "0")
        Me.TM.SettmGroupBy(Me.InvoiceTotalAmount, "")
        Me.TM.SettmHaving(Me.InvoiceTotalAmount, "")
        Me.TM.SettmNullValue(Me.InvoiceTotalAmount, "")
        Me.TM.SettmSelectExpression(Me.InvoiceTotalAmount, "")
        '
        'ElreVexSpaceLabel9
        '
        Me.ElreVexSpaceLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel9.FillEmptySpace = True
        Me.ElreVexSpaceLabel9.Location = New System.Drawing.Point(10, 268)
        Me.ElreVexSpaceLabel9.Name = "ElreVexSpaceLabel9"
        Me.ElreVexSpaceLabel9.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel9.TabIndex = 323
        Me.ElreVexSpaceLabel9.Text = "Ukupno"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel9, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel9, "")
        '
        'InvoiceTax
        '
        Me.InvoiceTax.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InvoiceTax.Location = New System.Drawing.Point(133, 291)
        Me.InvoiceTax.Name = "InvoiceTax"
        Me.InvoiceTax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceTax.Properties.DisplayFormat.FormatString = "N2"
        Me.InvoiceTax.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.InvoiceTax.Properties.Mask.EditMask = "N2"
        Me.InvoiceTax.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceTax.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.InvoiceTax.Size = New System.Drawing.Size(135, 20)
        Me.InvoiceTax.TabIndex = 9
        Me.TM.SettmBindableProperty(Me.InvoiceTax, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceTax, "tax_amount")
        Me.TM.SettmDataFormatString(Me.InvoiceTax, "")
        Me.TM.SettmDefaultValue(Me.InvoiceTax, "0")
        Me.TM.SettmGroupBy(Me.InvoiceTax, "")
        Me.TM.SettmHaving(Me.InvoiceTax, "")
        Me.TM.SettmNullValue(Me.InvoiceTax, "")
        Me.TM.SettmSelectExpression(Me.InvoiceTax, "")
        Me.TM.SettmUseInInsert(Me.InvoiceTax, True)
        Me.TM.SettmUseInSelect(Me.InvoiceTax, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceTax, True)
        '
        'ElreVexSpaceLabel10
        '
        Me.ElreVexSpaceLabel10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel10.FillEmptySpace = True
        Me.ElreVexSpaceLabel10.Location = New System.Drawing.Point(10, 294)
        Me.ElreVexSpaceLabel10.Name = "ElreVexSpaceLabel10"
        Me.ElreVexSpaceLabel10.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel10.TabIndex = 325
        Me.ElreVexSpaceLabel10.Text = "Porez"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel10, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel10, "")
        '
        'InvoiceAmount
        '
        Me.InvoiceAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InvoiceAmount.Location = New System.Drawing.Point(133, 317)
        Me.InvoiceAmount.Name = "InvoiceAmount"
        Me.InvoiceAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceAmount.Properties.DisplayFormat.FormatString = "N2"
        Me.InvoiceAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.InvoiceAmount.Properties.Mask.EditMask = "N2"
        Me.InvoiceAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceAmount.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.InvoiceAmount.Size = New System.Drawing.Size(135, 20)
        Me.InvoiceAmount.TabIndex = 10
        Me.TM.SettmBindableProperty(Me.InvoiceAmount, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceAmount, "amount")
        Me.TM.SettmDataFormatString(Me.InvoiceAmount, "")
        Me.TM.SettmDefaultValue(Me.InvoiceAmount, "0")
        Me.TM.SettmGroupBy(Me.InvoiceAmount, "")
        Me.TM.SettmHaving(Me.InvoiceAmount, "")
        Me.TM.SettmNullValue(Me.InvoiceAmount, "")
        Me.TM.SettmSelectExpression(Me.InvoiceAmount, "")
        Me.TM.SettmUseInInsert(Me.InvoiceAmount, True)
        Me.TM.SettmUseInSelect(Me.InvoiceAmount, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceAmount, True)
        '
        'ElreVexSpaceLabel11
        '
        Me.ElreVexSpaceLabel11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel11.FillEmptySpace = True
        Me.ElreVexSpaceLabel11.Location = New System.Drawing.Point(10, 320)
        Me.ElreVexSpaceLabel11.Name = "ElreVexSpaceLabel11"
        Me.ElreVexSpaceLabel11.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel11.TabIndex = 327
        Me.ElreVexSpaceLabel11.Text = "Iznos (bez poreza)"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel11, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel11, "")
        '
        'InvoiceTaxable
        '
        Me.InvoiceTaxable.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InvoiceTaxable.Location = New System.Drawing.Point(133, 343)
        Me.InvoiceTaxable.Name = "InvoiceTaxable"
        Me.InvoiceTaxable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceTaxable.Properties.DisplayFormat.FormatString = "N2"
        Me.InvoiceTaxable.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.InvoiceTaxable.Properties.Mask.EditMask = "N2"
        Me.InvoiceTaxable.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.InvoiceTaxable.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.InvoiceTaxable.Size = New System.Drawing.Size(135, 20)
        Me.InvoiceTaxable.TabIndex = 11
        Me.TM.SettmBindableProperty(Me.InvoiceTaxable, "EditValue")
        Me.TM.SettmColumnName(Me.InvoiceTaxable, "taxable")
        Me.TM.SettmDataFormatString(Me.InvoiceTaxable, "")
        Me.TM.SettmDefaultValue(Me.InvoiceTaxable, "0")
        Me.TM.SettmGroupBy(Me.InvoiceTaxable, "")
        Me.TM.SettmHaving(Me.InvoiceTaxable, "")
        Me.TM.SettmNullValue(Me.InvoiceTaxable, "")
        Me.TM.SettmSelectExpression(Me.InvoiceTaxable, "")
        Me.TM.SettmUseInInsert(Me.InvoiceTaxable, True)
        Me.TM.SettmUseInSelect(Me.InvoiceTaxable, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceTaxable, True)
        '
        'ElreVexSpaceLabel12
        '
        Me.ElreVexSpaceLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel12.FillEmptySpace = True
        Me.ElreVexSpaceLabel12.Location = New System.Drawing.Point(10, 346)
        Me.ElreVexSpaceLabel12.Name = "ElreVexSpaceLabel12"
        Me.ElreVexSpaceLabel12.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel12.TabIndex = 329
        Me.ElreVexSpaceLabel12.Text = "Oporezivo"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel12, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel12, "")
        '
        'ElreVexSpaceLabel13
        '
        Me.ElreVexSpaceLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel13.FillEmptySpace = True
        Me.ElreVexSpaceLabel13.Location = New System.Drawing.Point(10, 370)
        Me.ElreVexSpaceLabel13.Name = "ElreVexSpaceLabel13"
        Me.ElreVexSpaceLabel13.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel13.TabIndex = 330
        Me.ElreVexSpaceLabel13.Text = "Uplaćeno"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel13, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel13, "")
        '
        'InvoicePaidAmount
        '
        Me.InvoicePaidAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoicePaidAmount.Location = New System.Drawing.Point(133, 370)
        Me.InvoicePaidAmount.Name = "InvoicePaidAmount"
        Me.InvoicePaidAmount.Size = New System.Drawing.Size(24, 13)
        Me.InvoicePaidAmount.TabIndex = 331
        Me.InvoicePaidAmount.Text = "0,00"
        Me.TM.SettmBindableProperty(Me.InvoicePaidAmount, "")
        Me.TM.SettmColumnName(Me.InvoicePaidAmount, "")
        Me.TM.SettmDataFormatString(Me.InvoicePaidAmount, "")
        Me.TM.SettmDefaultValue(Me.InvoicePaidAmount, "")
        Me.TM.SettmGroupBy(Me.InvoicePaidAmount, "")
        Me.TM.SettmHaving(Me.InvoicePaidAmount, "")
        Me.TM.SettmNullValue(Me.InvoicePaidAmount, "")
        Me.TM.SettmSelectExpression(Me.InvoicePaidAmount, "")
        '
        'ElreVexSpaceLabel14
        '
        Me.ElreVexSpaceLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel14.FillEmptySpace = True
        Me.ElreVexSpaceLabel14.Location = New System.Drawing.Point(10, 393)
        Me.ElreVexSpaceLabel14.Name = "ElreVexSpaceLabel14"
        Me.ElreVexSpaceLabel14.Size = New System.Drawing.Size(117, 13)
        Me.ElreVexSpaceLabel14.TabIndex = 332
        Me.ElreVexSpaceLabel14.Text = "Preostalo"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel14, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel14, "")
        '
        'InvoiceUnpaidAmount
        '
        Me.InvoiceUnpaidAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InvoiceUnpaidAmount.Location = New System.Drawing.Point(133, 393)
        Me.InvoiceUnpaidAmount.Name = "InvoiceUnpaidAmount"
        Me.InvoiceUnpaidAmount.Size = New System.Drawing.Size(24, 13)
        Me.InvoiceUnpaidAmount.TabIndex = 333
        Me.InvoiceUnpaidAmount.Text = "0,00"
        Me.TM.SettmBindableProperty(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmColumnName(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmDataFormatString(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmDefaultValue(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmGroupBy(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmHaving(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmNullValue(Me.InvoiceUnpaidAmount, "")
        Me.TM.SettmSelectExpression(Me.InvoiceUnpaidAmount, "")
        '
        'ElreVexSpaceLabel15
        '
        Me.ElreVexSpaceLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.ElreVexSpaceLabel15.FillEmptySpace = True
        Me.ElreVexSpaceLabel15.Location = New System.Drawing.Point(274, 346)
        Me.ElreVexSpaceLabel15.Name = "ElreVexSpaceLabel15"
        Me.ElreVexSpaceLabel15.Size = New System.Drawing.Size(99, 13)
        Me.ElreVexSpaceLabel15.TabIndex = 334
        Me.ElreVexSpaceLabel15.Text = "Neoporezivo"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel15, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel15, "")
        '
        'InvoiceNonTaxable
        '
        Me.InvoiceNonTaxable.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InvoiceNonTaxable.Location = New System.Drawing.Point(379, 346)
        Me.InvoiceNonTaxable.Name = "InvoiceNonTaxable"
        Me.InvoiceNonTaxable.Size = New System.Drawing.Size(81, 13)
        Me.InvoiceNonTaxable.TabIndex = 335
        Me.InvoiceNonTaxable.Text = "0,00"
        Me.TM.SettmBindableProperty(Me.InvoiceNonTaxable, "")
        Me.TM.SettmColumnName(Me.InvoiceNonTaxable, "")
        Me.TM.SettmDataFormatString(Me.InvoiceNonTaxable, "")
        Me.TM.SettmDefaultValue(Me.InvoiceNonTaxable, "")
        Me.TM.SettmGroupBy(Me.InvoiceNonTaxable, "")
        Me.TM.SettmHaving(Me.InvoiceNonTaxable, "")
        Me.TM.SettmNullValue(Me.InvoiceNonTaxable, "")
        Me.TM.SettmSelectExpression(Me.InvoiceNonTaxable, "")
        '
        'ElreVexGroupControl1
        '
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceCurrency)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoicePerson)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceType)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceNonTaxable)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel15)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceUnpaidAmount)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel14)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoicePaidAmount)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel13)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel12)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceTaxable)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel11)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceAmount)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel10)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceTax)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel9)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceTotalAmount)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceDescription)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel5)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceDueDate)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.ElreVexGroupControl1.Controls.Add(Me.InvoiceDate)
        Me.ElreVexGroupControl1.Controls.Add(Me.txtInvoiceNumber)
        Me.ElreVexGroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.ElreVexGroupControl1.Location = New System.Drawing.Point(7, 7)
        Me.ElreVexGroupControl1.Name = "ElreVexGroupControl1"
        Me.ElreVexGroupControl1.Size = New System.Drawing.Size(465, 413)
        Me.ElreVexGroupControl1.TabIndex = 0
        Me.ElreVexGroupControl1.Text = "Osnovni podaci"
        Me.TM.SettmBindableProperty(Me.ElreVexGroupControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexGroupControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexGroupControl1, "")
        Me.TM.SettmHaving(Me.ElreVexGroupControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexGroupControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexGroupControl1, "")
        '
        'InvoiceCurrency
        '
        Me.InvoiceCurrency.CentryAddNewAllowed = False
        Me.InvoiceCurrency.CentryAutoFetchDataOnPopup = True
        Me.InvoiceCurrency.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Currency
        Me.InvoiceCurrency.CentryEnabledEntry = True
        Me.InvoiceCurrency.CentryEnabledFinder = True
        Me.InvoiceCurrency.CentryReadOnly = False
        Me.InvoiceCurrency.CentryReadOnlyShowLabel = False
        Me.InvoiceCurrency.CentryRemoveAllowed = True
        Me.InvoiceCurrency.CentryShowOnlyButton = False
        Me.InvoiceCurrency.CentryWhere = ""
        Me.InvoiceCurrency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoiceCurrency.ID = Nothing
        Me.InvoiceCurrency.IDArray = CType(resources.GetObject("InvoiceCurrency.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceCurrency.Location = New System.Drawing.Point(133, 223)
        Me.InvoiceCurrency.MultiSelect = False
        Me.InvoiceCurrency.Name = "InvoiceCurrency"
        Me.InvoiceCurrency.Size = New System.Drawing.Size(135, 20)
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
        'InvoicePerson
        '
        Me.InvoicePerson.CentryAddNewAllowed = False
        Me.InvoicePerson.CentryAutoFetchDataOnPopup = False
        Me.InvoicePerson.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.Person
        Me.InvoicePerson.CentryEnabledEntry = True
        Me.InvoicePerson.CentryEnabledFinder = True
        Me.InvoicePerson.CentryReadOnly = False
        Me.InvoicePerson.CentryReadOnlyShowLabel = False
        Me.InvoicePerson.CentryRemoveAllowed = True
        Me.InvoicePerson.CentryShowOnlyButton = False
        Me.InvoicePerson.CentryWhere = ""
        Me.InvoicePerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoicePerson.ID = Nothing
        Me.InvoicePerson.IDArray = CType(resources.GetObject("InvoicePerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoicePerson.Location = New System.Drawing.Point(89, 131)
        Me.InvoicePerson.MultiSelect = False
        Me.InvoicePerson.Name = "InvoicePerson"
        Me.InvoicePerson.Size = New System.Drawing.Size(371, 20)
        Me.InvoicePerson.TabIndex = 5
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
        'InvoiceType
        '
        Me.InvoiceType.CentryAddNewAllowed = True
        Me.InvoiceType.CentryAutoFetchDataOnPopup = False
        Me.InvoiceType.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.InvoiceType
        Me.InvoiceType.CentryEnabledEntry = True
        Me.InvoiceType.CentryEnabledFinder = True
        Me.InvoiceType.CentryReadOnly = False
        Me.InvoiceType.CentryReadOnlyShowLabel = False
        Me.InvoiceType.CentryRemoveAllowed = True
        Me.InvoiceType.CentryShowOnlyButton = False
        Me.InvoiceType.CentryWhere = ""
        Me.InvoiceType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvoiceType.ID = Nothing
        Me.InvoiceType.IDArray = CType(resources.GetObject("InvoiceType.IDArray"), System.Collections.Generic.List(Of Long))
        Me.InvoiceType.Location = New System.Drawing.Point(89, 105)
        Me.InvoiceType.MultiSelect = False
        Me.InvoiceType.Name = "InvoiceType"
        Me.InvoiceType.Size = New System.Drawing.Size(371, 20)
        Me.InvoiceType.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.InvoiceType, "ID")
        Me.TM.SettmColumnName(Me.InvoiceType, "invoice_type_id")
        Me.TM.SettmDataFormatString(Me.InvoiceType, "")
        Me.TM.SettmDataFormatting(Me.InvoiceType, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.InvoiceType, "")
        Me.TM.SettmGroupBy(Me.InvoiceType, "")
        Me.TM.SettmHaving(Me.InvoiceType, "")
        Me.TM.SettmNullValue(Me.InvoiceType, "")
        Me.TM.SettmSelectExpression(Me.InvoiceType, "")
        Me.TM.SettmUseInInsert(Me.InvoiceType, True)
        Me.TM.SettmUseInSelect(Me.InvoiceType, True)
        Me.TM.SettmUseInUpdate(Me.InvoiceType, True)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 461)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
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
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 461)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 461)
        Me.TM.SettmBindableProperty(Me.barDockControlRight, "")
        Me.TM.SettmColumnName(Me.barDockControlRight, "")
        Me.TM.SettmDataFormatString(Me.barDockControlRight, "")
        Me.TM.SettmDefaultValue(Me.barDockControlRight, "")
        Me.TM.SettmGroupBy(Me.barDockControlRight, "")
        Me.TM.SettmHaving(Me.barDockControlRight, "")
        Me.TM.SettmNullValue(Me.barDockControlRight, "")
        Me.TM.SettmSelectExpression(Me.barDockControlRight, "")
        '
        'UserId
        '
        Me.UserId.CentryAddNewAllowed = True
        Me.UserId.CentryAutoFetchDataOnPopup = True
        Me.UserId.CentryDataObjectType = Centry.mdlEnumerators.DataObjectType.User
        Me.UserId.CentryEnabledEntry = True
        Me.UserId.CentryEnabledFinder = True
        Me.UserId.CentryReadOnly = False
        Me.UserId.CentryReadOnlyShowLabel = False
        Me.UserId.CentryRemoveAllowed = True
        Me.UserId.CentryShowOnlyButton = False
        Me.UserId.CentryWhere = ""
        Me.UserId.ID = Nothing
        Me.UserId.IDArray = CType(resources.GetObject("UserId.IDArray"), System.Collections.Generic.List(Of Long))
        Me.UserId.Location = New System.Drawing.Point(17, 429)
        Me.UserId.MultiSelect = False
        Me.UserId.Name = "UserId"
        Me.UserId.Size = New System.Drawing.Size(95, 20)
        Me.UserId.TabIndex = 344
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
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_menu_payment_add, Me.pb_menu_payment_edit, Me.pb_menu_payment_delete})
        Me.BM.MainMenu = Me.Bar2
        Me.BM.MaxItemId = 3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.FloatLocation = New System.Drawing.Point(569, 205)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_payment_add), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_payment_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_menu_payment_delete)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar2.Text = "Main menu"
        '
        'pb_menu_payment_add
        '
        Me.pb_menu_payment_add.Caption = "Dodaj"
        Me.pb_menu_payment_add.Glyph = My.Resources.Resources.document_add_16
        Me.pb_menu_payment_add.Id = 0
        Me.pb_menu_payment_add.Name = "pb_menu_payment_add"
        Me.pb_menu_payment_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_payment_edit
        '
        Me.pb_menu_payment_edit.Caption = "Izmjeni"
        Me.pb_menu_payment_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_menu_payment_edit.Id = 1
        Me.pb_menu_payment_edit.Name = "pb_menu_payment_edit"
        Me.pb_menu_payment_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_menu_payment_delete
        '
        Me.pb_menu_payment_delete.Caption = "Obriši"
        Me.pb_menu_payment_delete.Glyph = My.Resources.Resources.document_delete_16
        Me.pb_menu_payment_delete.Id = 2
        Me.pb_menu_payment_delete.Name = "pb_menu_payment_delete"
        Me.pb_menu_payment_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'frmInputInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_cancel
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.UserId)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.pb_save)
        Me.Controls.Add(Me.groupDocuments)
        Me.Controls.Add(Me.groupPayments)
        Me.Controls.Add(Me.ElreVexGroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputInvoice"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ulazni račun"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.groupPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPayments.ResumeLayout(False)
        CType(Me.GridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDocuments.ResumeLayout(False)
        CType(Me.txtInvoiceNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceTax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceTaxable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        Me.ElreVexGroupControl1.PerformLayout()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents groupPayments As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents groupDocuments As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents pb_cancel As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_save As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents GridPayments As ObdaBex.Workspace.ElreVexGridControl
    Friend WithEvents ViewPayments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPaymentAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents txtInvoiceNumber As ObdaBex.Workspace.ElreVexTextEdit
    Friend WithEvents InvoiceDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceDueDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel5 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceDescription As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceTotalAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ElreVexSpaceLabel9 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceTax As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ElreVexSpaceLabel10 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ElreVexSpaceLabel11 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceTaxable As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ElreVexSpaceLabel12 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel13 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoicePaidAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel14 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceUnpaidAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexSpaceLabel15 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents InvoiceNonTaxable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexGroupControl1 As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents pb_menu_payment_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_payment_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_menu_payment_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BC As BrowserControl
    Friend WithEvents InvoiceCurrency As ChooserControl
    Friend WithEvents InvoicePerson As ChooserControl
    Friend WithEvents InvoiceType As ChooserControl
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ColPaymentId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UserId As ChooserControl
End Class
