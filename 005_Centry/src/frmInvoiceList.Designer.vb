<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInvoiceList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceList))
        Dim ElreVexFilterField1 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField2 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Dim ElreVexFilterField3 As ObdaBex.Workspace.Classes.ElreVexFilterField = New ObdaBex.Workspace.Classes.ElreVexFilterField()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.pb_close = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_payment = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_print = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pb_invoice_new = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_invoice_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.pb_invoice_payment = New DevExpress.XtraBars.BarButtonItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexGridSupportControl1 = New Centry.GridSupportControl()
        Me.gcInvoice = New DevExpress.XtraGrid.GridControl()
        Me.gvInvoice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColInvoiceAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceReferenceNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoicePerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceCurrency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceOrganization = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceTaxAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceTotalAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoicePaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceOpenAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColInvoiceStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ElreVexSpaceLabel1 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.combo_invoice_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SearchFilter = New ObdaBex.Workspace.ElreVexFilterControl()
        Me.group_total_amounts = New DevExpress.XtraEditors.GroupControl()
        Me.lbl_total_total_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_total_tax_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_total_amount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.group_total_paid = New DevExpress.XtraEditors.GroupControl()
        Me.lbl_payment_total_open_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_payment_total_paid_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_payment_total_amount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.group_invoice_summary = New DevExpress.XtraEditors.GroupControl()
        Me.lbl_invoice_open_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_invoice_paid_amount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_invoice_total_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_invoice_tax_amount = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_invoice_amount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ViewPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ElreVexPanelControl1 = New ObdaBex.Workspace.ElreVexPanelControl()
        Me.CaptionImage = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCaption = New ObdaBex.Workspace.ElreVexLabelControl()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.combo_invoice_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.group_total_amounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_total_amounts.SuspendLayout()
        CType(Me.group_total_paid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_total_paid.SuspendLayout()
        CType(Me.group_invoice_summary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.group_invoice_summary.SuspendLayout()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElreVexPanelControl1.SuspendLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BM
        '
        Me.BM.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BM.DockControls.Add(Me.barDockControlTop)
        Me.BM.DockControls.Add(Me.barDockControlBottom)
        Me.BM.DockControls.Add(Me.barDockControlLeft)
        Me.BM.DockControls.Add(Me.barDockControlRight)
        Me.BM.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_close, Me.pb_new, Me.pb_edit, Me.pb_delete, Me.pb_print, Me.pb_invoice_new, Me.pb_invoice_edit, Me.pb_invoice_payment, Me.pb_payment})
        Me.BM.MaxItemId = 9
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.FloatLocation = New System.Drawing.Point(194, 168)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_close), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_new, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_payment), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print, True)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Tools"
        '
        'pb_close
        '
        Me.pb_close.Caption = "Zatvori"
        Me.pb_close.Glyph = My.Resources.Resources.exit_32
        Me.pb_close.Id = 0
        Me.pb_close.Name = "pb_close"
        Me.pb_close.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_new
        '
        Me.pb_new.Caption = "Novi"
        Me.pb_new.Glyph = My.Resources.Resources.star_yellow_add_32
        Me.pb_new.Id = 1
        Me.pb_new.Name = "pb_new"
        Me.pb_new.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_edit
        '
        Me.pb_edit.Caption = "Ažuriraj"
        Me.pb_edit.Glyph = My.Resources.Resources.star_yellow_edit_32
        Me.pb_edit.Id = 2
        Me.pb_edit.Name = "pb_edit"
        Me.pb_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_delete
        '
        Me.pb_delete.Caption = "Obriši"
        Me.pb_delete.Glyph = My.Resources.Resources.star_yellow_delete_32
        Me.pb_delete.Id = 3
        Me.pb_delete.Name = "pb_delete"
        Me.pb_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'pb_payment
        '
        Me.pb_payment.Caption = "Uplata po računu"
        Me.pb_payment.Id = 8
        Me.pb_payment.Name = "pb_payment"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Glyph = My.Resources.Resources.printer_32
        Me.pb_print.Id = 4
        Me.pb_print.Name = "pb_print"
        Me.pb_print.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(1335, 47)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1335, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 559)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1335, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 559)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1335, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 559)
        '
        'pb_invoice_new
        '
        Me.pb_invoice_new.Caption = "Novi račun"
        Me.pb_invoice_new.Glyph = My.Resources.Resources.document_add_16
        Me.pb_invoice_new.Id = 5
        Me.pb_invoice_new.Name = "pb_invoice_new"
        '
        'pb_invoice_edit
        '
        Me.pb_invoice_edit.Caption = "Izmjeni račun"
        Me.pb_invoice_edit.Glyph = My.Resources.Resources.document_edit_16
        Me.pb_invoice_edit.Id = 6
        Me.pb_invoice_edit.Name = "pb_invoice_edit"
        '
        'pb_invoice_payment
        '
        Me.pb_invoice_payment.Caption = "Uplata po računu"
        Me.pb_invoice_payment.Id = 7
        Me.pb_invoice_payment.Name = "pb_invoice_payment"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.ElreVexGridSupportControl1)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel1)
        Me.GroupControl1.Controls.Add(Me.combo_invoice_status)
        Me.GroupControl1.Controls.Add(Me.SearchFilter)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 109)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1311, 85)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "Pretraga"
        '
        'ElreVexGridSupportControl1
        '
        Me.ElreVexGridSupportControl1.AllowFocus = False
        Me.ElreVexGridSupportControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ElreVexGridSupportControl1.ElreVexGridSource = Me.gcInvoice
        Me.ElreVexGridSupportControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElreVexGridSupportControl1.Image = CType(resources.GetObject("ElreVexGridSupportControl1.Image"), System.Drawing.Image)
        Me.ElreVexGridSupportControl1.Location = New System.Drawing.Point(1234, 53)
        Me.ElreVexGridSupportControl1.MenuManager = Me.BM
        Me.ElreVexGridSupportControl1.Name = "ElreVexGridSupportControl1"
        Me.ElreVexGridSupportControl1.Size = New System.Drawing.Size(62, 23)
        Me.ElreVexGridSupportControl1.TabIndex = 306
        '
        'gcInvoice
        '
        Me.gcInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcInvoice.Location = New System.Drawing.Point(12, 200)
        Me.gcInvoice.MainView = Me.gvInvoice
        Me.gcInvoice.MenuManager = Me.BM
        Me.gcInvoice.Name = "gcInvoice"
        Me.gcInvoice.Size = New System.Drawing.Size(1311, 228)
        Me.gcInvoice.TabIndex = 11
        Me.gcInvoice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvInvoice})
        '
        'gvInvoice
        '
        Me.gvInvoice.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColInvoiceAmount, Me.ColInvoiceId, Me.ColInvoiceNumber, Me.ColInvoiceDate, Me.ColInvoiceDueDate, Me.ColInvoiceReferenceNumber, Me.ColInvoicePerson, Me.ColInvoiceDescription, Me.ColInvoiceCurrency, Me.ColInvoiceOrganization, Me.ColInvoiceTaxAmount, Me.ColInvoiceTotalAmount, Me.ColInvoicePaidAmount, Me.ColInvoiceOpenAmount, Me.ColInvoiceStatus})
        Me.gvInvoice.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvInvoice.GridControl = Me.gcInvoice
        Me.gvInvoice.Name = "gvInvoice"
        Me.gvInvoice.OptionsBehavior.Editable = False
        Me.gvInvoice.OptionsBehavior.ReadOnly = True
        Me.gvInvoice.OptionsCustomization.AllowFilter = False
        Me.gvInvoice.OptionsFilter.AllowColumnMRUFilterList = False
        Me.gvInvoice.OptionsFilter.AllowFilterEditor = False
        Me.gvInvoice.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.gvInvoice.OptionsFilter.AllowMRUFilterList = False
        Me.gvInvoice.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvInvoice.OptionsSelection.MultiSelect = True
        Me.gvInvoice.OptionsView.ColumnAutoWidth = False
        Me.gvInvoice.OptionsView.ShowGroupPanel = False
        Me.gvInvoice.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColInvoiceDueDate, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.ColInvoiceDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'ColInvoiceAmount
        '
        Me.ColInvoiceAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceAmount.Caption = "Iznos"
        Me.ColInvoiceAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceAmount.FieldName = "amount"
        Me.ColInvoiceAmount.Name = "ColInvoiceAmount"
        Me.ColInvoiceAmount.Visible = True
        Me.ColInvoiceAmount.VisibleIndex = 4
        '
        'ColInvoiceId
        '
        Me.ColInvoiceId.Caption = "Id"
        Me.ColInvoiceId.FieldName = "id"
        Me.ColInvoiceId.Name = "ColInvoiceId"
        '
        'ColInvoiceNumber
        '
        Me.ColInvoiceNumber.Caption = "Broj računa"
        Me.ColInvoiceNumber.FieldName = "invoice_number"
        Me.ColInvoiceNumber.Name = "ColInvoiceNumber"
        Me.ColInvoiceNumber.Visible = True
        Me.ColInvoiceNumber.VisibleIndex = 0
        Me.ColInvoiceNumber.Width = 200
        '
        'ColInvoiceDate
        '
        Me.ColInvoiceDate.Caption = "Datum"
        Me.ColInvoiceDate.DisplayFormat.FormatString = "d"
        Me.ColInvoiceDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColInvoiceDate.FieldName = "invoice_date"
        Me.ColInvoiceDate.Name = "ColInvoiceDate"
        Me.ColInvoiceDate.Visible = True
        Me.ColInvoiceDate.VisibleIndex = 2
        Me.ColInvoiceDate.Width = 100
        '
        'ColInvoiceDueDate
        '
        Me.ColInvoiceDueDate.Caption = "Dospijeće"
        Me.ColInvoiceDueDate.DisplayFormat.FormatString = "d"
        Me.ColInvoiceDueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ColInvoiceDueDate.FieldName = "due_date"
        Me.ColInvoiceDueDate.Name = "ColInvoiceDueDate"
        Me.ColInvoiceDueDate.Visible = True
        Me.ColInvoiceDueDate.VisibleIndex = 3
        Me.ColInvoiceDueDate.Width = 100
        '
        'ColInvoiceReferenceNumber
        '
        Me.ColInvoiceReferenceNumber.Caption = "Poziv na broj"
        Me.ColInvoiceReferenceNumber.FieldName = "reference_number"
        Me.ColInvoiceReferenceNumber.Name = "ColInvoiceReferenceNumber"
        Me.ColInvoiceReferenceNumber.Visible = True
        Me.ColInvoiceReferenceNumber.VisibleIndex = 1
        Me.ColInvoiceReferenceNumber.Width = 100
        '
        'ColInvoicePerson
        '
        Me.ColInvoicePerson.Caption = "Primatelj"
        Me.ColInvoicePerson.FieldName = "person_name"
        Me.ColInvoicePerson.Name = "ColInvoicePerson"
        Me.ColInvoicePerson.Visible = True
        Me.ColInvoicePerson.VisibleIndex = 10
        Me.ColInvoicePerson.Width = 200
        '
        'ColInvoiceDescription
        '
        Me.ColInvoiceDescription.Caption = "Opis"
        Me.ColInvoiceDescription.FieldName = "description"
        Me.ColInvoiceDescription.Name = "ColInvoiceDescription"
        Me.ColInvoiceDescription.Visible = True
        Me.ColInvoiceDescription.VisibleIndex = 11
        Me.ColInvoiceDescription.Width = 200
        '
        'ColInvoiceCurrency
        '
        Me.ColInvoiceCurrency.Caption = "Valuta"
        Me.ColInvoiceCurrency.FieldName = "currency_code"
        Me.ColInvoiceCurrency.Name = "ColInvoiceCurrency"
        Me.ColInvoiceCurrency.Visible = True
        Me.ColInvoiceCurrency.VisibleIndex = 12
        Me.ColInvoiceCurrency.Width = 100
        '
        'ColInvoiceOrganization
        '
        Me.ColInvoiceOrganization.Caption = "Org. jed."
        Me.ColInvoiceOrganization.FieldName = "organization_name"
        Me.ColInvoiceOrganization.Name = "ColInvoiceOrganization"
        Me.ColInvoiceOrganization.Visible = True
        Me.ColInvoiceOrganization.VisibleIndex = 13
        '
        'ColInvoiceTaxAmount
        '
        Me.ColInvoiceTaxAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceTaxAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTaxAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceTaxAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTaxAmount.Caption = "Porez"
        Me.ColInvoiceTaxAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceTaxAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceTaxAmount.FieldName = "tax_amount"
        Me.ColInvoiceTaxAmount.Name = "ColInvoiceTaxAmount"
        Me.ColInvoiceTaxAmount.Visible = True
        Me.ColInvoiceTaxAmount.VisibleIndex = 5
        '
        'ColInvoiceTotalAmount
        '
        Me.ColInvoiceTotalAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceTotalAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTotalAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceTotalAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceTotalAmount.Caption = "Sveukupno"
        Me.ColInvoiceTotalAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceTotalAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceTotalAmount.FieldName = "total_amount"
        Me.ColInvoiceTotalAmount.Name = "ColInvoiceTotalAmount"
        Me.ColInvoiceTotalAmount.Visible = True
        Me.ColInvoiceTotalAmount.VisibleIndex = 6
        '
        'ColInvoicePaidAmount
        '
        Me.ColInvoicePaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoicePaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoicePaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoicePaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoicePaidAmount.Caption = "Naplaćeno"
        Me.ColInvoicePaidAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoicePaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoicePaidAmount.FieldName = "paid_amount"
        Me.ColInvoicePaidAmount.Name = "ColInvoicePaidAmount"
        Me.ColInvoicePaidAmount.Visible = True
        Me.ColInvoicePaidAmount.VisibleIndex = 7
        '
        'ColInvoiceOpenAmount
        '
        Me.ColInvoiceOpenAmount.AppearanceCell.Options.UseTextOptions = True
        Me.ColInvoiceOpenAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOpenAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.ColInvoiceOpenAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ColInvoiceOpenAmount.Caption = "Preostalo"
        Me.ColInvoiceOpenAmount.DisplayFormat.FormatString = "n2"
        Me.ColInvoiceOpenAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColInvoiceOpenAmount.FieldName = "open_amount"
        Me.ColInvoiceOpenAmount.Name = "ColInvoiceOpenAmount"
        Me.ColInvoiceOpenAmount.Visible = True
        Me.ColInvoiceOpenAmount.VisibleIndex = 8
        '
        'ColInvoiceStatus
        '
        Me.ColInvoiceStatus.Caption = "Status"
        Me.ColInvoiceStatus.FieldName = "invoice_status"
        Me.ColInvoiceStatus.Name = "ColInvoiceStatus"
        Me.ColInvoiceStatus.Visible = True
        Me.ColInvoiceStatus.VisibleIndex = 9
        '
        'ElreVexSpaceLabel1
        '
        Me.ElreVexSpaceLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Default
        Me.ElreVexSpaceLabel1.FillEmptySpace = True
        Me.ElreVexSpaceLabel1.Location = New System.Drawing.Point(842, 60)
        Me.ElreVexSpaceLabel1.Name = "ElreVexSpaceLabel1"
        Me.ElreVexSpaceLabel1.Size = New System.Drawing.Size(86, 13)
        Me.ElreVexSpaceLabel1.TabIndex = 305
        Me.ElreVexSpaceLabel1.Text = "Status"
        '
        'combo_invoice_status
        '
        Me.combo_invoice_status.Location = New System.Drawing.Point(934, 56)
        Me.combo_invoice_status.MenuManager = Me.BM
        Me.combo_invoice_status.Name = "combo_invoice_status"
        Me.combo_invoice_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.combo_invoice_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.combo_invoice_status.Size = New System.Drawing.Size(150, 20)
        Me.combo_invoice_status.TabIndex = 3
        '
        'SearchFilter
        '
        Me.SearchFilter._FlowPanelSize = New System.Drawing.Size(0, 0)
        Me.SearchFilter.ElreVexDatabaseLayer = Nothing
        Me.SearchFilter.ElreVexFilterColumns = CType(1, Long)
        ElreVexFilterField1.Caption = "Razdoblje"
        ElreVexFilterField1.ChooserCustomDisplayField = ""
        ElreVexFilterField1.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField1.ChooserCustomQuery = Nothing
        ElreVexFilterField1.ChooserCustomTableName = Nothing
        ElreVexFilterField1.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField1.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField1.ChooserShowGridHeader = False
        ElreVexFilterField1.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.DateTime
        ElreVexFilterField1.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.GreaterOrEqual
        ElreVexFilterField1.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Less
        ElreVexFilterField1.CustomControl = Nothing
        ElreVexFilterField1.FieldName = "ih.invoice_date"
        ElreVexFilterField1.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Date
        ElreVexFilterField1.Format = Nothing
        ElreVexFilterField1.LabelWidth = 100
        ElreVexFilterField1.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField1.NumberDecimals = 0
        ElreVexFilterField1.RangedValue = True
        ElreVexFilterField1.Visible = True
        ElreVexFilterField1.Width = 100
        ElreVexFilterField2.Caption = "Broj"
        ElreVexFilterField2.ChooserCustomDisplayField = Nothing
        ElreVexFilterField2.ChooserCustomPrimaryKey = Nothing
        ElreVexFilterField2.ChooserCustomQuery = Nothing
        ElreVexFilterField2.ChooserCustomTableName = Nothing
        ElreVexFilterField2.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField2.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField2.ChooserShowGridHeader = False
        ElreVexFilterField2.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField2.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Like
        ElreVexFilterField2.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField2.CustomControl = Nothing
        ElreVexFilterField2.FieldName = "ih.invoice_number"
        ElreVexFilterField2.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField2.Format = Nothing
        ElreVexFilterField2.LabelWidth = 100
        ElreVexFilterField2.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField2.NumberDecimals = 0
        ElreVexFilterField2.Visible = True
        ElreVexFilterField2.Width = 100
        ElreVexFilterField3.Caption = "Primatelj"
        ElreVexFilterField3.ChooserCustomDisplayField = "name"
        ElreVexFilterField3.ChooserCustomPrimaryKey = "id"
        ElreVexFilterField3.ChooserCustomQuery = ""
        ElreVexFilterField3.ChooserCustomTableName = "Person"
        ElreVexFilterField3.ChooserDataTable = ObdaBex.Workspace.Enumerators.ElreVexDataTableType.Custom
        ElreVexFilterField3.ChooserDropDownSize = New System.Drawing.Size(0, 0)
        ElreVexFilterField3.ChooserFetchDataOnPopup = True
        ElreVexFilterField3.ChooserShowGridHeader = False
        ElreVexFilterField3.ColumnType = ObdaBex.Database.Types.DatabaseLayerDBType.String
        ElreVexFilterField3.Compare1 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Like
        ElreVexFilterField3.Compare2 = ObdaBex.Workspace.Enumerators.ElreVexFilterCompareType.Equal
        ElreVexFilterField3.CustomControl = Nothing
        ElreVexFilterField3.FieldName = "ih.person_name"
        ElreVexFilterField3.FilterType = ObdaBex.Workspace.Enumerators.ElreVexFilterColumnType.Text
        ElreVexFilterField3.Format = Nothing
        ElreVexFilterField3.LabelWidth = 100
        ElreVexFilterField3.Level = ObdaBex.Workspace.Enumerators.ElreVexFilterLevelType.Level0
        ElreVexFilterField3.NumberDecimals = 0
        ElreVexFilterField3.Visible = True
        ElreVexFilterField3.Width = 200
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField1)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField2)
        Me.SearchFilter.ElreVexFilterFields.Add(ElreVexFilterField3)
        Me.SearchFilter.ElreVexSearchPanelBorderVisible = False
        Me.SearchFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchFilter.Location = New System.Drawing.Point(2, 20)
        Me.SearchFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SearchFilter.Name = "SearchFilter"
        Me.SearchFilter.Size = New System.Drawing.Size(1307, 63)
        Me.SearchFilter.TabIndex = 2
        '
        'group_total_amounts
        '
        Me.group_total_amounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.group_total_amounts.Controls.Add(Me.lbl_total_total_amount)
        Me.group_total_amounts.Controls.Add(Me.lbl_total_tax_amount)
        Me.group_total_amounts.Controls.Add(Me.lbl_total_amount)
        Me.group_total_amounts.Controls.Add(Me.LabelControl5)
        Me.group_total_amounts.Controls.Add(Me.LabelControl4)
        Me.group_total_amounts.Controls.Add(Me.LabelControl1)
        Me.group_total_amounts.Location = New System.Drawing.Point(12, 434)
        Me.group_total_amounts.Name = "group_total_amounts"
        Me.group_total_amounts.Size = New System.Drawing.Size(193, 121)
        Me.group_total_amounts.TabIndex = 12
        Me.group_total_amounts.Text = "Ukupno stavaka: 0"
        '
        'lbl_total_total_amount
        '
        Me.lbl_total_total_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_total_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_total_total_amount.Location = New System.Drawing.Point(51, 61)
        Me.lbl_total_total_amount.Name = "lbl_total_total_amount"
        Me.lbl_total_total_amount.Size = New System.Drawing.Size(134, 13)
        Me.lbl_total_total_amount.TabIndex = 9
        Me.lbl_total_total_amount.Text = "0.00"
        '
        'lbl_total_tax_amount
        '
        Me.lbl_total_tax_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_tax_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_total_tax_amount.Location = New System.Drawing.Point(51, 42)
        Me.lbl_total_tax_amount.Name = "lbl_total_tax_amount"
        Me.lbl_total_tax_amount.Size = New System.Drawing.Size(134, 13)
        Me.lbl_total_tax_amount.TabIndex = 8
        Me.lbl_total_tax_amount.Text = "0.00"
        '
        'lbl_total_amount
        '
        Me.lbl_total_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_total_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_total_amount.Location = New System.Drawing.Point(51, 23)
        Me.lbl_total_amount.Name = "lbl_total_amount"
        Me.lbl_total_amount.Size = New System.Drawing.Size(134, 13)
        Me.lbl_total_amount.TabIndex = 5
        Me.lbl_total_amount.Text = "0.00"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(5, 61)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Ukupno:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 42)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Porez:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Iznos:"
        '
        'group_total_paid
        '
        Me.group_total_paid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.group_total_paid.Controls.Add(Me.lbl_payment_total_open_amount)
        Me.group_total_paid.Controls.Add(Me.lbl_payment_total_paid_amount)
        Me.group_total_paid.Controls.Add(Me.lbl_payment_total_amount)
        Me.group_total_paid.Controls.Add(Me.LabelControl8)
        Me.group_total_paid.Controls.Add(Me.LabelControl7)
        Me.group_total_paid.Controls.Add(Me.LabelControl6)
        Me.group_total_paid.Location = New System.Drawing.Point(211, 434)
        Me.group_total_paid.Name = "group_total_paid"
        Me.group_total_paid.Size = New System.Drawing.Size(173, 121)
        Me.group_total_paid.TabIndex = 18
        Me.group_total_paid.Text = "Naplaćeno"
        '
        'lbl_payment_total_open_amount
        '
        Me.lbl_payment_total_open_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_payment_total_open_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_payment_total_open_amount.Location = New System.Drawing.Point(65, 61)
        Me.lbl_payment_total_open_amount.Name = "lbl_payment_total_open_amount"
        Me.lbl_payment_total_open_amount.Size = New System.Drawing.Size(100, 13)
        Me.lbl_payment_total_open_amount.TabIndex = 8
        Me.lbl_payment_total_open_amount.Text = "0.00"
        '
        'lbl_payment_total_paid_amount
        '
        Me.lbl_payment_total_paid_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_payment_total_paid_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_payment_total_paid_amount.Location = New System.Drawing.Point(65, 42)
        Me.lbl_payment_total_paid_amount.Name = "lbl_payment_total_paid_amount"
        Me.lbl_payment_total_paid_amount.Size = New System.Drawing.Size(100, 13)
        Me.lbl_payment_total_paid_amount.TabIndex = 7
        Me.lbl_payment_total_paid_amount.Text = "0.00"
        '
        'lbl_payment_total_amount
        '
        Me.lbl_payment_total_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_payment_total_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_payment_total_amount.Location = New System.Drawing.Point(65, 23)
        Me.lbl_payment_total_amount.Name = "lbl_payment_total_amount"
        Me.lbl_payment_total_amount.Size = New System.Drawing.Size(100, 13)
        Me.lbl_payment_total_amount.TabIndex = 6
        Me.lbl_payment_total_amount.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(5, 61)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Preostalo:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(5, 42)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Naplaćeno:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Ukupno:"
        '
        'group_invoice_summary
        '
        Me.group_invoice_summary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.group_invoice_summary.Controls.Add(Me.lbl_invoice_open_amount)
        Me.group_invoice_summary.Controls.Add(Me.lbl_invoice_paid_amount)
        Me.group_invoice_summary.Controls.Add(Me.LabelControl3)
        Me.group_invoice_summary.Controls.Add(Me.LabelControl2)
        Me.group_invoice_summary.Controls.Add(Me.lbl_invoice_total_amount)
        Me.group_invoice_summary.Controls.Add(Me.lbl_invoice_tax_amount)
        Me.group_invoice_summary.Controls.Add(Me.lbl_invoice_amount)
        Me.group_invoice_summary.Controls.Add(Me.LabelControl14)
        Me.group_invoice_summary.Controls.Add(Me.LabelControl13)
        Me.group_invoice_summary.Controls.Add(Me.LabelControl12)
        Me.group_invoice_summary.Location = New System.Drawing.Point(390, 434)
        Me.group_invoice_summary.Name = "group_invoice_summary"
        Me.group_invoice_summary.Size = New System.Drawing.Size(197, 121)
        Me.group_invoice_summary.TabIndex = 19
        Me.group_invoice_summary.Text = "Račun:"
        '
        'lbl_invoice_open_amount
        '
        Me.lbl_invoice_open_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_invoice_open_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_invoice_open_amount.Location = New System.Drawing.Point(64, 99)
        Me.lbl_invoice_open_amount.Name = "lbl_invoice_open_amount"
        Me.lbl_invoice_open_amount.Size = New System.Drawing.Size(125, 13)
        Me.lbl_invoice_open_amount.TabIndex = 21
        Me.lbl_invoice_open_amount.Text = "0.00"
        '
        'lbl_invoice_paid_amount
        '
        Me.lbl_invoice_paid_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_invoice_paid_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_invoice_paid_amount.Location = New System.Drawing.Point(64, 80)
        Me.lbl_invoice_paid_amount.Name = "lbl_invoice_paid_amount"
        Me.lbl_invoice_paid_amount.Size = New System.Drawing.Size(125, 13)
        Me.lbl_invoice_paid_amount.TabIndex = 20
        Me.lbl_invoice_paid_amount.Text = "0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(5, 99)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl3.TabIndex = 19
        Me.LabelControl3.Text = "Preostalo:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(4, 80)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Naplaćeno:"
        '
        'lbl_invoice_total_amount
        '
        Me.lbl_invoice_total_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_invoice_total_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_invoice_total_amount.Location = New System.Drawing.Point(64, 61)
        Me.lbl_invoice_total_amount.Name = "lbl_invoice_total_amount"
        Me.lbl_invoice_total_amount.Size = New System.Drawing.Size(125, 13)
        Me.lbl_invoice_total_amount.TabIndex = 17
        Me.lbl_invoice_total_amount.Text = "0.00"
        '
        'lbl_invoice_tax_amount
        '
        Me.lbl_invoice_tax_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_invoice_tax_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_invoice_tax_amount.Location = New System.Drawing.Point(64, 42)
        Me.lbl_invoice_tax_amount.Name = "lbl_invoice_tax_amount"
        Me.lbl_invoice_tax_amount.Size = New System.Drawing.Size(125, 13)
        Me.lbl_invoice_tax_amount.TabIndex = 16
        Me.lbl_invoice_tax_amount.Text = "0.00"
        '
        'lbl_invoice_amount
        '
        Me.lbl_invoice_amount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_invoice_amount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_invoice_amount.Location = New System.Drawing.Point(64, 23)
        Me.lbl_invoice_amount.Name = "lbl_invoice_amount"
        Me.lbl_invoice_amount.Size = New System.Drawing.Size(125, 13)
        Me.lbl_invoice_amount.TabIndex = 9
        Me.lbl_invoice_amount.Text = "0.00"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(4, 61)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl14.TabIndex = 11
        Me.LabelControl14.Text = "Ukupno:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(4, 42)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl13.TabIndex = 10
        Me.LabelControl13.Text = "Porez:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl12.TabIndex = 10
        Me.LabelControl12.Text = "Iznos:"
        '
        'ViewPopupMenu
        '
        Me.ViewPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_invoice_new), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_invoice_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_invoice_payment)})
        Me.ViewPopupMenu.Manager = Me.BM
        Me.ViewPopupMenu.Name = "ViewPopupMenu"
        '
        'ElreVexPanelControl1
        '
        Me.ElreVexPanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ElreVexPanelControl1.Controls.Add(Me.CaptionImage)
        Me.ElreVexPanelControl1.Controls.Add(Me.lblCaption)
        Me.ElreVexPanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElreVexPanelControl1.Location = New System.Drawing.Point(0, 47)
        Me.ElreVexPanelControl1.Name = "ElreVexPanelControl1"
        Me.ElreVexPanelControl1.Size = New System.Drawing.Size(1335, 56)
        Me.ElreVexPanelControl1.TabIndex = 214
        '
        'CaptionImage
        '
        Me.CaptionImage.EditValue = My.Resources.Resources.ios_invoice_48
        Me.CaptionImage.Location = New System.Drawing.Point(4, 1)
        Me.CaptionImage.Name = "CaptionImage"
        Me.CaptionImage.Properties.AllowFocused = False
        Me.CaptionImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.CaptionImage.Properties.Appearance.Options.UseBackColor = True
        Me.CaptionImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CaptionImage.Properties.ReadOnly = True
        Me.CaptionImage.Properties.ShowMenu = False
        Me.CaptionImage.Size = New System.Drawing.Size(49, 52)
        Me.CaptionImage.TabIndex = 296
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(62, 12)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(155, 33)
        Me.lblCaption.TabIndex = 209
        Me.lblCaption.Text = "Izlazni računi"
        '
        'frmInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1335, 559)
        Me.Controls.Add(Me.ElreVexPanelControl1)
        Me.Controls.Add(Me.group_invoice_summary)
        Me.Controls.Add(Me.group_total_paid)
        Me.Controls.Add(Me.group_total_amounts)
        Me.Controls.Add(Me.gcInvoice)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvoiceList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Izlazni računi"
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.combo_invoice_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.group_total_amounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_total_amounts.ResumeLayout(False)
        Me.group_total_amounts.PerformLayout()
        CType(Me.group_total_paid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_total_paid.ResumeLayout(False)
        Me.group_total_paid.PerformLayout()
        CType(Me.group_invoice_summary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.group_invoice_summary.ResumeLayout(False)
        Me.group_invoice_summary.PerformLayout()
        CType(Me.ViewPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexPanelControl1.ResumeLayout(False)
        Me.ElreVexPanelControl1.PerformLayout()
        CType(Me.CaptionImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents pb_close As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_print As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchFilter As ObdaBex.Workspace.ElreVexFilterControl
    Friend WithEvents gcInvoice As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvInvoice As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColInvoiceId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceReferenceNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoicePerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceCurrency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceOrganization As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents group_total_amounts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_total_total_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_total_tax_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_total_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents group_invoice_summary As DevExpress.XtraEditors.GroupControl
    Friend WithEvents group_total_paid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lbl_payment_total_open_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_payment_total_paid_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_payment_total_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_invoice_total_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_invoice_tax_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_invoice_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_invoice_new As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_invoice_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pb_invoice_payment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents pb_payment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ColInvoiceAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceTaxAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceTotalAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoicePaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceOpenAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColInvoiceStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents combo_invoice_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ElreVexSpaceLabel1 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents lbl_invoice_open_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_invoice_paid_amount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexPanelControl1 As ObdaBex.Workspace.ElreVexPanelControl
    Friend WithEvents CaptionImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCaption As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexGridSupportControl1 As Centry.GridSupportControl

End Class
